' Lists the current entity's stock-movement detail lines for a date range in a grid, grouped by
' Grupo with SubTotal and Cantidad sums. Listar builds the SQL, narrows it with the branch and
' depot combos, then loads and formats the grid. Date buttons set the range and relist. Changing
' or clearing a combo relists through its EditValueChanged handler. The Listando flag keeps
' listings from nesting.
Partial Public Class ocxReporteMovimientoStock
    Inherits DevExpress.XtraEditors.XtraUserControl

    Enum ENUMTipoReporte
        General = 1

    End Enum

    Sub Listar()

        ' A call that arrives while a listing runs is dropped, not queued.
        If Listando = True Then
            Exit Sub
        End If

        Listando = True

        Try
        dgv.Columns.Clear()

        ' Annulled lines show SubTotal 0, so they add nothing to the group sums, though their
        ' Cantidad still counts.
        Dim consulta As String = "Select Grupo, ID, 'Codigo'=Ref, Producto, CodigoBarra, Cantidad, 'Costo Uni.'=PrecioUnitario, 'SubTotal'=Case When Anulado=1 Then 0 Else Total End From VDetalleMovimiento "
        ' Between includes both ends, so Desde and Hasta on the same day still match that day's
        ' rows.
        Dim consulta2 As String = " Where IDEntidad=" & vgIDEntidad & " And Fecha Between '" & CSistema.FormatoFechaBaseDatos(txtDesde.EditValue) & "' And '" & CSistema.FormatoFechaBaseDatos(txtHasta.EditValue) & "'"

        Dim where As String = consulta2
        Dim Orden As String = " Order By IDTransaccion "


        ' Each combo filters both the entry and the exit column of its kind.
        Call AplicarFiltro(cbxSucursal, "IDSucursalEntrada", where)
        Call AplicarFiltro(cbxSucursal, "IDSucursalSalida", where)
        Call AplicarFiltro(cbxDeposito, "IDDepositoEntrada", where)
        Call AplicarFiltro(cbxDeposito, "IDDepositoSalida", where)


        'Cargamos el DataGrid
        CSistema.SqlToDataGrid(dgv, consulta & where & Orden, "", 30, True)

        'Resumir
        CSistema.DataGridColumnasNumericas(dgv, {"Cantidad", "Costo Uni.", "SubTotal"}, False, 2)
        CSistema.DataGridColumnasIzquierda(dgv, {"ID"})
        ' DataGridColumnasSumatoria adds group sums, so those of the previous listing go first.
        dgv.GroupSummary.Clear()
        CSistema.DataGridColumnasSumatoria(dgv, {"SubTotal", "Cantidad"})
        ' Grouping comes after the sums are set up, so each Grupo shows its own totals.
        dgv.Columns("Grupo").Group()
        dgv.BestFitColumns()
        dgv.ExpandAllGroups()

        Finally
            ' This runs even if the query throws; otherwise Listando would stay True and every
            ' later listing would be skipped.
            Listando = False
        End Try

    End Sub

    Private Sub ocxReporteMovimientoStock_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

    Private Sub btnActualizar_Click(sender As System.Object, e As System.EventArgs) Handles btnActualizar.Click
        Listar()
    End Sub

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
        ' "01/01/" plus the year reads as 1 January whether the culture puts the day or the month
        ' first.
        txtDesde.EditValue = CDate("01/01/" & Now.Year)
        txtHasta.EditValue = Now
        Listar()
    End Sub

    Private Sub btnSucursalNull_Click(sender As System.Object, e As System.EventArgs) Handles btnSucursalNull.Click
        ' Clearing the value raises EditValueChanged, which relists without the branch filter.
        cbxSucursal.EditValue = Nothing
    End Sub

    Private Sub cbxSucursal_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbxSucursal.EditValueChanged
        Listar()
    End Sub

    Private Sub cbxDeposito_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbxDeposito.EditValueChanged
        Listar()
    End Sub

    Private Sub btnDepositoNull_Click(sender As System.Object, e As System.EventArgs) Handles btnDepositoNull.Click
        cbxDeposito.EditValue = Nothing
    End Sub
End Class
