' Builds a sales report from ticket detail rows over a date range, grouped by staff member,
' customer type or price list depending on TipoReporte, and shows it in a DevExpress grid with an
' optional bar chart. Inicializar styles the grid, fills the filter lookups for the current
' entity, then runs the month shortcut and the layout adjustment. Listar builds a CReporte, runs
' its SQL into the grid, then groups, formats, sums and sorts columns, and for some report types
' calls Chart, which reads the rows already in the grid. The Listando flag is shared: Inicializar
' and Listar both hold it True while they work, and Listar returns at once when it is set.
Imports DevExpress.XtraBars
Partial Public Class ocxReportePersonal
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public Sub Inicializar()

        ' Held True during setup so any Listar call made while the grid is styled and the lookups
        ' load returns immediately.
        Listando = True

        dgv.Appearance.Row.Font = New Font(dgv.Appearance.Row.Font.Name, 8)
        dgv.RowHeight = 25

        dgv.Appearance.HeaderPanel.ForeColor = Color.DimGray
        dgv.Appearance.HeaderPanel.Font = New Font(dgv.Appearance.HeaderPanel.Font.Name, 10, FontStyle.Bold)

        dgv.Appearance.GroupRow.Font = New Font(dgv.Appearance.Row.Font.Name, 12, FontStyle.Regular)
        dgv.Appearance.GroupRow.BackColor = Color.WhiteSmoke
        dgv.Appearance.GroupRow.ForeColor = Color.Black

        dgv.GroupFormat = "{1}"
        dgv.GroupRowHeight = 30
        dgv.OptionsView.ShowIndicator = False
        dgv.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.True
        dgv.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.True
        dgv.OptionsView.RowAutoHeight = False

        ' Each lookup is filled from a view restricted to the current entity, with ID as the key
        ' column.
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Descripcion From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By ID")
        CSistema.SqlToComboBox(cbxDeposito, "Select ID, [Suc-Dep] From VDeposito Where IDEntidad=" & vgIDEntidad & " Order By ID")
        CSistema.SqlToComboBox(cbxClasificacion1, "Select ID, Descripcion From VTipoProducto Where IDEntidad=" & vgIDEntidad & " Order By Descripcion")
        CSistema.SqlToComboBox(cbxClasificacion2, "Select ID, Descripcion From VLinea Where IDEntidad=" & vgIDEntidad & " Order By Descripcion")

        ' Chart rows start collapsed to zero height; Listar opens them only for report types that
        ' draw a chart.
        TableLayoutPanel1.RowStyles(RowChart).Height = 0
        TableLayoutPanel1.RowStyles(RowChartOption).Height = 0
        TipoReporte = ENUMTipoReporte.Personal

        ' Cleared before the month shortcut runs, so a listing started from that call is not
        ' skipped.
        Listando = False

        btnMes_Click(New Object, New EventArgs)

        CambiarFormato()

    End Sub

    ''' <summary>
    ''' Does nothing when no value is picked; otherwise grows ColumnasFiltro by one slot holding
    ''' campo and appends an And clause to Where. Example: two entries, campo "IDSucursal", value 3
    ''' gives three entries and a new line "And IDSucursal=3".
    ''' </summary>
    Sub AplicarFiltro(ByRef SQL As String, cbx As DevExpress.XtraEditors.LookUpEdit, campo As String, ByRef ColumnasFiltro() As String, ByRef Where As String)


        If cbx.EditValue Is Nothing Then
            Exit Sub
        End If

        Dim Indice As Integer = ColumnasFiltro.Count
        ' ReDim Preserve with upper bound Indice (the old count) adds exactly one element and
        ' keeps the existing ones.
        ReDim Preserve ColumnasFiltro(Indice)
        ColumnasFiltro(Indice) = campo
        Where = Where & vbCrLf & "And " & ColumnasFiltro(Indice) & "=" & cbx.EditValue

    End Sub

    Sub CambiarFormato()

        ' Only when the HabilitarResolucionBaja setting is on are the two date shortcut buttons
        ' shrunk; otherwise they keep their designer size.
        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then
            Me.btnHoy.Size = New System.Drawing.Size(60, 22)
            Me.btnMes.Size = New System.Drawing.Size(60, 22)
        End If

    End Sub

    Sub Listar()

        ' Listar exits while a listing is in progress, so the Finally below sets Listando back to
        ' False on every exit, or later listings would be silently skipped.
        If Listando = True Then
            Exit Sub
        End If

        Listando = True

        Try

        ' Cleared on each run because every report type yields different columns, grouping and
        ' summaries.
        dgv.Columns.Clear()
        dgv.GroupSummary.Clear()

        TableLayoutPanel1.RowStyles(RowChart).Height = 0
        TableLayoutPanel1.RowStyles(RowChartOption).Height = 0

        'Creamos el objeto reporte
        Dim Reporte As New CReporte
        ' Becomes True only for Comision, TipoCliente and ListaPrecio, the types with no detail
        ' column.
        Dim AgregarChart As Boolean = False

        ' ColumnasSuma is reused below for numeric formatting and for the sums, so each name must
        ' come back as a grid column.
        Reporte.ColumnasSuma = {"Cantidad", "TotalBruto", "TotalDescuento", "TotalImpuesto", "TotalDiscriminado", "TotalCosto", "Utilidad"}
        Reporte.Tabla = "VDetalleTicket"
        Reporte.Agrupado = True
        ' Personal and Producto add a detail column, giving one row per staff member and customer
        ' or product; the other types return one row per group value.
        Select Case TipoReporte
            Case ENUMTipoReporte.Personal
                Reporte.ColumnasAgrupado = {"Personal"}
                Reporte.Columnas = {"Cliente"}
                Reporte.OrderBy = {"Personal", "Cliente"}
            Case ENUMTipoReporte.Comision
                Reporte.ColumnasAgrupado = {"Personal"}
                AgregarChart = True
            Case ENUMTipoReporte.Producto
                Reporte.ColumnasAgrupado = {"Personal"}
                Reporte.Columnas = {"Producto"}
                Reporte.OrderBy = {"Personal", "Producto"}
            Case ENUMTipoReporte.TipoCliente
                Reporte.ColumnasAgrupado = {"TipoCliente"}
                AgregarChart = True
            Case ENUMTipoReporte.ListaPrecio
                Reporte.ColumnasAgrupado = {"ListaPrecio"}
                AgregarChart = True
        End Select

        'WHERE
        Reporte.Where = " Where IDEntidad=" & vgIDEntidad & " And Anulado = 0 and FechaEmision Between '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtDesde.EditValue, True, False) & "' And '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtHasta.EditValue, False, True) & "' "
        ' Each lookup maps to its ID column and narrows the base condition above, which keeps this
        ' entity's non-cancelled tickets issued between the two dates.
        Reporte.AgregarFiltros(cbxSucursal, "IDSucursal")
        Reporte.AgregarFiltros(cbxDeposito, "IDDeposito")
        Reporte.AgregarFiltros(cbxClasificacion1, "IDTipoProducto")
        Reporte.AgregarFiltros(cbxClasificacion2, "IDLinea")

        'ejecutamos la consulta
        Reporte.ArmarSQL()
        ' The grid's columns come from the query result, so nothing can be grouped or formatted
        ' before this call.
        CSistema.SqlToDataGrid(Me.dgv, Reporte.SQL, , 30)

        ' No columns means the query returned nothing to show.
        If dgv.Columns.Count = 0 Then
            Exit Sub
        End If

        'GROUPS, EN EL CASO DE QUE SE HA PEDIDO EN LAS OPCIONES DE ARRIBA
        Select Case TipoReporte
            Case ENUMTipoReporte.Personal
                ' Grupo1 holds the first grouping value; grouping on it, with GroupFormat "{1}",
                ' gives one group row per staff member showing only its value.
                dgv.Columns("Grupo1").Group()
                dgv.ExpandAllGroups()
                dgv.Appearance.GroupButton.BackColor = Color.White
                CSistema.DataGridColumnasBestFill(dgv, {"Cliente"})
            Case ENUMTipoReporte.Comision
                CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})
                dgv.Columns("Grupo1").Caption = "Personal"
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

        'SUMAS Y ESTILOS
        CSistema.DataGridColumnasNumericas(dgv, Reporte.ColumnasSuma, False, 2)
        ' Cantidad is formatted again after the general pass, with the flag taken from the
        ' CantidadesconDecimales setting.
        If vgConfiguracionesTPV("CantidadesconDecimales") Then
            CSistema.DataGridColumnasNumericas(dgv, {"Cantidad"}, True, 2)
        Else
            CSistema.DataGridColumnasNumericas(dgv, {"Cantidad"}, False, 2)
        End If

        'SUMS
        Dim i As Integer
        ' Each summed column gets a sum on every group row and in the column footer, both in N0,
        ' so 1234.56 and 10.4 in one group show as 1,245 in that group's row.
        For i = 0 To Reporte.ColumnasSuma.Count - 1
            dgv.GroupSummary.Add(DevExpress.Data.SummaryItemType.Sum, Reporte.ColumnasSuma(i), dgv.Columns(Reporte.ColumnasSuma(i)), "{0:N0}")
            dgv.Columns(Reporte.ColumnasSuma(i)).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            dgv.Columns(Reporte.ColumnasSuma(i)).SummaryItem.DisplayFormat = "{0:N0}"
            dgv.Columns(Reporte.ColumnasSuma(i)).Summary.View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Next

        'ORDENAR 
        Select Case TipoReporte
            Case ENUMTipoReporte.Personal
                ' Detail reports sort their detail column descending; the others sort the column
                ' Ordenado picks, ascending unless the second option of cbxOrdenadoTipo is chosen.
                dgv.Columns("Cliente").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
            Case ENUMTipoReporte.Producto
                dgv.Columns("Producto").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
            Case Else
                Dim SortOrder As DevExpress.Data.ColumnSortOrder
                SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                If cbxOrdenadoTipo.SelectedIndex = 1 Then SortOrder = DevExpress.Data.ColumnSortOrder.Descending
                dgv.Columns(Ordenado()).SortOrder = SortOrder

        End Select

        ' Rows reopen only here; since they were zeroed at the start, switching to a detail report
        ' hides the chart again.
        If AgregarChart = True Then
            TableLayoutPanel1.RowStyles(RowChart).Height = 35
            TableLayoutPanel1.RowStyles(RowChartOption).Height = 20
            Chart()

        End If

        Finally
            Listando = False
        End Try
    End Sub

    ''' <summary>
    ''' Builds three bar series (cost, net sales as TotalDiscriminado, profit) from the first
    ''' Cantidad rows, so the bars follow whatever order Listar applied.
    ''' </summary>
    Sub Chart()

        ChartControl1.Series().Clear()

        Dim sCosto As New DevExpress.XtraCharts.Series("Costo", DevExpress.XtraCharts.ViewType.Bar)
        Dim sVenta As New DevExpress.XtraCharts.Series("Venta", DevExpress.XtraCharts.ViewType.Bar)
        Dim sUtilidad As New DevExpress.XtraCharts.Series("Utilidad", DevExpress.XtraCharts.ViewType.Bar)

        Dim i As Integer
        Dim Cantidad As Integer = dgv.RowCount

        'Ranking 
        If dgv.RowCount > 4 Then
            If rdbRanking5.Checked = True Then Cantidad = 5
            If rdbRanking10.Checked = True Then Cantidad = 10
            If rdbRanking15.Checked = True Then Cantidad = 15
            If rdbRanking20.Checked = True Then Cantidad = 20
        End If

        ' Clamps the ranking to the rows present: 8 rows with rdbRanking10 checked gives Cantidad
        ' 10, cut back to 8.
        If Cantidad > dgv.RowCount Then
            Cantidad = dgv.RowCount
        End If

        'Cargamos item por item en los ejes
        For i = 0 To Cantidad - 1
            Dim xCosto As String = CSistema.DataGridGetCellValue(Me.dgv, "Grupo1", i)
            ' An empty group value is labelled "---" so its bar still has an argument on the axis.
            If xCosto = "" Then
                xCosto = "---"
            End If

            Dim yCosto As Decimal = CSistema.DataGridGetCellValue(Me.dgv, "TotalCosto", i)
            sCosto.Points().Add(New DevExpress.XtraCharts.SeriesPoint(xCosto, {yCosto}))

        Next

        For i = 0 To Cantidad - 1
            Dim xVenta As String = CSistema.DataGridGetCellValue(Me.dgv, "Grupo1", i)
            If xVenta = "" Then
                xVenta = "---"
            End If

            Dim yVenta As Decimal = CSistema.DataGridGetCellValue(Me.dgv, "TotalDiscriminado", i)

            sVenta.Points().Add(New DevExpress.XtraCharts.SeriesPoint(xVenta, {yVenta}))

        Next

        For i = 0 To Cantidad - 1

            Dim xUtilidad As String = CSistema.DataGridGetCellValue(Me.dgv, "Grupo1", i)
            If xUtilidad = "" Then
                xUtilidad = "---"
            End If

            Dim yUtilidad As Decimal = CSistema.DataGridGetCellValue(Me.dgv, "Utilidad", i)

            sUtilidad.Points().Add(New DevExpress.XtraCharts.SeriesPoint(xUtilidad, {yUtilidad}))

        Next

        ' All three series are always built; only the checked ones are added, so a change to the
        ' boxes shows on the next Chart call.
        If chkCosto.Checked = True Then ChartControl1.Series().Add(sCosto)
        If chkVenta.Checked = True Then ChartControl1.Series().Add(sVenta)
        If chkUtilidad.Checked = True Then ChartControl1.Series().Add(sUtilidad)

        ChartControl1.Legend.Visible = True

    End Sub

    ''' <summary>
    ''' Returns the column Listar sorts by: the detail column for Personal and Producto, otherwise
    ''' the column matching the cbxOrdenado caption, with "Total Vendido" mapped to
    ''' TotalDiscriminado and any other text leaving Grupo1.
    ''' </summary>
    Function Ordenado() As String

        Ordenado = "Grupo1"

        Select Case TipoReporte
            Case ENUMTipoReporte.Personal
                Ordenado = "Cliente"
            Case ENUMTipoReporte.Producto
                Ordenado = "Producto"
            Case Else
                Select Case cbxOrdenado.Text

                    Case "Cantidad"
                        Ordenado = "Cantidad"
                    Case "Total Vendido"
                        Ordenado = "TotalDiscriminado"
                    Case "Utilidad"
                        Ordenado = "Utilidad"
                    Case Else


                End Select

        End Select


    End Function

#Region "EVENTOS"

    ''' <summary>
    ''' Setup runs once, when the control loads.
    ''' </summary>
    Private Sub ocxReportePersonal_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

    Private Sub btnActualizar_Click(sender As Object, e As EventArgs) Handles btnActualizar.Click
        Listar()

    End Sub

#End Region

    ''' <summary>
    ''' Sets both ends of the range to the current moment and lists right away.
    ''' </summary>
    Private Sub btnHoy_Click(sender As Object, e As EventArgs) Handles btnHoy.Click
        txtDesde.EditValue = Now
        txtHasta.EditValue = Now
        Listar()
    End Sub


End Class
