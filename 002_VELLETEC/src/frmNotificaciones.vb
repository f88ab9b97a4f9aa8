''' <summary>
''' A window that, when it loads, fills the grid dgv with the notification rows from VNotificacion
''' for the current entity and formats the grid's columns. The close button shuts it.
''' </summary>
Public Class frmNotificaciones

    Dim CSistema As New CSistema
    Public Property IDClasificacion As Integer
    Public Property Clasificacion As String
    Public Property Seleccionado As Boolean

    Sub Inicializar()

        ' The query text has vgIDEntidad appended to it, so only the current entity's rows reach
        ' the grid.
        CSistema.SqlToDataGrid(dgv, "SELECT Notificacion, Referencia, Producto, Deposito, Existencia From VNotificacion Where IDEntidad=" & vgIDEntidad & " ", "", 30, True)

        CSistema.DataGridColumnasVisibles(dgv, {"Notificacion", "Referencia", "Producto", "Deposito", "Existencia"})
        CSistema.DataGridColumnasNumericas(dgv, {"Referencia", "Existencia"}, False, 2)
        CSistema.DataGridColumnasBestFill(dgv, {"Notificacion"})

        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)
        ' The row font keeps its name and changes only its size, to 8 points.
        dgv.Appearance.Row.Font = New Font(dgv.Appearance.Row.Font.Name, 8, FontStyle.Regular)
        dgv.Columns("Existencia").AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center

    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click

        Me.Close()

    End Sub

    Private Sub frmNotificaciones_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Inicializar runs on every load, so the grid is filled again each time the form opens.
        Call Inicializar()

    End Sub
    
    Private Sub btnReestablecer_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub dgv_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub dgv_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs)

    End Sub
End Class
