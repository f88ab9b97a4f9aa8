Partial Public Class ocxReporteCompra
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public Enum ENUMTipoReporte
        General = 1
    End Enum

    Private Sub btnHoy_Click(sender As System.Object, e As System.EventArgs) Handles btnHoy.Click
        txtDesde.EditValue = Now
        txtHasta.EditValue = Now
        Listar()
    End Sub

    Private Sub btnSemana_Click(sender As System.Object, e As System.EventArgs) Handles btnSemana.Click
        ' Sunday is 0 and Monday 1: on Thursday (4) the start moves back 3 days to Monday, on
        ' Sunday 6 days; on Monday it stays at today.
        If Now.DayOfWeek > 1 Then
            txtDesde.EditValue = DateTime.Now.AddDays(+0 - (Now.DayOfWeek - 1))
        ElseIf Now.DayOfWeek = DayOfWeek.Sunday Then
            txtDesde.EditValue = DateTime.Now.AddDays(-6)
        Else
            txtDesde.EditValue = DateTime.Now
        End If
        txtHasta.EditValue = Now
        Listar()
    End Sub

    Private Sub btnMes_Click(sender As System.Object, e As System.EventArgs) Handles btnMes.Click
        ' Built from its parts, so it is the first of the month whatever the culture's date order.
        txtDesde.EditValue = New Date(Now.Year, Now.Month, 1)
        txtHasta.EditValue = Now
        Listar()
    End Sub

    Private Sub btnEsteAño_Click(sender As System.Object, e As System.EventArgs) Handles btnEsteAño.Click
        txtDesde.EditValue = CDate("01/01/" & Now.Year)
        txtHasta.EditValue = Now
        Listar()
    End Sub

    Private Sub cbxProveedor_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbxProveedor.EditValueChanged
        Listar()
    End Sub

    Private Sub btnProveedorNull_Click(sender As System.Object, e As System.EventArgs) Handles btnProveedorNull.Click
        ' Clearing raises EditValueChanged, which already refreshes the listing.
        cbxProveedor.EditValue = Nothing
    End Sub

End Class
