' Builds a sales report over VDetalleVenta and shows it in the dgv grid, grouped by customer,
' customer type, price list, seller or product. Inicializar styles the grid, fills the branch,
' warehouse and classification lookups for the current entity, and sets the default sort, report
' type and date buttons. Listar builds the query through CReporte from TipoReporte, the date range
' and the lookups, binds the result, then groups, formats, totals and sorts the columns. The
' Listando flag is shared by both: any Listar call made during setup, or while a listing is
' running, returns at once.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Data

Partial Public Class ocxReporteProductoCliente
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public Sub Inicializar()
        ' Listar exits while this is True, so changing the combos and pressing the month button
        ' below cannot start a listing before setup is complete.
        Listando = True

        'Estilo de la grilla
        dgv.Appearance.Row.Font = New Font(dgv.Appearance.Row.Font.Name, 8)
        dgv.RowHeight = 25

        dgv.Appearance.HeaderPanel.ForeColor = Color.DimGray
        dgv.Appearance.HeaderPanel.Font = New Font(dgv.Appearance.HeaderPanel.Font.Name, 10 _
                                                                                  , FontStyle.Bold)

        dgv.Appearance.GroupRow.Font = New Font(dgv.Appearance.Row.Font.Name, 12 _
                                                                          , FontStyle.Regular)
        dgv.Appearance.GroupRow.BackColor = Color.WhiteSmoke
        dgv.Appearance.GroupRow.ForeColor = Color.Black
        ' In DevExpress group formats, {1} is the group value, so group rows show only the value
        ' and not the column caption.
        dgv.GroupFormat = "{1}"
        dgv.GroupRowHeight = 30

        dgv.OptionsView.ShowIndicator = False
        dgv.OptionsView.ShowHorizontalLines = DefaultBoolean.False
        dgv.OptionsView.ShowVerticalLines = DefaultBoolean.False
        dgv.OptionsView.RowAutoHeight = False

        'Cargamos las cosas al Control
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Descripcion From VSucursal " _
                                          & "Where IDEntidad=" & vgIDEntidad & " " _
                                          & "Order By ID", "", True)

        CSistema.SqlToComboBox(cbxDeposito, "Select ID, [Suc-Dep] From VDeposito " _
                                         & "Where IDEntidad=" & vgIDEntidad & " " _
                                         & "Order By ID", "", True)

        CSistema.SqlToComboBox(cbxClasificacion1, "Select ID, Descripcion From VTipoProducto " _
                                                & "Where IDEntidad=" & vgIDEntidad & " " _
                                                & "Order By Descripcion", "", True)

        CSistema.SqlToComboBox(cbxClasificacion2, "Select ID, Descripcion From VLinea " _
                                                & "Where IDEntidad=" & vgIDEntidad & " " _
                                                & "Order By Descripcion", "", True)

        ' The chart rows stay collapsed until Listar lists a report type that has a chart.
        TableLayoutPanel1.RowStyles(RowChart).Height = 0
        TableLayoutPanel1.RowStyles(RowChartOption).Height = 0

        'Default
        cbxOrdenado.SelectedIndex = 1
        ' Listar reads index 1 of cbxOrdenadoTipo as descending, so the default sort is
        ' descending.
        cbxOrdenadoTipo.SelectedIndex = 1

        'Por Defecto Agrupado por Cliente
        TipoReporte = ENUMTipoReporte.Cliente

        'Botones
        btnMes_Click(New Object, New EventArgs)

        'Formateamos los botones
        CambiarFormato()

        Listando = False

    End Sub

    ''' <summary>
    ''' When the lookup has no value, nothing changes. Otherwise the column name is appended to
    ''' ColumnasFiltro and an equality condition to Where. For example, with two filter columns
    ''' already present and a lookup value of 3 for IDSucursal, the array grows to three elements
    ''' and Where gains a new line reading "And IDSucursal=3".
    ''' </summary>
    Public Sub AplicarFiltro(ByRef SQL As String, ByVal cbx As LookUpEdit, ByVal campo As String, ByRef ColumnasFiltro() As String, ByRef Where As String)

        If cbx.EditValue Is Nothing Then Exit Sub

        ' Count is the current length. ReDim Preserve with that number as the upper bound adds
        ' exactly one slot at the end.
        Dim index As Integer = ColumnasFiltro.Count
        ReDim Preserve ColumnasFiltro(index)
        ColumnasFiltro(index) = campo

        Where = Where & vbCrLf & "And " & ColumnasFiltro(index) & "=" & cbx.EditValue

    End Sub

    Sub CambiarFormato()

        ' Buttons are resized only when the low-resolution setting is on; otherwise they keep
        ' their designed size.
        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then

            btnHoy.Size = New Size(60, 22)
            btnMes.Size = New Size(60, 22)

        End If

    End Sub

    Sub Listar()

        ' Blocks re-entry while Inicializar or another listing is in progress.
        If Listando = True Then Exit Sub

        Listando = True

        'Limpiamos la grilla
        dgv.Columns.Clear()
        ' The chart rows are collapsed on every run, so they appear only when this run sets Chart.
        TableLayoutPanel1.RowStyles(RowChart).Height = 0
        TableLayoutPanel1.RowStyles(RowChartOption).Height = 0

        Dim i As Integer
        Dim oReporte As New CReporte
        Dim mOrdenado As ColumnSortOrder
        Dim Chart As Boolean = False

        'Hacemos hasta el Group
        oReporte.ColumnasSuma = {"Cantidad", "TotalBruto", "TotalDescuento", "TotalImpuesto", "TotalDiscriminado", "TotalCosto", "Utilidad"}

        oReporte.Tabla = "VDetalleVenta"
        oReporte.Agrupado = True

        ' Seller and product reports have two levels: a group column plus a detail column, with an
        ' explicit order. The single-level reports turn on the chart instead.
        Select Case TipoReporte

            Case ENUMTipoReporte.ClienteVendedor

                oReporte.ColumnasAgrupado = {"Vendedor"}
                oReporte.Columnas = {"Cliente"}
                oReporte.OrderBy = {"Vendedor", "Cliente"}

            Case ENUMTipoReporte.Cliente

                oReporte.ColumnasAgrupado = {"Cliente"}
                Chart = True

            Case ENUMTipoReporte.ClienteProducto

                oReporte.ColumnasAgrupado = {"Cliente"}
                oReporte.Columnas = {"Producto"}
                oReporte.OrderBy = {"Cliente", "Producto"}

            Case ENUMTipoReporte.TipoCliente

                oReporte.ColumnasAgrupado = {"TipoCliente"}
                Chart = True

            Case ENUMTipoReporte.ListaPrecio

                oReporte.ColumnasAgrupado = {"ListaPrecio"}
                Chart = True

        End Select

        'Fecha
        oReporte.Where = " Where IDEntidad=" & vgIDEntidad & " And Anulado = 0 and FechaEmision Between '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtDesde.EditValue, True, False) & "' And '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtHasta.EditValue, False, True) & "' "

        'Filtros
        oReporte.AgregarFiltros(cbxSucursal, "IDSucursal")
        oReporte.AgregarFiltros(cbxDeposito, "IDDeposito")
        oReporte.AgregarFiltros(cbxClasificacion1, "IDTipoProducto")
        oReporte.AgregarFiltros(cbxClasificacion2, "IDLinea")

        'Armamos la SQL
        oReporte.ArmarSQL()

        CSistema.SqlToDataGrid(dgv, oReporte.SQL, "", 30, True)

        'Si no existe el campo cancelamos
        If dgv.Columns.Count = 0 Then
            ' The flag must be cleared before leaving early, or every later Listar call would
            ' return immediately.
            Listando = False
            Exit Sub
        End If

        Select Case TipoReporte

            Case ENUMTipoReporte.ClienteVendedor

                ' CReporte returns the grouping column as Grupo1. Grouping the grid by it turns
                ' each seller into a group row with its customers beneath.
                dgv.Columns("Grupo1").Group()
                dgv.ExpandAllGroups()
                dgv.Appearance.GroupButton.BackColor = Color.White

                'Bestfit
                CSistema.DataGridColumnasBestFill(dgv, {"Cliente"})

            Case ENUMTipoReporte.Cliente

                'Bestfit
                CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})
                ' Single-level reports keep Grupo1 as an ordinary column and only change its
                ' caption.
                dgv.Columns("Grupo1").Caption = "Cliente"

            Case ENUMTipoReporte.ClienteProducto

                dgv.Columns("Grupo1").Group()
                dgv.ExpandAllGroups()
                dgv.Appearance.GroupButton.BackColor = Color.White

                'Bestfit
                CSistema.DataGridColumnasBestFill(dgv, {"Producto"})

            Case ENUMTipoReporte.TipoCliente

                'Bestfit
                CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})
                dgv.Columns("Grupo1").Caption = "TipoCliente"

            Case ENUMTipoReporte.ListaPrecio

                'Bestfit
                CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})
                dgv.Columns("Grupo1").Caption = "ListaPrecio"

        End Select

        'Formato de los numericos
        CSistema.DataGridColumnasNumericas(dgv, oReporte.ColumnasSuma, False, 2)

        ' Cantidad is formatted a second time after the general pass, so this setting decides its
        ' final format.
        If vgConfiguracionesTPV("CantidadesconDecimales") Then
            CSistema.DataGridColumnasNumericas(dgv, {"Cantidad"}, True, 2)
        Else
            'Formato de los numericos
            CSistema.DataGridColumnasNumericas(dgv, {"Cantidad"}, False, 2)
        End If

        'Sumas
        dgv.GroupSummary.Clear()
        ' Each summed column gets a per-group total and a footer total, both formatted N0. Totals
        ' therefore show no decimal places, even where the cells are formatted with decimals.
        For i = 0 To oReporte.ColumnasSuma.Count - 1

            dgv.GroupSummary.Add(DevExpress.Data.SummaryItemType.Sum, oReporte.ColumnasSuma(i), dgv.Columns(oReporte.ColumnasSuma(i)), "{0:N0}")

            dgv.Columns(oReporte.ColumnasSuma(i)).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            dgv.Columns(oReporte.ColumnasSuma(i)).SummaryItem.DisplayFormat = "{0:N0}"
            dgv.Columns(oReporte.ColumnasSuma(i)).Summary.View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder

        Next

        Select Case TipoReporte

            Case ENUMTipoReporte.ClienteVendedor

                ' The detail column is sorted descending here, while the grid grouping sets the
                ' order of the group rows.
                dgv.Columns("Cliente").SortOrder = ColumnSortOrder.Descending

            Case ENUMTipoReporte.ClienteProducto

                dgv.Columns("Producto").SortOrder = ColumnSortOrder.Descending

            Case Else

                ' This branch covers Cliente, TipoCliente and ListaPrecio. The column returned by
                ' Ordenado() is sorted in the direction chosen in cbxOrdenadoTipo.
                mOrdenado = ColumnSortOrder.Ascending
                If cbxOrdenadoTipo.SelectedIndex = 1 Then
                    mOrdenado = ColumnSortOrder.Descending
                End If

                dgv.Columns(Ordenado()).SortOrder = mOrdenado

        End Select

        If Chart Then
            ' Only the customer, customer type and price list reports reach this point with Chart
            ' True.
            TableLayoutPanel1.RowStyles(RowChart).Height = 35
            TableLayoutPanel1.RowStyles(RowChartOption).Height = 20
            ' The Me. qualifier is required because the local Boolean Chart hides the method of
            ' the same name.
            Me.Chart()
        End If

        ' Clearing the flag allows the next filter change to list again.
        Listando = False

    End Sub

End Class
