''' <summary>
''' Lists registered receipts from the VRecibo view for the current entity and shows the tickets
''' linked to the focused receipt. The list is filtered by branch and by the status checkboxes, and
''' then either by a date range or by a receipt number. Load runs Inicializar, which gets the
''' operation ID, resets the controls, fills the branch combo and does the first listing. Moving the
''' focused row runs ListarDetalle, which stores that receipt's IDTransaccion in the shared property
''' that Cobrar later passes on. Agregar, Cobrar and Anular open other forms or call SpRecibo, and
''' each one re-lists the receipts when it finishes.
''' </summary>
Public Class frmReciboRegistrado

    'CLASES
    Dim CSistema As New CSistema
    Dim CArchivoInicio As New CArchivoInicio

    'VARIABLES
    Private IDTransaccionValue As Integer
    Public Property IDTransaccion() As Integer
        Get
            Return IDTransaccionValue
        End Get
        Set(ByVal value As Integer)
            IDTransaccionValue = value
        End Set
    End Property

    Private IDOperacionValue As Integer
    Public Property IDOperacion() As Integer
        Get
            Return IDOperacionValue
        End Get
        Set(ByVal value As Integer)
            IDOperacionValue = value
        End Set
    End Property

    ''' <summary>
    ''' Not set anywhere on this form; Agregar only passes it through to frmTicketRecibo.
    ''' </summary>
    Public Property IDTransaccionCaja As Integer
    ''' <summary>
    ''' Buscar sets this from the client selector and resets it to 0 once the listing is done, so
    ''' the value only holds during that one listing.
    ''' </summary>
    Dim IDCliente As Integer

    'FUNCIONES
    Sub Inicializar()

        ' KeyPreview lets the form's KeyUp see Escape before the focused control does, so Escape
        ' closes the form from any control.
        Me.KeyPreview = True
        ' The accept button is a new Button that is never placed on the form, so pressing Enter
        ' clicks no visible button and is left to the KeyUp handlers, such as the receipt number
        ' search.
        Me.AcceptButton = New System.Windows.Forms.Button

        'OBTENEMOS EL ID OPERACION
        IDOperacion = CSistema.ObtenerIDOperacion("frmTicketRecibo", "PAGOS POR RECIBO", "REC")

        'CONTROLES
        txtNumeroRecibo.Text = Nothing
        txtNumeroRecibo.ResetText()
        ' The "include cancelled" filter starts checked.
        chkIncluirAnulados.Checked = True
        GridDetalle.DataSource = Nothing
        GridOperacion.DataSource = Nothing

        ' Both dates start at today, so the first listing, which has no number and uses the date
        ' path, shows today's receipts.
        dtpDesde.EditValue = Date.Now
        dtpHasta.EditValue = Date.Now


        ' This must run after the dates are set, because CargarInformacion calls
        ' ListarOperaciones, which reads dtpDesde and dtpHasta.
        CargarInformacion()
        Me.ActiveControl = txtNumeroRecibo
        txtNumeroRecibo.Focus()
        txtNumeroRecibo.SelectAll()

        'FORMATOS
        CSistema.DataGridFormat(dgvRecibo, CSistema.NUMFormatoGrilla.ABM)
        CSistema.DataGridFormat(dgvDetalle, CSistema.NUMFormatoGrilla.ABM)

    End Sub

    ''' <summary>
    ''' The branch combo is filled before listing because ListarOperaciones builds its branch
    ''' condition from cbxSucursal.
    ''' </summary>
    Sub CargarInformacion()
        'CONTROLES
        txtNumeroTicket.EditValue = 0

        'CARGAR COMBOS
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Descripcion From Sucursal Where IDEntidad=" & vgIDEntidad & " Order By 2", , True)

        ListarOperaciones()

    End Sub

    ''' <summary>
    ''' Opens the ticket receipt form with this form's operation and cash transaction IDs, then
    ''' re-lists so the grid reflects anything registered there.
    ''' </summary>
    Sub Agregar()


        Dim frm As New frmTicketRecibo
        frm.IDOperacion = IDOperacion
        frm.IDTransaccionCaja = IDTransaccionCaja
        FGMostrarFormulario(Me, frm, "PAGOS Y COBROS CON DOCUMENTO", FormBorderStyle.None, System.Windows.Forms.FormStartPosition.CenterScreen, True, False)


        ListarOperaciones()


    End Sub

    ''' <summary>
    ''' Stops on the focused row's Cancelado flag. Otherwise it opens the payment form with the
    ''' IDTransaccion last stored by ListarDetalle and the typed receipt number formatted with 2
    ''' decimals, then re-lists.
    ''' </summary>
    Sub Cobrar()

        If CBool(dgvRecibo.GetFocusedRowCellValue("Cancelado")) = True Then
            MessageBox.Show("El recibo ya fue cancelado!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim frm As New frmFormaPago

        frm.IDTransaccion = IDTransaccion
        frm.NumeroRecibo = CSistema.FormatoNumero(txtNumeroRecibo.EditValue, False, 2)
        frm.IDOperacion = IDOperacion
        FGMostrarFormulario(Me, frm, "Forma de Pago", FormBorderStyle.None, , True, False, True)

        ListarOperaciones()

    End Sub

    ''' <summary>
    ''' Every condition is appended as " And ...", so each one extends the base WHERE on IDEntidad.
    ''' A positive Numero replaces the date range with a substring match: for example, 12 matches
    ''' receipts 12, 112 and 1205. A Numero of 0 falls back to the Desde/Hasta range.
    ''' </summary>
    Sub ListarOperaciones(Optional ByVal Numero As Integer = 0)

        Dim Sql As String = "Select IDTransaccion, Numero, Fecha, Cliente, RUC, Observacion, 'Estado'=EstadoTicket, IDCliente, Monto From VRecibo Where IDEntidad=" & vgIDEntidad & " "

        Dim Where As String = ""
        CSistema.AgregarCondicion(cbxSucursal, "IDSucursal", Where)
        CSistema.AgregarCondicion(chkSoloAnulados, "Estado", Where, True)
        CSistema.AgregarCondicion(chkIncluirAnulados, "Estado", Where, False)

        If Numero > 0 Then
            Where = Where & " And Numero Like '%" & Numero & "%'"
        Else
            Where = Where & " And (Fecha Between '" & CSistema.FormatoFechaBaseDatos(dtpDesde.EditValue) & "' And '" & CSistema.FormatoFechaBaseDatos(dtpHasta.EditValue) & "')"
        End If

        ' Results are sorted newest first by IDTransaccion.
        CSistema.SqlToDataGrid(dgvRecibo, Sql & " " & Where & " Order By IDTransaccion Desc")

        'OCULTAR COLUMNAS
        CSistema.DataGridColumnasOculas(dgvRecibo, {"IDTransaccion", "IDCliente"})

        ' IDTransaccion and IDCliente are only hidden, not removed, so ListarDetalle and Anular
        ' can still read IDTransaccion from the focused row.
        CSistema.DataGridColumnasCentradas(dgvRecibo, {"Fecha", "Estado"})
        CSistema.DataGridColumnasNumericas(dgvRecibo, {"Monto"}, False, 2)

        'Ajustamos las columnas
        dgvRecibo.BestFitColumns()

    End Sub

    ''' <summary>
    ''' Returns early when no row is selected, which leaves the previous detail grid and
    ''' IDTransaccion unchanged. Otherwise it clears the detail grid and loads the tickets whose IDs
    ''' appear in ReciboTicket for this receipt. Both the view and ReciboTicket are restricted to
    ''' the current entity.
    ''' </summary>
    Sub ListarDetalle()

        If dgvRecibo.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        GridDetalle.DataSource = Nothing

        ' This is the value Cobrar sends to the payment form.
        IDTransaccion = CSistema.DataGridGetCellValue(dgvRecibo, "IDTransaccion")

        Dim Sql As String = "Select Numero, ComprobanteVenta, Fecha, Total, Saldo From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion in (Select IDTransaccionTicket From ReciboTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccionRecibo = " & IDTransaccion & ")"

        ' The column lookups below use the names from this SELECT, so renaming a selected column
        ' breaks them.
        CSistema.SqlToDataGrid(dgvDetalle, Sql)

        CSistema.DataGridColumnasNumericas(dgvDetalle, {"Saldo", "Total"}, False, 2)

        'Ajustamos las columnas
        dgvDetalle.Columns("Numero").Width = 100
        dgvDetalle.Columns("Fecha").Width = 100
        dgvDetalle.Columns("Total").Width = 100
        dgvDetalle.Columns("Saldo").Width = 100
        dgvDetalle.Columns("ComprobanteVenta").GetBestWidth()
        ' Relabels the ticket number column so it is not confused with the receipt number.
        dgvDetalle.Columns("Numero").Caption = "Numero Ticket"
    End Sub

    ''' <summary>
    ''' Mirrors the checkbox state onto the control's Enabled property.
    ''' </summary>
    Sub HabilitarControles(ByVal chk As CheckBox, ByVal ctr As Control)

        If chk.Checked = True Then
            ctr.Enabled = True
        Else
            ctr.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Does nothing if the selector closes without Procesado. Otherwise it lists once with the
    ''' chosen client and then resets IDCliente to 0.
    ''' </summary>
    Sub Buscar()
        Dim frm As New frmClienteSeleccionar
        FGMostrarFormulario(Me, frm, "Cliente", FormBorderStyle.None, , True)

        If frm.Procesado = False Then
            Exit Sub
        End If

        IDCliente = frm.IDCliente

        ListarOperaciones()

        IDCliente = 0

    End Sub

    ''' <summary>
    ''' Asks for confirmation, then sends ANULAR to SpRecibo with the focused row's Numero and
    ''' IDTransaccion and the session's user, branch, deposit and terminal IDs.
    ''' </summary>
    Sub Anular()

        If MessageBox.Show("Esta a punto de anular el recibo, estre procedimiento no se puede revertir. Desea continuar?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Dim SQL As String = ""
        Dim dtResultado As DataRow = Nothing

        SQL = "Exec SpRecibo"
        CSistema.ConcatenarParametro(SQL, "@Operacion", "ANULAR", False)
        CSistema.ConcatenarParametro(SQL, "@Numero", dgvRecibo.GetFocusedRowCellValue("Numero"), False)
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", dgvRecibo.GetFocusedRowCellValue("IDTransaccion"), False)
        CSistema.ConcatenarParametro(SQL, "@IDOperacion", IDOperacion, False)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal, False)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito, False)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal, False)

        ' When the helper returns False, the method ends without a message of its own.
        If CSistema.ExecuteToDataTable(dtResultado, SQL) = False Then
            Exit Sub
        End If

        ' Si el procedimiento no se proceso correctamente
        If CBool(dtResultado("Procesado")) = False Then
            MessageBox.Show(dtResultado("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        MessageBox.Show(dtResultado("Mensaje").ToString, "Anulacion", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ListarOperaciones()

    End Sub


    'EVENTOS
    Private Sub btnRegistrosDelDia_Click(sender As System.Object, e As System.EventArgs) Handles btnRegistrosDelDia.Click
        ' Sets both ends of the range to today and lists again.
        dtpDesde.EditValue = Now
        dtpHasta.EditValue = Now
        ListarOperaciones()
    End Sub

    Private Sub frmReciboRegistrado_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Inicializar()
    End Sub

    Private Sub dgvRecibo_FocusedRowChanged(sender As System.Object, e As System.EventArgs) Handles dgvRecibo.FocusedRowChanged
        ListarDetalle()
    End Sub

    Private Sub btnRegistrosDelMes_Click(sender As System.Object, e As System.EventArgs) Handles btnRegistrosDelMes.Click
        ' Sets the range to the current month.
        dtpDesde.EditValue = CSistema.PrimerDiaMes()
        dtpHasta.EditValue = CSistema.UltimoDiaMes()
        ListarOperaciones()
    End Sub

    Private Sub btnRegistrosAnuales_Click(sender As System.Object, e As System.EventArgs) Handles btnRegistrosAnuales.Click
        ' Sets the range to the current year.
        dtpDesde.EditValue = CSistema.PrimerDiaAño()
        dtpHasta.EditValue = CSistema.UltimoDiaAño()
        ListarOperaciones()
    End Sub

    Private Sub btnRegistrosPorFecha_Click(sender As System.Object, e As System.EventArgs) Handles btnRegistrosPorFecha.Click

        ' Or evaluates both sides, so the range is rejected if either value is not a date.
        If IsDate(dtpDesde.EditValue) = False Or IsDate(dtpHasta.EditValue) = False Then
            MessageBox.Show("Ingrese un rango de fechas valido!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Rejects dates with a year below 1000, such as a year typed as 24, before they reach the
        ' SQL date filter.
        If dtpDesde.DateTime.Year < 1000 Then
            MessageBox.Show("Ingrese un rango de fechas valido!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If dtpHasta.DateTime.Year < 1000 Then
            MessageBox.Show("Ingrese un rango de fechas valido!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ListarOperaciones()

    End Sub

    Private Sub txtNumeroTicket_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtNumeroTicket.KeyUp
        ' Only Enter triggers the search.
        If e.KeyCode <> Windows.Forms.Keys.Enter Then
            Exit Sub
        End If
        ListarOperaciones(txtNumeroRecibo.EditValue)
        txtNumeroRecibo.Focus()
    End Sub

    Private Sub frmReciboRegistrado_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Works from any control because KeyPreview is set in Inicializar.
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub

    Private Sub btnSucursalNull_Click(sender As System.Object, e As System.EventArgs) Handles btnSucursalNull.Click
        ' Clearing the branch only takes effect at the next listing.
        cbxSucursal.EditValue = Nothing
    End Sub

    Private Sub dtpDesde_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles dtpDesde.EditValueChanged

        Try
            ' The formatted result is discarded; the call serves only as a check, and a failure
            ' warns the user and puts focus back on the field.
            CSistema.FormatoFechaBaseDatos(dtpDesde.EditValue)
        Catch ex As Exception
            MessageBox.Show("Seleccione correctamente un registro!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            dtpDesde.Focus()
        End Try

    End Sub

    Private Sub dtpHasta_KeyUp(sender As System.Object, e As System.EventArgs) Handles dtpHasta.KeyUp
        Try
            ' Same check as for Desde, but it runs on key up.
            CSistema.FormatoFechaBaseDatos(dtpHasta.EditValue)
        Catch ex As Exception
            MessageBox.Show("Seleccione correctamente un registro!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            dtpHasta.Focus()
        End Try
    End Sub

    Private Sub btnAgregar_Click(sender As System.Object, e As System.EventArgs) Handles btnAgregar.Click
        Agregar()
    End Sub

    Private Sub btnCancelar_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub btnCobrar_Click(sender As System.Object, e As System.EventArgs)
        Cobrar()
    End Sub

    Private Sub txtCliente_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)

        Select Case e.KeyCode
            Case Keys.Enter
                ListarOperaciones("")
            Case Keys.F1
                Buscar()
        End Select

    End Sub

    Private Sub btnAnular_Click(sender As System.Object, e As System.EventArgs) Handles btnAnular.Click
        Anular()
    End Sub

    Private Sub frmMovimientoCaja_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub txtNumeroRecibo_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtNumeroRecibo.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                ' Non-numeric text is ignored. A numeric value is converted to the Integer
                ' parameter, and 0 falls back to the date range.
                If IsNumeric(txtNumeroRecibo.EditValue) = False Then
                    Exit Sub
                End If
                ListarOperaciones(txtNumeroRecibo.EditValue)
        End Select
    End Sub
End Class
