' Shows one product's stock movement statement for a date range, optionally filtered by branch and
' depot, in a DevExpress grid with a balance chart. Inicializar styles the grid and fills the
' filter combos while the Listando flag is raised, so change events fired during setup are ignored
' by Listar. Listar builds the query through CReporte, prepends a previous-balance row from a
' separate scalar query, recomputes the running balance, binds and formats the grid, and in
' detailed mode draws the chart from the grid rows. Date buttons, combos and radio buttons set
' their values and then call Listar, while dgv_RowStyle colors rows by their amounts.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors

Partial Public Class ocxReporteExtractoProducto
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Both values are only compared in Select Case blocks, so the gap between 1 and 10 has no
    ''' effect in this file.
    ''' </summary>
    Enum ENUMTipoReporte
        Detallado = 1
        Resumido = 10
    End Enum

    Public Sub Inicializar()

        ' Filling the combos below can raise EditValueChanged, and that handler calls Listar,
        ' which returns at once while this flag is True.
        Listando = True

        dgv.Appearance.Row.Font = New Font(dgv.Appearance.Row.Font.Name, 10)
        dgv.RowHeight = 25
        dgv.Appearance.HeaderPanel.ForeColor = Color.DimGray
        dgv.Appearance.HeaderPanel.Font = New Font(dgv.Appearance.HeaderPanel.Font.Name, 10, FontStyle.Bold)

        dgv.Appearance.GroupRow.Font = New Font(dgv.Appearance.Row.Font.Name, 12, FontStyle.Regular)
        dgv.Appearance.GroupRow.BackColor = Color.WhiteSmoke
        dgv.Appearance.GroupRow.ForeColor = Color.Black
        ' Group rows show only the grouped value, without the column caption.
        dgv.GroupFormat = "{1}"
        dgv.GroupRowHeight = 30

        dgv.OptionsView.ShowIndicator = False
        dgv.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
        dgv.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False
        dgv.OptionsView.RowAutoHeight = False

        'Sucursales
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Descripcion From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)

        'Depositos
        CSistema.SqlToComboBox(cbxDeposito, "Select ID, [Suc-Dep] From VDeposito Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)

        'Re-Inicializar el Grafico
        TableLayoutPanel1.RowStyles(RowChart).Height = 0

        'Tipo de Reporte
        TipoReporte = ENUMTipoReporte.Detallado

        ' From here on, filter and radio changes reach the full body of Listar.
        Listando = False

        'Comprobar la resolucion del monitor
        CambiarFormato()

    End Sub

    ''' <summary>
    ''' Adds campo as one more entry of ColumnasFiltro and appends "And campo=value" to Where, with
    ''' the value concatenated unquoted. With no selection, nothing changes. Example: with two
    ''' entries, Count is 2 and ReDim gives indexes 0 to 2, so campo lands at index 2.
    ''' </summary>
    Sub AplicarFiltro(ByRef SQL As String, cbx As DevExpress.XtraEditors.LookUpEdit, campo As String, ByRef ColumnasFiltro() As String, ByRef Where As String)

        If cbx.EditValue Is Nothing Then
            Exit Sub
        End If


        Dim cantidadColumnas As Integer = ColumnasFiltro.Count()

        ReDim Preserve ColumnasFiltro(cantidadColumnas)

        ColumnasFiltro(cantidadColumnas) = campo

        'Clausulas Where
        Where = Where & vbCrLf & "And " & ColumnasFiltro(cantidadColumnas) & "=" & cbx.EditValue

    End Sub

    Sub CambiarFormato()

        ' Buttons shrink to 60x22 only when this configuration flag is True; otherwise their
        ' designer size stays.
        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then
            btnHoy.Size = New Size(60, 22)
            btnMes.Size = New Size(60, 22)
        End If

    End Sub

    Sub Listar()

        ' The label is cleared before the guard, so even a call that is ignored resets it.
        lblSaldo.Text = 0

        'Evitar Multiples Llamadas
        If Listando = True Then
            Exit Sub
        End If

        Listando = True

        ' Finally lowers Listando on every exit, including exceptions, so a failed query cannot
        ' block later listings.
        Try

        If OcxCodigoBarra1.Seleccionado = False Then
            MessageBox.Show("Seleccione correctamente un producto!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Listando = False
            Exit Sub
        End If

        'Limpiar
        dgv.Columns.Clear()

        'Re-Inicializar el Grafico
        TableLayoutPanel1.RowStyles(RowChart).Height = 0

        'Reporte
        Dim rep As New CReporte

        ' Only the detailed type sets this, so in summary mode the chart row stays at height zero.
        Dim Grafico As Boolean = False

        rep.Tabla = "VExtractoMovimientoProductoDetalle"

        ' The summary type groups rows and sets no OrderBy, while the detailed type sorts by Fecha
        ' then Hora.
        Select Case TipoReporte

            Case ENUMTipoReporte.Detallado

                rep.ColumnasSuma = New String() {}
                rep.Columnas = {"Fecha", "Hora", "Movimiento", "NroComprobante", "Sucursal", "Deposito", "[Cliente/Proveedor]", "Entrada", "Salida", "Saldo", "FechaOperacion"}
                rep.OrderBy = {"Fecha", "Hora"}

                rep.Agrupado = False
                Grafico = True

            Case ENUMTipoReporte.Resumido
                rep.Agrupado = True
                rep.ColumnasSuma = New String() {}
                rep.Columnas = {"Fecha", "Movimiento", "NroComprobante", "Deposito", "[Cliente/Proveedor]", "Entrada", "Salida", "Saldo"}

        End Select

        If rdbDetallado.Checked = True Then
            ' Rows are limited to the current entity, the selected product and Fecha between the
            ' Desde and Hasta values.
            rep.Where = " Where IDEntidad=" & vgIDEntidad & " And IDProducto=" & OcxCodigoBarra1.IDProducto & " And  Fecha Between '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtDesde.EditValue, True, False) & "' And '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtHasta.EditValue, False, True) & "' "
        Else
            rep.Where = " Where IDEntidad=" & vgIDEntidad & " And IDProducto=" & OcxCodigoBarra1.IDProducto & " And  Fecha Between '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtDesde.EditValue, True, False) & "' And '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtHasta.EditValue, False, True) & "' "
        End If

        rep.AgregarFiltros(cbxSucursal, "IDSucursal")
        rep.AgregarFiltros(cbxDeposito, "IDDeposito")
        rep.ArmarSQL()

        'Obtener DataTable
        Dim dt As DataTable = CSistema.ExecuteToDataTable(rep.SQL, "", 30, True, True, True)

        'Crear el Primer Row
        Dim dr As DataRow = dt.NewRow()
        ' This synthetic first row carries the balance before the range. Fields not set here, such
        ' as Hora and Sucursal, keep their default values.
        dr("Fecha") = DBNull.Value
        dr("Movimiento") = "SALDO ANTERIOR"
        dr("NroComprobante") = "---"
        dr("Deposito") = "---"
        dr("Cliente/Proveedor") = "---"
        ' Zero amounts leave this row's Saldo unchanged when the running total loop passes over
        ' it.
        dr("Entrada") = "0"
        dr("Salida") = "0"

        'Consultar el Saldo anterior
        Dim Where As String

        ' The previous balance is the sum of entries minus exits dated before Desde, with the same
        ' depot and branch filters as the main query, so the two queries agree.
        Where = "Select Sum(Entrada) - Sum(Salida) From VExtractoMovimientoProductoDetalle Where IDEntidad=" & vgIDEntidad & " And IDProducto=" & OcxCodigoBarra1.IDProducto & " And Fecha<'" & CSistema.FormatoFechaBaseDatos(txtDesde.EditValue) & "' "

        If cbxDeposito.EditValue Is Nothing = False Then
            Where = Where & "And IDDeposito=" & cbxDeposito.EditValue & " "
        End If

        If cbxSucursal.EditValue Is Nothing = False Then
            Where = Where & "And IDSucursal=" & cbxSucursal.EditValue & " "
        End If

        dr("Saldo") = CSistema.ExecuteScalar(Where, "", 10, True, True)

        'Agregamos la primera linea
        dt.Rows.InsertAt(dr, 0)

        'Calcular Saldos
        Dim Saldo As Decimal = 0
        ' If the stored value does not parse, for example DBNull when no earlier movements exist,
        ' the running balance starts at 0.
        Decimal.TryParse(dr("Saldo").ToString, Saldo)

        ' Balances are recomputed in row order, starting with the inserted row. Example: previous
        ' 50, then Entrada 10 gives 60, then Salida 25 gives 35.
        For Each dr1 As DataRow In dt.Rows
            dr1("Saldo") = Saldo + dr1("Entrada") - dr1("Salida")
            Saldo = dr1("Saldo")
        Next

        CSistema.dtToGrid(dgv, dt)

        ' With no columns bound, the formatting below would reference columns that do not exist.
        If dgv.Columns.Count = 0 Then
            Listando = False
            Exit Sub
        End If

        'Formatos
        Select Case TipoReporte
            Case ENUMTipoReporte.Detallado
                dgv.Columns("FechaOperacion").Visible = False
                dgv.Columns("NroComprobante").Caption = "Comprobante"
                dgv.Columns("Fecha").Caption = "Fec. Doc."
                CSistema.DataGridColumnasBestFill(dgv, {"Movimiento"})
            Case ENUMTipoReporte.Resumido
                CSistema.DataGridColumnasBestFill(dgv, {"Movimiento"})
        End Select

        'Grafico

        If Grafico = True Then
            ' The chart row gets height only after data is bound, because Chart reads its points
            ' from the grid.
            TableLayoutPanel1.RowStyles(RowChart).Height = 35
            Chart()
        End If

        ' Both branches show two decimals and differ only in the boolean passed for products sold
        ' by weight.
        If OcxCodigoBarra1.ProductoKilo = False Then
            CSistema.DataGridColumnasNumericas(dgv, {"Entrada", "Salida", "Saldo"}, False, 2)
        Else
            CSistema.DataGridColumnasNumericas(dgv, {"Entrada", "Salida", "Saldo"}, True, 2)
        End If

        ' After the loop, Saldo holds the last row's balance, which is shown as the closing
        ' balance.
        lblSaldo.Text = "Saldo final: " & CSistema.FormatoNumero(Saldo.ToString, True, 2)
        lblRegistros.Text = "Registros: " & CSistema.FormatoNumero(dgv.RowCount.ToString, True, 2)

        Finally
            Listando = False
        End Try

    End Sub

    Sub Chart()

        ChartControl1.Series.Clear()

        Dim S1 As New Series("Saldo", CType(10, ViewType))

        Dim Fecha As String
        Dim Saldo As Decimal

        ' Each grid row becomes one point, in displayed order, including the previous-balance row
        ' whose empty date becomes "---".
        For i = 0 To dgv.RowCount - 1
            'Cargar las fechas
            Fecha = ""

            Fecha = CSistema.DataGridGetCellValue(dgv, "Fecha", i)

            ' Valid dates are shortened to the short date format for the axis labels, and empty
            ' values get a placeholder.
            If IsDate(Fecha) = True Then
                Dim f As DateTime = CDate(Fecha)
                Fecha = f.ToShortDateString
            End If

            If Fecha = "" Then
                Fecha = "---"
            End If

            Saldo = CSistema.DataGridGetCellValue(dgv, "Saldo", i)

            S1.Points.Add(New SeriesPoint(Fecha, Saldo))

        Next

        ChartControl1.Series.Add(S1)

    End Sub

    Private Sub ocxReporteExtractoProducto_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

    Private Sub btnActualizar_Click(sender As System.Object, e As System.EventArgs) Handles btnActualizar.Click
        Listar()
    End Sub

    Private Sub btnHoy_Click(sender As System.Object, e As System.EventArgs) Handles btnHoy.Click
        ' Both ends are set to now, and Listar widens the range to the start and end of the day
        ' through its date formatting.
        txtDesde.EditValue = Now
        txtHasta.EditValue = Now

        Listar()
    End Sub

    Private Sub btnSemana_Click(sender As System.Object, e As System.EventArgs) Handles btnSemana.Click

        txtDesde.EditValue = CSistema.PrimerDiaSemana

        txtHasta.EditValue = Now

        Listar()

    End Sub

    Private Sub btnMes_Click(sender As System.Object, e As System.EventArgs) Handles btnMes.Click
        txtDesde.EditValue = CSistema.PrimerDiaMes
        txtHasta.EditValue = Now

        Listar()
    End Sub

    Private Sub btnEsteAño_Click(sender As System.Object, e As System.EventArgs) Handles btnEsteAño.Click
        ' The start date is built as a day/month text; how it parses depends on the current
        ' culture.
        txtDesde.EditValue = CDate("01/01/" & Now.Year)
        txtHasta.EditValue = Now

        Listar()
    End Sub

    Private Sub btnSucursalNull_Click(sender As System.Object, e As System.EventArgs) Handles btnSucursalNull.Click
        ' Clearing the value raises EditValueChanged, which lists again without the branch filter.
        cbxSucursal.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' Both filter combos share this handler, so any filter change lists again at once.
    ''' </summary>
    Private Sub cbxSucursal_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbxSucursal.EditValueChanged, cbxDeposito.EditValueChanged
        Listar()
    End Sub

    Private Sub btnDepositoNull_Click(sender As System.Object, e As System.EventArgs) Handles btnDepositoNull.Click
        cbxDeposito.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' Both radio buttons share this handler. TipoReporte follows whichever button is checked, and
    ''' the report is then listed again.
    ''' </summary>
    Private Sub rdbProducto_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbDetallado.CheckedChanged, rdbResumido.CheckedChanged
        If rdbDetallado.Checked = True Then
            TipoReporte = ENUMTipoReporte.Detallado
        End If
        If rdbResumido.Checked = True Then
            TipoReporte = ENUMTipoReporte.Resumido
        End If
        Listar()
    End Sub

    Private Sub dgv_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles dgv.RowStyle

        'Detallado
        If rdbDetallado.Checked = True Then

            Dim view As GridView = CType(sender, GridView)
            ' Negative handles belong to group and special rows, which are left uncolored.
            If e.RowHandle >= 0 Then

                Dim entrada As Decimal
                Dim salida As Decimal
                Dim saldo As Decimal

                ' The displayed text is converted implicitly to Decimal, so the values are read as
                ' they appear on screen.
                entrada = view.GetRowCellDisplayText(e.RowHandle, view.Columns("Entrada"))
                salida = view.GetRowCellDisplayText(e.RowHandle, view.Columns("Salida"))
                saldo = view.GetRowCellDisplayText(e.RowHandle, view.Columns("Saldo"))

                If entrada > 0 Then
                    e.Appearance.BackColor = Color.FromArgb(228, 255, 223)
                End If

                If salida > 0 Then
                    e.Appearance.BackColor = Color.FromArgb(255, 226, 223)
                End If

                ' Later checks override earlier ones. Example: entrada 5, salida 0, saldo 20 gives
                ' green; entrada 0, salida 3, saldo 0 gives yellow because the zero balance wins.
                If salida <> 0 And entrada <> 0 Then
                    e.Appearance.BackColor = Color.LightYellow
                End If

                If saldo = 0 Then
                    e.Appearance.BackColor = Color.LightYellow
                End If

            End If

        End If

    End Sub

End Class
