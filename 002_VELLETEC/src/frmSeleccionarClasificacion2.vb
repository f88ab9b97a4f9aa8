''' <summary>
''' Lets the user pick one line (IDLinea, Linea) within the product type held in IDClasificacion1,
''' and hands the result back through its properties after it closes. Loading fills the grid from
''' VProducto filtered by vgIDEntidad and IDClasificacion1, so the caller must set IDClasificacion1
''' before showing the form. A grid click stores the row's ID and description and sets Seleccionado.
''' The reset button stores 0 and "---" and also sets Seleccionado. Closing with btnCerrar leaves
''' every property as it was.
''' </summary>
Public Class frmSeleccionarClasificacion2

    Dim CSistema As New CSistema

    Public Property IDClasificacion1 As Integer
    Public Property IDClasificacion As Integer
    Public Property Clasificacion As String
    Public Property Seleccionado As Boolean

    Sub Inicializar()

        ' Distinct returns each ID/description pair once, and Order By 2 sorts by description.
        CSistema.SqlToDataGrid(dgv, "Select Distinct 'ID'=IDLinea, 'Descripcion'=Linea From VProducto Where IDEntidad=" & vgIDEntidad & " And IDTipoProducto=" & Me.IDClasificacion1 & " Order By 2", "", 30, True)

        'Formato
        CSistema.DataGridColumnasVisibles(dgv, {"Descripcion"})
        dgv.Appearance.Row.Font = New Font(dgv.Appearance.Row.Font.Name, 10)
        dgv.Appearance.FocusedRow.Font = New Font(dgv.Appearance.Row.Font.Name, 10, FontStyle.Bold)

        'Altura fila 
        dgv.RowHeight = 50

        'Cabeceras
        dgv.OptionsView.ShowColumnHeaders = False
        dgv.OptionsView.ShowIndicator = False
        dgv.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
        dgv.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False

        dgv.OptionsView.RowAutoHeight = False

    End Sub

    Sub Seleccionar()

        'Validar
        'Control
        If dgv.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        ' A non-numeric ID leaves the form open and the properties unchanged.
        If IsNumeric(CSistema.DataGridGetCellValue(dgv, "ID")) = False Then
            Exit Sub
        End If

        Me.IDClasificacion = CSistema.DataGridGetCellValue(dgv, "ID")
        Me.Clasificacion = CSistema.DataGridGetCellValue(dgv, "Descripcion")
        Me.Seleccionado = True

        Me.Close()

    End Sub

    Sub Reestablecer()

        Me.IDClasificacion = 0
        Me.Clasificacion = "---"
        ' Seleccionado is True here as well, so the caller tells a reset from a pick only by
        ' IDClasificacion being 0.
        Me.Seleccionado = True

        Me.Close()

    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click

        Me.Close()

    End Sub

    Private Sub frmSeleccionarClasificacion2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

    Private Sub btnReestablecer_Click(sender As Object, e As EventArgs) Handles btnReestablecer.Click

        Reestablecer()

    End Sub

    Private Sub dgv_Click(sender As Object, e As EventArgs) Handles dgv.Click

        ' A single click both picks the row and closes the form.
        Seleccionar()

    End Sub

End Class
