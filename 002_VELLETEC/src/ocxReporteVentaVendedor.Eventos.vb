' Event handlers for a sales-by-seller report control, which turn user input into either a data
' reload through Listar or only a chart redraw through Chart. The date shortcut buttons fill
' txtDesde and txtHasta and then reload. Any change to the branch, warehouse or classification
' combos also reloads. The report-type radios set the shared TipoReporte field before reloading
' and show the ordering controls only in seller mode.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Localization
Imports Newtonsoft.Json
Imports DevExpress.XtraEditors


Partial Public Class ocxReporteVentaVendedor
    Inherits DevExpress.XtraEditors.XtraUserControl


    Private Sub btnHoy_Click(sender As Object, e As EventArgs) Handles btnHoy.Click
        ' Both ends get the same current moment, time of day included, so the range covers only
        ' today.
        txtDesde.EditValue = Now()
        txtHasta.EditValue = Now()
        Listar()
    End Sub

    Private Sub btnSemana_Click(sender As Object, e As EventArgs) Handles btnSemana.Click
        txtDesde.EditValue = CSistema.PrimerDiaSemana

        txtHasta.EditValue = Now()
        Listar()
    End Sub

    Private Sub btnMes_Click(sender As Object, e As EventArgs) Handles btnMes.Click
        txtDesde.EditValue = CSistema.PrimerDiaMes
        txtHasta.EditValue = Now()
        Listar()
    End Sub

    Private Sub btnEsteAño_Click(sender As Object, e As EventArgs) Handles btnEsteAño.Click
        ' The text "01/01/" plus the year, for example "01/01/2025", reads as January 1 whether
        ' the culture puts day or month first.
        txtDesde.EditValue = CDate("01/01/" & Now.Year)
        txtHasta.EditValue = Now()
        Listar()
    End Sub

    Private Sub btnSucursalNull_Click(sender As Object, e As EventArgs) Handles btnSucursalNull.Click
        ' Clearing EditValue raises EditValueChanged, so the handler below reloads the report
        ' without the branch filter. The three other clear buttons work the same way.
        cbxSucursal.EditValue = Nothing
    End Sub


    ''' <summary>
    ''' One handler serves all four filter combos, so any filter change triggers a full Listar.
    ''' </summary>
    Private Sub cbxSucursal_EditValueChanged(sender As Object, e As EventArgs) Handles cbxSucursal.EditValueChanged, cbxClasificacion2.EditValueChanged, cbxClasificacion1.EditValueChanged, cbxDeposito.EditValueChanged
        Listar()
    End Sub


    Private Sub btnDepositoNull_Click(sender As Object, e As EventArgs) Handles btnDepositoNull.Click
        cbxDeposito.EditValue = Nothing
    End Sub

    Private Sub btnClasificacion1Null_Click(sender As Object, e As EventArgs) Handles btnClasificacion1Null.Click
        cbxClasificacion1.EditValue = Nothing
    End Sub

    Private Sub btnClasificacion2Null_Click(sender As Object, e As EventArgs) Handles btnClasificacion2Null.Click
        cbxClasificacion2.EditValue = Nothing
    End Sub


    Private Sub rdbTipoReporte_CheckedChanged(sender As Object, e As EventArgs) Handles rdbVendedor.CheckedChanged, rdbProductoVendedor.CheckedChanged
        ' Both radios route here and one switch raises the event for each. The branch follows
        ' whichever radio is checked now, not the sender. TipoReporte is set before Listar so the
        ' reload uses the new mode.
        If rdbProductoVendedor.Checked = True Then
            TipoReporte = ENUMTipoReporte.ProductoVendedor
            Listar()
            cbxOrdenado.Visible = False
            cbxOrdenadoTipo.Visible = False
            lblOrdenado.Visible = False
        ElseIf rdbVendedor.Checked = True Then
            TipoReporte = ENUMTipoReporte.Vendedor
            Listar()
            cbxOrdenado.Visible = True
            cbxOrdenadoTipo.Visible = True
            lblOrdenado.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Showing or hiding cost, profit or sales only redraws the chart from data already loaded.
    ''' </summary>
    Private Sub chkCosto_CheckedChanged(sender As Object, e As EventArgs) Handles chkCosto.CheckedChanged, chkUtilidad.CheckedChanged, chkVenta.CheckedChanged
        Chart()
    End Sub


  
    Private Sub dgv_EndSorting(sender As Object, e As EventArgs) Handles dgv.EndSorting
        Select Case TipoReporte
            Case ENUMTipoReporte.ProductoVendedor

            Case ENUMTipoReporte.ClienteVendedor

        End Select
    End Sub

    ''' <summary>
    ''' Changing the ranking size only redraws the chart without reloading.
    ''' </summary>
    Private Sub rdbRanking5_CheckedChanged(sender As Object, e As EventArgs) Handles rdbRanking20.CheckedChanged, rdbRanking15.CheckedChanged, rdbRanking5.CheckedChanged, rdbRanking10.CheckedChanged
        Chart()
    End Sub

    Private Sub cbxOrdenado_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxOrdenado.SelectedIndexChanged
        Listar()
    End Sub

    Private Sub cbxOrdenadoTipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxOrdenadoTipo.SelectedIndexChanged
        Listar()
    End Sub

    Private Sub rdbProductoCliente_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Public Enum ENUMTipoReporte As Integer
        ClienteVendedor = 1
        Vendedor = 5
        ProductoVendedor = 7
        ''' <summary>
        ''' Producto shares the value 7 with ProductoVendedor, so code that compares TipoReporte
        ''' cannot tell the two apart.
        ''' </summary>
        Producto = ProductoVendedor
        TipoCliente = 10
        ListaPrecio = 11
        Clasificacion3 = 12
        Sucursal = 20
        Caja = 21
    End Enum
End Class
