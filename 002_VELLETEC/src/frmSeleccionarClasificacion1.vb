''' <summary>
''' Level-1 product classification picker that ocxProductos opens beside its button. Callers read
''' Seleccionado afterwards to tell a pick or reset from a cancel.
''' </summary>
Public Class frmSeleccionarClasificacion1

    Dim CSistema As New CSistema

    Public Property IDClasificacion As Integer
    Public Property Clasificacion As String
    Public Property Seleccionado As Boolean

    Sub Inicializar()

        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)
        ' Each distinct product type of the entity becomes one row, ordered by its description
        ' (column 2). The columns are named ID and Descripcion so that Seleccionar can read them.
        CSistema.dtToGrid(dgv, CSistema.ExecuteToDataTable("Select Distinct 'ID'=IDTipoProducto, 'Descripcion'=TipoProducto From VProducto Where IDEntidad=@IDEntidad Order By 2", param))

        'Formato
        CSistema.DataGridColumnasVisibles(dgv, {"Descripcion"})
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

        ' A click on an empty grid selects nothing and leaves the form open.
        If dgv.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        ' A non-numeric ID cell is ignored rather than stored in IDClasificacion.
        If IsNumeric(CSistema.DataGridGetCellValue(dgv, "ID")) = False Then
            Exit Sub
        End If

        IDClasificacion = CSistema.DataGridGetCellValue(dgv, "ID")
        Clasificacion = CSistema.DataGridGetCellValue(dgv, "Descripcion")
        ' Seleccionado tells the caller that a pick was made; closing with btnCerrar or Escape
        ' leaves it at its default of False.
        Seleccionado = True

        Me.Close()

    End Sub

    ''' <summary>
    ''' ID 0 with "---" clears the classification; the caller then goes back to the favourites.
    ''' </summary>
    Sub Reestablecer()

        IDClasificacion = 0
        Clasificacion = "---"
        Seleccionado = True

        Me.Close()

    End Sub

    Private Sub frmSeleccionarClasificacion1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        Me.Close()
    End Sub

    Private Sub btnReestablecer_Click(sender As Object, e As EventArgs) Handles btnReestablecer.Click
        Reestablecer()
    End Sub

    Private Sub dgv_Click(sender As Object, e As EventArgs) Handles dgv.Click
        ' A single click picks, so the form closes on the first row touched.
        Seleccionar()
    End Sub

    Private Sub frmSeleccionarClasificacion1_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                Seleccionar()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

End Class
