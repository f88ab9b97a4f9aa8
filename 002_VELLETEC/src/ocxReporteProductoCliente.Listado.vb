' Shows a sales report as a grid and a bar chart of cost, sales and profit per group, and lets the
' user change the report type, date range, filters, sort and how many top rows are charted.
' Filter, date, sort and report-type changes store the choice and call Listar to refill the grid.
' Chart builds its series only from rows already in dgv, so chart-only options (series checkboxes
' and ranking size) redraw without reloading. TipoReporte is the shared state that Ordenado and
' the handlers branch on.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository

Partial Public Class ocxReporteProductoCliente
    Inherits DevExpress.XtraEditors.XtraUserControl

    Enum ENUMTipoReporte
        ClienteVendedor = 1
        Cliente = 5
        ProductoCliente = 7
        ''' <summary>
        ''' Shares the value 7 with ProductoCliente, so a Select Case on either name matches the
        ''' same reports.
        ''' </summary>
        ClienteProducto = ProductoCliente
        TipoCliente = 10
        ListaPrecio = 11
        Clasificacion3 = 12
        Sucursal = 20
        Caja = 21
    End Enum

    ''' <summary>
    ''' Clears the old series first so that repeated calls replace the chart rather than adding to
    ''' it.
    ''' </summary>
    Sub Chart()
        ChartControl1.Series.Clear()
        Dim NumGrupos As Integer
        Dim s1 As New Series("Costo", ViewType.Bar)
        Dim s2 As New Series("Venta", ViewType.Bar)
        Dim s3 As New Series("Utilidad", ViewType.Bar)
        NumGrupos = dgv.RowCount
        ' The ranking options apply only when the grid has more than four rows. With more than
        ' four rows and no ranking option checked, every row is charted.
        If NumGrupos > 4 Then
            If rdbRanking5.Checked = True Then
                NumGrupos = 5
            End If
            If rdbRanking10.Checked = True Then
                NumGrupos = 10
            End If
            If rdbRanking15.Checked = True Then
                NumGrupos = 15
            End If
            If rdbRanking20.Checked = True Then
                NumGrupos = 20
            End If
        End If
        ' Caps the count at the rows available. For example, 12 rows with rdbRanking15 gives 15,
        ' which is cut to 12. With 3 rows the count stays 3 whatever ranking is checked.
        If NumGrupos > dgv.RowCount Then
            NumGrupos = dgv.RowCount
        End If

        Dim i As Integer
        Dim Fila1 As String
        Dim Costo As Decimal
        For i = 0 To NumGrupos - 1
            Fila1 = CSistema.DataGridGetCellValue(dgv, "Grupo1", i)
            ' An empty group name becomes "---" so the bar still has a label on the axis.
            If Fila1 = "" Then Fila1 = "---"
            Costo = CSistema.DataGridGetCellValue(dgv, "TotalCosto", i)
            s1.Points.Add(New SeriesPoint(Fila1, New Double() {Costo}))
        Next

        Dim j As Integer
        Dim Fila2 As String
        Dim Venta As Decimal
        For j = 0 To NumGrupos - 1
            Fila2 = CSistema.DataGridGetCellValue(dgv, "Grupo1", j)
            If Fila2 = "" Then Fila2 = "---"

            Venta = CSistema.DataGridGetCellValue(dgv, "TotalDiscriminado", j)
            s2.Points.Add(New SeriesPoint(Fila2, New Double() {Venta}))
        Next

        Dim k As Integer
        Dim Fila3 As String
        Dim Utilidad As Decimal
        For k = 0 To NumGrupos - 1
            Fila3 = CSistema.DataGridGetCellValue(dgv, "Grupo1", k)
            If Fila3 = "" Then Fila3 = "---"

            Utilidad = CSistema.DataGridGetCellValue(dgv, "Utilidad", k)
            s3.Points.Add(New SeriesPoint(Fila3, New Double() {Utilidad}))
        Next

        ' All three series are always built, but only the checked ones are added. With no box
        ' checked, the chart is empty.
        If chkCosto.Checked = True Then
            ChartControl1.Series.Add(s1)
        End If

        If chkVenta.Checked = True Then
            ChartControl1.Series.Add(s2)
        End If

        If chkUtilidad.Checked = True Then
            ChartControl1.Series.Add(s3)
        End If
        ChartControl1.Legend.Visible = True
    End Sub

    ''' <summary>
    ''' Returns the grid column name to sort by. The two two-level reports use a fixed column. The
    ''' other reports map the text of cbxOrdenado, and any text not listed keeps the default
    ''' "Grupo1".
    ''' </summary>
    Function Ordenado() As String
        Ordenado = "Grupo1"
        Select Case TipoReporte
            Case ENUMTipoReporte.ClienteVendedor
                Ordenado = "Cliente"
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
                    Case Else

                End Select
        End Select
    End Function

    Private Sub ocxReporteProductoCliente_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnActualizar_Click(sender As Object, e As EventArgs) Handles btnActualizar.Click
        Listar()
    End Sub

    Private Sub btnHoy_Click(sender As Object, e As EventArgs) Handles btnHoy.Click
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
        ' Both day and month are 01, so the string gives 1 January of the current year whether the
        ' culture reads day or month first.
        txtDesde.EditValue = CDate("01/01/" & Now.Year)
        txtHasta.EditValue = Now
        Listar()
    End Sub

    Private Sub btnSucursalNull_Click(sender As Object, e As EventArgs) Handles btnSucursalNull.Click
        ' Clearing the filter raises EditValueChanged, which the handler below answers with Listar
        ' when the value actually changes.
        cbxSucursal.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' One handler serves the branch, both classification and the warehouse filters, so any filter
    ''' change reloads the report.
    ''' </summary>
    Private Sub cbxSucursal_EditValueChanged(sender As Object, e As EventArgs) Handles cbxSucursal.EditValueChanged, cbxClasificacion1.EditValueChanged, cbxClasificacion2.EditValueChanged, cbxDeposito.EditValueChanged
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

    Private Sub rdbClienteVendedor_CheckedChanged(sender As Object, e As EventArgs) Handles _
        rdbClienteVendedor.CheckedChanged,
        rdbProductoCliente.CheckedChanged,
        rdbClienteResumen.CheckedChanged,
        rdbTipoCliente.CheckedChanged,
        rdbListaPrecio.CheckedChanged

        ' Checks which button is now checked instead of using sender, so the result is the same
        ' whichever button raised the event.
        If rdbClienteVendedor.Checked = True Then
            TipoReporte = ENUMTipoReporte.ClienteVendedor
            Listar()
            ' The two-level reports sort by a fixed column (see Ordenado), so the user sort
            ' controls are hidden. Exit Sub stops the code further down from showing them again.
            cbxOrdenado.Visible = False
            cbxOrdenadoTipo.Visible = False
            lblOrdenado.Visible = False
            Exit Sub
        End If

        If rdbProductoCliente.Checked = True Then
            TipoReporte = ENUMTipoReporte.ProductoCliente
            Listar()
            cbxOrdenado.Visible = False
            cbxOrdenadoTipo.Visible = False
            lblOrdenado.Visible = False
            Exit Sub
        End If

        If rdbClienteResumen.Checked = True Then
            TipoReporte = ENUMTipoReporte.Cliente
            Listar()
        End If

        If rdbTipoCliente.Checked = True Then
            TipoReporte = ENUMTipoReporte.TipoCliente
            Listar()
        End If

        If rdbListaPrecio.Checked = True Then
            TipoReporte = ENUMTipoReporte.ListaPrecio
            Listar()
        End If

        ' The single-level reports follow the user's sort, so its controls show again.
        cbxOrdenado.Visible = True
        cbxOrdenadoTipo.Visible = True
        lblOrdenado.Visible = True

    End Sub

    Private Sub chkCosto_CheckedChanged(sender As Object, e As EventArgs) Handles _
                chkUtilidad.CheckedChanged, chkVenta.CheckedChanged, chkCosto.CheckedChanged
        ' Redraws from the current grid rows without reloading, so only the series shown change.
        Chart()
    End Sub

    Private Sub dgv_EndSorting(sender As Object, e As EventArgs) Handles dgv.EndSorting
        Select Case TipoReporte
            Case ENUMTipoReporte.ClienteVendedor

            Case ENUMTipoReporte.ProductoCliente

        End Select
    End Sub

    Private Sub rdbRanking5_CheckedChanged(sender As Object, e As EventArgs) Handles _
        rdbRanking5.CheckedChanged, rdbRanking10.CheckedChanged, rdbRanking15.CheckedChanged, rdbRanking20.CheckedChanged
        ' Changing the ranking size only changes how many grid rows Chart reads. No data is
        ' requeried.
        Chart()
    End Sub

    Private Sub cbxOrdenado_SelectedIndexChanged(sender As Object, e As EventArgs) Handles _
        cbxOrdenado.SelectedIndexChanged
        ' A new sort field reloads the report so the new order takes effect.
        Listar()
    End Sub

    Private Sub cbxOrdenadoTipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles _
        cbxOrdenadoTipo.SelectedIndexChanged
        Listar()
    End Sub

    Private Sub rdbProductoCliente_CheckedChanged(sender As Object, e As EventArgs) Handles _
        rdbProductoCliente.CheckedChanged

    End Sub
End Class
