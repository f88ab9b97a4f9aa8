' Draws a line chart from the DataTable bound to the grid. Rows are grouped by the Sucursal
' column, and each group's Total values are summed per integer Dia value, giving one line series
' per group with one point per distinct Dia. The month buttons call Listar with their month
' number, the refresh button calls it with MesListado, and the load handler calls Inicializar.
' Chart reads whatever table the grid holds when it runs, and a CustomDrawSeriesPoint handler
' formats the point labels.
Imports DevExpress.XtraCharts

Partial Public Class ocxReporteResumenCaja
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public Sub Chart()
        ' Clearing happens before the empty checks, so a missing or empty table leaves a blank
        ' chart rather than stale lines.
        ChartControl1.Series.Clear()

        ' CType throws if the data source is not a DataTable; only Nothing falls through to the
        ' early return.
        Dim dt As DataTable = CType(dgv.GridControl.DataSource, DataTable)
        If dt Is Nothing Then Return

        If dt.Rows.Count = 0 Then Return

        ' The outer key is the Sucursal text, the inner key is the Dia integer, and the value is a
        ' running sum. For example, rows (A,3,10), (A,3,5) and (A,4,2) give A → {3: 15, 4: 2}.
        Dim monthlyData As New Dictionary(Of String, Dictionary(Of Integer, Decimal))
        Dim branchName As String
        Dim month As Integer
        Dim total As Decimal
        For Each dr As DataRow In dt.Rows
            branchName = dr("Sucursal").ToString()
            ' Convert.ToInt32 and Convert.ToDecimal throw on DBNull, so a null Dia or Total cell
            ' aborts the whole chart.
            month = Convert.ToInt32(dr("Dia"))
            total = Convert.ToDecimal(dr("Total"))

            If Not monthlyData.ContainsKey(branchName) Then
                monthlyData(branchName) = New Dictionary(Of Integer, Decimal)
            End If

            If monthlyData(branchName).ContainsKey(month) Then
                monthlyData(branchName)(month) += total
            Else
                monthlyData(branchName)(month) = total
            End If
        Next

        Dim sr As Series
        For Each s As String In monthlyData.Keys
            sr = New Series(s, ViewType.Line)
            For Each k As Integer In monthlyData(s).Keys
                total = monthlyData(s)(k)
                ' The argument is the numeric Dia value, so the X axis places points by that
                ' number.
                sr.Points.Add(New SeriesPoint(k, New Double() {Convert.ToDouble(total)}))
            Next

            ChartControl1.Series.Add(sr)
        Next

        Dim diagram As XYDiagram = CType(ChartControl1.Diagram, XYDiagram)
        diagram.AxisY.Label.NumericOptions.Format = NumericFormat.Number

        ' Removing before adding keeps a single subscription however often Chart runs; without it,
        ' each call would attach one more handler.
        RemoveHandler ChartControl1.CustomDrawSeriesPoint, New CustomDrawSeriesPointEventHandler(AddressOf OnCustomDrawSeriesPoint)
        AddHandler ChartControl1.CustomDrawSeriesPoint, New CustomDrawSeriesPointEventHandler(AddressOf OnCustomDrawSeriesPoint)

        CType(ChartControl1.Diagram, XYDiagram).AxisX.Title.Text = "Día"
        CType(ChartControl1.Diagram, XYDiagram).AxisY.Title.Text = "Total"
        CType(ChartControl1.Diagram, XYDiagram).AxisX.Title.Visible = False
        CType(ChartControl1.Diagram, XYDiagram).AxisY.Title.Visible = False
        ChartControl1.Legend.Visible = False
    End Sub

    Private Sub OnCustomDrawSeriesPoint(sender As Object, e As DevExpress.XtraCharts.CustomDrawSeriesPointEventArgs)
        ' Only the first value is shown, with grouping and two decimals, so 1234.5 becomes
        ' 1,234.50 under a culture using comma groups.
        e.LabelText = String.Format("{0:#,##0.00}", e.SeriesPoint.Values(0))
    End Sub

    Private Sub btnEnero_Click(sender As Object, e As EventArgs) Handles btnEnero.Click
        ' Each month button passes its month number, from 1 for Enero through 12 for Diciembre.
        Listar(1)
    End Sub

    Private Sub btnFebrero_Click(sender As Object, e As EventArgs) Handles btnFebrero.Click
        Listar(2)
    End Sub

    Private Sub btnMarzo_Click(sender As Object, e As EventArgs) Handles btnMarzo.Click
        Listar(3)
    End Sub

    Private Sub btnAbril_Click(sender As Object, e As EventArgs) Handles btnAbril.Click
        Listar(4)
    End Sub

    Private Sub btnMayo_Click(sender As Object, e As EventArgs) Handles btnMayo.Click
        Listar(5)
    End Sub

    Private Sub btnJunio_Click(sender As Object, e As EventArgs) Handles btnJunio.Click
        Listar(6)
    End Sub

    Private Sub btnJulio_Click(sender As Object, e As EventArgs) Handles btnJulio.Click
        Listar(7)
    End Sub

    Private Sub btnAgosto_Click(sender As Object, e As EventArgs) Handles btnAgosto.Click
        Listar(8)
    End Sub

    Private Sub btnSeptiembre_Click(sender As Object, e As EventArgs) Handles btnSeptiembre.Click
        Listar(9)
    End Sub

    Private Sub btnOctubre_Click(sender As Object, e As EventArgs) Handles btnOctubre.Click
        Listar(10)
    End Sub

    Private Sub btnNoviembre_Click(sender As Object, e As EventArgs) Handles btnNoviembre.Click
        Listar(11)
    End Sub

    Private Sub btnDiciembre_Click(sender As Object, e As EventArgs) Handles btnDiciembre.Click
        Listar(12)
    End Sub

    Private Sub ocxReporteResumenCaja_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnActualizar_Click(sender As Object, e As EventArgs) Handles btnActualizar.Click
        ' Refresh repeats the listing for MesListado rather than a fixed month.
        Listar(MesListado)
    End Sub
End Class
