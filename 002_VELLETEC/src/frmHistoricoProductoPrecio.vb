' Shows one product's purchase and sale history for a date range in a grid, summarises its prices
' and costs, and plots both over time. The caller must set IDProducto, Producto and CodigoBarra
' before the form loads, because Load runs Inicializar, which builds the title and then calls
' Actualizar. Actualizar fills the grid, rewrites the prices of purchase rows and numbers the rows
' in the grid itself, then works out the summary boxes. Chart runs last and reads those rewritten
' grid values, so it must follow that pass.
Imports DevExpress.XtraGrid.Views.Grid
Public Class frmHistoricoProductoPrecio

    'CLASES
    Dim CSistema As New CSistema

    'VARIABLES

    Public Property IDProducto As Integer
    Public Property Producto As String
    Public Property CodigoBarra As String

    Sub Inicializar()

        ' The default range covers the last six months up to now; the refresh button reuses
        ' whatever range the user has typed since.
        txtDesde.EditValue = Now.AddMonths(-6)
        txtHasta.EditValue = Now

        'GRID
        CSistema.DataGridFormatoLista(dgv, False)

        ' Producto and CodigoBarra are joined straight into the title, so both should be set
        ' before the form is shown.
        lblTitulo.Text = "HISTORICO DE PRODUCTO - " + Producto + " (" + CodigoBarra + ") "

        Actualizar()

    End Sub

    Sub Actualizar()

        Dim SQL As String

        'ACTUALIZA GRILLA
        SQL = "Select * From VHistoricoProducto Where IDEntidad=" & vgIDEntidad & " And IDProducto=" & IDProducto & " And (Fecha Between '" & CSistema.FormatoFechaBaseDatos(txtDesde.EditValue) & "' And '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtHasta.EditValue, False, True) & "') Order By Fecha"
        ' The query orders rows by Fecha, and the loop below depends on that order, because a
        ' purchase row copies the price of the row just before it.
        CSistema.SqlToDataGrid(dgv, SQL, "", 30, True)

        'OCULTAR COLUMNAS
        CSistema.DataGridColumnasOculas(dgv, {"IDEntidad", "IDProducto"})

        CSistema.DataGridColumnasNumericas(dgv, {"Cantidad", "Costo Uni.", "Precio Uni."}, False, 2)

        dgv.BestFitColumns()

        'CALCULAR
        Dim vPrecioUltimaVenta As Decimal = 0
        Dim vPrecioPromedio As Decimal = 0
        Dim vPrecioMaximo As Decimal = 0
        Dim vPrecioMinimo As Decimal = 0

        Dim vContadorVentas As Integer = 0
        Dim vContadorCompras As Integer = 0

        Dim vCostoPromedio As Decimal = 0
        Dim vCostoMaximo As Decimal = 0
        Dim vCostoMinimo As Decimal = 0

        Dim vPrimerRegistro As Boolean = True

        Dim vIndice As Integer = 0

        For i = 0 To dgv.RowCount - 1

            'CUANDO ES EL PRIMER REGISTRO EL PRECIO = COSTO
            'SINO CUANDO ES COMPRA EL PRECIO = AL ULTIMO PRECIO DE VENTA
            If dgv.GetRowCellValue(i, "OPERACION").ToString = "COMPRA" Then
                ' Example with rows COMPRA cost 10, VENTA price 15, COMPRA cost 12: row 0 gets
                ' price 10, and row 2 gets price 15 from row 1. These filled-in prices then count
                ' toward the price minimum and maximum.
                If vPrimerRegistro = True Then
                    dgv.SetRowCellValue(i, "Precio Uni.", dgv.GetRowCellValue(i, "Costo Uni."))
                Else
                    dgv.SetRowCellValue(i, "Precio Uni.", dgv.GetRowCellValue(i - 1, "Precio Uni."))
                End If
            End If

            If vPrimerRegistro = True Then

                'PRECIO
                If dgv.GetRowCellValue(i, "OPERACION").ToString = "COMPRA" Then
                    ' When the first row is a purchase, the price minimum and maximum start at
                    ' zero. Later rows replace that zero through the checks below.
                    vPrecioMinimo = 0
                    vPrecioMaximo = 0
                Else
                    vPrecioMinimo = dgv.GetRowCellValue(i, "Precio Uni.")
                    vPrecioMaximo = dgv.GetRowCellValue(i, "Precio Uni.")
                End If

                'COSTO
                vCostoMinimo = dgv.GetRowCellValue(i, "Costo Uni.")
                vCostoMaximo = dgv.GetRowCellValue(i, "Costo Uni.")

                vPrimerRegistro = False

            Else

                'PRECIO
                If dgv.GetRowCellValue(i, "Precio Uni.") < vPrecioMinimo Then
                    vPrecioMinimo = dgv.GetRowCellValue(i, "Precio Uni.")
                Else
                    ' A minimum of zero is treated as "not yet set", so the next nonzero price
                    ' takes its place instead of zero staying the minimum.
                    If vPrecioMinimo = 0 Then
                        vPrecioMinimo = dgv.GetRowCellValue(i, "Precio Uni.")
                    End If
                End If

                'COSTO
                If dgv.GetRowCellValue(i, "Costo Uni.") < vCostoMinimo Then
                    vCostoMinimo = dgv.GetRowCellValue(i, "Costo Uni.")
                Else
                    If vCostoMinimo = 0 Then
                        vCostoMinimo = dgv.GetRowCellValue(i, "Costo Uni.")
                    End If
                End If


                'PRECIO
                If dgv.GetRowCellValue(i, "Precio Uni.") > vPrecioMaximo Then
                    vPrecioMaximo = dgv.GetRowCellValue(i, "Precio Uni.")
                End If

                'COSTO
                If dgv.GetRowCellValue(i, "Costo Uni.") > vCostoMaximo Then
                    vCostoMaximo = dgv.GetRowCellValue(i, "Costo Uni.")
                End If

                ' Indice counts from 1 starting at the second row. Chart uses it as the point
                ' label.
                vIndice = vIndice + 1
                dgv.SetRowCellValue(i, "Indice", vIndice)

            End If

            'PRECIO
            If dgv.GetRowCellValue(i, "OPERACION").ToString = "VENTA" Then
                ' Only sale rows feed the price average, so prices copied into purchase rows raise
                ' the maximum but do not change the average.
                vPrecioPromedio = vPrecioPromedio + dgv.GetRowCellValue(i, "Precio Uni.")
                vContadorVentas = vContadorVentas + 1
            End If

            'COSTO
            If dgv.GetRowCellValue(i, "OPERACION").ToString = "COMPRA" Then
                ' Only purchase rows feed the cost average.
                vCostoPromedio = vCostoPromedio + dgv.GetRowCellValue(i, "Costo Uni.")
                vContadorCompras = vContadorCompras + 1
            End If


        Next

        If dgv.RowCount > 0 Then

            'PRECIO
            If vContadorVentas > 0 Then
                ' Example: sales at 15 and 17 give (15 + 17) / 2 = 16.
                vPrecioPromedio = vPrecioPromedio / vContadorVentas
            Else
                vPrecioPromedio = 0
            End If

            'COSTO
            If vCostoPromedio > 0 Then
                vCostoPromedio = vCostoPromedio / vContadorCompras
            Else
                vCostoPromedio = 0
            End If


        End If

        txtPrecioMinimo.EditValue = vPrecioMinimo
        txtPrecioMaximo.EditValue = vPrecioMaximo
        txtPrecioPromedio.EditValue = vPrecioPromedio

        txtCostoMinimo.EditValue = vCostoMinimo
        txtCostoMaximo.EditValue = vCostoMaximo
        txtCostoPromedio.EditValue = vCostoPromedio

        ' This shows how many rows the query returned for the range.
        txtRegistros.EditValue = dgv.RowCount


        ' Chart runs after the grid has been rewritten, so it plots the filled-in purchase prices.
        Chart()


    End Sub

    Sub Chart()

        ' Clearing first stops a refresh from piling new series on top of the old ones.
        ChartControl1.Series.Clear()

        Dim Serie As New DevExpress.XtraCharts.Series("Precio", DevExpress.XtraCharts.ViewType.Line)
        Dim SerieCosto As New DevExpress.XtraCharts.Series("Costo", DevExpress.XtraCharts.ViewType.Line)

        Dim vEtiqueta As String
        Dim vEtiquetaC As String


        For i = 0 To dgv.RowCount - 1

            vEtiqueta = "Precio"
            vEtiquetaC = "Costo"

            ' Both series use the same Indice label, so each price point lines up with the cost
            ' point from the same row.
            vEtiqueta = CSistema.DataGridGetCellValue(dgv, "Indice", i)
            vEtiquetaC = CSistema.DataGridGetCellValue(dgv, "Indice", i)

            Dim vPrecio As Decimal
            Dim vCosto As Decimal

            vPrecio = CSistema.DataGridGetCellValue(dgv, "Precio Uni.", i)
            vCosto = CSistema.DataGridGetCellValue(dgv, "Costo Uni.", i)

            ' Each grid row adds one point to each line, in the grid's date order.
            Serie.Points.Add(New DevExpress.XtraCharts.SeriesPoint(vEtiqueta, {vPrecio}))
            SerieCosto.Points.Add(New DevExpress.XtraCharts.SeriesPoint(vEtiquetaC, {vCosto}))

        Next

        ChartControl1.Series.Add(Serie)
        ChartControl1.Series.Add(SerieCosto)

    End Sub

    Private Sub frmHistoricoProductoPrecio_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

    Private Sub btnActualizar_Click(sender As Object, e As EventArgs) Handles btnActualizar.Click

        Actualizar()

    End Sub

    Private Sub dgv_RowStyle(sender As Object, e As RowStyleEventArgs) Handles dgv.RowStyle

        ' Purchase rows are painted light salmon and sale rows light green, keyed on the OPERACION
        ' text.
        CSistema.DataGridPintar(dgv, e, "OPERACION", "COMPRA", Color.LightSalmon)
        CSistema.DataGridPintar(dgv, e, "OPERACION", "VENTA", Color.LightGreen)

    End Sub

End Class
