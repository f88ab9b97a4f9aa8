' Loads rows from the VLibroVenta view into a DevExpress grid, grouped by the "Tipo" column, with
' sums for the exempt, taxed, IVA and TOTAL amounts in each group and in the footer. Listar builds
' a CReporte with the grouping, columns and summed columns, then adds the entity, date range,
' annulled-status and branch filters. It runs the resulting SQL into the grid and then formats the
' columns and adds the sums. The date shortcut buttons, the branch selector, the report-type radio
' button and the ordering combos each change the inputs and call Listar again. The shared Listando
' flag stops a nested call while a listing is already running. Ordenado turns TipoReporte and the
' ordering combo into a column name.
Partial Public Class ocxReporteLibroVenta
    Inherits DevExpress.XtraEditors.XtraUserControl

    Enum ENUMTipoReporte
        General = 1
        Detalle = 2
        Sucursal = 3
    End Enum

    Public Sub Listar()

        ' A handler that changes another control can trigger a second Listar through that
        ' control's event. This check ignores that second call while the first is still running.
        If Listando = True Then
            Exit Sub
        End If

        Listando = True
        ' Columns and group summaries are cleared so they are rebuilt from the new query's result
        ' set and earlier summaries do not pile up.
        dgv.Columns.Clear()
        dgv.GroupSummary.Clear()


        Dim oReporte As New CReporte
        Dim Where As Boolean = False
        Dim FiltroAdicional As String = ""

        oReporte.Tabla = "VLibroVenta"
        oReporte.Agrupado = True
        oReporte.ColumnasAgrupado = {"AñoMes", "Grupo1"}
        oReporte.Columnas = {"FechaEmision", "Sucursal", "Comprobante", "Timbrado", "RazonSocial", "RUC", "[TOTAL]"}
        oReporte.ColumnasSuma = {"Exento", "[GRAVADO5%]", "[GRAVADO10%]", "[IVA5%]", "[IVA10%]"}
        oReporte.OrderBy = {"FechaEmision"}

        ' Resulting filter: both boxes unchecked gives "Anulado = 0". Only "include annulled"
        ' checked adds no Anulado filter. "Only annulled" checked gives "Anulado = 1", whether or
        ' not "include annulled" is also checked.
        If chkIncluirAnulados.EditValue = False Then
            If chkSoloAnulados.EditValue = True Then
                FiltroAdicional = " And Anulado = 1"
            Else
                FiltroAdicional = " And Anulado = 0"
            End If
        End If

        If chkSoloAnulados.EditValue = True Then
            FiltroAdicional = " And Anulado = 1"
        End If

        oReporte.Where = " Where IDEntidad=" & vgIDEntidad & " And FechaEmision Between '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtDesde.EditValue, True, False) & "' And '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtHasta.EditValue, False, True) & "' " & FiltroAdicional

        ' Adds the branch filter on IDSucursal from cbxSucursal. This must happen before ArmarSQL
        ' so the filter ends up in the SQL.
        oReporte.AgregarFiltros(cbxSucursal, "IDSucursal")

        oReporte.ArmarSQL()

        Try
            ' Any exception from the query is swallowed. The column-count check below then stops
            ' the method.
            CSistema.SqlToDataGrid(dgv, oReporte.SQL, "", 30, True)
        Catch ex As Exception

        End Try

        If dgv.Columns.Count = 0 Then
            ' The flag is reset on this early exit too. Otherwise every later call would return at
            ' the guard.
            Listando = False
            Exit Sub
        End If

        CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})
        dgv.Columns("Grupo1").Caption = "Tipo"

        dgv.Columns("Grupo1").Group()
        dgv.ExpandAllGroups()

        CSistema.DataGridColumnasNumericas(dgv, {"Exento", "[GRAVADO5%]", "[GRAVADO10%]", "[IVA5%]", "[IVA10%]", "TOTAL"}, False, 2)


        ' Each summed column gets both a per-group sum and a footer sum, shown with N0 formatting.
        For i As Integer = 0 To oReporte.ColumnasSuma.Count - 1
            dgv.GroupSummary.Add(DevExpress.Data.SummaryItemType.Sum, oReporte.ColumnasSuma(i), dgv.Columns(oReporte.ColumnasSuma(i)), "{0:N0}")
            dgv.Columns(oReporte.ColumnasSuma(i)).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            dgv.Columns(oReporte.ColumnasSuma(i)).SummaryItem.DisplayFormat = "{0:N0}"
            dgv.Columns(oReporte.ColumnasSuma(i)).Summary.View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder

        Next

        ' TOTAL is not one of ColumnasSuma, so its sums are added separately. The same N0
        ' formatting is used.
        dgv.GroupSummary.Add(DevExpress.Data.SummaryItemType.Sum, "TOTAL", dgv.Columns("TOTAL"), "{0:N0}")
        dgv.Columns("TOTAL").SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
        dgv.Columns("TOTAL").SummaryItem.DisplayFormat = "{0:N0}"
        dgv.Columns("TOTAL").Summary.View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder

        ' Setting the index to the column count places TOTAL after every other visible column.
        dgv.Columns("TOTAL").VisibleIndex = dgv.Columns.Count

        Listando = False

    End Sub

    Public Function Ordenado() As String

        ' "Grupo1" is the default. It is used when the report type is not General and the combo
        ' text is anything other than "Cantidad".
        Ordenado = "Grupo1"

        Select Case TipoReporte
            Case ENUMTipoReporte.General
                Ordenado = "NroTicket"
            Case Else
                Select Case cbxOrdenado.Text
                    Case "Cantidad"
                        Ordenado = "Cantidad"
                    Case Else
                End Select
        End Select

    End Function

    Private Sub ocxReporteLibroVenta_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Call Inicializar()

    End Sub
    Private Sub btnActualizar_Click(sender As System.Object, e As System.EventArgs) Handles btnActualizar.Click

        Call Listar()

    End Sub

    Private Sub btnHoy_Click(sender As System.Object, e As System.EventArgs) Handles btnHoy.Click

        ' Setting both dates to now limits the listing to today's range.
        txtDesde.EditValue = Now
        txtHasta.EditValue = Now

        Call Listar()

    End Sub

    Private Sub btnSemana_Click(sender As System.Object, e As System.EventArgs) Handles btnSemana.Click

        txtDesde.EditValue = CSistema.PrimerDiaSemana


        txtHasta.EditValue = Now

        Call Listar()

    End Sub

    Private Sub btnMes_Click(sender As System.Object, e As System.EventArgs) Handles btnMes.Click

        txtDesde.EditValue = CSistema.PrimerDiaMes

        txtHasta.EditValue = Now

        Call Listar()

    End Sub

    Private Sub btnEsteAño_Click(sender As System.Object, e As System.EventArgs) Handles btnEsteAño.Click

        ' The string is "01/01/year", so the result is January 1 whether the date format reads day
        ' or month first.
        txtDesde.EditValue = CDate("01/01/" & Now.Year)

        txtHasta.EditValue = Now

        Call Listar()

    End Sub

    Private Sub btnSucursalNull_Click(sender As System.Object, e As System.EventArgs) Handles btnSucursalNull.Click

        ' Clearing the value raises EditValueChanged when the value actually changes, and that
        ' handler reloads the listing.
        cbxSucursal.EditValue = Nothing

    End Sub

    Private Sub cbxSucursal_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbxSucursal.EditValueChanged

        Call Listar()

    End Sub

    Private Sub rdbGeneral_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbGeneral.CheckedChanged

        If rdbGeneral.Checked = True Then
            TipoReporte = ENUMTipoReporte.General
            chkIncluirAnulados.Visible = True
            chkSoloAnulados.Visible = True
            Call Listar()
            cbxOrdenado.Visible = False
            cbxOrdenadoTipo.Visible = False
            lblOrdenado.Visible = False
        ElseIf rdbGeneral.Checked = False Then
            TipoReporte = ENUMTipoReporte.Detalle
            ' Both checkboxes are unchecked before reloading, so the detail listing uses the
            ' "Anulado = 0" filter.
            chkIncluirAnulados.Checked = False
            chkSoloAnulados.Checked = False
            chkIncluirAnulados.Visible = False
            chkSoloAnulados.Visible = False
            Call Listar()
            cbxOrdenado.Visible = False
            cbxOrdenadoTipo.Visible = False
            lblOrdenado.Visible = False
        Else
            cbxOrdenado.Visible = True
            cbxOrdenadoTipo.Visible = True
            lblOrdenado.Visible = True
        End If

    End Sub

    Private Sub cbxOrdenado_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbxOrdenado.SelectedIndexChanged

        Call Listar()

    End Sub

    Private Sub cbxOrdenadoTipo_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbxOrdenadoTipo.SelectedIndexChanged

        Call Listar()

    End Sub

End Class
