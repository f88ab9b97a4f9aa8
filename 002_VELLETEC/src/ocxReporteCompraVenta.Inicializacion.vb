' Builds a purchase-versus-sales report control: it fills the filter combos, sets default date
' ranges, runs a stored procedure and shows the result in a grid and a chart. Inicializar must run
' first. It sets the shared Listando flag so that the events fired while the combos and dates are
' filled do not start a query. Listar is the single entry point reached from the refresh button,
' the combo changes and the report-type radios. It reads the dates and filters, fills the grid,
' adds a running balance and then redraws the chart from the grid rows. ChartAgrupado draws ranked
' bars from the grid when it is called.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPrinting
Partial Public Class ocxReporteCompraVenta
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public Sub Inicializar()

        ' Listando stays True until the end of setup, so the EditValueChanged events raised while
        ' the combos are filled return early from Listar.
        Listando = True

        'GRILLA
        dgv.Appearance.Row.Font = New Font(dgv.Appearance.Row.Font.Name, 8)
        dgv.RowHeight = 25
        dgv.Appearance.HeaderPanel.ForeColor = Color.DimGray
        dgv.Appearance.HeaderPanel.Font = New Font(dgv.Appearance.HeaderPanel.Font.Name, 10, FontStyle.Bold)

        dgv.Appearance.GroupRow.Font = New Font(dgv.Appearance.Row.Font.Name, 12, FontStyle.Regular)
        dgv.Appearance.GroupRow.BackColor = Color.WhiteSmoke
        dgv.Appearance.GroupRow.ForeColor = Color.Black
        ' Shows only the group value text in group rows, without the column caption.
        dgv.GroupFormat = "{1}"
        dgv.GroupRowHeight = 30
        dgv.OptionsView.ShowIndicator = False
        dgv.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.True
        dgv.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.True
        dgv.OptionsView.RowAutoHeight = False

        'SUCURSAL
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Descripcion From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)

        'TIPO DE PRODUCTO
        CSistema.SqlToComboBox(cbxClasificacion1, "Select ID, Descripcion From VTipoProducto Where IDEntidad=" & vgIDEntidad & " Order By Descripcion", "", True)

        ' The week handlers are called directly to set both date ranges to the first day of the
        ' week through now; the sender and event arguments are not used.
        btnSemanaVentas_Click(New Object, New EventArgs)
        btnSemanaCompras_Click(New Object, New EventArgs)

        'TIPO DE REPORTE:
        TipoReporte = ENUMTipoReporte.AgrupadoClasificacion1

        ' Clearing the flag does not run a query; the first listing happens on the next refresh,
        ' filter change or radio change.
        Listando = False

        CambiarFormato()

    End Sub

    Public Sub CambiarFormato()

        ' When the low-resolution setting is on, four date buttons are shrunk to 60x22 so they fit
        ' a smaller screen.
        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then 'FORMATO PRUEBAS

            btnHoyCompras.Size = New Size(60, 22)
            btnMesCompras.Size = New Size(60, 22)
            btnHoyVentas.Size = New Size(60, 22)
            btnEsteMesVentas.Size = New Size(60, 22)

        End If

    End Sub

    Public Sub AplicarFiltro(ByRef SQL As String, ByVal cbx As DevExpress.XtraEditors.LookUpEdit, ByVal campo As String, ByRef ColumnasFiltro() As String, ByRef Where As String)

        ' An empty combo adds no filter, so the array and the Where text stay unchanged.
        If cbx.EditValue Is Nothing Then
            Exit Sub
        End If

        ' The array grows by one slot and the new field name goes at the end. For example, an
        ' empty array (Count 0) becomes one element holding campo at index 0.
        Dim i As Integer = ColumnasFiltro.Count
        ReDim Preserve ColumnasFiltro(i)
        ColumnasFiltro(i) = campo
        ' Each filter is added on its own line as "And campo=value", with the edit value written
        ' into the text as it stands.
        Where = Where & vbCrLf & "And " & ColumnasFiltro(i) & "=" & cbx.EditValue

    End Sub

    Public Sub Listar()

        ' This re-entry guard blocks nested calls triggered by control events while a listing or
        ' the initial setup is running.
        If Listando = True Then
            Exit Sub
        End If

        Listando = True

        Try

        Dim Tipo As String = ""

        ' Tipo stays empty if neither radio is checked.
        If rdbAgrupado.Checked = True Then
            Tipo = "AGRUPADO"
        End If

        If rdbDetallado.Checked = True Then
            Tipo = "DETALLADO"
        End If

        Dim SQL As String = "Exec SpViewCompraVentaProducto"

        CSistema.ConcatenarParametro(SQL, "@IDEntidad", vgIDEntidad, False)
        CSistema.ConcatenarParametro(SQL, "@DesdeCompra", CSistema.FormatoFechaBaseDatos(txtDesdeCompras.EditValue), False)
        CSistema.ConcatenarParametro(SQL, "@HastaCompra", CSistema.FormatoFechaBaseDatos(txtHastaCompras.EditValue), False)

        CSistema.ConcatenarParametro(SQL, "@DesdeVenta", CSistema.FormatoFechaBaseDatos(txtDesdeVentas.EditValue), False)
        CSistema.ConcatenarParametro(SQL, "@HastaVenta", CSistema.FormatoFechaBaseDatos(txtHastaVentas.EditValue), False)

        CSistema.ConcatenarParametro(SQL, "@Tipo", Tipo, False)

        ' A cleared combo (Nothing) or a non-numeric value leaves out @IDSucursal entirely, so the
        ' procedure runs without that filter.
        If IsNumeric(cbxSucursal.EditValue) = True Then
            CSistema.ConcatenarParametro(SQL, "@IDSucursal", cbxSucursal.EditValue.ToString, False)
        End If

        If IsNumeric(cbxClasificacion1.EditValue) = True Then
            CSistema.ConcatenarParametro(SQL, "@IDTipoProducto", cbxClasificacion1.EditValue.ToString, False)
        End If

        Dim dt As DataTable

        dt = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

        Dim Saldo As Decimal = 0
        ' The balance runs down the rows in the order the procedure returns them. Rows with
        ' Entrada 100, Salida 0 and then Entrada 0, Salida 30 give Saldo 100 and then 70.
        For Each oRow As DataRow In dt.Rows

            'Aplicar Saldo
            oRow("Saldo") = Saldo + oRow("Entrada") - oRow("Salida")
            Saldo = oRow("Saldo")

        Next

        'Grilla
        CSistema.dtToGrid(dgv, dt)

        'Formato
        CSistema.DataGridColumnasNumericas(dgv, {"Cantidad", "PrecioUnitario", "Entrada", "Salida"}, False, 2)
        CSistema.DataGridColumnasOculas(dgv, {"IDEntidad", "IDSucursal", "IDTipoProducto", "FechaVenta", "FechaCompra"})
        CSistema.DataGridColumnasSumatoria(dgv, {"Cantidad", "Entrada", "Salida"})
        dgv.BestFitColumns()

        ' The line chart is redrawn from the grid after every listing, whichever report type is
        ' selected.
        ChartDetallado()

        Finally
            ' The flag is reset in Finally so that a failed query or formatting step does not
            ' block every later listing.
            Listando = False
        End Try

    End Sub

    Public Sub ChartDetallado()

        'Limpiamos las series
        ChartControl1.Series.Clear()

        Dim Series As New DevExpress.XtraCharts.Series("Entrada", ViewType.Line)
        Dim Series2 As New DevExpress.XtraCharts.Series("Salida", ViewType.Line)

        ' Only rows with a positive Entrada become points, so days with zero or negative entries
        ' are skipped rather than drawn at zero. The same rule applies to Salida below.
        For i As Integer = 0 To dgv.RowCount - 1

            Dim Grupo As String = CSistema.DataGridGetCellValue(dgv, "Fecha", i)
            Dim Entrada As Decimal = CSistema.DataGridGetCellValue(dgv, "Entrada", i)

            If Entrada > 0 Then
                Series.Points.Add(New SeriesPoint(Grupo, {Entrada}))
            End If

        Next

        For i As Integer = 0 To dgv.RowCount - 1

            Dim Grupo As String = CSistema.DataGridGetCellValue(dgv, "Fecha", i)
            Dim Salida As Decimal = CSistema.DataGridGetCellValue(dgv, "Salida", i)

            If Salida > 0 Then
                Series2.Points.Add(New SeriesPoint(Grupo, {Salida}))
            End If

        Next

        ChartControl1.Series.Add(Series)
        ChartControl1.Series.Add(Series2)
        ChartControl1.Legend.Visible = True
        ChartControl1.Visible = True

    End Sub

    Public Sub ChartAgrupado()

        'Limpiamos las series
        ChartControl1.Series.Clear()

        Dim CantidadRegistro As Integer

        Dim Series As New DevExpress.XtraCharts.Series("Entrada", ViewType.Bar)
        Dim Series2 As New DevExpress.XtraCharts.Series("Venta", ViewType.Bar)
        Dim Series3 As New DevExpress.XtraCharts.Series("Utilidad", ViewType.Bar)

        CantidadRegistro = dgv.RowCount

        ' The ranking radios only apply when there are more than four rows. With three rows, all
        ' three are drawn whatever ranking is selected. With more rows and no ranking checked, all
        ' rows are drawn.
        If CantidadRegistro > 4 Then

            If rdbRanking5.Checked = True Then
                CantidadRegistro = 5
            End If

            If rdbRanking10.Checked = True Then
                CantidadRegistro = 10
            End If

            If rdbRanking15.Checked = True Then
                CantidadRegistro = 15
            End If

            If rdbRanking20.Checked = True Then
                CantidadRegistro = 20
            End If

        End If

        ' The cap is clamped to the real row count. For example, 12 rows with the top-15 option
        ' selected give 12 bars.
        If CantidadRegistro > dgv.RowCount Then
            CantidadRegistro = dgv.RowCount
        End If

        For i As Integer = 0 To CantidadRegistro - 1

            Dim Grupo As String = CSistema.DataGridGetCellValue(dgv, "Grupo1", i)

            ' An empty group name is shown as "---" so the bar still gets a label.
            If Grupo = "" Then
                Grupo = "---"
            End If

            Dim Monto1 As Decimal = CSistema.DataGridGetCellValue(dgv, "TotalCosto", i)

            Series.Points.Add(New SeriesPoint(Grupo, {Monto1}))

        Next

        For i As Integer = 0 To CantidadRegistro - 1

            Dim Grupo As String = CSistema.DataGridGetCellValue(dgv, "Grupo1", i)

            If Grupo = "" Then
                Grupo = "---"
            End If

            Dim Monto As Decimal = CSistema.DataGridGetCellValue(dgv, "TotalDiscriminado", i)

            Series2.Points.Add(New SeriesPoint(Grupo, {Monto}))

        Next

        For i As Integer = 0 To CantidadRegistro - 1

            Dim Grupo As String = CSistema.DataGridGetCellValue(dgv, "Grupo1", i)

            If Grupo = "" Then
                Grupo = "---"
            End If

            Dim Monto3 As Decimal = CSistema.DataGridGetCellValue(dgv, "Utilidad", i)

            Series3.Points.Add(New SeriesPoint(Grupo, {Monto3}))

        Next

        ' All three series are always built, but only those whose check box is ticked are added to
        ' the chart.
        If chkCosto.Checked = True Then
            ChartControl1.Series.Add(Series)
        End If

        If chkVenta.Checked = True Then
            ChartControl1.Series.Add(Series2)
        End If

        If chkUtilidad.Checked = True Then
            ChartControl1.Series.Add(Series3)
        End If

        ChartControl1.Legend.Visible = True

    End Sub

    Private Sub ocxReporteCompraVenta_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnActualizar_Click(sender As System.Object, e As System.EventArgs) Handles btnActualizar.Click

        Listar()

    End Sub

    Private Sub btnHoyCompras_Click(sender As System.Object, e As System.EventArgs) Handles btnHoyCompras.Click

        txtDesdeCompras.EditValue = Now()
        txtHastaCompras.EditValue = Now()

    End Sub

    Private Sub btnSemanaCompras_Click(sender As System.Object, e As System.EventArgs) Handles btnSemanaCompras.Click

        txtDesdeCompras.EditValue = CSistema.PrimerDiaSemana
        txtHastaCompras.EditValue = Now()

    End Sub

    Private Sub btnMesCompras_Click(sender As System.Object, e As System.EventArgs) Handles btnMesCompras.Click

        txtDesdeCompras.EditValue = CSistema.PrimerDiaMes
        txtHastaCompras.EditValue = Now()

    End Sub

    Private Sub btnEsteAñoCompras_Click(sender As System.Object, e As System.EventArgs) Handles btnEsteAñoCompras.Click

        ' Day and month are both 01, so the text parses to January 1 of the current year whether
        ' the culture reads it day-first or month-first.
        txtDesdeCompras.EditValue = CDate("01/01/" & Now.Year)
        txtHastaCompras.EditValue = Now()

    End Sub

    Private Sub btnSucursalNull_Click(sender As System.Object, e As System.EventArgs) Handles btnSucursalNull.Click
        ' Setting Nothing raises EditValueChanged, which lists again without the branch filter.
        cbxSucursal.EditValue = Nothing
    End Sub

    Private Sub cbxSucursal_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbxSucursal.EditValueChanged, cbxClasificacion1.EditValueChanged

        Listar()
    End Sub

    Private Sub btnClasificacion1Null_Click(sender As System.Object, e As System.EventArgs) Handles btnClasificacion1Null.Click
        cbxClasificacion1.EditValue = Nothing

    End Sub

    Private Sub rdbTipoReporte_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbAgrupado.CheckedChanged, rdbDetallado.CheckedChanged

        ' Selecting Detallado does nothing here. Only switching to Agrupado reloads, and the
        ' Detallado data appears on the next refresh.
        If rdbDetallado.Checked = True Then
        ElseIf rdbAgrupado.Checked = True Then
            Listar()
        End If

    End Sub

    Private Sub btnHoyVentas_Click(sender As System.Object, e As System.EventArgs) Handles btnHoyVentas.Click

        txtDesdeVentas.EditValue = Now()
        txtHastaVentas.EditValue = Now()

    End Sub

End Class
