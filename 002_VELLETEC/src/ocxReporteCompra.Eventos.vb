' Date-range presets and the supplier filter for the purchase report. Each preset sets txtDesde
' and txtHasta and then calls Listar, so the grid refreshes at once. Every preset ends the range
' at Now, and only Hoy also moves the start to today. A supplier change lists again too, and while
' Listando is True those calls return without effect.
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
        txtDesde.EditValue = CSistema.PrimerDiaSemana
        txtHasta.EditValue = Now
        Listar()
    End Sub

    Private Sub btnMes_Click(sender As System.Object, e As System.EventArgs) Handles btnMes.Click
        txtDesde.EditValue = CSistema.PrimerDiaMes
        txtHasta.EditValue = Now
        Listar()
    End Sub

    Private Sub btnEsteAño_Click(sender As System.Object, e As System.EventArgs) Handles btnEsteAño.Click
        ' Starts the range on the first day of the current year, so the listing covers the year to
        ' date.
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
