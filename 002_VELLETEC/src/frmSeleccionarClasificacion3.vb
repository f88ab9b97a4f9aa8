''' <summary>
''' Lets the user pick one sub-line from the distinct sub-lines of products for the current entity,
''' product type and line. Loading fills and styles the grid. Clicking a row copies its ID and
''' description into the public properties, sets Seleccionado and closes the form. The close button
''' sets nothing.
''' </summary>
Public Class frmSeleccionarClasificacion3

    Dim CSistema As New CSistema
    Public Property IDClasificacion1 As Integer
    Public Property IDClasificacion2 As Integer
    Public Property IDClasificacion As Integer
    Public Property Clasificacion As String
    ''' <summary>
    ''' Stays False when the form is closed with btnCerrar, so callers can tell a cancel from a pick
    ''' or a reset.
    ''' </summary>
    Public Property Seleccionado As Boolean

    ''' <summary>
    ''' Runs on Load, so IDClasificacion1 and IDClasificacion2 must be set before the form is shown.
    ''' </summary>
    Sub Inicializar()

        'Lista de Clasificaciones
        CSistema.SqlToDataGrid(dgv, "Select Distinct 'ID'=IDSubLinea, 'Descripcion'=SubLinea From VProducto " & _
                               "Where IDEntidad=" & vgIDEntidad & " And IDTipoProducto=" & IDClasificacion1 & " And IDLinea=" & IDClasificacion2 & " Order By 2", "", 30, True)

        ' The ID column stays in the data, hidden, for Seleccionar to read.
        CSistema.DataGridColumnasVisibles(dgv, {"Descripcion"})

        'Formato
        dgv.Appearance.Row.Font = New Font(dgv.Appearance.Row.Font.Name, 10)
        dgv.Appearance.FocusedRow.Font = New Font(dgv.Appearance.Row.Font.Name, 10, FontStyle.Bold)

        dgv.RowHeight = 50
        dgv.OptionsView.ShowColumnHeaders = False
        dgv.OptionsView.ShowIndicator = False

        dgv.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
        dgv.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False

        dgv.OptionsView.RowAutoHeight = False

    End Sub

    Sub Seleccionar()

        If dgv.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        ' A non-numeric ID leaves the form open and every property unchanged.
        If IsNumeric(CSistema.DataGridGetCellValue(dgv, "ID")) = False Then
            Exit Sub
        End If

        IDClasificacion = CSistema.DataGridGetCellValue(dgv, "ID")
        Clasificacion = CSistema.DataGridGetCellValue(dgv, "Descripcion")
        Seleccionado = True

        Me.Close()


    End Sub

    ''' <summary>
    ''' Reports Seleccionado as True with ID 0 and "---", so clearing the choice differs from
    ''' cancelling.
    ''' </summary>
    Sub Reestablecer()

        IDClasificacion = 0
        Clasificacion = "---"
        Seleccionado = True

        Me.Close()

    End Sub

    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub frmSeleccionarClasificacion3_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Inicializar()
    End Sub

    Private Sub btnReestablecer_Click(sender As System.Object, e As System.EventArgs) Handles btnReestablecer.Click
        Reestablecer()
    End Sub

    Private Sub dgv_Click(sender As Object, e As System.EventArgs) Handles dgv.Click
        Seleccionar()
    End Sub

End Class
