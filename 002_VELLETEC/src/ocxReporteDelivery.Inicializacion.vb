' User control that lists delivery tickets from VTicketDelivery for the current entity in a
' DevExpress grid, filtered by a date range, an optional branch and an optional delivery person.
' Load calls Inicializar, which styles the grid, fills the two lookups and then runs the first
' listing through the month button. Every date button, lookup change and report-type radio leads
' to Listar, which builds the Detallado view itself and passes the Agrupado view to Listar2. The
' shared Listando flag stops a listing from starting while another one, or the initial setup, is
' still running.
Partial Public Class ocxReporteDelivery
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' TipoReporte holds one of these values, and Listar uses it to choose how the report is built.
    ''' </summary>
    Enum ENUMTipoReporte
        Detallado = 1
        Agrupado = 2
    End Enum

    Public Sub Inicializar()

        ' Raised for the whole setup, so that filling the lookups and dates below returns early
        ' from Listar instead of querying with half-initialized controls.
        Listando = True

        txtDesde.EditValue = Now
        txtHasta.EditValue = Now
        ' Only the size changes; the grid's current font name is kept.
        dgv.Appearance.Row.Font = New Font(dgv.Appearance.Row.Font.Name, 8)
        dgv.RowHeight = 25

        dgv.Appearance.HeaderPanel.ForeColor = Color.DimGray
        dgv.Appearance.HeaderPanel.Font = New Font(dgv.Appearance.HeaderPanel.Font.Name, 10, FontStyle.Bold)

        dgv.Appearance.GroupRow.Font = New Font(dgv.Appearance.Row.Font.Name, 12, FontStyle.Regular)
        dgv.Appearance.GroupRow.BackColor = Color.WhiteSmoke
        dgv.Appearance.GroupRow.ForeColor = Color.Black
        ' "{1}" shows only the group value in a group row, without the column caption that the
        ' default format prepends.
        dgv.GroupFormat = "{1}"
        dgv.GroupRowHeight = 30
        dgv.OptionsView.ShowIndicator = False
        dgv.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.True
        dgv.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.True
        dgv.OptionsView.RowAutoHeight = False


        ' The entity ID is concatenated directly into the query, so each lookup only offers rows
        ' of the current entity.
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Descripcion From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)
        CSistema.SqlToComboBox(cbxDelivery, "Select ID, Nombres From VDelivery Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)

        ' The chart rows start collapsed and are only given height when Listar2 builds a report
        ' with HayParaColumnasReporte set.
        TableLayoutPanel1.RowStyles(RowChart).Height = 0
        TableLayoutPanel1.RowStyles(RowChartOption).Height = 0

        TipoReporte = ENUMTipoReporte.Detallado
        Listando = False

        ' Runs after Listando is cleared, so setting the month range here also produces the first
        ' listing.
        btnMes_Click(New Object, New System.EventArgs)

        '=========================== '

        CambiarFormato()

    End Sub

    ''' <summary>
    ''' When the lookup has a value, adds one "And campo=value" line to Where and appends campo to
    ''' ColumnasFiltro, which grows by one slot each time. For example, with an empty array and
    ''' cbxSucursal set to 3, ColumnasFiltro becomes {"IDSucursal"} and Where gains a new line "And
    ''' IDSucursal=3".
    ''' </summary>
    Sub AplicarFiltro(ByRef SQL As String,
                           cbx As DevExpress.XtraEditors.LookUpEdit,
                           campo As String,
                           ByRef ColumnasFiltro As String(),
                           ByRef Where As String)

        ' An empty lookup means no filter on that column, so neither Where nor ColumnasFiltro
        ' changes.
        If cbx.EditValue Is Nothing Then
            Exit Sub
        End If

        ' Count is the current length, so ReDim Preserve to that index adds exactly one element at
        ' the end.
        Dim Cantidad As Integer = ColumnasFiltro.Count
        ReDim Preserve ColumnasFiltro(Cantidad)
        ColumnasFiltro(Cantidad) = campo

        Where = Where & vbCrLf & "And " & ColumnasFiltro(Cantidad) & "=" & cbx.EditValue

    End Sub

    ''' <summary>
    ''' Shrinks the period buttons when the low-resolution setting is on; otherwise the designer
    ''' sizes stay.
    ''' </summary>
    Sub CambiarFormato()

        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then
            btnHoy.Size = New System.Drawing.Size(60, 22)
            btnMes.Size = New System.Drawing.Size(60, 22)
        End If

    End Sub

    ''' <summary>
    ''' Builds the Agrupado report through CReporte: the table, the columns, the grouping column,
    ''' the Where clause and the lookup filters are set first, and ArmarSQL is then called to
    ''' produce the SQL that fills the grid.
    ''' </summary>
    Sub Listar2()

        If Listando = True Then
            Exit Sub
        End If

        Listando = True

        dgv.Columns.Clear()

        Dim myReporte1 As New CReporte
        ' Set only for the Agrupado case, and later decides whether the chart rows are shown.
        Dim HayParaColumnasReporte As Boolean = False

        myReporte1.ColumnasSuma = {}

        myReporte1.Columnas = {"Cliente"}
        myReporte1.Tabla = "VTicketDelivery"
        myReporte1.Agrupado = True

        Select Case TipoReporte
            Case ENUMTipoReporte.Detallado
                myReporte1.ColumnasAgrupado = {"Delivery"}
                myReporte1.Columnas = {"Cliente"}
            Case ENUMTipoReporte.Agrupado
                myReporte1.ColumnasAgrupado = {"Delivery"}
                HayParaColumnasReporte = True
        End Select

        ' The two date-formatting calls receive opposite flags, one for the lower bound of the
        ' range and one for the upper bound.
        myReporte1.Where = " Where IDEntidad=" & vgIDEntidad &
                                   " And Anulado = 0 and Fecha Between '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtDesde.EditValue, True, False) & "' And '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtHasta.EditValue, False, True) & "' "

        myReporte1.AgregarFiltros(cbxSucursal, "IDSucursal")
        myReporte1.AgregarFiltros(cbxDelivery, "IDDelivery")


        myReporte1.ArmarSQL()

        ' The code after this expects the result to include a column named "Grupo1" holding the
        ' grouping value.
        CSistema.SqlToDataGrid(dgv, myReporte1.SQL, "", 30, True)

        ' With no columns there is nothing to format, so the flag is released before leaving.
        If dgv.Columns.Count = 0 Then
            Listando = False
            Exit Sub
        End If

        '=========================== '

        Select Case TipoReporte
            Case ENUMTipoReporte.Detallado

                dgv.Columns("Grupo1").Group()
                dgv.ExpandAllGroups()
                dgv.Appearance.GroupButton.BackColor = Color.White

                ' Cabecera y Columnas

                CSistema.DataGridColumnasBestFill(dgv, {"Cliente"})

            Case ENUMTipoReporte.Agrupado
                CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})
                dgv.Columns("Grupo1").Caption = "Delivery"

        End Select

        '=========================== '

        CSistema.DataGridColumnasNumericas(dgv, myReporte1.ColumnasSuma, False, 2)

        If vgConfiguracionesTPV("CantidadesconDecimales") Then
            CSistema.DataGridColumnasNumericas(dgv, {"Cantidad"}, True, 2)
        Else
            CSistema.DataGridColumnasNumericas(dgv, {"Cantidad"}, False, 2)
        End If

        '=========================== '

        For c As Integer = 0 To myReporte1.ColumnasSuma.Count - 1
            ' Each sum column gets both a per-group summary and a footer summary, both shown with
            ' the N0 format.
            dgv.GroupSummary.Add(DevExpress.Data.SummaryItemType.Sum, myReporte1.ColumnasSuma(c), dgv.Columns(myReporte1.ColumnasSuma(c)), "{0:N0}")
            dgv.Columns(myReporte1.ColumnasSuma(c)).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            dgv.Columns(myReporte1.ColumnasSuma(c)).SummaryItem.DisplayFormat = "{0:N0}"
            dgv.Columns(myReporte1.ColumnasSuma(c)).Summary.View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default

        Next

        Select Case TipoReporte
            Case ENUMTipoReporte.Detallado
                dgv.Columns("Cliente").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
            Case ENUMTipoReporte.Agrupado
                dgv.Columns("Grupo1").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
            Case Else
                Dim NodoProducto As DevExpress.Data.ColumnSortOrder = DevExpress.Data.ColumnSortOrder.Ascending
        End Select

        '=========================== '

        If HayParaColumnasReporte = True Then
            ' These heights make the chart rows visible before Chart is called.
            TableLayoutPanel1.RowStyles(RowChart).Height = 35
            TableLayoutPanel1.RowStyles(RowChartOption).Height = 20
            Chart()
        End If

        '=========================== '

        Listando = False

    End Sub

    ''' <summary>
    ''' Shares the Listando guard with Listar2, but wraps its own work in Try/Finally so the flag is
    ''' cleared even if the query or a formatting step throws.
    ''' </summary>
    Sub Listar()

        ' The Agrupado report is built by Listar2; this lists the Detallado one.
        If TipoReporte = ENUMTipoReporte.Agrupado Then
            Listar2()
            Exit Sub
        End If

        If Listando = True Then
            Exit Sub
        End If

        Listando = True

        Try

        dgv.Columns.Clear()
        ' Group summaries from an earlier listing would otherwise remain on the view when the
        ' columns are rebuilt.
        dgv.GroupSummary.Clear()

        Dim SQL As String = "Select * From VTicketDelivery"
        Dim Where As String =
                          " Where IDEntidad=" & vgIDEntidad &
                          " And Anulado = 0 and Fecha Between '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtDesde.EditValue, True, False) & "' And '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtHasta.EditValue, False, True) & "' "

        ' Starts empty; each AplicarFiltro call adds one entry only when its lookup has a value.
        Dim ColumnasFiltro As String() = {}
        AplicarFiltro(SQL, cbxSucursal, "IDSucursal", ColumnasFiltro, Where)
        AplicarFiltro(SQL, cbxDelivery, "IDDelivery", ColumnasFiltro, Where)

        ' Rows come back ordered by ticket number, and grouping by Delivery below then clusters
        ' them per delivery person.
        Dim Orden As String = " Order By Numero"

        '=========================== '

        CSistema.SqlToDataGrid(dgv, SQL & Where & Orden, "", 30, True)

        '=========================== '

        CSistema.DataGridColumnasVisibles(dgv,
                                          {"Delivery",
                                           "Ticket",
                                           "Cliente",
                                           "Fecha",
                                           "Venta",
                                           "Direccion",
                                           "Servicio",
                                           "TotalServicio",
                                           "Tiempo Min.",
                                           "Entregado",
                                           "Distancia"})

        CSistema.DataGridColumnasBestFill(dgv, {"Cliente"})
        CSistema.DataGridColumnasCentradas(dgv, {"Fecha", "Venta"})
        CSistema.DataGridColumnasNumericas(dgv, {"Distancia"}, True, 2)
        CSistema.DataGridColumnasNumericas(dgv, {"Tiempo Min.", "TotalServicio"}, False, 2)
        ' The footer totals cover distance, service total and minutes, not the ticket count.
        CSistema.DataGridColumnasSumatoria(dgv, {"Distancia", "TotalServicio", "Tiempo Min."})

        ' Grouping is applied after the columns are formatted, and every group is expanded so that
        ' all tickets are visible at once.
        dgv.Columns("Delivery").Group()
        dgv.ExpandAllGroups()

        Finally
            Listando = False
        End Try

    End Sub

    Sub Chart()


    End Sub

    Private Sub ocxReporteDelivery_Load(sender As Object, e As EventArgs) Handles Me.Load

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

        ' The day and the month are both "01", so the result is January 1 of the current year
        ' whichever of the two the culture reads first.
        txtDesde.EditValue = CDate("01/01/" & Now.Year)
        txtHasta.EditValue = Now
        Listar()

    End Sub

    Private Sub btnSucursalNull_Click(sender As Object, e As EventArgs) Handles btnSucursalNull.Click

        ' Clearing the value raises EditValueChanged, so the list is rebuilt without the branch
        ' filter.
        cbxSucursal.EditValue = Nothing

    End Sub

    ''' <summary>
    ''' One handler serves both lookups, so changing either filter lists again at once.
    ''' </summary>
    Private Sub cbxSucursal_EditValueChanged(sender As Object, e As EventArgs) Handles cbxSucursal.EditValueChanged, cbxDelivery.EditValueChanged

        Listar()

    End Sub

    Private Sub btnDeliveryNull_Click(sender As Object, e As EventArgs) Handles btnDeliveryNull.Click

        cbxDelivery.EditValue = Nothing

    End Sub

    ''' <summary>
    ''' rdbResumido sets ENUMTipoReporte.Agrupado, and rdbDetallado sets Detallado.
    ''' </summary>
    Private Sub rdbTipoReporte_CheckedChanged(sender As Object, e As EventArgs) Handles rdbResumido.CheckedChanged, rdbDetallado.CheckedChanged

        ' The handler reads the Checked state of the radios, not the sender, so an event from
        ' either radio lists the type that is currently selected.
        If rdbResumido.Checked = True Then
            TipoReporte = ENUMTipoReporte.Agrupado
            Listar()
            Exit Sub
        End If

        If rdbDetallado.Checked = True Then
            TipoReporte = ENUMTipoReporte.Detallado
            Listar()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' These options only call Chart and do not query again.
    ''' </summary>
    Private Sub chkCosto_CheckedChanged(sender As Object, e As EventArgs) Handles chkCosto.CheckedChanged, chkUtilidad.CheckedChanged, chkVenta.CheckedChanged

        Chart()

    End Sub

    Private Sub dgv_EndSorting(sender As Object, e As EventArgs) Handles dgv.EndSorting

        Select Case TipoReporte
            Case ENUMTipoReporte.Agrupado


            Case ENUMTipoReporte.Detallado


        End Select

    End Sub

    ''' <summary>
    ''' Changing the ranking size only redraws the chart, without listing again.
    ''' </summary>
    Private Sub rdbRanking5_CheckedChanged(sender As Object, e As EventArgs) Handles rdbRanking10.CheckedChanged, rdbRanking20.CheckedChanged, rdbRanking15.CheckedChanged, rdbRanking5.CheckedChanged

        Chart()

    End Sub

End Class
