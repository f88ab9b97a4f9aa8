' Lists receipts for a date range and branch, grouped by customer, in a DevExpress grid with
' per-group and footer sums. Listar configures a CReporte, has it compose the SQL, loads the grid
' from it, then formats columns and summaries. Date shortcut buttons set both date editors and
' call Listar, and changing the branch combo also relists. The shared Listando flag stops a second
' listing from starting while one runs.
Imports DevExpress.Charts
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils.Drawing
Imports DevExpress.Utils

Partial Public Class ocxReporteListadoRecibo
    Inherits DevExpress.XtraEditors.XtraUserControl

    Sub Listar()
        ' Reentry guard: events raised during a listing would otherwise start a nested one. Every
        ' exit below must reset Listando, or later calls return at once.
        If Listando = True Then
            Exit Sub
        End If

        Listando = True

        dgv.Columns.Clear()
        dgv.GroupSummary.Clear()

        Dim Totales As New CReporte

        Dim Center As Boolean = False

        'Poner columnas a Sumar
        Totales.ColumnasSuma = {"Importe"}

        Totales.Tabla = "VReciboTicket"

        Totales.Columnas = {"Numero", "Fecha", "Comprobante", "FechaTicket", "Factura", "Caja", "Observacion", "Anulado", "Saldo"}

        Totales.ColumnasAgrupado = {"Cliente"}
        Totales.OrderBy = {"Fecha"}

        ' Rows are limited to the current entity and to Fecha between the two editors, both bounds
        ' included by Between; each date passes through the same formatter with opposite flag
        ' pairs.
        Totales.Where = " Where IDEntidad=" & vgIDEntidad & " And Fecha Between '" & CSistema.FormatoFechaDesdeHastaBaseDatos(Me.txtDesde.EditValue, True, False) & "' And '" & CSistema.FormatoFechaDesdeHastaBaseDatos(Me.txtHasta.EditValue, False, True) & "' "

        Totales.Agrupado = True

        'Agrega automaticamente los filtros cargados en TAG y que esten activos
        Totales.AgregarFiltros(Me.cbxSucursal, "IDSucursal")

        ' ArmarSQL composes the query into Totales.SQL from the settings above, so they must all
        ' be set first.
        Totales.ArmarSQL()

        ' A load error is ignored here; if the grid ends up with no columns, the check below
        ' clears the flag and stops before any column is addressed by name.
        Try
            CSistema.SqlToDataGrid(dgv, Totales.SQL, "", 30, True)
        Catch ex As Exception

        End Try

        If dgv.Columns.Count = 0 Then
            Listando = False
            Exit Sub
        End If

        ' Grupo1 holds the grouped customer value and is captioned Cliente below, so each
        ' customer's receipts sit under one expandable row.
        dgv.Columns("Grupo1").Group()

        dgv.ExpandAllGroups()

        dgv.Appearance.GroupButton.BackColor = Color.White

        CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})

        dgv.Columns("Grupo1").Caption = "Cliente"
        dgv.Columns("Numero").Caption = "Recibo"
        dgv.Columns("Comprobante").Caption = "Ticket"

        CSistema.DataGridColumnasNumericas(dgv, {"Importe", "Saldo"}, False, 2)

        ' Saldo is added only after the SQL was built, so the grid sums it, not the query.
        Totales.ColumnasSuma = {"Importe", "Saldo"}

        CSistema.DataGridColumnasNumericas(dgv, Totales.ColumnasSuma, False, 2)

        CSistema.DataGridColumnasCentradas(dgv, {"Fecha", "FechaTicket", "Anulado"})
        Dim Contador As Integer

        For Contador = 0 To Totales.ColumnasSuma.Count - 1
            ' Cells show two decimals, but group and footer sums use N0 and show whole numbers.
            dgv.GroupSummary.Add(DevExpress.Data.SummaryItemType.Sum, Totales.ColumnasSuma(Contador), dgv.Columns(Totales.ColumnasSuma(Contador)), "{0:N0}")
            dgv.Columns(Totales.ColumnasSuma(Contador)).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            dgv.Columns(Totales.ColumnasSuma(Contador)).SummaryItem.DisplayFormat = "{0:N0}"
            dgv.Columns(Totales.ColumnasSuma(Contador)).Summary.View.BorderStyle = BorderStyles.Default
        Next

        dgv.BestFitColumns()

        Listando = False

    End Sub

    Function Ordenado() As String
        Ordenado = "Fecha"

        Ordenado = "Fecha"

    End Function

    Private Sub ocxReporteListadoRecibo_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

    Private Sub btnActualizar_Click(sender As Object, e As EventArgs) Handles btnActualizar.Click
        Listar()
    End Sub

    Private Sub btnHoy_Click(sender As Object, e As EventArgs) Handles btnHoy.Click
        Me.txtDesde.EditValue = Now
        Me.txtHasta.EditValue = Now
        Listar()
    End Sub

    Private Sub btnSemana_Click(sender As Object, e As EventArgs) Handles btnSemana.Click
        Me.txtDesde.EditValue = CSistema.PrimerDiaSemana

        Me.txtHasta.EditValue = Now
        Listar()
    End Sub

    Private Sub btnMes_Click(sender As Object, e As EventArgs) Handles btnMes.Click
        Me.txtDesde.EditValue = CSistema.PrimerDiaMes
        Me.txtHasta.EditValue = Now
        Listar()
    End Sub

    Private Sub btnEsteAño_Click(sender As Object, e As EventArgs) Handles btnEsteAño.Click
        ' The string reads the same in day-first and month-first formats, so CDate gives January 1
        ' of the current year either way.
        Me.txtDesde.EditValue = CDate("01/01/" & Now.Year)
        Me.txtHasta.EditValue = Now
        Listar()
    End Sub


    Private Sub btnSucursalNull_Click(sender As Object, e As EventArgs) Handles btnSucursalNull.Click
        ' Clearing the branch raises EditValueChanged, which relists; the other clear buttons only
        ' empty their combos.
        Me.cbxSucursal.EditValue = Nothing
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

    Private Sub cbxSucursal_EditValueChanged(sender As Object, e As EventArgs) Handles cbxSucursal.EditValueChanged
        Listar()
    End Sub

    Private Sub cbxOrdenado_SelectedIndexChanged(sender As Object, e As EventArgs)
        Listar()
    End Sub

    Private Sub cbxOrdenadoTipo_SelectedIndexChanged(sender As Object, e As EventArgs)
        Listar()
    End Sub
End Class
