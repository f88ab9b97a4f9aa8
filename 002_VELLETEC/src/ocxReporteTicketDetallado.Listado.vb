' Lists ticket detail rows for the current entity in a date range into a grouped DevExpress grid,
' optionally narrowed by branch and client. Every date shortcut button and both combo change
' handlers end in Listar, which rebuilds the query, columns and group sums each time. The Listando
' flag stops a listing from starting while another is running. The null buttons only clear a
' combo, and the listing then reruns through that combo's change handler.
Partial Public Class ocxReporteTicketDetallado
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public Enum ENUMTipoReporte
        General = 1
    End Enum

    Sub Listar()

        ' If a listing is already running, a nested call returns at once without listing.
        If Listando = True Then
            Exit Sub
        End If

        Listando = True

        Try

        'Basicos
        Dim Sql, Where, OrderBy As String

        'columas
        dgv.Columns.Clear()

        ' The Personal column is added only when this TPV setting is on. Annulled lines show a
        ' Total of 0, so they add nothing to the group sums.
        If vgConfiguracionesTPV("TicketMostrarPersonal") = True Then
            Sql = "Select Grupo, ID, 'Codigo'=Referencia, Producto, CodigoBarra, Impuesto, Cantidad, PrecioUnitario, Personal, 'Total'=Case When Anulado=1 Then 0 Else Total End From VDetalleTicket"
        Else
            Sql = "Select Grupo, ID, 'Codigo'=Referencia, Producto, CodigoBarra, Impuesto, Cantidad, PrecioUnitario, 'Total'=Case When Anulado=1 Then 0 Else Total End From VDetalleTicket"
        End If

        'Filtros
        Where = " Where IDEntidad=" & vgIDEntidad & " And Fecha Between '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtDesde.EditValue, True, False) & "' And '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtHasta.EditValue, False, True) & "'"

        OrderBy = " Order By Fecha"

        ' Branch and client filters are applied after the date conditions are built and before the
        ' order clause is appended.
        AplicarFiltro(cbxSucursal, "IDSucursal", Where)
        AplicarFiltro(cbxCliente, "IDCliente", Where)

        CSistema.SqlToDataGrid(dgv, Sql & Where & OrderBy, "", 30, True)

        'Formato
        CSistema.DataGridColumnasNumericas(dgv, {"Cantidad", "PrecioUnitario", "Total"}, False, 2)
        CSistema.DataGridColumnasIzquierda(dgv, {"ID"})
        ' DataGridColumnasSumatoria adds group sums, so those of the previous listing go first.
        dgv.GroupSummary.Clear()
        CSistema.DataGridColumnasSumatoria(dgv, {"Total"})

        ' Grouping needs the Grupo column, which both query variants return.
        dgv.Columns("Grupo").Group()
        dgv.BestFitColumns()
        dgv.ExpandAllGroups()

        Finally
            ' This is reset in Finally so that a failing query does not block all later listings.
            Listando = False
        End Try

    End Sub

    Private Sub ocxReporteTicketDetallado_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

    Private Sub btnActualizar_Click(sender As System.Object, e As System.EventArgs) Handles btnActualizar.Click

        Listar()

    End Sub

    Private Sub btnHoy_Click(sender As System.Object, e As System.EventArgs) Handles btnHoy.Click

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
        ' CDate parses this string using the current culture's date order.
        txtDesde.EditValue = CDate("01/01/" & Now.Year)
        txtHasta.EditValue = Now
        Listar()
    End Sub

    Private Sub btnSucursalNull_Click(sender As System.Object, e As System.EventArgs) Handles btnSucursalNull.Click
        ' Clearing the combo raises its EditValueChanged event, which lists again without the
        ' branch filter.
        cbxSucursal.EditValue = Nothing
    End Sub

    Private Sub cbxSucursal_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbxSucursal.EditValueChanged
        Listar()
    End Sub

    Private Sub cbxCliente_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbxCliente.EditValueChanged
        Listar()
    End Sub

    Private Sub btnClienteNull_Click(sender As System.Object, e As System.EventArgs) Handles btnClienteNull.Click
        cbxCliente.EditValue = Nothing
    End Sub
End Class
