' Event handlers drive the personnel sales report. The date buttons set txtDesde and txtHasta and
' then call Listar. The lookup handlers list again when a filter changes. The radio buttons pick
' the report kind through the shared TipoReporte field before listing. The chart options call only
' Chart, which redraws from the rows already in the grid. Listar ignores any call made while
' Listando is True, so handlers that fire during setup or during another listing do nothing.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraCharts
Imports Newtonsoft.Json

Imports VELLETEC.ocxReporte

Partial Public Class ocxReportePersonal
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public Enum ENUMTipoReporte
        ClienteVendedor = 1
        '-------------------------------
        Personal = 5
        Comision = 6
        ProductoPersonal = 7
        ''' <summary>
        ''' Producto has the same value as ProductoPersonal, 7, so the Producto branches in Listar
        ''' and Ordenado run when rdbProductoPersonal is checked.
        ''' </summary>
        Producto = ProductoPersonal
        '-------------------------------
        TipoCliente = 10
        ListaPrecio = 11
        Clasificacion3 = 12
        '-------------------------------
        Sucursal = 20
        Caja = 21
    End Enum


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
        ' The day and month are both 01, so the text reads as 1 January whether the culture puts
        ' the day or the month first.
        txtDesde.EditValue = CDate("01/01/" & Now.Year)
        txtHasta.EditValue = Now
        Listar()
    End Sub

    Private Sub btnSucursalNull_Click(sender As System.Object, e As System.EventArgs) Handles btnSucursalNull.Click
        ' Clearing the value raises EditValueChanged when it actually changes, so the shared
        ' handler reloads the list.
        cbxSucursal.EditValue = Nothing
    End Sub
    ''' <summary>
    ''' One handler serves all four lookups, and Listar adds a condition only for those whose
    ''' EditValue is not Nothing.
    ''' </summary>
    Private Sub cbxSucursal_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxSucursal.EditValueChanged, cbxDeposito.EditValueChanged, cbxClasificacion1.EditValueChanged, cbxClasificacion2.EditValueChanged
        Listar()
    End Sub
    Private Sub btnDepositoNull_Click(sender As System.Object, e As System.EventArgs) Handles btnDepositoNull.Click
        cbxDeposito.EditValue = Nothing
    End Sub
    Private Sub btnClasificacion1Null_Click(sender As System.Object, e As System.EventArgs) Handles btnClasificacion1Null.Click
        cbxClasificacion1.EditValue = Nothing
    End Sub
    Private Sub btnClasificacion2Null_Click(sender As System.Object, e As System.EventArgs) Handles btnClasificacion2Null.Click
        cbxClasificacion2.EditValue = Nothing
    End Sub
    ''' <summary>
    ''' Both radio buttons raise this on a switch, so Listar can run twice; Select Case True acts on
    ''' whichever is checked at that moment.
    ''' </summary>
    Private Sub rdbTipoReporte_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbPersonal.CheckedChanged, rdbProductoPersonal.CheckedChanged
        Select Case True
            Case rdbProductoPersonal.Checked
                ' TipoReporte is set before Listar because Listar picks its grouping and sort from
                ' it.
                TipoReporte = ENUMTipoReporte.ProductoPersonal
                Listar()
                cbxOrdenado.Visible = False
                cbxOrdenadoTipo.Visible = False
                lblOrdenado.Visible = False
            Case rdbPersonal.Checked
                TipoReporte = ENUMTipoReporte.Personal
                Listar()
                cbxOrdenado.Visible = True
                cbxOrdenadoTipo.Visible = True
                lblOrdenado.Visible = True
        End Select
    End Sub
    ''' <summary>
    ''' These toggles only redraw the chart from the loaded data, without reloading it.
    ''' </summary>
    Private Sub chkCosto_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCosto.CheckedChanged, chkVenta.CheckedChanged, chkUtilidad.CheckedChanged
        Chart()
    End Sub
    Private Sub dgv_EndSorting(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv.EndSorting
        Select Case TipoReporte
            Case ENUMTipoReporte.Personal
            '-------------------------------------------------------------------------------------------------------
            Case ENUMTipoReporte.ProductoPersonal
        End Select
    End Sub
    ''' <summary>
    ''' Chart reads the checked ranking each time it runs. It plots at most 5, 10, 15 or 20 rows,
    ''' but never more than the grid holds.
    ''' </summary>
    Private Sub rdbRanking5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbRanking5.CheckedChanged, rdbRanking10.CheckedChanged, rdbRanking15.CheckedChanged, rdbRanking20.CheckedChanged
        Chart()
    End Sub
    Private Sub cbxOrdenado_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxOrdenado.SelectedIndexChanged
        Listar()
    End Sub
    ''' <summary>
    ''' For kinds other than Personal and Producto, Listar sorts descending when this combo's
    ''' SelectedIndex is 1 and ascending otherwise.
    ''' </summary>
    Private Sub cbxOrdenadoTipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxOrdenadoTipo.SelectedIndexChanged
        Listar()

    End Sub

End Class
