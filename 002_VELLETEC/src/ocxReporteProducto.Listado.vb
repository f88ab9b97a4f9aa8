' Builds a product report inside a DevExpress user control. ListarCompra loads one product's
' purchases from SpViewReporteProducto, keeps those inside the txtDesde–txtHasta range, ranks them
' by quantity, tints each grid row by that rank and plots cost and quantity per date on two line
' charts. ListarTarjeta fills the stock and sold cards from the same procedure. The period buttons
' set txtDesde and txtHasta before calling Listar, so the filter in ListarCompra reads whatever
' range was last chosen. The RowStyle handler turns the colour stored in the hidden Color column
' into the row background.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraCharts

Partial Public Class ocxReporteProducto
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public Sub ListarCompra(ByVal IDProducto As Integer)

        dgvCompra.Appearance.Row.Font = New Font(dgvCompra.Appearance.Row.Font.Name, 8)
        dgvCompra.RowHeight = 15

        CSistema.DataGridFormatoLista(dgvCompra, False)

        ' Focused-cell and focused-row highlighting is switched off so the focused row still shows
        ' its rank colour.
        dgvCompra.OptionsSelection.EnableAppearanceFocusedCell = False
        dgvCompra.OptionsSelection.EnableAppearanceFocusedRow = False

        Dim SQL As String = "Exec SpViewReporteProducto @IDEntidad=" & vgIDEntidad & ", @IDProducto=" & IDProducto & ", @Reporte='COMPRA'"
        Dim dt As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

        ' Only the purchases between the dates of Hoy, Semana, Mes or Año; Todos clears the dates.
        If dt IsNot Nothing AndAlso IsDate(txtDesde.EditValue) AndAlso IsDate(txtHasta.EditValue) Then
            ' Select() returns a copy of the rows, so rows can be deleted while looping. Rows
            ' without a valid Fecha are kept. Only the date part is compared, so both ends of the
            ' range are included.
            For Each dr As DataRow In dt.Select()
                If IsDate(dr("Fecha")) AndAlso (CDate(dr("Fecha")).Date < CDate(txtDesde.EditValue).Date Or CDate(dr("Fecha")).Date > CDate(txtHasta.EditValue).Date) Then dr.Delete()
            Next
            ' Deleted rows are removed here. Later loops read fields from every row in dt.Rows,
            ' and reading a deleted row would fail.
            dt.AcceptChanges()
        End If

        Dim CData As New CData
        CData.OrderDataTable(dt, "Cantidad", True)

        ' Dense ranking: the index goes up by one only when a row's quantity is greater than the
        ' previous row's, and equal quantities share an index. Quantities 2, 2, 5, 8 in that order
        ' get 1, 1, 2, 3.
        Dim Indice As Integer = 0
        Dim Cantidad As Integer = 0
        For Each dr As DataRow In dt.Rows
            If Indice = 0 Then
                dr("Indice") = 1
                Indice = Indice + 1
            Else
                If dr("Cantidad") > Cantidad Then
                    dr("Indice") = Indice + 1
                    Indice = Indice + 1
                Else
                    dr("Indice") = Indice
                End If

            End If
            Cantidad = dr("Cantidad")

        Next

        ' Rows are re-sorted by date for the grid and charts, and each row keeps its Indice.
        CData.OrderDataTable(dt, "Fecha", True)
        CSistema.dtToGrid(dgvCompra, dt)
        CSistema.DataGridColumnasNumericas(dgvCompra, {"Costo", "Cantidad", "Total"}, False, 2)
        CSistema.DataGridColumnasOculas(dgvCompra, {"Color"})

        dgvCompra.BestFitColumns()

        ' Min and max are taken over the grid rows and give the two ends of the colour scale.
        Dim MinIndice As Integer = Integer.MaxValue
        Dim MaxIndice As Integer = Integer.MinValue

        For i As Integer = 0 To dgvCompra.RowCount - 1
            ' Any ",000" suffix is stripped from the Indice text before it is converted to an
            ' integer.
            Dim valor As Integer = Convert.ToInt32(dgvCompra.GetDataRow(i)("Indice").ToString.Replace(",000", ""))
            MinIndice = Math.Min(MinIndice, valor)
            MaxIndice = Math.Max(MaxIndice, valor)
        Next



        For i As Integer = 0 To dgvCompra.RowCount - 1

            Dim valor As Integer = Convert.ToInt32(dgvCompra.GetDataRow(i)("Indice").ToString.Replace(",000", ""))

            ' When all indices are equal this is 0/0, but the first branch below handles that case
            ' before ratio is used.
            Dim ratio As Double = (valor - MinIndice) / (MaxIndice - MinIndice)

            Dim r, g As Integer
            ' One rank gives pure green. Otherwise the colour runs red→yellow→green. With Min 1
            ' and Max 3, index 1 gives (255,0) red, index 2 gives ratio 0.5 and (255,255) yellow,
            ' and index 3 gives ratio 1 and (0,255) green.
            If ((MaxIndice - MinIndice) = 0) Then
                r = 0
                g = 255
            ElseIf (ratio <= 0.5) Then
                r = 255
                g = 255 * (2 * ratio)
            Else
                r = 255 * (2 * (1 - ratio))
                g = 255
            End If


            ' Stored as an ARGB integer in the hidden column, which dgvCompra_RowStyle reads back as the
            ' row background.
            dgvCompra.GetDataRow(i)("Color") = Color.FromArgb(r, g, 0).ToArgb

        Next

        ' Old series are cleared so a new listing does not add lines on top of the previous
        ' product's lines.
        ccCantidad.Series.Clear()
        ccCostoUnitario.Series.Clear()

        Dim CCosto As New DevExpress.XtraCharts.Series("Costo", DevExpress.XtraCharts.ViewType.Line)
        Dim SerieCantidad As New DevExpress.XtraCharts.Series("Cantidad", DevExpress.XtraCharts.ViewType.Line)

        For i = 0 To dgvCompra.RowCount - 1

            Dim Fecha As String = ""

            ' Dates are shown as short-date labels on the chart axis. An empty date becomes "---"
            ' so every row still gets a point.
            Fecha = CSistema.DataGridGetCellValue(dgvCompra, "Fecha", i)
            If IsDate(Fecha) Then

                Dim f As DateTime = CDate(Fecha)

                Fecha = f.ToShortDateString

            End If

            If Fecha = "" Then
                Fecha = "---"
            End If
            Dim costo As Decimal = CSistema.DataGridGetCellValue(dgvCompra, "Costo", i)
            CCosto.Points.Add(New SeriesPoint(Fecha, New Double() {costo}))

            Dim cantidadPunto As Decimal = CSistema.DataGridGetCellValue(dgvCompra, "Cantidad", i)
            SerieCantidad.Points.Add(New SeriesPoint(Fecha, New Double() {cantidadPunto}))

        Next


        ccCantidad.Series.Add(SerieCantidad)
        ccCostoUnitario.Series.Add(CCosto)


    End Sub

    Public Sub ListarTarjeta(ByVal IDProducto As Integer)

        Dim SQL As String = "Exec SpViewReporteProducto @IDEntidad=" & vgIDEntidad & ", @IDProducto=" & IDProducto & ", @Reporte='TARJETA'"
        Dim dt As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

        ' With no card data, the cards show zero and no amount, not the previous product's figures.
        tarStock.Valor = 0
        tarStock.Porcentaje = ""
        tarVenta.Valor = 0
        tarVenta.Porcentaje = ""

        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        tarStock.Titulo = "STOCK"
        tarStock.Valor = dt.Rows(0)("Inventario").ToString
        ' The stock amount is Inventario × CostoPromedio, formatted to 2 decimals.
        tarStock.Porcentaje = CSistema.FormatoNumero(dt.Rows(0)("Inventario") * dt.Rows(0)("CostoPromedio"), False, 2) & " GS."

        tarVenta.Titulo = "VENDIDOS"
        tarVenta.Valor = dt.Rows(0)("Vendido").ToString
        tarVenta.Porcentaje = CSistema.FormatoNumero(dt.Rows(0)("Total").ToString, False, 2) & " GS."

    End Sub

    Private Sub OcxCodigoBarra1_ProductoSeleccionado(ByVal IDProducto As Integer) Handles OcxCodigoBarra1.ProductoSeleccionado
        Listar()
    End Sub

    Private Sub btnActualizar_Click(sender As System.Object, e As System.EventArgs) Handles btnActualizar.Click
        Listar()
    End Sub

    Private Sub ocxReporteProducto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnHoy_Click(sender As Object, e As EventArgs) Handles btnHoy.Click
        ' Both ends are set to now. The filter compares only dates, so the whole day is included.
        txtDesde.EditValue = Now
        txtHasta.EditValue = Now
        Listar()
    End Sub

    Private Sub btnSemana_Click(sender As Object, e As EventArgs) Handles btnSemana.Click
        txtDesde.EditValue = CSistema.PrimerDiaSemana
        txtHasta.EditValue = Now
        Listar()
    End Sub

    Private Sub btnMes_Click(sender As Object, e As EventArgs) Handles btnMes.Click
        txtDesde.EditValue = CSistema.PrimerDiaMes
        txtHasta.EditValue = Now
        Listar()
    End Sub

    Private Sub btnEsteAño_Click(sender As Object, e As EventArgs) Handles btnEsteAño.Click
        txtDesde.EditValue = CSistema.PrimerDiaAño
        txtHasta.EditValue = Now
        Listar()
    End Sub

    Private Sub btnTodos_Click(sender As Object, e As EventArgs) Handles btnTodos.Click
        ' Clearing both editors makes IsDate false in ListarCompra, so no date filter is applied.
        txtDesde.EditValue = Nothing
        txtHasta.EditValue = Nothing
        Listar()
    End Sub

    Private Sub dgvCompra_RowStyle(sender As Object, e As RowStyleEventArgs) Handles dgvCompra.RowStyle

        Dim view As GridView = CType(sender, GridView)
        ' Negative handles are special rows, such as group rows, which have no Color value.
        If e.RowHandle < 0 Then
            Exit Sub
        End If
        ' The stored value is a full ARGB integer with alpha 255. It is read back as text, then
        ' converted to Decimal and then to Int32.
        Dim Color As Decimal = view.GetRowCellDisplayText(e.RowHandle, view.Columns("Color"))
        e.Appearance.BackColor = System.Drawing.Color.FromArgb(Convert.ToInt32(Color))

    End Sub

End Class
