''' <summary>
''' A user control holds the action buttons for a point-of-sale ticket: charging, invoicing, viewing
''' the invoice, receipts, returns, discounts, printing, kitchen orders and a collection point. The
''' host sets IDTransaccion, IDTransaccionCaja, Total, Ticket and the seller values before the
''' buttons are used. Most actions pass those values to a form opened through FGMostrarFormulario
''' and then read its Procesado flag. They then raise an event so the host can reload the ticket.
''' Inicializar must run after TicketInvitado is set, because it fixes button visibility, text and
''' column widths. Behaviour switches on the global vgConfiguracionesTPV settings and
''' vgLicenciaTipo.
''' </summary>
Public Class ocxTicketFunciones

    Private CSistema As New CSistema
    Public Event Cobrado()
    Public Event Facturado()
    Public Event ActualizarDetalle()
    Public Event FacturaAnulada()
    Public Event DevolucionTicketCargado()
    ''' <summary>
    ''' Raised by DescuentoTicket with the discount already negated, so Importe is negative for a
    ''' positive discount.
    ''' </summary>
    Public Event Descuento(IDProducto As Integer, Importe As Decimal)
    Public Event CobranzaGenerada()

    Public Property IDTransaccion As Integer
    ''' <summary>
    ''' Assigned only in the A4 branch of Imprimir; the electronic and form-printing branches read
    ''' whatever value it holds at that moment.
    ''' </summary>
    Public Property IDTransaccionFactura As Integer
    Public Property IDOperacion As Integer
    Public Property IDTransaccionCaja As Integer
    Public Property IDVendedor As Integer
    Public Property VendedorSeleccionado As Boolean
    Public Property Total As Decimal
    ''' <summary>
    ''' Facturar reads its Estado column, so it must be set before that method runs.
    ''' </summary>
    Public Property Ticket As DataRow
    Public Property TicketInvitado As Boolean = False

    ''' <summary>
    ''' Each access row for the current entity, profile and frmTicket names a control, and its
    ''' Habilitar value sets that button's Enabled state. Rows for other controls are ignored, and
    ''' buttons without a row keep their current state.
    ''' </summary>
    Sub ControlarAcceso()

        Dim consulta As String = "Select * From VAccesoPerfilTPV Where IDEntidad=" & vgIDEntidad & " And IDPerfil=" & vgIDPerfil & " And FormularioNombre='frmTicket'"

        Dim dt As DataTable = CSistema.ExecuteToDataTable(consulta, "", 30, True, True, True)

        For Each dr As DataRow In dt.Rows

            Dim control As String = dr("Control").ToString
            Select Case control
                Case "Devoluciones"
                    btnDevolucion.Enabled = CBool(dr("Habilitar"))
                Case "Descuentos"
                    btnDescuento.Enabled = CBool(dr("Habilitar"))
                Case Else

            End Select

        Next

    End Sub

    Sub Inicializar()

        ' A guest ticket cannot open the receipts form.
        If TicketInvitado = True Then
            btnRecibo.Enabled = False
        End If

        ' Both licences show the reservations button, but only ordered sales renames it, and
        ' btnReservas_Click acts only for that licence.
        Select Case vgLicenciaTipo
            Case ENUMLicenciaTipo.ComidaRapida
                btnReservas.Visible = True
            Case ENUMLicenciaTipo.VentasComandado
                btnReservas.Visible = True
                btnReservas.Text = "COMANDADA"
        End Select

        ' A missing or non-boolean BocaCobranza setting throws, and the empty Catch leaves the
        ' collection button as it was.
        Try
            If vgConfiguracionesTPV("BocaCobranza") = True Then
                btnBocaCobranza.Visible = True
            End If
        Catch ex As Exception

        End Try

        CambiarFormato()
        ' Runs last so that column widths reflect the visibility set above.
        AjustarBotones()

    End Sub

    ''' <summary>
    ''' Hidden buttons get zero-width absolute columns, and every visible button gets an equal share
    ''' of the width. For example, with 8 visible buttons, each column becomes 12.5 percent.
    ''' </summary>
    Private Sub AjustarBotones()

        Dim lLista As List(Of Control) = TableLayoutPanel2.Controls.Cast(Of Control).Where(Function(c) (c.Visible)).ToList
        Dim lListaInvisible As List(Of Control) = TableLayoutPanel2.Controls.Cast(Of Control).Where(Function(c) (c.Visible = False)).ToList

        Dim Porcentaje As Single = 100 / lLista.Count

        For Each c As Control In lListaInvisible
            ' Sizes the column the control sits in, so each button is expected to occupy its own
            ' column.
            Dim columnindex As Integer = TableLayoutPanel2.GetColumn(c)
            TableLayoutPanel2.ColumnStyles(columnindex).SizeType = SizeType.Absolute
            TableLayoutPanel2.ColumnStyles(columnindex).Width = 0
        Next

        For Each c As Control In lLista
            Dim columnindex As Integer = TableLayoutPanel2.GetColumn(c)
            TableLayoutPanel2.ColumnStyles(columnindex).SizeType = SizeType.Percent
            TableLayoutPanel2.ColumnStyles(columnindex).Width = Porcentaje
        Next

    End Sub

    ''' <summary>
    ''' With the low-resolution setting on, two labels are shortened and five buttons drop to 10
    ''' points in their current font family. This Font constructor gives regular style, so any bold
    ''' styling is replaced.
    ''' </summary>
    Public Sub CambiarFormato()

        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then
            btnDescuento.Text = "DESCTO."
            btnDevolucion.Text = "DEVOLUC."
            btnImprimir.Font = New System.Drawing.Font(btnImprimir.Font.Name, 10)
            btnReservas.Font = New System.Drawing.Font(btnReservas.Font.Name, 10)
            btnRecibo.Font = New System.Drawing.Font(btnRecibo.Font.Name, 10)
            btnDevolucion.Font = New System.Drawing.Font(btnDevolucion.Font.Name, 10)
            btnDescuento.Font = New System.Drawing.Font(btnDescuento.Font.Name, 10)
        End If

    End Sub

    ''' <summary>
    ''' Negative totals are rejected, but zero passes through. When the setting requires it, a
    ''' seller must have been chosen. The result is True only when the payment form reports
    ''' Procesado.
    ''' </summary>
    Function Cobrar(Optional Facturar As Boolean = False) As Boolean

        If (Total < 0) Then
            MessageBox.Show("No se puede cobrar montos menores a cero", "Atencion!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If

        If vgConfiguracionesTPV("ExijirVendedor") = True Then

            If Me.VendedorSeleccionado = False Then
                MessageBox.Show("Seleccione un Vendedor", "Atencion!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return False
            End If

        End If

        Dim frm As New frmFormaPago
        frm.IDTransaccion = Me.IDTransaccion
        frm.IDTransaccionCaja = Me.IDTransaccionCaja
        frm.Total = Me.Total
        frm.IDOperacion = Me.IDOperacion
        frm.IDVendedor = Me.IDVendedor

        FGMostrarFormulario(Me.ParentForm, frm, "Forma de Pago", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, True, True)

        If frm.Procesado = False Then
            Return False
        End If

        ' When called from Facturar, Cobrado is not raised here, because Facturar raises its own
        ' event after the invoice form closes.
        If Facturar = False Then

            RaiseEvent Cobrado()

        End If

        Return True

    End Function

    ''' <summary>
    ''' Used when the charge button no longer reads COBRAR. It opens the registered-payment form,
    ''' returns its Procesado flag and raises no event.
    ''' </summary>
    Function PagoRegistrado(Optional Facturar As Boolean = False) As Boolean

        Dim frm As New frmPagoRegistrado
        frm.IDTransaccion = Me.IDTransaccion
        frm.IDTransaccionCaja = Me.IDTransaccionCaja
        frm.Total = Me.Total
        frm.IDOperacion = Me.IDOperacion

        FGMostrarFormulario(Me.ParentForm, frm, "Pago Registrado", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        If frm.Procesado = False Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' A pending ticket must be charged first, and cancelling the payment stops the invoice.
    ''' </summary>
    Sub Facturar()

        If Ticket("Estado") = "Pendiente" Then
            If Cobrar(Facturar:=True) = False Then
                Exit Sub
            End If
        End If

        Dim frm As New frmTicketVenta
        frm.IDTransaccionCaja = Me.IDTransaccionCaja
        frm.IDTransaccionTicket = Me.IDTransaccion

        FGMostrarFormulario(Me.ParentForm, frm, "FACTURAR", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        ' An unprocessed invoice still raises Cobrado, so the host refreshes the ticket even if it
        ' was only paid.
        If frm.Procesado = False Then
            RaiseEvent Cobrado()
        Else
            RaiseEvent Facturado()
        End If

    End Sub

    ''' <summary>
    ''' Looks up the sale linked to the ticket in vTicket and opens it. FacturaAnulada is raised
    ''' whatever happened in the form, so the host always reloads afterwards.
    ''' </summary>
    Sub VerFactura()

        Dim IDTransaccionVenta As Integer = CSistema.ExecuteScalar("Select IDTransaccionVenta from vTicket where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & Me.IDTransaccion, "", 10, True, True)

        Dim frm As New frmTicketFactura
        frm.IDTransaccion = IDTransaccionVenta
        FGMostrarFormulario(Me.ParentForm, frm, "Factura", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        RaiseEvent FacturaAnulada()

    End Sub

    ''' <summary>
    ''' The receipts form receives only the cash-session transaction, not the ticket.
    ''' </summary>
    Sub Recibo()

        Dim frm As New frmReciboRegistrado
        frm.IDTransaccionCaja = Me.IDTransaccionCaja

        FGMostrarFormulario(Me.ParentForm, frm, "Recibo", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, False)

    End Sub

    ''' <summary>
    ''' After the return form closes, frmTicket's ticket control reloads the transaction the form
    ''' leaves in IDTransaccionTicket. The function then raises DevolucionTicketCargado and always
    ''' returns True.
    ''' </summary>
    Function Devolucion()

        Dim frm As New frmDevolucion
        frm.IDTransaccionTicket = IDTransaccion

        FGMostrarFormulario(Me.ParentForm, frm, "Devolucion", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, False)

        frmTicket.OcxTicket1.CargarOperacion(frm.IDTransaccionTicket)
        RaiseEvent DevolucionTicketCargado()

        Return True

    End Function

    ''' <summary>
    ''' The state is read fresh from the database instead of from Ticket. For an invoiced ticket,
    ''' Yes prints the invoice, No jumps to the ticket-print label and Cancel stops. Any other state
    ''' prints the ticket directly.
    ''' </summary>
    Sub Imprimir()

        Dim ImpresionTicket As New CImpresionTicket

        Dim Estado As String = CSistema.ExecuteScalar("Select Estado From VTicket where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & Me.IDTransaccion, "", 10, True, True)

        'Imprimir Factura si el ticket esta facturado
        If Estado = "Facturado" Then

            Dim result = MessageBox.Show("Desea Imprimir la Factura? al seleccionar 'NO' se imprimira el Ticket", "Atencion", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Information)

            If (result = Windows.Forms.DialogResult.Cancel) Then
                Exit Sub
            ElseIf result = Windows.Forms.DialogResult.No Then
                GoTo ImpresionTicket
            End If

            Dim consulta As String
            consulta = "Exec SpConfiguracionImpresion"
            CSistema.ConcatenarParametro(consulta, "@IDEntidad", vgIDEntidad, False)
            ' The transaction is passed as 0, so the procedure resolves the print configuration
            ' from the ticket transaction alone.
            CSistema.ConcatenarParametro(consulta, "@IDTransaccion", 0, False)
            CSistema.ConcatenarParametro(consulta, "@IDTransaccionTicket", Me.IDTransaccion, False)

            Dim dtFormulario As DataTable = CSistema.ExecuteToDataTable(consulta, "", 30, True, True, True)

            If dtFormulario Is Nothing Then
                Exit Sub
            End If

            If dtFormulario.Rows.Count = 0 Then
                MessageBox.Show("No se encontro el registro solicitado", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            Dim oDataRowFormulario As DataRow = dtFormulario.Rows(0)

            ' For a self-printing setup, the Ticket flag takes precedence over A4. When neither
            ' flag is set, execution falls through to the electronic check.
            If oDataRowFormulario("AutoImpresor") = True Then

                ImpresionTicket.FormPadre = Me.ParentForm

                'IdTransaccion del Ticket
                Dim IDTransaccionImpresionTicket As Integer = oDataRowFormulario("IDTransaccion")
                ' The IDTransaccion column of the configuration row identifies the ticket to
                ' print, and 0 means nothing was found.
                If IDTransaccionImpresionTicket = 0 Then
                    MessageBox.Show("No se encontro el registro!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                If oDataRowFormulario("Ticket") = True Then
                    ImpresionTicket.IDTransaccion = IDTransaccionImpresionTicket
                    ImpresionTicket.FormPadre = Me.ParentForm
                    ImpresionTicket.ImprimirTicketVentaTimbrado()
                    Exit Sub
                End If

                'IdTransaccion de la Factura
                If oDataRowFormulario("A4") = True Then
                    Me.IDTransaccionFactura = oDataRowFormulario("IDTransaccionVenta").ToString
                    ImpresionTicket.FormPadre = Me.ParentForm
                    ImpresionTicket.Autoimpresor(Me.IDTransaccionFactura, oDataRowFormulario("Formato").ToString)
                    Exit Sub
                End If

            End If

            ' An electronic document is printed through CDE using the invoice transaction, and the
            ' form and printer globals are skipped.
            If oDataRowFormulario("Electronico") = True Then
                Dim CDE As New CDE
                CDE.IDTransaccion = Me.IDTransaccionFactura
                CDE.KuDE(CDE.ENUMKudeOperacion.Imprimir)
                Exit Sub
            End If

            ' The form and printer are asked for only while either global is Nothing, and the
            ' choice stays in the globals for later prints.
            If vgIDFormularioImpresionFacura Is Nothing Or vgImpresoraFactura Is Nothing Then
                MessageBox.Show("Debe seleccionar un Formulario de Impresion!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Dim frm = New frmFormularioImpresionSeleccionar
                FGMostrarFormulario(Me.ParentForm, frm, "Seleccionar formulario", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)
                vgIDFormularioImpresionFacura = frm.IDFormulario
                vgImpresoraFactura = frm.Impresora
            End If

            Dim _CImpresion = New CImpresion
            _CImpresion.IDTransaccion = IDTransaccionFactura
            _CImpresion.IDFormularioImpresion = CInt(vgIDFormularioImpresionFacura)
            _CImpresion.Impresora = vgImpresoraFactura
            _CImpresion.Test = False
            _CImpresion.Inicializar()
            _CImpresion.Imprimir()

            ' When BloquearTicketImpreso is on, the ticket's products are marked as printed after
            ' the invoice prints.
            If CBool(vgConfiguracionesTPV("BloquearTicketImpreso")) Then
                ImpresionTicket.IDTransaccion = Me.IDTransaccion
                ImpresionTicket.ActualizarProductosImpresos()
            End If

            Exit Sub

        End If

' Reached directly for tickets that are not invoiced, or through the No answer above.
ImpresionTicket:

        ImpresionTicket.FormPadre = Me.ParentForm
        ImpresionTicket.IDTransaccion = Me.IDTransaccion
        ImpresionTicket.ImprimirTicketVenta()

        If CBool(vgConfiguracionesTPV("BloquearTicketImpreso")) Then
            ImpresionTicket.ActualizarProductosImpresos()
        End If

    End Sub

    ''' <summary>
    ''' Decides between printing the kitchen order and sending it to the kitchen display.
    ''' </summary>
    Sub ImprimirComanda()

        ' A missing or non-boolean KDSActivado value is replaced by False, so the comparison below
        ' cannot fail.
        Try
            If CSistema.IsBool(vgConfiguracionesTPV("KDSActivado")) = False Then
                vgConfiguracionesTPV("KDSActivado") = False
            End If
        Catch ex As Exception
            vgConfiguracionesTPV("KDSActivado") = False
        End Try

        If vgConfiguracionesTPV("KDSActivado") = False Then
            'Imprime la comanda normalmente en la impresora
            Dim ImpresionTicket As New CImpresionTicket
            ImpresionTicket.FormPadre = Me.ParentForm
            ImpresionTicket.IDTransaccion = Me.IDTransaccion
            ImpresionTicket.ImprimirComanda()

        Else
            'Actualizamos la comanda en el KDS
            DetalleComanda()

        End If

    End Sub

    ''' <summary>
    ''' Sends the ticket detail to the kitchen display through SpDetalleTicketComanda with operation
    ''' INS. The first result row decides between showing its message and raising ActualizarDetalle.
    ''' A null or empty result ends silently.
    ''' </summary>
    Sub DetalleComanda()

        Dim consulta As String
        consulta = "Exec SpDetalleTicketComanda"

        CSistema.ConcatenarParametro(consulta, "@IDTransaccion", Me.IDTransaccion, False)
        CSistema.ConcatenarParametro(consulta, "@Operacion", "INS", False)

        Dim dt As DataTable = CSistema.ExecuteToDataTable(consulta, "", 30, True, True, True)

        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim dr As DataRow = dt.Rows(0)

        If dr("Procesado") = False Then

            MessageBox.Show(dr("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        Else

            RaiseEvent ActualizarDetalle()

        End If

    End Sub

    ''' <summary>
    ''' An empty ticket with a zero total is rejected. If the discount form reports Procesado, the
    ''' chosen product and the negated amount are raised. For example, a 5000 discount raises -5000.
    ''' </summary>
    Function DescuentoTicket()

        If Total = 0 Then
            MessageBox.Show("No se puede aplicar un descuneto a un ticket vacio!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If

        Dim frm As New frmDescuento
        frm.Total = Total

        FGMostrarFormulario(Me.ParentForm, frm, "Devolucion", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        If frm.Procesado = True Then
            RaiseEvent Descuento(frm.IDProducto, frm.ImporteDescuento * -1)
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' CobranzaGenerada is raised after the form closes, whether or not anything was generated.
    ''' </summary>
    Sub BocaCobranza()

        Dim frm As New frmBocaCobranza
        frm.IDTransaccionCaja = Me.IDTransaccionCaja
        frm.IDTransaccionTicket = Me.IDTransaccion

        FGMostrarFormulario(Me.ParentForm, frm, "Boca de Cobranza", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, False)

        RaiseEvent CobranzaGenerada()


    End Sub

    ''' <summary>
    ''' The button text, set outside this method, chooses the action: COBRAR charges, and any other
    ''' text opens the registered payment.
    ''' </summary>
    Private Sub btnCobrar_Click(sender As Object, e As EventArgs) Handles btnCobrar.Click

        If btnCobrar.Text = "COBRAR" Then
            Cobrar()

        Else

            PagoRegistrado()

        End If

    End Sub

    ''' <summary>
    ''' FACTURAR starts invoicing, and any other text shows the existing invoice.
    ''' </summary>
    Private Sub btnFacturar_Click(sender As Object, e As EventArgs) Handles btnFacturar.Click
        If btnFacturar.Text = "FACTURAR" Then
            Facturar()

        Else

            VerFactura()

        End If
    End Sub
    Private Sub btnRecibo_Click(sender As Object, e As EventArgs) Handles btnRecibo.Click
        Recibo()
    End Sub
    Private Sub btnDevolucion_Click(sender As Object, e As EventArgs) Handles btnDevolucion.Click

        Devolucion()

    End Sub
    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Imprimir()
    End Sub
    Private Sub btnDescuento_Click(sender As Object, e As EventArgs) Handles btnDescuento.Click
        DescuentoTicket()
    End Sub

    Private Sub ocxTicketFunciones_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    ''' <summary>
    ''' The fast-food licence has no action here, so only ordered sales sends a kitchen order.
    ''' </summary>
    Private Sub btnReservas_Click(sender As Object, e As EventArgs) Handles btnReservas.Click

        Select Case vgLicenciaTipo
            Case ENUMLicenciaTipo.ComidaRapida

            Case ENUMLicenciaTipo.VentasComandado
                ImprimirComanda()
        End Select

    End Sub

    Private Sub btnBocaCobranza_Click(sender As Object, e As EventArgs) Handles btnBocaCobranza.Click
        BocaCobranza()
    End Sub
End Class
