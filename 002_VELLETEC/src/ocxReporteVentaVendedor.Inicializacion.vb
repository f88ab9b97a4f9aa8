' Builds a sales report from VDetalleVenta, grouped by seller, product, customer type or price
' list, in a DevExpress grid, with a bar chart for some report types. Loading the control runs
' Inicializar, which styles the grid and fills the filter combos. The refresh button then runs
' Listar, which builds the query through CReporte from the date range and combos, loads the grid,
' then groups, totals and sorts it, and calls Chart for the customer type and price list reports.
' The Listando flag is shared by these methods: Listar returns at once while it is True.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing.Imaging
Imports DevExpress.Utils

Partial Public Class ocxReporteVentaVendedor
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "METODOS"
    Sub Inicializar()

        ' Listando stays True until the end of this method, so any Listar call reached during
        ' start-up, including one from btnMes_Click, returns without querying.
        Me.Listando = True

        'dgv
        Me.dgv.Appearance.Row.Font = New Font(Me.dgv.Appearance.Row.Font.Name, 8)
        Me.dgv.RowHeight = 25

        Me.dgv.Appearance.HeaderPanel.ForeColor = Color.DimGray

        Me.dgv.Appearance.HeaderPanel.Font = New Font(Me.dgv.Appearance.HeaderPanel.Font.Name, 10, FontStyle.Bold)

        Me.dgv.Appearance.GroupRow.Font = New Font(Me.dgv.Appearance.Row.Font.Name, 12, FontStyle.Regular)
        Me.dgv.Appearance.GroupRow.BackColor = Color.WhiteSmoke
        Me.dgv.Appearance.GroupRow.ForeColor = Color.Black
        ' In a DevExpress group format, {1} is the group value text, so group rows show only the
        ' value without the column caption.
        Me.dgv.GroupFormat = "{1}"
        Me.dgv.GroupRowHeight = 30

        'Ocultamos los indicadores
        Me.dgv.OptionsView.ShowIndicator = False
        Me.dgv.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
        Me.dgv.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False

        Me.dgv.OptionsView.RowAutoHeight = False

        'Cargamos los cbx
        Me.CSistema.SqlToComboBox(Me.cbxSucursal, "Select ID, Descripcion From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)
        Me.CSistema.SqlToComboBox(Me.cbxDeposito, "Select ID, [Suc-Dep] From VDeposito Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)
        Me.CSistema.SqlToComboBox(Me.cbxClasificacion1, "Select ID, Descripcion From VTipoProducto Where IDEntidad=" & vgIDEntidad & " Order By Descripcion", "", True)
        Me.CSistema.SqlToComboBox(Me.cbxClasificacion2, "Select ID, Descripcion From VLinea Where IDEntidad=" & vgIDEntidad & " Order By Descripcion", "", True)

        ' The chart rows start collapsed to zero height; only Listar reopens them, for the report
        ' types that draw a chart.
        Me.TableLayoutPanel1.RowStyles(Me.RowChart).Height = 0
        Me.TableLayoutPanel1.RowStyles(Me.RowChartOption).Height = 0

        'Por defecto ...
        'Actualizamos el tipo
        Me.TipoReporte = ENUMTipoReporte.Vendedor

        Me.btnMes_Click(New Object, New System.EventArgs)

        Me.CambiarFormato()

        Me.Listando = False

    End Sub
    ''' <summary>
    ''' Appends one equality condition to Where when the combo has a value and records the column in
    ''' ColumnasFiltro; the caller must pass an array, which may be empty, since its Count is read.
    ''' </summary>
    Sub AplicarFiltro(ByRef SQL As String, ByVal cbx As DevExpress.XtraEditors.LookUpEdit, ByVal campo As String, ByRef ColumnasFiltro() As String, ByRef Where As String)

        If cbx.EditValue Is Nothing Then
            ' No selection means no condition, so an empty combo leaves the report unfiltered on
            ' that column.
            Exit Sub
        End If

        'Tomamos la longitud auxiliar del vector
        Dim i As Integer = ColumnasFiltro.Count

        'Redimensionamos el vector de columnas
        ReDim Preserve ColumnasFiltro(i)

        'Asignamos el campo
        ColumnasFiltro(i) = campo

        'Agregamos a la sql
        Where = Where & vbCrLf & "And " & ColumnasFiltro(i) & "=" & cbx.EditValue

    End Sub
    ''' <summary>
    ''' Shrinks the period buttons to 60 by 22 only when the HabilitarResolucionBaja setting is on;
    ''' otherwise the designer sizes stay.
    ''' </summary>
    Sub CambiarFormato()

        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then

            Me.btnHoy.Size = New Size(60, 22)
            Me.btnMes.Size = New Size(60, 22)

        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the whole grid on every call: columns, group summaries and chart rows are reset,
    ''' then the query is built, loaded, grouped, formatted, totalled and sorted in that order.
    ''' </summary>
    Sub Listar()

        ' Guards against re-entry while a refresh or Inicializar is running.
        If Me.Listando = True Then
            Exit Sub
        End If

        Me.Listando = True

        Try

        'Limpiamos las columnas
        Me.dgv.Columns.Clear()
        Me.dgv.GroupSummary.Clear()

        ' Collapsed again on each run so a chart left from a customer type or price list report
        ' disappears when another type is listed.
        Me.TableLayoutPanel1.RowStyles(Me.RowChart).Height = 0
        Me.TableLayoutPanel1.RowStyles(Me.RowChartOption).Height = 0

        Dim cReporte As New CReporte
        ' Set only for TipoCliente and ListaPrecio; further down it decides whether the chart rows
        ' open and Chart runs.
        Dim ImponerDecimales As Boolean = False

        With cReporte

            .Columnas = {"Comprobante"}
            .ColumnasSuma = {"Cantidad", "TotalBruto", "TotalSinDescuento", "TotalDescuento", "TotalImpuesto", "TotalDiscriminado", "TotalCosto", "Utilidad"}
            .Tabla = "VDetalleVenta"

            .Agrupado = True

            ' Each type sets the grouping column, which the grid later sees as Grupo1; Sucursal
            ' also groups by Vendedor and keeps the default Comprobante detail column.
            Select Case Me.TipoReporte

                Case ENUMTipoReporte.Vendedor
                    .ColumnasAgrupado = {"Vendedor"}
                    .Columnas = {"Cliente"}
                    .OrderBy = {"Vendedor", "Cliente"}

                Case ENUMTipoReporte.Sucursal

                    .ColumnasAgrupado = {"Vendedor"}

                Case ENUMTipoReporte.Producto
                    .ColumnasAgrupado = {"Producto"}
                    .Columnas = {"Vendedor", "Comprobante"}
                    .OrderBy = {"Vendedor", "Producto"}

                Case ENUMTipoReporte.TipoCliente
                    .ColumnasAgrupado = {"TipoCliente"}
                    ImponerDecimales = True

                Case ENUMTipoReporte.ListaPrecio
                    .ColumnasAgrupado = {"ListaPrecio"}
                    ImponerDecimales = True

            End Select

            ' Only non-annulled sales of the entity between the two dates are read; the date
            ' helper gets True, False for the start and False, True for the end of the range.
            .Where = " Where IDEntidad=" & vgIDEntidad & " And Anulado = 0 and FechaEmision Between '" & Me.CSistema.FormatoFechaDesdeHastaBaseDatos(Me.txtDesde.EditValue, True, False) & "' And '" & Me.CSistema.FormatoFechaDesdeHastaBaseDatos(Me.txtHasta.EditValue, False, True) & "' "

        End With


        'Agregamos los filtros extras
        cReporte.AgregarFiltros(Me.cbxSucursal, "IDSucursal")
        cReporte.AgregarFiltros(Me.cbxDeposito, "IDDeposito")
        cReporte.AgregarFiltros(Me.cbxClasificacion1, "IDTipoProducto")
        cReporte.AgregarFiltros(Me.cbxClasificacion2, "IDLinea")

        ' Must run after all filters are added, since the resulting SQL is what loads the grid.
        cReporte.ArmarSQL()

        Me.CSistema.SqlToDataGrid(Me.dgv, cReporte.SQL, "", 30, True)

        ' An empty result stops here; the Finally clears Listando.
        If Me.dgv.Columns.Count = 0 Then
            Exit Sub
        End If

        ' Every report type returns TotalSinDescuento, shown under the caption Total Venta.
        Me.dgv.Columns("TotalSinDescuento").Caption = "Total Venta"

        Select Case Me.TipoReporte

            Case ENUMTipoReporte.Vendedor
                ' Grouping on Grupo1 and expanding all groups shows each seller's customers under
                ' the seller's row.
                Me.dgv.Columns("Grupo1").Group()
                Me.dgv.ExpandAllGroups()
                Me.dgv.Appearance.GroupButton.BackColor = Color.White

                Me.CSistema.DataGridColumnasBestFill(Me.dgv, {"Cliente"})

            Case ENUMTipoReporte.Sucursal

                Me.CSistema.DataGridColumnasBestFill(Me.dgv, {"Grupo1"})
                Me.dgv.Columns("Grupo1").Group()
                Me.dgv.Columns("Grupo1").Caption = "Vendedor"
                Me.dgv.ExpandAllGroups()

            Case ENUMTipoReporte.Producto
                Me.dgv.Columns("Grupo1").Group()
                Me.dgv.ExpandAllGroups()
                Me.dgv.Appearance.GroupButton.BackColor = Color.White

                Me.CSistema.DataGridColumnasBestFill(Me.dgv, {"Producto"})

            Case ENUMTipoReporte.TipoCliente
                Me.CSistema.DataGridColumnasBestFill(Me.dgv, {"Grupo1"})
                Me.dgv.Columns("Grupo1").Caption = "TipoCliente"

            Case ENUMTipoReporte.ListaPrecio
                Me.CSistema.DataGridColumnasBestFill(Me.dgv, {"Grupo1"})
                Me.dgv.Columns("Grupo1").Caption = "ListaPrecio"

        End Select

        ' Cantidad is in ColumnasSuma, so it is formatted here with the money columns and then
        ' formatted again below according to the CantidadesconDecimales setting.
        Me.CSistema.DataGridColumnasNumericas(Me.dgv, cReporte.ColumnasSuma, False, 2)

        If CBool(vgConfiguracionesTPV("CantidadesconDecimales")) Then
            Me.CSistema.DataGridColumnasNumericas(Me.dgv, {"Cantidad"}, True, 2)
        Else
            Me.CSistema.DataGridColumnasNumericas(Me.dgv, {"Cantidad"}, False, 2)
        End If

        ' Each sum column gets both a group subtotal and a footer total, both shown with N0, so
        ' totals show no decimals.
        For i As Integer = 0 To cReporte.ColumnasSuma.Count - 1

            'Establecemos la sumatoria
            Me.dgv.GroupSummary.Add(DevExpress.Data.SummaryItemType.Sum, cReporte.ColumnasSuma(i), Me.dgv.Columns(cReporte.ColumnasSuma(i)), "{0:N0}")

            Me.dgv.Columns(cReporte.ColumnasSuma(i)).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            Me.dgv.Columns(cReporte.ColumnasSuma(i)).SummaryItem.DisplayFormat = "{0:N0}"

            Me.dgv.Columns(cReporte.ColumnasSuma(i)).Summary.View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder

        Next

        ' Sort orders are set after grouping and summaries are in place. Vendedor and Producto
        ' sort by a fixed column; the other types follow the order combos.
        Select Case Me.TipoReporte

            Case ENUMTipoReporte.Vendedor
                Me.dgv.Columns("Cliente").SortOrder = DevExpress.Data.ColumnSortOrder.Descending

            Case ENUMTipoReporte.Producto
                Me.dgv.Columns("Vendedor").SortOrder = DevExpress.Data.ColumnSortOrder.Descending

            Case Else
                Dim Orden As DevExpress.Data.ColumnSortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                ' Index 1 of cbxOrdenadoTipo means descending; any other index keeps ascending.
                If Me.cbxOrdenadoTipo.SelectedIndex = 1 Then Orden = DevExpress.Data.ColumnSortOrder.Descending
                ' Ordenado returns the column picked in cbxOrdenado for these report types, or
                ' Grupo1 when none matches.
                Me.dgv.Columns(Me.Ordenado()).SortOrder = Orden

        End Select

        ' Only the TipoCliente and ListaPrecio reports reach this, and neither groups the grid, so
        ' Chart reads plain data rows in their sorted order.
        If ImponerDecimales = True Then
            Me.TableLayoutPanel1.RowStyles(Me.RowChart).Height = 35
            Me.TableLayoutPanel1.RowStyles(Me.RowChartOption).Height = 20
            Me.Chart()
        End If

        Finally
            Me.Listando = False
        End Try

    End Sub
    ''' <summary>
    ''' Draws up to three bar series (TotalCosto, TotalDiscriminado, Utilidad) from the first grid
    ''' rows, each labelled by Grupo1.
    ''' </summary>
    Sub Chart()

        'Limpiamos las series
        Me.ChartControl1.Series.Clear()

        Dim CostoSerie As New DevExpress.XtraCharts.Series("Costo", DevExpress.XtraCharts.ViewType.Bar)
        Dim VentaSerie As New DevExpress.XtraCharts.Series("Venta", DevExpress.XtraCharts.ViewType.Bar)
        Dim UtilidadSerie As New DevExpress.XtraCharts.Series("Utilidad", DevExpress.XtraCharts.ViewType.Bar)

        ' By default every row becomes a point.
        Dim cantidadPuntos As Integer = Me.dgv.RowCount

        '1.Establecer limite
        If Me.dgv.RowCount > 4 Then

            If Me.rdbRanking5.Checked = True Then
                cantidadPuntos = 5
            End If

            If Me.rdbRanking10.Checked = True Then
                cantidadPuntos = 10
            End If

            If Me.rdbRanking15.Checked = True Then
                cantidadPuntos = 15
            End If

            If Me.rdbRanking20.Checked = True Then
                cantidadPuntos = 20
            End If

        End If

        '2.Establecer max dgv.RowCount
        If cantidadPuntos > Me.dgv.RowCount Then
            cantidadPuntos = Me.dgv.RowCount
        End If

        'Costo
        For i = 0 To cantidadPuntos - 1

            Dim columna As String = Me.CSistema.DataGridGetCellValue(Me.dgv, "Grupo1", i)

            ' An empty group value is labelled "---" so the bar still gets a readable argument.
            If columna = "" Then
                columna = "---"
            End If

            Dim valor As Decimal = Me.CSistema.DataGridGetCellValue(Me.dgv, "TotalCosto", i)

            CostoSerie.Points.Add(New DevExpress.XtraCharts.SeriesPoint(columna, Convert.ToDouble(valor)))

        Next

        'Venta    
        For i = 0 To cantidadPuntos - 1

            Dim columna As String = Me.CSistema.DataGridGetCellValue(Me.dgv, "Grupo1", i)

            If columna = "" Then
                columna = "---"
            End If

            Dim valor As Decimal = Me.CSistema.DataGridGetCellValue(Me.dgv, "TotalDiscriminado", i)

            VentaSerie.Points.Add(New DevExpress.XtraCharts.SeriesPoint(columna, Convert.ToDouble(valor)))

        Next

        'Utilidad
        For i = 0 To cantidadPuntos - 1

            Dim columna As String = Me.CSistema.DataGridGetCellValue(Me.dgv, "Grupo1", i)

            If columna = "" Then
                columna = "---"
            End If

            Dim valor As Decimal = Me.CSistema.DataGridGetCellValue(Me.dgv, "Utilidad", i)

            UtilidadSerie.Points.Add(New DevExpress.XtraCharts.SeriesPoint(columna, Convert.ToDouble(valor)))

        Next

        ' All three series are built on each call, but only those whose check box is ticked are
        ' added to the chart.
        If Me.chkCosto.Checked = True Then
            Me.ChartControl1.Series.Add(CostoSerie)
        End If

        If Me.chkVenta.Checked = True Then
            Me.ChartControl1.Series.Add(VentaSerie)
        End If

        If Me.chkUtilidad.Checked = True Then
            Me.ChartControl1.Series.Add(UtilidadSerie)
        End If

        Me.ChartControl1.Legend.Visible = True

    End Sub
    ''' <summary>
    ''' Picks the column name Listar sorts on: fixed for the Vendedor and Producto types, otherwise
    ''' taken from the text of cbxOrdenado.
    ''' </summary>
    Function Ordenado() As String

        Dim ord As String = "Grupo1"

        Select Case Me.TipoReporte

            Case ENUMTipoReporte.Vendedor
                ord = "Cliente"

            Case ENUMTipoReporte.Producto
                ord = "Producto"

            Case Else

                ' Text that matches none of the three options, an empty combo included, keeps the
                ' default Grupo1.
                Select Case Me.cbxOrdenado.Text

                    Case "Cantidad"
                        ord = "Cantidad"

                    Case "Total Vendido"
                        ord = "TotalDiscriminado"

                    Case "Utilidad"
                        ord = "Utilidad"

                End Select

        End Select

        Return ord

    End Function
#End Region

#Region "EVENTOS"
    ''' <summary>
    ''' Loading the control runs the one-time setup.
    ''' </summary>
    Private Sub ocxReporteVentaVendedor_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Me.Inicializar()

    End Sub
    ''' <summary>
    ''' Each click reruns the whole query with the current dates and filters.
    ''' </summary>
    Private Sub btnActualizar_Click(sender As System.Object, e As System.EventArgs) Handles btnActualizar.Click

        Me.Listar()

    End Sub
#End Region

End Class
