' Builds a sales report from ticket detail rows, grouped by user, client, product, client type or
' price list according to TipoReporte. Inicializar styles the grid, fills the four filter lookups
' for the current entity, hides the chart rows and sets the report type to Usuario. Listar builds
' the query with CReporte and loads it into the grid. It then groups, formats, totals and sorts
' the columns for the current type, and for Vendedor, TipoCliente and ListaPrecio it shows the
' chart area and calls Chart. The shared Listando flag stops Listar from running while Inicializar
' or another Listar is still in progress.
Partial Public Class ocxReporteVentaUsuario
    Inherits DevExpress.XtraEditors.XtraUserControl

    Sub Inicializar()

        ' While Listando is True, Listar returns at its guard, so events raised while the lookups
        ' and dates are being filled do not run a query.
        Listando = True

        ' Propiedades del Grid
        dgv.Appearance.Row.Font = New Font(dgv.Appearance.Row.Font.Name, 8)
        dgv.RowHeight = 25
        dgv.Appearance.HeaderPanel.ForeColor = Color.DimGray
        dgv.Appearance.HeaderPanel.Font = New Font(dgv.Appearance.HeaderPanel.Font.Name, 10, FontStyle.Bold)
        dgv.Appearance.GroupRow.Font = New Font(dgv.Appearance.Row.Font.Name, 12, FontStyle.Regular)
        dgv.Appearance.GroupRow.BackColor = Color.WhiteSmoke
        dgv.Appearance.GroupRow.ForeColor = Color.Black
        ' Group rows show only the group value, with no column caption in front of it.
        dgv.GroupFormat = "{1}"
        dgv.GroupRowHeight = 30
        dgv.OptionsView.ShowIndicator = False
        dgv.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
        dgv.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False
        dgv.OptionsView.RowAutoHeight = False

        'Propiedades
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Descripcion From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)
        CSistema.SqlToComboBox(cbxDeposito, "Select ID, [Suc-Dep] From VDeposito Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)
        CSistema.SqlToComboBox(cbxClasificacion1, "Select ID, Descripcion From VTipoProducto Where IDEntidad=" & vgIDEntidad & " Order By Descripcion", "", True)
        CSistema.SqlToComboBox(cbxClasificacion2, "Select ID, Descripcion From VLinea Where IDEntidad=" & vgIDEntidad & " Order By Descripcion", "", True)

        'Altura de las filas del chart para cuando no se use el chart
        TableLayoutPanel1.RowStyles.Item(RowChart).Height = 0
        TableLayoutPanel1.RowStyles.Item(RowChartOption).Height = 0

        'Tipo de reporte
        TipoReporte = ENUMTipoReporte.Usuario

        btnMes_Click(New Object, New EventArgs)

        CambiarFormato()

        Listando = False

    End Sub

    ''' <summary>
    ''' Adds one equality condition when the lookup has a value and leaves every argument untouched
    ''' when EditValue is Nothing. ColumnasFiltro grows by one slot to hold campo. For example, a
    ''' Where of " Where X=1", campo "IDSucursal" and value 3 gain a new line "And IDSucursal=3".
    ''' </summary>
    Sub AplicarFiltro(ByRef SQL As String, ByVal cbx As DevExpress.XtraEditors.LookUpEdit, ByVal campo As String, ByRef ColumnasFiltro() As String, ByRef Where As String)

        If cbx.EditValue Is Nothing Then

            Exit Sub

        End If

        Dim c As Integer = ColumnasFiltro.Count
        ReDim Preserve ColumnasFiltro(c)

        ColumnasFiltro(c) = campo

        Where = Where & vbCrLf + "And " + ColumnasFiltro(c) & "=" & cbx.EditValue

    End Sub

    Sub CambiarFormato()

        ' Under the low-resolution setting, the two date shortcut buttons shrink to 60 by 22.
        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then
            btnHoy.Size = New Size(60, 22)
            btnMes.Size = New Size(60, 22)
        End If

    End Sub

    Sub Listar()

        ' This guard blocks nested runs. The Finally below resets Listando on every exit, or the
        ' report could never refresh again.
        If Listando = True Then
            Exit Sub
        End If

        Listando = True

        Try

        ' The columns, group summaries and chart rows from the previous run are cleared first, so
        ' a change of report type leaves no stale columns or totals behind.
        dgv.Columns.Clear()
        dgv.GroupSummary.Clear()
        TableLayoutPanel1.RowStyles.Item(RowChart).Height = 0
        TableLayoutPanel1.RowStyles.Item(RowChartOption).Height = 0

        Dim oReporte As New CReporte
        Dim HayGraficos As Boolean = False

        'Columnas por las cual sumar
        oReporte.ColumnasSuma = {"Cantidad", "TotalBruto", "TotalSinDescuento", "TotalDescuento", "TotalImpuesto", "TotalDiscriminado", "TotalCosto", "Utilidad"}

        'Consulta
        oReporte.Tabla = "VDetalleTicket"

        'Agrupacion
        oReporte.Agrupado = True

        'Agrupacion
        Select Case TipoReporte

            'Usuario
            Case ENUMTipoReporte.Usuario
                oReporte.ColumnasAgrupado = {"Usuario"}
                oReporte.Columnas = {"Cliente"}
                oReporte.OrderBy = {"Usuario", "Cliente"}

            'Vendedor
            Case ENUMTipoReporte.Vendedor
                oReporte.ColumnasAgrupado = {"Usuario"}
                HayGraficos = True

            'Producto
            Case ENUMTipoReporte.Producto
                oReporte.ColumnasAgrupado = {"Usuario"}
                oReporte.Columnas = {"Producto"}
                oReporte.OrderBy = {"Usuario", "Producto"}

            'TipoCliente
            Case ENUMTipoReporte.TipoCliente
                oReporte.ColumnasAgrupado = {"TipoCliente"}
                HayGraficos = True

            'ListaPrecio
            Case ENUMTipoReporte.ListaPrecio
                oReporte.ColumnasAgrupado = {"ListaPrecio"}
                HayGraficos = True

        End Select

        'Fechas
        oReporte.Where = " Where IDEntidad=" & vgIDEntidad & " And Anulado = 0 and FechaEmision Between '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtDesde.EditValue, True, False) & "' And '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtHasta.EditValue, False, True) & "' "

        'Condiciones
        oReporte.AgregarFiltros(cbxSucursal, "IDSucursal")
        oReporte.AgregarFiltros(cbxDeposito, "IDDeposito")
        oReporte.AgregarFiltros(cbxClasificacion1, "IDTipoProducto")
        oReporte.AgregarFiltros(cbxClasificacion2, "IDLinea")

        oReporte.ArmarSQL()

        CSistema.SqlToDataGrid(dgv, oReporte.SQL, "", 30, True)

        ' Everything below looks up columns by name, so an empty result must stop here.
        If dgv.Columns.Count = 0 Then
            Exit Sub
        End If

        ' Only the caption changes; later code still refers to the column as TotalSinDescuento.
        dgv.Columns("TotalSinDescuento").Caption = "Total Venta"

        'Agrupacion
        Select Case TipoReporte

            ' The grid names the grouped value Grupo1. Usuario and Producto nest their detail rows
            ' under it and open every group; the flat types just relabel it.
            Case ENUMTipoReporte.Usuario
                dgv.Columns("Grupo1").Group()
                dgv.ExpandAllGroups()
                dgv.Appearance.GroupButton.BackColor = Color.White
                CSistema.DataGridColumnasBestFill(dgv, {"Cliente"})

            Case ENUMTipoReporte.Vendedor
                CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})
                dgv.Columns("Grupo1").Caption = "Vendedor"

            Case ENUMTipoReporte.Producto
                dgv.Columns("Grupo1").Group()
                dgv.ExpandAllGroups()
                dgv.Appearance.GroupButton.BackColor = Color.White
                CSistema.DataGridColumnasBestFill(dgv, {"Producto"})

            Case ENUMTipoReporte.TipoCliente
                CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})
                dgv.Columns("Grupo1").Caption = "TipoCliente"

            Case ENUMTipoReporte.ListaPrecio
                CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})
                dgv.Columns("Grupo1").Caption = "ListaPrecio"

        End Select

        ' All summed columns get two-decimal numeric formatting first. Cantidad is then formatted
        ' again, with the third argument taken from the CantidadesconDecimales setting.
        CSistema.DataGridColumnasNumericas(dgv, oReporte.ColumnasSuma, False, 2)

        If vgConfiguracionesTPV("CantidadesconDecimales") Then
            CSistema.DataGridColumnasNumericas(dgv, {"Cantidad"}, True, 2)
        Else
            CSistema.DataGridColumnasNumericas(dgv, {"Cantidad"}, False, 2)
        End If

        ' Each summed column gets a per-group sum and a footer sum. Both display with N0, so no
        ' decimals.
        For i As Integer = 0 To oReporte.ColumnasSuma.Count - 1
            dgv.GroupSummary.Add(DevExpress.Data.SummaryItemType.Sum, oReporte.ColumnasSuma(i), dgv.Columns(oReporte.ColumnasSuma(i)), "{0:N0}")
            dgv.Columns(oReporte.ColumnasSuma(i)).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            dgv.Columns(oReporte.ColumnasSuma(i)).SummaryItem.DisplayFormat = "{0:N0}"
            dgv.Columns(oReporte.ColumnasSuma(i)).Summary.View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Next

        Select Case TipoReporte

            ' The detail reports sort their detail column in descending order. Every other type
            ' sorts the column returned by Ordenado, descending only when the second entry of
            ' cbxOrdenadoTipo is selected.
            Case ENUMTipoReporte.Usuario
                dgv.Columns("Cliente").SortOrder = DevExpress.Data.ColumnSortOrder.Descending

            Case ENUMTipoReporte.Producto
                dgv.Columns("Producto").SortOrder = DevExpress.Data.ColumnSortOrder.Descending

            Case Else
                Dim Orden As DevExpress.Data.ColumnSortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                If cbxOrdenadoTipo.SelectedIndex = 1 Then Orden = DevExpress.Data.ColumnSortOrder.Descending
                dgv.Columns(Ordenado()).SortOrder = Orden

        End Select

        'graficos
        If HayGraficos = True Then

            ' Chart runs after the sort, so the bars follow the grid's current row order.
            TableLayoutPanel1.RowStyles.Item(RowChart).Height = 35
            TableLayoutPanel1.RowStyles.Item(RowChartOption).Height = 20

            Chart()

        End If

        Finally
            Listando = False
        End Try

    End Sub

    Sub Chart()

        ' Old series are removed so that repeated listings do not stack bars.
        ChartControl1.Series.Clear()

        Dim SeriesCosto As New DevExpress.XtraCharts.Series("Costo", DevExpress.XtraCharts.ViewType.Bar)
        Dim SeriesVenta As New DevExpress.XtraCharts.Series("Venta", DevExpress.XtraCharts.ViewType.Bar)
        Dim SeriesUtilidad As New DevExpress.XtraCharts.Series("Utilidad", DevExpress.XtraCharts.ViewType.Bar)

        ' When the grid has four rows or fewer, all of them are plotted. Otherwise the checked
        ' ranking sets the count, and it is then capped at RowCount. For example, with 12 rows and
        ' Ranking15 checked, 15 is capped to 12. If no ranking is checked, every row is plotted.
        Dim TopX As Integer = dgv.RowCount
        If TopX > 4 Then
            If rdbRanking5.Checked = True Then TopX = 5
            If rdbRanking10.Checked = True Then TopX = 10
            If rdbRanking15.Checked = True Then TopX = 15
            If rdbRanking20.Checked = True Then TopX = 20
        End If
        If TopX > dgv.RowCount Then
            TopX = dgv.RowCount
        End If

        For i As Integer = 0 To TopX - 1

            ' Each point is labelled with the row's group value, and "---" replaces an empty
            ' label. The three loops read the same rows, so the series line up bar for bar.
            Dim Momento As String = CSistema.DataGridGetCellValue(dgv, "Grupo1", i)
            If Momento = "" Then Momento = "---"
            Dim Costo As Decimal = CSistema.DataGridGetCellValue(dgv, "TotalCosto", i)

            ' SeriesPoint takes Double values, so the Decimal is converted.
            SeriesCosto.Points.Add(New DevExpress.XtraCharts.SeriesPoint(Momento, {System.Convert.ToDouble(Costo)}))

        Next

        For i As Integer = 0 To TopX - 1

            Dim Momento As String = CSistema.DataGridGetCellValue(dgv, "Grupo1", i)
            If Momento = "" Then Momento = "---"
            Dim Venta As Decimal = CSistema.DataGridGetCellValue(dgv, "TotalDiscriminado", i)

            SeriesVenta.Points.Add(New DevExpress.XtraCharts.SeriesPoint(Momento, {System.Convert.ToDouble(Venta)}))

        Next

        For i As Integer = 0 To TopX - 1

            Dim Momento As String = CSistema.DataGridGetCellValue(dgv, "Grupo1", i)
            If Momento = "" Then Momento = "---"
            Dim Utilidad As Decimal = CSistema.DataGridGetCellValue(dgv, "Utilidad", i)

            SeriesUtilidad.Points.Add(New DevExpress.XtraCharts.SeriesPoint(Momento, {System.Convert.ToDouble(Utilidad)}))

        Next

        ' All three series are always built, but only those with a checked box are added to the
        ' chart.
        If chkCosto.Checked = True Then ChartControl1.Series.Add(SeriesCosto)
        If chkVenta.Checked = True Then ChartControl1.Series.Add(SeriesVenta)
        If chkUtilidad.Checked = True Then ChartControl1.Series.Add(SeriesUtilidad)

        ChartControl1.Legend.Visible = True

    End Sub

    Function Ordenado() As String

        ' Grupo1 is the default and is kept when cbxOrdenado's text matches none of the cases
        ' below.
        Ordenado = "Grupo1"

        Select Case TipoReporte

            Case ENUMTipoReporte.Usuario
                Ordenado = "Cliente"

            Case ENUMTipoReporte.Producto
                Ordenado = "Producto"

            Case Else

                ' The text shown in the combo is mapped to a grid column. For example, "Total
                ' Vendido" sorts by TotalDiscriminado.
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

    Private Sub ocxReporteVentaUsuario_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Setup runs once, when the control loads.
        Inicializar()

    End Sub

    Private Sub btnActualizar_Click(sender As System.Object, e As System.EventArgs) Handles btnActualizar.Click

        Listar()

    End Sub

    Private Sub btnHoy_Click(sender As System.Object, e As System.EventArgs) Handles btnHoy.Click

        ' Both ends take the current date and time. The date formatting in Listar then builds the
        ' day's bounds from them.
        txtDesde.EditValue = Now()
        txtHasta.EditValue = Now()

        Listar()

    End Sub

End Class
