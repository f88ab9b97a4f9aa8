' Builds grouped sales-detail reports from the VDetalleVenta view and, for the single-level report
' types, a bar chart of cost, sales and profit. Listar turns TipoReporte, the date range and the
' filter combos into a CReporte query and loads the result into dgv. It then sets grouping,
' captions, numeric formats, sum summaries and the sort, and calls Chart when the report type
' allows a chart. Chart and Ordenado read the grid and combos that Listar has just prepared. The
' event handlers re-run Listar whenever dates, filters, report type or ordering change, and re-run
' Chart when series or ranking options change. A shared Listando flag stops a listing from
' starting while another is in progress.
Partial Public Class ocxReporteVentaProducto
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Values are not contiguous, and Listar has no case for any value outside these eight members;
    ''' such a value shows a warning and lists nothing.
    ''' </summary>
    Public Enum ENUMTipoReporte As Integer
        TipoProducto = 1
        Producto = 5
        ProductoCliente = 7
        Clasificacion1 = 10
        Clasificacion2 = 11
        Clasificacion3 = 12
        Sucursal = 20
        Caja = 21
    End Enum

    Public Sub Listar()

        ' Many handlers call Listar, so a call that arrives while a listing is running returns at
        ' once instead of starting a nested one.
        If Listando = True Then
            Exit Sub
        End If

        Listando = True

        ' Columns are rebuilt from the new query, and the check after loading relies on the count
        ' starting at zero.
        dgv.Columns.Clear()

        ' The chart rows stay collapsed unless a chartable report finishes, so every early exit
        ' below leaves the chart hidden.
        TableLayoutPanel1.RowStyles(RowChart).Height = 0
        TableLayoutPanel1.RowStyles(RowChartOption).Height = 0

        Dim CReporte As New CReporte
        Dim MostrarGrid As Boolean = False

        ' These names are summed by the query and reused below for numeric formatting and for
        ' group and footer sums, so each one must exist as a column in the result.
        CReporte.ColumnasSuma = {"Cantidad", "TotalBruto", "TotalDescuento", "TotalImpuesto", "TotalDiscriminado", "TotalCosto", "Utilidad"}
        CReporte.Tabla = "VDetalleVenta"
        CReporte.Agrupado = True

        ' TipoProducto and ProductoCliente add Producto as a detail column beside the group and
        ' leave MostrarGrid False, because their grid is shown nested rather than as one row per
        ' group. The code after loading expects the grouping column to be named Grupo1.
        Select Case TipoReporte

            Case ENUMTipoReporte.TipoProducto
                CReporte.ColumnasAgrupado = {"TipoProducto"}
                CReporte.Columnas = {"Producto"}
                CReporte.OrderBy = {"TipoProducto", "Producto"}

            Case ENUMTipoReporte.Producto
                CReporte.ColumnasAgrupado = {"Producto"}
                MostrarGrid = True

            Case ENUMTipoReporte.ProductoCliente
                CReporte.ColumnasAgrupado = {"Cliente"}
                CReporte.Columnas = {"Producto"}
                CReporte.OrderBy = {"Cliente", "Producto"}

            Case ENUMTipoReporte.Clasificacion1
                CReporte.ColumnasAgrupado = {"TipoProducto"}
                MostrarGrid = True

            Case ENUMTipoReporte.Clasificacion2
                CReporte.ColumnasAgrupado = {"Linea"}
                CReporte.OrderBy = {"Linea"}
                MostrarGrid = True

            Case ENUMTipoReporte.Clasificacion3
                CReporte.ColumnasAgrupado = {"SubLinea"}
                CReporte.OrderBy = {"SubLinea"}
                MostrarGrid = True

            Case ENUMTipoReporte.Sucursal
                CReporte.ColumnasAgrupado = {"Sucursal"}
                CReporte.OrderBy = {"Sucursal"}
                MostrarGrid = True

            Case ENUMTipoReporte.Caja
                CReporte.ColumnasAgrupado = {"ComprobanteCaja"}
                CReporte.Columnas = {"Sucursal", "Deposito", "FechaCaja"}
                CReporte.OrderBy = {"Sucursal", "Deposito", "IDTransaccionCaja"}
                MostrarGrid = True
            ' Listando is cleared before exiting; otherwise the guard would block every later
            ' call.
            Case Else
                MessageBox.Show("Seleccione un tipo de reporte!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Listando = False
                Exit Sub

        End Select

        ' Restricts rows to the current entity, non-voided sales and FechaEmision between the two
        ' date boxes. The two bounds use opposite flag pairs, so the lower and upper limits are
        ' formatted differently.
        CReporte.Where = " Where IDEntidad=" & vgIDEntidad & " And Anulado = 0 and FechaEmision Between '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtDesde.EditValue, True, False) & "' And '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtHasta.EditValue, False, True) & "' "

        ' The filters are added after Where is assigned and before ArmarSQL builds the final text.
        CReporte.AgregarFiltros(cbxSucursal, "IDSucursal")
        CReporte.AgregarFiltros(cbxDeposito, "IDDeposito")
        CReporte.AgregarFiltros(cbxClasificacion1, "IDTipoProducto")
        CReporte.AgregarFiltros(cbxClasificacion2, "IDLinea")
        CReporte.AgregarFiltros(cbxClasificacion3, "IDSubLinea")

        CReporte.ArmarSQL()

        CSistema.SqlToDataGrid(dgv, CReporte.SQL, "", 30, True)

        ' No columns means the query returned nothing usable, so formatting is skipped and the
        ' guard is released.
        If dgv.Columns.Count = 0 Then
            Listando = False
            Exit Sub
        End If


        ' For the nested reports, Grupo1 becomes a grid group and all groups are expanded so the
        ' product rows show; the other types keep a flat list and only get a readable caption.
        Select Case TipoReporte
            Case ENUMTipoReporte.TipoProducto
                dgv.Columns("Grupo1").Group()
                dgv.ExpandAllGroups()
                dgv.Appearance.GroupButton.BackColor = Color.White
                CSistema.DataGridColumnasBestFill(dgv, {"Producto"})

            Case ENUMTipoReporte.Producto
                CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})
                dgv.Columns("Grupo1").Caption = "Producto"

            Case ENUMTipoReporte.Clasificacion1
                CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})
                dgv.Columns("Grupo1").Caption = "Clasificacion 1"

            Case ENUMTipoReporte.Clasificacion2
                CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})
                dgv.Columns("Grupo1").Caption = "Clasificacion 2"

            Case ENUMTipoReporte.Clasificacion3
                CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})
                dgv.Columns("Grupo1").Caption = "Clasificacion 3"

            Case ENUMTipoReporte.ProductoCliente
                dgv.Columns("Grupo1").Group()
                dgv.ExpandAllGroups()
                dgv.Appearance.GroupButton.BackColor = Color.White
                CSistema.DataGridColumnasBestFill(dgv, {"Producto"})

            Case ENUMTipoReporte.Sucursal
                CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})
                dgv.Columns("Grupo1").Caption = "Sucursal"

            Case ENUMTipoReporte.Caja
                CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})
                dgv.Columns("Grupo1").Caption = "Caja"

        End Select

        ' Cantidad is formatted here with the other sums and then formatted again, with 2
        ' decimals, when the TPV configuration allows decimal quantities.
        CSistema.DataGridColumnasNumericas(dgv, CReporte.ColumnasSuma)

        If CBool(vgConfiguracionesTPV("CantidadesconDecimales")) = True Then
            CSistema.DataGridColumnasNumericas(dgv, {"Cantidad"}, True, 2)
        Else
            CSistema.DataGridColumnasNumericas(dgv, {"Cantidad"})
        End If

        dgv.GroupSummary.Clear()
        ' Each summed column gets a per-group sum and a footer sum, both with "{0:N0}", so totals
        ' show without decimals; for example, 1234.6 is shown as "1,235".
        For i As Integer = 0 To CReporte.ColumnasSuma.Count - 1
            dgv.GroupSummary.Add(DevExpress.Data.SummaryItemType.Sum, CReporte.ColumnasSuma(i), dgv.Columns(CReporte.ColumnasSuma(i)), "{0:N0}")
            dgv.Columns(CReporte.ColumnasSuma(i)).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            dgv.Columns(CReporte.ColumnasSuma(i)).SummaryItem.DisplayFormat = "{0:N0}"
            dgv.Columns(CReporte.ColumnasSuma(i)).Summary.View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Next

        ' The nested reports always sort Producto descending. The others sort the column chosen by
        ' Ordenado, descending only when cbxOrdenadoTipo is at index 1.
        Select Case TipoReporte

            Case ENUMTipoReporte.TipoProducto
                dgv.Columns("Producto").SortOrder = DevExpress.Data.ColumnSortOrder.Descending

            Case ENUMTipoReporte.ProductoCliente
                dgv.Columns("Producto").SortOrder = DevExpress.Data.ColumnSortOrder.Descending

            Case Else
                Dim Order = DevExpress.Data.ColumnSortOrder.Ascending

                If cbxOrdenadoTipo.SelectedIndex = 1 Then
                    Order = DevExpress.Data.ColumnSortOrder.Descending
                End If

                dgv.Columns(Ordenado()).SortOrder = Order

        End Select

        ' Only the flat, one-row-per-group reports open the chart rows and draw the chart, after
        ' the sort has been applied.
        If MostrarGrid = True Then
            TableLayoutPanel1.RowStyles(RowChart).Height = 35
            TableLayoutPanel1.RowStyles(RowChartOption).Height = 20
            Chart()
        End If

        Listando = False

    End Sub

    ''' <summary>
    ''' Rebuilds all three series from the grid each time it is called, including from the checkbox
    ''' and ranking handlers.
    ''' </summary>
    Public Sub Chart()

        ChartControl1.Series.Clear()

        Dim SerieGuarani As New DevExpress.XtraCharts.Series("Costo", DevExpress.XtraCharts.ViewType.Bar)
        Dim SerieReal As New DevExpress.XtraCharts.Series("Venta", DevExpress.XtraCharts.ViewType.Bar)
        Dim SerieDolar As New DevExpress.XtraCharts.Series("Utilidad", DevExpress.XtraCharts.ViewType.Bar)

        Dim TopChart As Integer

        ' With 4 rows or fewer, every row is charted; otherwise the checked ranking option sets
        ' the count, which is then capped at the row count. For example, 12 rows with rdbRanking15
        ' gives 15, then 12.
        TopChart = dgv.RowCount
        If TopChart > 4 Then
            If rdbRanking5.Checked = True Then TopChart = 5
            If rdbRanking10.Checked = True Then TopChart = 10
            If rdbRanking15.Checked = True Then TopChart = 15
            If rdbRanking20.Checked = True Then TopChart = 20
        End If

        If TopChart > dgv.RowCount Then TopChart = dgv.RowCount

        ' Reads rows 0 to TopChart-1, so which groups appear follows the sort Listar applied. An
        ' empty group label is shown as "---" so the point still has an argument.
        For i As Integer = 0 To TopChart - 1
            Dim Trabajador As String = CSistema.DataGridGetCellValue(dgv, "Grupo1", i)
            If Trabajador = "" Then Trabajador = "---"
            Dim TotalGuarani As Decimal = CSistema.DataGridGetCellValue(dgv, "TotalCosto", i)
            SerieGuarani.Points.Add(New DevExpress.XtraCharts.SeriesPoint(Trabajador, {TotalGuarani}))
        Next

        ' Sales use TotalDiscriminado, the same column that "Total Vendido" sorts by in Ordenado.
        For i As Integer = 0 To TopChart - 1
            Dim Trabajador As String = CSistema.DataGridGetCellValue(dgv, "Grupo1", i)
            If Trabajador = "" Then Trabajador = "---"
            Dim TotalReal As Decimal = CSistema.DataGridGetCellValue(dgv, "TotalDiscriminado", i)
            SerieReal.Points.Add(New DevExpress.XtraCharts.SeriesPoint(Trabajador, {TotalReal}))
        Next

        For i As Integer = 0 To TopChart - 1
            Dim Trabajador As String = CSistema.DataGridGetCellValue(dgv, "Grupo1", i)
            If Trabajador = "" Then Trabajador = "---"
            Dim TotalDolares As Decimal = CSistema.DataGridGetCellValue(dgv, "Utilidad", i)
            SerieDolar.Points.Add(New DevExpress.XtraCharts.SeriesPoint(Trabajador, {TotalDolares}))
        Next

        ' All series are built, but only the checked ones are added; an unchecked series is
        ' discarded.
        If chkCosto.Checked = True Then ChartControl1.Series.Add(SerieGuarani)
        If chkVenta.Checked = True Then ChartControl1.Series.Add(SerieReal)
        If chkUtilidad.Checked = True Then ChartControl1.Series.Add(SerieDolar)

        ChartControl1.Legend.Visible = True

    End Sub

    ''' <summary>
    ''' Returns the grid column to sort by. It defaults to Grupo1 and returns Producto for the
    ''' nested reports; otherwise it maps the text of cbxOrdenado, so "Total Vendido" gives
    ''' TotalDiscriminado and any unmatched text keeps Grupo1.
    ''' </summary>
    Public Function Ordenado() As String

        Ordenado = "Grupo1"

        Select Case TipoReporte

            Case ENUMTipoReporte.TipoProducto
                Ordenado = "Producto"

            Case ENUMTipoReporte.ProductoCliente
                Ordenado = "Producto"

            Case Else
                Select Case cbxOrdenado.Text

                    Case "Cantidad"
                        Ordenado = "Cantidad"

                    Case "Total Vendido"
                        Ordenado = "TotalDiscriminado"

                    Case "Utilidad"
                        Ordenado = "Utilidad"

                End Select

        End Select

    End Function

#Region "EVENTOS"

    Private Sub ocxReporteVentaProducto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Inicializar()
    End Sub

    Private Sub btnActualizar_Click(sender As Object, e As EventArgs) Handles btnActualizar.Click
        Call Listar()
    End Sub

    ''' <summary>
    ''' Both bounds get the current moment; Listar formats them differently as lower and upper
    ''' limits.
    ''' </summary>
    Private Sub btnHoy_Click(sender As Object, e As EventArgs) Handles btnHoy.Click

        'Hoy
        txtDesde.EditValue = Now
        txtHasta.EditValue = Now

        Call Listar()

    End Sub

    Private Sub btnSemana_Click(sender As Object, e As EventArgs) Handles btnSemana.Click

        txtDesde.EditValue = CSistema.PrimerDiaSemana

        'Hoy
        txtHasta.EditValue = Now

        Call Listar()

    End Sub

    Private Sub btnMes_Click(sender As Object, e As EventArgs) Handles btnMes.Click

        txtDesde.EditValue = CSistema.PrimerDiaMes

        'Hoy
        txtHasta.EditValue = Now

        Call Listar()

    End Sub

    Private Sub btnEsteAño_Click(sender As Object, e As EventArgs) Handles btnEsteAño.Click

        ' Built from text, but the string "01/01/year" reads as 1 January whether the culture puts
        ' day or month first.
        txtDesde.EditValue = CDate("01/01/" & Now.Year)

        'Hoy
        txtHasta.EditValue = Now

        Call Listar()

    End Sub

    ''' <summary>
    ''' Clearing the value raises EditValueChanged, which the shared handler below turns into a new
    ''' listing.
    ''' </summary>
    Private Sub btnSucursalNull_Click(sender As Object, e As EventArgs) Handles btnSucursalNull.Click
        cbxSucursal.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' One handler serves all five filter combos, so any change to a filter re-lists immediately.
    ''' </summary>
    Private Sub cbxSucursal_EditValueChanged(sender As Object, e As EventArgs) Handles cbxSucursal.EditValueChanged, cbxDeposito.EditValueChanged, cbxClasificacion1.EditValueChanged, cbxClasificacion2.EditValueChanged, cbxClasificacion3.EditValueChanged
        Call Listar()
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

    Private Sub btnClasificacion3Null_Click(sender As Object, e As EventArgs) Handles btnClasificacion3Null.Click
        cbxClasificacion3.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' CheckedChanged fires for the option being unchecked as well as for the one being checked, so
    ''' Listar can run on both events; each run uses whichever option is checked at that moment.
    ''' </summary>
    Private Sub rdbTipoReporte_CheckedChanged(sender As Object, e As EventArgs) Handles rdbTipoProducto.CheckedChanged, rdbClasificacion1.CheckedChanged, rdbClasificacion2.CheckedChanged, rdbClasificacion3.CheckedChanged, rdSucursal.CheckedChanged, rdbCaja.CheckedChanged, rdbProducto.CheckedChanged, rdbProductoCliente.CheckedChanged

        ' The nested reports have a fixed sort, so they hide the ordering controls and exit before
        ' the lines at the end make them visible again.
        If rdbTipoProducto.Checked = True Then
            TipoReporte = ENUMTipoReporte.TipoProducto
            Call Listar()
            cbxOrdenado.Visible = False
            cbxOrdenadoTipo.Visible = False
            lblOrdenado.Visible = False
            Exit Sub
        End If

        If rdbProductoCliente.Checked = True Then
            TipoReporte = ENUMTipoReporte.ProductoCliente
            Call Listar()
            cbxOrdenado.Visible = False
            cbxOrdenadoTipo.Visible = False
            lblOrdenado.Visible = False
            Exit Sub
        End If

        If rdbProducto.Checked = True Then
            TipoReporte = ENUMTipoReporte.Producto
            Call Listar()
        End If

        If rdbClasificacion1.Checked Then
            TipoReporte = ENUMTipoReporte.Clasificacion1
            Call Listar()
        End If

        If rdbClasificacion2.Checked = True Then
            TipoReporte = ENUMTipoReporte.Clasificacion2
            Call Listar()
        End If

        If rdbClasificacion3.Checked = True Then
            TipoReporte = ENUMTipoReporte.Clasificacion3
            Call Listar()
        End If

        If rdSucursal.Checked = True Then
            TipoReporte = ENUMTipoReporte.Sucursal
            Call Listar()
        End If

        If rdbCaja.Checked = True Then
            TipoReporte = ENUMTipoReporte.Caja
            Call Listar()
        End If


        ' Reached only by the flat report types, which use cbxOrdenado and cbxOrdenadoTipo in
        ' Listar.
        cbxOrdenado.Visible = True
        cbxOrdenadoTipo.Visible = True
        lblOrdenado.Visible = True

    End Sub

    Private Sub chkCosto_CheckedChanged(sender As Object, e As EventArgs) Handles chkCosto.CheckedChanged, chkVenta.CheckedChanged, chkUtilidad.CheckedChanged
        Call Chart()
    End Sub


    Private Sub dgv_EndSorting(sender As Object, e As EventArgs) Handles dgv.EndSorting

        Select Case TipoReporte
            Case ENUMTipoReporte.TipoProducto

            Case ENUMTipoReporte.ProductoCliente

        End Select

    End Sub

    ''' <summary>
    ''' Changing the ranking redraws the chart from the current grid without querying again.
    ''' </summary>
    Private Sub rdbRanking5_CheckedChanged(sender As Object, e As EventArgs) Handles rdbRanking5.CheckedChanged, rdbRanking10.CheckedChanged, rdbRanking15.CheckedChanged, rdbRanking20.CheckedChanged
        Call Chart()
    End Sub

    ''' <summary>
    ''' The sort is applied only inside Listar, so changing the ordering field or its direction
    ''' re-lists.
    ''' </summary>
    Private Sub cbxOrdenado_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxOrdenado.SelectedIndexChanged
        Call Listar()
    End Sub

    Private Sub cbxOrdenadoTipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxOrdenadoTipo.SelectedIndexChanged
        Call Listar()
    End Sub
#End Region

End Class
