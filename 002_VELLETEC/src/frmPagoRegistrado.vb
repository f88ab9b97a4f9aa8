' Shows one registered sale ticket from VTicket, with its header fields and its payment lines from
' VFormaPago, and lets the user void or print it. The caller must set IDTransaccion, and
' BloquearAnulacion if needed, before the form loads. On Load, Inicializar fills the header, then
' the payment grid, formats the grid, applies BloquearAnulacion and finally the profile
' permissions. The header load also keeps IDTransaccionCaja and the voided state, which Anular
' relies on; after a void attempt the header is reloaded so the screen follows the database.
Imports VELLETEC.CSistema

Public Class frmPagoRegistrado
    Dim CSistema As New CSistema
    ''' <summary>
    ''' Set to True only when the loaded ticket is voided; nothing here sets it back to False.
    ''' </summary>
    Dim Anulado As Boolean = False

    Public Property IDTransaccion As Integer
    Public Property IDTransaccionCaja As Integer
    Public Property Procesado As Boolean
    Public Property Total As Decimal
    Public Property dtTipoDocumento As DataTable
    Public Property IDOperacion As Integer
    Public Property Comprobante As String
    Public Property Fecha As Date
    Public Property Saldo As Decimal
    Public Property ID As Integer
    Public Property Tipo As String
    ''' <summary>
    ''' Read once in Inicializar, so a change after the form has loaded has no effect on the Anular
    ''' button.
    ''' </summary>
    Public Property BloquearAnulacion As Boolean = False
    Dim dtValue As DataTable
    Dim TipoValue As String, IDValue As Integer
    Dim SaldoValue As Decimal

    Sub Inicializar()

        ' The new Button is never added to the form, so pressing Enter clicks no visible button.
        Me.AcceptButton = New Button
        Me.KeyPreview = True

        'Funciones
        CargarInformacion()
        ' Both loads key on IDTransaccion; if it is 0 or has no matching ticket, the header stays
        ' empty and the grid has no rows.
        ListarPago()


        'Formato
        CSistema.DataGridFormat(dgvFormaPago, NUMFormatoGrilla.ABM)

        'Botones
        If BloquearAnulacion = True Then
            ' Disables Anular rather than hiding it, so the later permission check, which only
            ' sets Visible, cannot turn it back on.
            btnOpciones.Buttons("Anular").Properties.Enabled = False
        End If

        ' Runs last. It changes only visibility, so a button disabled here or by a voided ticket
        ' stays disabled even when the profile shows it.
        ControlarAcceso()

    End Sub

    Sub ControlarAcceso()

        ' Permissions are rows per entity, profile and form; the session globals are put straight
        ' into the query text.
        Dim SQL As String = "Select * From VAccesoPerfilTPV Where IDEntidad=" & vgIDEntidad & " And IDPerfil=" & vgIDPerfil & " And FormularioNombre='frmPagoRegistrado'"
        Dim dt As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

        Dim Control As String

        'Foreach
        For Each oRow As DataRow In dt.Rows

            Control = oRow("Control").ToString

            ' Only the "Anular" control is handled; any other Control value in the rows is
            ' ignored.
            If Control = "Anular" Then
                ' If no row exists for this profile, Visible keeps its designer value. Habilitar
                ' is converted implicitly to Boolean.
                btnOpciones.Buttons("Anular").Properties.Visible = oRow("Habilitar")
            End If


        Next

    End Sub

    Sub CargarInformacion()

        ' An empty result or no result leaves every field and IDTransaccionCaja as they were.
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        ' Kept for Anular, which passes it to SpTicket as @IDTransaccionCaja.
        IDTransaccionCaja = dt.Rows(0)("IDTransaccionCaja")

        Dim oRow As DataRow = dt.Rows(0)

        'Cargamos los datos
        CSistema.CargarRowEnControl(oRow, "Numero", txtTicket, False)
        CSistema.CargarRowEnControl(oRow, "Estado", txtEstado, False)
        CSistema.CargarRowEnControl(oRow, "FechaEmision", txtFecha, False)
        CSistema.CargarRowEnControl(oRow, "Hora", txtHora, False)
        CSistema.CargarRowEnControl(oRow, "Usuario", txtUsuario, False)
        CSistema.CargarRowEnControl(oRow, "FechaAnulado", txtFechaAnulado, False)
        CSistema.CargarRowEnControl(oRow, "HoraAnulado", txtHoraAnulado, False)
        CSistema.CargarRowEnControl(oRow, "UsuarioAnulado", txtUsuarioAnulado, False)
        CSistema.CargarRowEnControl(oRow, "Sucursal", txtSucursal, False)
        CSistema.CargarRowEnControl(oRow, "Deposito", txtDeposito, False)
        CSistema.CargarRowEnControl(oRow, "RazonSocial", txtRazonSocial, False)
        CSistema.CargarRowEnControl(oRow, "Ruc", txtRuc, False)
        CSistema.CargarRowEnControl(oRow, "TipoCliente", txtTipoCliente, False)
        CSistema.CargarRowEnControl(oRow, "ListaPrecio", txtListaPrecio, False)
        CSistema.CargarRowEnControl(oRow, "Vendedor", txtVendedor, False)

        'Importante!!!
        If dt.Rows(0)("Anulado") = True Then
            ' Locks the observation box and the Anular button for a voided ticket. Nothing here
            ' unlocks them, so the state only moves toward locked.
            Anulado = True
            txtObservacion.Properties.ReadOnly = True
            btnOpciones.Buttons("Anular").Properties.Enabled = False
        End If

    End Sub

    Sub ListarPago()

        Dim dt As New DataTable

        dt = CSistema.ExecuteToDataTable("select * From VFormaPago Where IDEntidad=" & vgIDEntidad & " And idtransaccion = " & IDTransaccion, "", 30, True, True, True)
        CSistema.dtToGrid(dgvFormaPago, dt)

        ' All columns from the view are hidden first, then only the six below are shown, sized and
        ' ordered.
        For i As Integer = 0 To dgvFormaPago.Columns.Count - 1
            dgvFormaPago.Columns(i).Visible = False
        Next

        dgvFormaPago.Columns("ID").Visible = True
        dgvFormaPago.Columns("FormaPago").Visible = True
        dgvFormaPago.Columns("Tipo").Visible = True
        dgvFormaPago.Columns("Boleta").Visible = True
        dgvFormaPago.Columns("Observacion").Visible = True
        dgvFormaPago.Columns("Importe").Visible = True

        dgvFormaPago.Columns("ID").OptionsColumn.FixedWidth = True
        dgvFormaPago.Columns("ID").Width = 30

        dgvFormaPago.Columns("FormaPago").OptionsColumn.FixedWidth = True
        dgvFormaPago.Columns("FormaPago").Width = 100

        dgvFormaPago.Columns("Tipo").OptionsColumn.FixedWidth = True
        dgvFormaPago.Columns("Tipo").Width = 150

        dgvFormaPago.Columns("Boleta").OptionsColumn.FixedWidth = True
        dgvFormaPago.Columns("Boleta").Width = 120

        dgvFormaPago.Columns("Observacion").OptionsColumn.FixedWidth = True
        dgvFormaPago.Columns("Observacion").Width = 180

        dgvFormaPago.Columns("Importe").OptionsColumn.FixedWidth = True
        dgvFormaPago.Columns("Importe").Width = 120

        ' Sets the left-to-right order: ID, Forma de Pago, Tipo, Boleta, Observacion, Importe.
        dgvFormaPago.Columns("ID").VisibleIndex = 1
        dgvFormaPago.Columns("FormaPago").VisibleIndex = 2
        dgvFormaPago.Columns("Tipo").VisibleIndex = 3
        dgvFormaPago.Columns("Boleta").VisibleIndex = 4
        dgvFormaPago.Columns("Observacion").VisibleIndex = 5
        dgvFormaPago.Columns("Importe").VisibleIndex = 6

        dgvFormaPago.Columns("FormaPago").Caption = "Forma de Pago"

        CSistema.DataGridColumnasVisibles(dgvFormaPago, {"Importe", "Observacion", "Boleta", "Tipo", "FormaPago", "ID"})
        CSistema.DataGridColumnasNumericas(dgvFormaPago, {"ID", "Importe", "Boleta"}, False, 2)

        ' Scrolls to the last payment line and focuses it.
        dgvFormaPago.MakeRowVisible(dgvFormaPago.RowCount - 1)
        dgvFormaPago.FocusedRowHandle = dgvFormaPago.RowCount - 1

        ' Sorting uses the shown text, so formatted numbers sort as text and not by value.
        For i As Integer = 0 To dgvFormaPago.Columns.Count - 1
            dgvFormaPago.Columns(i).SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Next
    End Sub

    Sub Anular()

        ' No is the default button (Button2), so pressing Enter cancels.
        If MessageBox.Show("Esta a punto de anular la factura!. Desea continuar?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        ' The observation is required because it is sent as @Observacion, the reason for the void.
        If txtObservacion.EditValue Is Nothing OrElse Trim(CStr(txtObservacion.EditValue)) = "" Then
            MessageBox.Show("Ingrese una motivo de anulacion en la observación!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'variables
        Dim SQL As String = "Exec SpTicket"
        ' Each call appends one named parameter to the "Exec SpTicket" text, giving one EXEC
        ' statement with operation ANULAR.
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion, False)
        CSistema.ConcatenarParametro(SQL, "@IDTransaccionCaja", IDTransaccionCaja, False)
        CSistema.ConcatenarParametro(SQL, "@Operacion", "ANULAR", False)
        CSistema.ConcatenarParametro(SQL, "@Observacion", txtObservacion.EditValue, False)
        CSistema.ConcatenarParametro(SQL, "@IDOperacion", IDOperacion, False)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal, False)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito, False)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal, False)

        Dim dttemp As DataRow = Nothing

        'Ejecutar
        If CSistema.ExecuteToDataTable(dttemp, SQL, "", 30) = False Then
            Exit Sub
        End If

        ' The procedure reports failure through Procesado and Mensaje, not through an error, so
        ' only Mensaje is shown to the user.
        If CBool(dttemp("Procesado")) = False Then
            MessageBox.Show(dttemp("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        ' Reloads after both success and failure so the status, the observation lock and the
        ' Anular button match the stored ticket.
        CargarInformacion()

    End Sub

    Sub Imprimir()

        ' Prints the ticket of the same IDTransaccion, with this form's parent as the owner form.
        Dim Impresion As New CImpresion
        Impresion.FormPadre = ParentForm
        Impresion.IDTransaccion = IDTransaccion

        Impresion.ImprimirTicketVenta()

    End Sub

    Sub ObtenerDatos()

        ' Finds the transaction by the ticket number typed in txtTicket. Val reads only the
        ' leading digits, so text that is not a number gives 0.
        IDTransaccion = CInt(CSistema.ExecuteScalar("Select IDTransaccion From VTicket Where IDEntidad=" & vgIDEntidad & " And Numero = " & Val(CStr(txtTicket.EditValue)), "", 10, True, True))

    End Sub

    Private Sub frmPagoRegistrado_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicializar()
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub btnOpciones_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnOpciones.ButtonClick

        ' Actions are chosen by the caption text, so captions must stay exactly "Anular",
        ' "Imprimir" and "Salir"; any other caption does nothing.
        Dim btnName As String = e.Button.Properties.Caption

        Select Case btnName

            Case "Anular"
                Anular()

            Case "Imprimir"
                Imprimir()

            Case "Salir"
                Me.Close()

        End Select

    End Sub

    Private Sub LabelControl16_Click(sender As Object, e As EventArgs) Handles LabelControl16.Click

    End Sub

    Private Sub txtDeposito_EditValueChanged(sender As Object, e As EventArgs) Handles txtDeposito.EditValueChanged

    End Sub
End Class
