' Moves the delivery orders of cash session IDTransaccionCaja between a pending grid and an
' assigned grid. Listar fills both from SpViewDeliveryAsignacion. Asignar and Liberar send each
' ticked row to SpTicketDelivery with operation INS or LIBERAR, one call per row, and then call
' Listar so both grids show the stored state. The courier and service pickers filled during
' initialisation feed Asignar, two links tick or untick every pending row, and both grids colour
' rows by their Estado text.
Partial Public Class frmDeliveryAsignacion
    Inherits DevExpress.XtraEditors.XtraForm

    'CLASES

    Sub Listar()

        ' CABECERA
        Dim consulta As String
        ' The statement is built from vgIDEntidad and IDTransaccionCaja, and @Tipo chooses which
        ' list the procedure returns.
        consulta = "Exec SpViewDeliveryAsignacion @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccionCaja & ", @Tipo='PENDIENTE'"
        CSistema.SqlToDataGrid(dgvPendiente, consulta, "", 30, True)
        CSistema.DataGridColumnasOculas(dgvPendiente, {"IDTransaccion"})
        ' Address, phone and observation can be edited in the grid. Asignar and Liberar send the
        ' edited cell values, not the stored ones.
        CSistema.DataGridColumnasEditables(dgvPendiente, {"Sel", "Direccion", "Telefono", "Observacion"})
        CSistema.DataGridColumnasNumericas(dgvPendiente, {"Total", "Cant."}, False, 2)
        CSistema.DataGridColumnasCentradas(dgvPendiente, {"Ticket", "Hora", "Orden", "Estado", "Cant."})

        dgvPendiente.BestFitColumns()
        ' The counter shows pending rows only.
        lblRegistros.Text = dgvPendiente.RowCount

        ' CABECERA
        consulta = "Exec SpViewDeliveryAsignacion @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccionCaja & ", @Tipo='ASIGNADOS'"
        CSistema.SqlToDataGrid(dgvAsignados, consulta, "", 30, True)
        CSistema.DataGridColumnasOculas(dgvAsignados, {"IDTransaccion"})
        CSistema.DataGridColumnasEditables(dgvAsignados, {"Sel", "Direccion", "Telefono", "Observacion"})
        CSistema.DataGridColumnasNumericas(dgvAsignados, {"Total", "Cant."}, False, 2)
        CSistema.DataGridColumnasCentradas(dgvAsignados, {"Ticket", "Hora", "Orden", "Estado", "Cant."})

        dgvAsignados.BestFitColumns()

        ' Assigned orders are grouped by courier, so the ASIGNADOS result must contain a Delivery
        ' column. Expanding every group keeps all rows visible.
        dgvAsignados.Columns("Delivery").Group()
        dgvAsignados.ExpandAllGroups()

    End Sub

    ''' <summary>
    ''' A courier must be chosen, but a service is optional.
    ''' </summary>
    Sub Asignar()

        If IsNumeric(cbxDelivery.EditValue) = False Then
            MessageBox.Show("Seleccione un delivery para continuar", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        For i = 0 To dgvPendiente.RowCount - 1

            ' Only rows whose Sel cell is ticked are sent. Every other row is skipped.
            If dgvPendiente.GetRowCellValue(i, "Sel") = False Then
                Continue For
            End If

            Dim consulta As String
            consulta = "Exec SpTicketDelivery"

            CSistema.ConcatenarParametro(consulta, "@IDTransaccion", dgvPendiente.GetRowCellValue(i, "IDTransaccion"), False)
            CSistema.ConcatenarParametro(consulta, "@IDDelivery", cbxDelivery.EditValue, False)
            CSistema.ConcatenarParametro(consulta, "@Direccion", dgvPendiente.GetRowCellValue(i, "Direccion").ToString, False)
            CSistema.ConcatenarParametro(consulta, "@Telefono", dgvPendiente.GetRowCellValue(i, "Telefono").ToString, False)
            CSistema.ConcatenarParametro(consulta, "@Comentario", dgvPendiente.GetRowCellValue(i, "Observacion").ToString, False)

            Dim IDServicio As String
            IDServicio = cbxServicio.EditValue

            ' A service line is added only when the service picker holds a numeric ID. Otherwise
            ' the ticket is assigned with no charge added.
            If IsNumeric(IDServicio) = True Then

                Dim Precio As Decimal
                ' The price comes from the pending row's Precio column, not from the price shown
                ' in the service picker.
                Precio = dgvPendiente.GetRowCellValue(i, "Precio")

                CSistema.ConcatenarParametro(consulta, "@IDProducto", IDServicio, False)
                CSistema.ConcatenarParametro(consulta, "@Cantidad", 1, False)
                CSistema.ConcatenarParametro(consulta, "@PrecioUnitario", CSistema.FormatoNumeroBaseDatos(Precio, True, 2), False)

            End If

            CSistema.ConcatenarParametro(consulta, "@Operacion", "INS", False)
            CSistema.ConcatenarParametro(consulta, "@IDUsuario", vgIDUsuario, False)
            CSistema.ConcatenarParametro(consulta, "@IDSucursal", vgIDSucursal, False)
            CSistema.ConcatenarParametro(consulta, "@IDDeposito", vgIDDeposito, False)
            CSistema.ConcatenarParametro(consulta, "@IDTerminal", vgIDTerminal, False)
            CSistema.ConcatenarParametro(consulta, "@Lote", True, False)

            Dim OdtTable As DataRow
            OdtTable = Nothing
            CSistema.ExecuteToDataTable(OdtTable, consulta, "", 30)

            ' A rejected row shows the procedure's message and the loop carries on with the next
            ' row. Each row is sent on its own, so rows already accepted stay assigned.
            If CBool(OdtTable("Procesado")) = False Then
                MessageBox.Show(OdtTable("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Next

        ' The reload moves accepted rows out of the pending grid and clears every Sel tick.
        Listar()

    End Sub

    ''' <summary>
    ''' Unlike Asignar, this requires no courier, and the picker's current value is sent as it
    ''' stands.
    ''' </summary>
    Sub Liberar()

        For i = 0 To dgvAsignados.RowCount - 1

            If dgvAsignados.GetRowCellValue(i, "Sel") = False Then
                Continue For
            End If

            Dim consulta As String
            consulta = "Exec SpTicketDelivery"

            CSistema.ConcatenarParametro(consulta, "@IDTransaccion", dgvAsignados.GetRowCellValue(i, "IDTransaccion"), False)
            CSistema.ConcatenarParametro(consulta, "@IDDelivery", cbxDelivery.EditValue, False)
            CSistema.ConcatenarParametro(consulta, "@Direccion", dgvAsignados.GetRowCellValue(i, "Direccion").ToString, False)
            CSistema.ConcatenarParametro(consulta, "@Telefono", dgvAsignados.GetRowCellValue(i, "Telefono").ToString, False)
            CSistema.ConcatenarParametro(consulta, "@Comentario", dgvAsignados.GetRowCellValue(i, "Observacion").ToString, False)

            CSistema.ConcatenarParametro(consulta, "@Operacion", "LIBERAR", False)
            CSistema.ConcatenarParametro(consulta, "@IDUsuario", vgIDUsuario, False)
            CSistema.ConcatenarParametro(consulta, "@IDSucursal", vgIDSucursal, False)
            CSistema.ConcatenarParametro(consulta, "@IDDeposito", vgIDDeposito, False)
            CSistema.ConcatenarParametro(consulta, "@IDTerminal", vgIDTerminal, False)
            CSistema.ConcatenarParametro(consulta, "@Lote", True, False)

            Dim OdtTable As DataRow
            OdtTable = Nothing
            CSistema.ExecuteToDataTable(OdtTable, consulta, "", 30)

            ' As in Asignar, a rejected row reports its message without stopping the loop.
            If CBool(OdtTable("Procesado")) = False Then
                MessageBox.Show(OdtTable("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Next

        Listar()

    End Sub

    Sub Exportar()
        CReporte.ExportarGridView(GridControl2)
    End Sub

    Sub Cerrar()
        Me.Close()
    End Sub

    Private Sub frmDeliveryAsignacion_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnActualizar_Click(sender As System.Object, e As System.EventArgs) Handles btnActualizar.Click
        Listar()
    End Sub

    Private Sub btnAsignar_Click(sender As System.Object, e As System.EventArgs) Handles btnAsignar.Click
        Asignar()
    End Sub

    Private Sub btnLiberar_Click(sender As System.Object, e As System.EventArgs) Handles btnLiberar.Click
        Liberar()
    End Sub

    Private Sub btnImprimir_Click(sender As System.Object, e As System.EventArgs) Handles btnImprimir.Click
        Exportar()
    End Sub

    Private Sub btnCerrar_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrar.Click
        Cerrar()
    End Sub

    ''' <summary>
    ''' Only data rows are coloured, because group rows have negative handles. An Estado other than
    ''' the three listed keeps the default colour.
    ''' </summary>
    Private Sub dgvPendiente_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles dgvPendiente.RowStyle
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = sender
        If e.RowHandle >= 0 Then

            Dim Estado As String
            Estado = View.GetRowCellDisplayText(e.RowHandle, View.Columns("Estado"))

            Select Case Estado
                Case "Pendiente"
                    e.Appearance.BackColor = Color.FromArgb(255, 226, 223)
                Case "Cancelado"
                    e.Appearance.BackColor = Color.LightYellow
                Case "Facturado"
                    e.Appearance.BackColor = Color.FromArgb(228, 255, 223)
            End Select

        End If
    End Sub

    ''' <summary>
    ''' Uses the same colours as the pending grid, so a change to one handler should be matched in
    ''' the other.
    ''' </summary>
    Private Sub dgvAsignados_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles dgvAsignados.RowStyle
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = sender
        If e.RowHandle >= 0 Then

            Dim Estado As String
            Estado = View.GetRowCellDisplayText(e.RowHandle, View.Columns("Estado"))

            Select Case Estado
                Case "Pendiente"
                    e.Appearance.BackColor = Color.FromArgb(255, 226, 223)
                Case "Cancelado"
                    e.Appearance.BackColor = Color.LightYellow
                Case "Facturado"
                    e.Appearance.BackColor = Color.FromArgb(228, 255, 223)
            End Select

        End If
    End Sub

    ''' <summary>
    ''' Ticks every pending row. The assigned grid is not affected.
    ''' </summary>
    Private Sub lklClasificacion1_OpenLink(sender As System.Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles lklClasificacion1.OpenLink
        For i = 0 To dgvPendiente.RowCount - 1
            dgvPendiente.SetRowCellValue(i, "Sel", True)
        Next
    End Sub

    ''' <summary>
    ''' Unticks every pending row.
    ''' </summary>
    Private Sub HyperLinkEdit1_OpenLink(sender As System.Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HyperLinkEdit1.OpenLink
        For i = 0 To dgvPendiente.RowCount - 1
            dgvPendiente.SetRowCellValue(i, "Sel", False)
        Next
    End Sub

End Class
