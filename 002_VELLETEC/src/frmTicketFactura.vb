''' <summary>
''' Shows one sale invoice, read from VVenta by IDTransaccion and vgIDEntidad, and offers annul,
''' delete, print, credit-note and view-payment actions from a button panel. On Load, Inicializar
''' fills the controls through CargarOperacion, then applies BloquearAnulacion, then the profile
''' permissions from ControlarAcceso. IDTransaccion must be set before the form loads, because every
''' query and stored-procedure call is keyed on it. Annulling splits two ways: electronic documents
''' go through CDE after a motive dialog, and the rest run SpVenta ANULAR, can optionally run
''' SpTicket ANULAR on each linked ticket, and then reload. Deleting runs SpVenta DEL and closes the
''' form on success.
''' </summary>
Public Class frmTicketFactura

    'CLASES
    Dim CSistema As New CSistema

    'PROPIEDADES
    Property IDTransaccion As Integer
    ''' <summary>
    ''' Inicializar reads this only once, during Load, so it must be set before the form is shown.
    ''' </summary>
    Property BloquearAnulacion As Boolean = False

    ''' <summary>
    ''' Data loads first, then the lock, then the permissions, so the permission step runs last over
    ''' the button panel.
    ''' </summary>
    Sub Inicializar()

        'Cargamos la operacion
        CargarOperacion()

        ' The lock sets Enabled while ControlarAcceso sets only Visible, so a locked button stays
        ' disabled even when the profile shows it.
        If BloquearAnulacion = True Then
            btnOpciones.Buttons("Anular").Properties.Enabled = False
            btnOpciones.Buttons("Eliminar").Properties.Enabled = False
        End If

        'Controla los permisos a los usuarios
        ControlarAcceso()

    End Sub

    Sub ControlarAcceso()

        ' The permission rows are filtered by entity, profile and the literal form name; a button
        ' with no matching row keeps its designer visibility.
        Dim SQL As String = "Select * From VAccesoPerfilTPV Where IDEntidad=" & vgIDEntidad & " And IDPerfil=" & vgIDPerfil & " And FormularioNombre='frmTicketFactura'"
        Dim dtPermisos As DataTable = CSistema.ExecuteToDataTable(SQL)

        For Each oRow As DataRow In dtPermisos.Rows

            ' Only the Anular, Eliminar and Imprimir rows have an effect; a row for any other
            ' control, such as Salir or Nota de Credito, is ignored, and Habilitar is converted
            ' implicitly to the Visible flag.
            Dim Control As String = oRow("Control").ToString
            Select Case Control
                Case "Anular"
                    btnOpciones.Buttons("Anular").Properties.Visible = oRow("Habilitar")
                Case "Eliminar"
                    btnOpciones.Buttons("Eliminar").Properties.Visible = oRow("Habilitar")
                Case "Imprimir"
                    btnOpciones.Buttons("Imprimir").Properties.Visible = oRow("Habilitar")
            End Select

        Next

    End Sub

    Sub CargarOperacion()

        ' Only the first returned row is used below; a Nothing result ends the load with no
        ' message.
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select * From VVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion)
        If dt Is Nothing Then
            Exit Sub
        End If

        If dt Is Nothing Then
            MessageBox.Show("No se encontro la factura solicitada!", "Factura", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Salir()
        End If

        ' When no row is found, the user is told, the form is closed through Salir, and the method
        ' stops before any Rows(0) access.
        If dt.Rows.Count = 0 Then
            MessageBox.Show("No se encontro la factura solicitada!", "Factura", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Salir()
            Exit Sub
        End If

        Dim IDCliente As Integer = dt.Rows(0)("IDCliente")

        Dim row As DataRow = dt.Rows(0)

        'Arriba
        CSistema.CargarRowEnControl(row, "Comprobante", txtComprobante)
        CSistema.CargarRowEnControl(row, "Fec", txtFecha)
        CSistema.CargarRowEnControl(row, "usuario", txtUsuario)
        CSistema.CargarRowEnControl(row, "Cliente", txtCliente)
        CSistema.CargarRowEnControl(row, "RUC", txtRuc)
        CSistema.CargarRowEnControl(row, "Direccion", txtDireccion)
        CSistema.CargarRowEnControl(row, "Telefono", txtTelefono)
        CSistema.CargarRowEnControl(row, "Condicion", txtCondicion)
        ' The column name here includes the space and the dot, so it must match the view exactly.
        CSistema.CargarRowEnControl(row, "Fec. Venc.", txtVencimiento)
        CSistema.CargarRowEnControl(row, "Estado", txtEstado)
        CSistema.CargarRowEnControl(row, "TipoTimbrado", txtTipo)
        ' The address is set again as plain text; a DBNull address becomes an empty string through
        ' ToString.
        txtDireccion.EditValue = dt.Rows(0)("Direccion").ToString

        ' The caption follows the condition code: CONT gives VER PAGO and CRED gives VER RECIBO,
        ' and any other value keeps the designer caption. btnVerPago_Click acts only on VER PAGO.
        If row("Condicion") = "CONT" Then
            btnVerPago.Text = "VER PAGO"
        End If

        If row("Condicion") = "CRED" Then
            btnVerPago.Text = "VER RECIBO"
        End If

        'Totales
        CSistema.CargarValorEnControl(CSistema.FormatoMoneda(row("Total")), txtTotal)
        ' Each total is formatted by FormatoMoneda before it is placed in its control.
        CSistema.CargarValorEnControl(CSistema.FormatoMoneda(row("TotalImpuesto")), txtIVA)
        CSistema.CargarValorEnControl(CSistema.FormatoMoneda(row("Saldo")), txtSaldo)

        ' An annulled invoice gets a read-only observation field, so its recorded motive cannot be
        ' edited.
        If dt.Rows(0)("Anulado") Then
            txtObservacion.Enabled = False
            txtObservacion.Properties.ReadOnly = True
        End If

        Dim Registro As String = ""
        Dim Anulacion As String = ""
        ' The registration line joins the user, " - ", the short date, a space and the short time
        ' of FechaTransaccion, all in the current culture's format.
        Registro = row("Usuario") & " - " & CDate(row("FechaTransaccion")).ToShortDateString & " " & CDate((row("FechaTransaccion"))).ToShortTimeString
        lblRegistro.Text = Registro
        lblRegistro.Visible = True

        ' Both annulment labels are shown or hidden on every load, so calling CargarOperacion
        ' again after an annulment refreshes them.
        If row("Anulado") Then
            Anulacion = row("UsuarioAnulacion") & " - " & CDate(row("FechaAnulacion")).ToShortDateString & " " & CDate(row("FechaAnulacion")).ToShortTimeString
            lblRegistroAnulacion.Text = Anulacion
            lblRegistroAnulacion.Visible = True
            lblAnulado.Visible = True
        Else
            lblRegistroAnulacion.Visible = False
            lblAnulado.Visible = False
        End If

    End Sub

    Function PagoRegistrado(Optional ByVal Facturar As Boolean = False) As Boolean

        Dim IDTransaccionCobranza As Integer
        Dim IDTransaccionCaja As Integer

        ' ExecuteScalar returns the first matching ticket's transaction, which is the collection
        ' that frmPagoRegistrado displays.
        IDTransaccionCobranza = CSistema.ExecuteScalar("Select IDTransaccion from VTicket where IDEntidad=" & vgIDEntidad & " And IDTransaccionVenta = " & IDTransaccion)

        IDTransaccionCaja = CSistema.ExecuteScalar("Select IDTransaccionCaja from VTicket where IDEntidad=" & vgIDEntidad & " And IDTransaccionVenta = " & IDTransaccion)

        Dim frm As New frmPagoRegistrado
        frm.IDTransaccion = IDTransaccionCobranza
        ' The total is taken back from the text box that CargarOperacion filled with the formatted
        ' amount.
        frm.Total = CDec(txtTotal.EditValue)
        FGMostrarFormulario(Me, frm, "Pago Registrado", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        ' The result is the dialog's Procesado flag, read after FGMostrarFormulario returns.
        If frm.Procesado = True Then
            Return True
        Else
            Return False
        End If

    End Function

    Sub Anular()

        ' The electronic path is chosen from the text loaded from TipoTimbrado, compared without
        ' regard to case.
        If txtTipo.Text.ToUpper = "ELECTRONICO" Then
            AnularElectronico()
            Exit Sub
        End If

        Dim Recibo As Boolean = False

        ' The linked tickets and the cash transaction are read before anything changes; the single
        ' IDTransaccionCaja from the first row is reused for every ticket in the loop below.
        Dim dtTickets As DataTable = CSistema.ExecuteToDataTable("Select IDTransaccion from VTicket where IDEntidad=" & vgIDEntidad & " And IDTransaccionVenta = " & IDTransaccion)
        Dim IDTransaccionCaja As Integer = CSistema.ExecuteScalar("Select IDTransaccionCaja from VTicket where IDEntidad=" & vgIDEntidad & " And IDTransaccionVenta = " & IDTransaccion)

        If MessageBox.Show("Esta a punto de anular la factura!. Desea continuar?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Dim sql As String = ""

        ' Only a Nothing value is rejected here, so an observation that has been cleared to an
        ' empty string still passes.
        If txtObservacion.EditValue Is Nothing Then
            MessageBox.Show("Ingrese una motivo de anulacion en la observación!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' This second question decides whether the linked tickets are annulled after the invoice
        ' itself.
        If MessageBox.Show("Desea Anular el Ticket de la Factura?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
            Recibo = True
        End If

        'Anulamos en el sistema
        sql = "Exec SpVenta"
        CSistema.ConcatenarParametro(sql, "@IDTransaccion", IDTransaccion, True)
        CSistema.ConcatenarParametro(sql, "@Operacion", "ANULAR")
        CSistema.ConcatenarParametro(sql, "@FechaAnulado", CSistema.FormatoFechaBaseDatos(Today.ToShortDateString, True, False))
        CSistema.ConcatenarParametro(sql, "@Observacion", txtObservacion.EditValue)
        CSistema.ConcatenarParametro(sql, "@IDUsuario", vgIDUsuario, True)
        CSistema.ConcatenarParametro(sql, "@IDSucursal", vgIDSucursal, True)
        CSistema.ConcatenarParametro(sql, "@IDDeposito", vgIDDeposito, True)
        CSistema.ConcatenarParametro(sql, "@IDTerminal", vgIDTerminal, True)

        Dim row As DataRow = Nothing
        ' This overload fills row with the first result row; when row stays Nothing, the method
        ' stops without a message.
        CSistema.ExecuteToDataTable(row, sql, "", 30)
        If row Is Nothing Then
            Exit Sub
        End If

        ' SpVenta answers with Procesado and Mensaje columns; a false Procesado shows the message
        ' and stops before any ticket is touched.
        If row("Procesado") = False Then
            MessageBox.Show(row("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If vgIDEntidad = 1 Then
        End If

        'cancelamos la factura
        If Recibo = False Then
            MessageBox.Show("Factura Anulada!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            CargarOperacion()
            Exit Sub
        End If

        'Anular los recibos
        For Each oRow As Object In dtTickets.Rows

            sql = "Exec SpTicket"
            CSistema.ConcatenarParametro(sql, "@IDTransaccion", oRow("IDTransaccion"))
            CSistema.ConcatenarParametro(sql, "@IDTransaccionCaja", IDTransaccionCaja)
            CSistema.ConcatenarParametro(sql, "@Operacion", "ANULAR")
            CSistema.ConcatenarParametro(sql, "@IDUsuario", vgIDUsuario)
            CSistema.ConcatenarParametro(sql, "@IDSucursal", vgIDSucursal)
            CSistema.ConcatenarParametro(sql, "@IDDeposito", vgIDDeposito)
            CSistema.ConcatenarParametro(sql, "@IDTerminal", vgIDTerminal)

            row = Nothing
            If CSistema.ExecuteToDataTable(row, sql, "", 30) = False Then
                Exit Sub
            End If
            If CBool(row("Procesado")) = False Then
                MessageBox.Show(row("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Next

        ' The reload updates the status, the totals and the annulment labels after the tickets are
        ' done.
        CargarOperacion()

    End Sub

    ''' <summary>
    ''' Electronic annulment reads the document's state from VDEComprobante instead of calling
    ''' SpVenta.
    ''' </summary>
    Sub AnularElectronico()

        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select * From VDEComprobante Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion)

        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            MessageBox.Show("El documento esta configurado como ELECTRONICO. Pero no se encuentra en el sistema como tal.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The three flags are read as text and converted implicitly to Boolean.
        Dim _Enviado As Boolean = dt.Rows(0)("DEEnviado").ToString
        Dim _Aprobado As Boolean = dt.Rows(0)("DEAprobado").ToString

        Dim _Cancelado As Boolean = dt.Rows(0)("DECancelado").ToString

        ' A document must be both sent and approved; for example, a document that was sent but not
        ' yet approved is refused here.
        If _Enviado = False Or _Aprobado = False Then
            MessageBox.Show("Solo se pueden Anular Documentos Aprobados", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' An already cancelled document is refused so it is not annulled twice.
        If _Cancelado = True Then
            MessageBox.Show("El documento ya esta Anulado", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim Mensaje As String = "Este procedimiento ANULARA el documento. Desea continuar?"
        Dim Resultado As System.Windows.Forms.DialogResult = MessageBox.Show(Mensaje, "Anulacion", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)

        If Resultado <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        ' The motive dialog is titled ANULAR; a Procesado of false means the user backed out, and
        ' nothing is sent.
        Dim frmInutilizacion As New frmFacturacionElectronicaInutilizacion
        frmInutilizacion.Titulo = "ANULAR"

        FGMostrarFormulario(Me, frmInutilizacion, "Motivo", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        If frmInutilizacion.Procesado = False Then
            Exit Sub
        End If


        Dim oDE As New CDE

        oDE.IDTransaccion = IDTransaccion
        ' The motive typed in the dialog is passed to CDE.Anular for this transaction; afterwards
        ' the form confirms and closes rather than reloading.
        oDE.Anular(frmInutilizacion.Motivo)

        MessageBox.Show("Registro Procesado!", "Anulacion", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Me.Close()

    End Sub

    ''' <summary>
    ''' Deletion needs only one confirmation and no observation, and it sends the DEL operation to
    ''' the same SpVenta procedure used for annulment.
    ''' </summary>
    Sub Eliminar()

        If MessageBox.Show("Esta a punto de eliminar la factura!. Desea continuar?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Dim sql As String = ""

        sql = "Exec SpVenta"
        CSistema.ConcatenarParametro(sql, "@IDTransaccion", IDTransaccion)
        CSistema.ConcatenarParametro(sql, "@Operacion", "DEL")
        CSistema.ConcatenarParametro(sql, "@FechaAnulado", CSistema.FormatoFechaBaseDatos(Today.ToShortDateString, True, False))
        CSistema.ConcatenarParametro(sql, "@Observacion", txtObservacion.EditValue)
        CSistema.ConcatenarParametro(sql, "@IDUsuario", vgIDUsuario)
        CSistema.ConcatenarParametro(sql, "@IDSucursal", vgIDSucursal)
        CSistema.ConcatenarParametro(sql, "@IDDeposito", vgIDDeposito)
        CSistema.ConcatenarParametro(sql, "@IDTerminal", vgIDTerminal)

        Dim row As DataRow = Nothing
        Dim dt As DataTable = CSistema.ExecuteToDataTable(sql)
        If dt Is Nothing Then
            Exit Sub
        End If

        ' An empty result ends the method silently; only a returned row with Procesado false shows
        ' a message.
        If dt.Rows.Count = 0 Then
            Exit Sub
        End If
        row = dt.Rows(0)

        If row("Procesado") = False Then
            MessageBox.Show(row("Mensaje"), "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' A successful deletion closes the form, since there is no invoice left to show.
        Me.Close()

    End Sub

    ''' <summary>
    ''' SpConfiguracionImpresion returns one configuration row that selects the print path:
    ''' auto-printer ticket, auto-printer A4, electronic KuDE, or a printing form.
    ''' </summary>
    Sub Imprimir()

        Dim oImpresionTicket As New CImpresionTicket
        Dim frm As frmFormularioImpresionSeleccionar

        Dim SQL As String = "Exec SpConfiguracionImpresion"
        CSistema.ConcatenarParametro(SQL, "@IDEntidad", vgIDEntidad)
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion)

        Dim dt As DataTable = CSistema.ExecuteToDataTable(SQL)

        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            MessageBox.Show("No se encontro el registro solicitado", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim Row As DataRow = dt.Rows(0)

        ' In the auto-printer branch, Ticket takes priority over A4; when neither flag is set,
        ' control falls through to the electronic or form path below.
        If Row("AutoImpresor") Then

            oImpresionTicket.FormPadre = Me.ParentForm

            Dim IDTransaccionCobranza As Integer = Row("IDTransaccion")

            ' A collection transaction of 0 means no ticket is linked, so there is nothing to
            ' print.
            If IDTransaccionCobranza = 0 Then
                MessageBox.Show("No se encontro el registro!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If Row("Ticket") = True Then
                oImpresionTicket.IDTransaccion = IDTransaccionCobranza
                oImpresionTicket.FormPadre = Me
                ' The ticket is printed from the collection transaction, not from the sale itself.
                oImpresionTicket.ImprimirTicketVentaTimbrado()
                Exit Sub
            End If

            If Row("A4") = True Then
                oImpresionTicket.FormPadre = Me
                ' The A4 format is printed from the sale transaction, using the Formato text from
                ' the configuration row.
                oImpresionTicket.Autoimpresor(IDTransaccion, Row("Formato").ToString)
                Exit Sub
            End If

        End If

        'Lanzamos la impresion de la factura
        'Validamos que exista una impresora y un formulario
        If Row("Electronico") Then
            Dim oDE As New CDE
            oDE.IDTransaccion = IDTransaccion
            oDE.KuDE(CDE.ENUMKudeOperacion.Imprimir)
        Else
            ' Because Or evaluates both sides, a missing form or a missing printer opens the
            ' selection dialog. The choice is kept in the global variables, so later prints in the
            ' same session reuse it.
            If vgIDFormularioImpresionFacura Is Nothing Or vgImpresoraFactura Is Nothing Then
                MessageBox.Show("Debe seleccionar un Formulario de Impresion!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Information)
                frm = New frmFormularioImpresionSeleccionar
                FGMostrarFormulario(Me, frm, "Seleccionar formulario", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)
                vgIDFormularioImpresionFacura = frm.IDFormulario
                vgImpresoraFactura = frm.Impresora
                ' A form ID of "0" after the dialog means no form was picked, and printing is
                ' abandoned.
                If vgIDFormularioImpresionFacura = "0" Then
                    Exit Sub
                End If
            End If

            ' Inicializar must run after the transaction, form, printer and Test values are set,
            ' and before Imprimir.
            Dim oImpresion As New CImpresion
            oImpresion.IDTransaccion = IDTransaccion
            oImpresion.IDFormularioImpresion = vgIDFormularioImpresionFacura
            oImpresion.Impresora = vgImpresoraFactura
            oImpresion.Test = False
            oImpresion.Inicializar()
            oImpresion.Imprimir()
        End If

    End Sub

    Sub Salir()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The credit note form is set up to annul this invoice and is loaded before it is shown, so it
    ''' opens already filled.
    ''' </summary>
    Sub NotaCredito()

        Dim frm As New frmNotaCredito
        frm.IDTransaccionFactura = IDTransaccion
        frm.ParaAnularFactura = True
        frm.CargarParaAnulacion()
        FGMostrarFormulario(Me, frm, "Nota de Credito", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

    End Sub

    Private Sub frmTicketFactura_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnOpciones_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnOpciones.ButtonClick

        ' Actions are dispatched by the button caption, so changing a caption in the designer
        ' silently disconnects its action.
        Dim Tag As String = e.Button.Properties.Caption

        Select Case Tag
            Case "Anular"
                Anular()
            Case "Eliminar"
                Eliminar()
            Case "Imprimir"
                Imprimir()
            Case "Salir"
                Salir()
            Case "Nota de Credito"
                NotaCredito()
        End Select

    End Sub

    ''' <summary>
    ''' Only the VER PAGO caption opens the payment view, and the Boolean it returns is not used.
    ''' </summary>
    Private Sub btnVerPago_Click(sender As System.Object, e As System.EventArgs) Handles btnVerPago.Click
        If btnVerPago.Text = "VER PAGO" Then
            PagoRegistrado(False)
        End If
    End Sub


End Class
