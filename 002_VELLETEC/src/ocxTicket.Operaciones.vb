' Loads a sales ticket into this control's fields and runs the ticket actions started from the
' screen. CargarOperacion is the central path: it reads the ticket header and its table, colors
' each indicator, stores the row and raises TicketCargado. Navegar, Recuperar and
' LiberarSinMovimientos each end by calling it with a transaction ID. The writes (new ticket,
' customer, seller) call stored procedures keyed by the shared TicketIDTransaccion and
' TicketIDTransaccionCaja and read back a Procesado/Mensaje row. Selection methods change the
' ticket fields only after the server step succeeds, then raise an event for the host.
Partial Public Class ocxTicket
    Inherits DevExpress.XtraEditors.XtraUserControl


    ''' <summary>
    ''' Starts by clearing the screen, so a failed or empty query leaves the controls blank while
    ''' TicketIDTransaccion and TicketRegistro keep their old values.
    ''' </summary>
    Public Sub CargarOperacion(Optional IDTransaccion As Integer = 0)

        'Limpiar Pantalla
        InicializarControles()

        'Cargamos el Numero de Operacion
        If IDTransaccion = 0 Then
            ' A call with the default 0 reloads the ticket that is already current.
            IDTransaccion = TicketIDTransaccion
        End If

        ' The header row comes from VTicket, filtered by the session entity as well as the
        ' transaction.
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion)
        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        'Obtenemos la informacion de la cabecera
        Dim oRow As DataRow = dt.Rows(0)

        ' Taken from the row so that later stored procedure calls work on the ticket now on
        ' screen.
        TicketIDTransaccion = oRow("IDTransaccion")
        CSistema.CargarRowEnControl(oRow, "Numero", txtTicket)
        ' CDate runs before the value reaches the control, so a null Fecha would throw here
        ' instead of leaving the field empty.
        CSistema.CargarValorEnControl(CDate(oRow("Fecha")).ToShortDateString, txtFecha)
        CSistema.CargarRowEnControl(oRow, "Hora", txtHora)
        CSistema.CargarRowEnControl(oRow, "Terminal", txtTerminal)
        CSistema.CargarRowEnControl(oRow, "Usuario", txtUsuario)
        CSistema.CargarRowEnControl(oRow, "Estado", lblEstado)
        CSistema.CargarRowEnControl(oRow, "Vendedor", lblVendedor)
        CSistema.CargarRowEnControl(oRow, "Delivery", lblDelivery)

        ' Estado only sets the label color, except for "Cancelado", which is shown as "Cobrado".
        ' Each listed state raises TicketConsultando. Any other value raises nothing and keeps the
        ' default color.
        Select Case oRow("Estado").ToString
            Case "Pendiente"
                lblEstado.ForeColor = Color.LightYellow
                ' A pending ticket shows the current session user and the current clock instead of
                ' the stored values, so saved tickets are not shown with stale times.
                txtUsuario.Text = vgUsuario
                txtHora.Text = Now.ToString("HH:mm:ss")
                txtFecha.Text = Today.ToShortDateString
                RaiseEvent TicketConsultando()
            Case "Cancelado"
                lblEstado.ForeColor = Color.LightGreen
                lblEstado.EditValue = "Cobrado"
                RaiseEvent TicketConsultando()
            Case "Anulado"
                lblEstado.ForeColor = Color.Salmon
                RaiseEvent TicketConsultando()
            Case "Presupuesto"
                lblEstado.ForeColor = Color.Gold
                RaiseEvent TicketConsultando()
            Case "Facturado"
                lblEstado.ForeColor = Color.LightBlue
                RaiseEvent TicketConsultando()
            Case "Cerrado"
                lblEstado.ForeColor = Color.LimeGreen
                RaiseEvent TicketConsultando()
        End Select

        Try
            ' If the NC value is missing or cannot be read as a Boolean, the exception is
            ' swallowed and txtNC keeps whatever visibility it already had.
            txtNC.Visible = oRow("NC")
        Catch ex As Exception

        End Try

        ' Yellow marks a ticket opened on a terminal other than the session's own. YellowGreen
        ' marks one from this terminal.
        If vgTerminal <> txtTerminal.EditValue Then
            txtTerminal.ForeColor = Color.Yellow
        Else
            txtTerminal.ForeColor = Color.YellowGreen
        End If

        ' Long names are cut to 12 characters plus "...". For example "Distribuidora Central" (21
        ' characters) becomes "Distribuidor...". The cut changes the DataRow itself, so
        ' TicketRegistro also keeps the short name. Long names are left-aligned and short ones are
        ' centered.
        If oRow("RazonSocial").ToString.Length > 12 Then
            oRow("RazonSocial") = oRow("RazonSocial").ToString.Substring(0, 12) & "..."
            lblCliente.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Else
            lblCliente.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        End If

        CSistema.CargarRowEnControl(oRow, "ComprobanteVenta", lblFactura)
        CSistema.CargarRowEnControl(oRow, "RazonSocial", lblCliente)
        CSistema.CargarRowEnControl(oRow, "ListaPrecio", lblListaPrecio)
        CSistema.CargarRowEnControl(oRow, "ComprobanteCaja", lblCaja)

        ' Later code can read the loaded header here without running the query again.
        TicketRegistro = oRow

        ' All four indicator pairs are reset to neutral first, so highlights from the previous
        ' ticket never carry over. Each one then turns green only if its own test below passes.
        lblCliente.Appearance.ForeColor = Color.Gainsboro
        btnCliente.Appearance.BackColor = Color.Transparent

        lblDelivery.Appearance.ForeColor = Color.Gainsboro
        btnDelivery.Appearance.BackColor = Color.Transparent

        lblFactura.Appearance.ForeColor = Color.Gainsboro
        btnFactura.Appearance.BackColor = Color.Transparent

        lblMesa.Appearance.ForeColor = Color.Gainsboro
        btnMesa.Appearance.BackColor = Color.Transparent

        ' Any customer ID other than 1 turns the customer indicator green.
        If oRow("IDCliente") <> 1 Then
            lblCliente.Appearance.ForeColor = Color.YellowGreen
            btnCliente.Appearance.BackColor = Color.Green
        End If

        ' The delivery indicator turns green for either an assigned delivery ID or the pickup
        ' flag.
        If oRow("IDDelivery").ToString <> "" Then
            lblDelivery.Appearance.ForeColor = Color.YellowGreen
            btnDelivery.Appearance.BackColor = Color.Green
        End If

        If oRow("Pickup") = True Then
            lblDelivery.Appearance.ForeColor = Color.YellowGreen
            btnDelivery.Appearance.BackColor = Color.Green
        End If


        ' "---" in ComprobanteVenta means no invoice, so only a real invoice number turns the
        ' invoice indicator green.
        If oRow("ComprobanteVenta").ToString <> "---" Then
            lblFactura.Appearance.ForeColor = Color.YellowGreen
            btnFactura.Appearance.BackColor = Color.Green
        End If

        ' Raised before the table query, so handlers run before lblMesa and its colors are filled
        ' in.
        RaiseEvent TicketCargado(oRow("Numero"), oRow("IDTransaccion"))

        'Mesa y Salon
        lblMesa.Text = "---"
        ' Only the first table row is shown. With no row the label stays "---" and the indicator
        ' stays neutral.
        dt = CSistema.ExecuteToDataTable("Select Top(1) * From VTicketMesa Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion)
        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        oRow = dt.Rows(0)

        'obtenemos la informacion
        CSistema.CargarRowEnControl(oRow, "SalonMesa", lblMesa)
        lblMesa.Appearance.ForeColor = Color.YellowGreen
        btnMesa.Appearance.BackColor = Color.Green


    End Sub

    Public Sub Cancelar()

    End Sub

    ''' <summary>
    ''' The dialog is limited to the current cash session. Only a confirmed choice changes
    ''' TicketIDTransaccion and reloads the screen. A cancel leaves the current ticket untouched.
    ''' </summary>
    Public Sub Recuperar()

        Dim frm As New frmTicketRecuperar
        frm.IDTransaccionCaja = TicketIDTransaccionCaja
        frm.Inicializar()
        FGMostrarFormulario(ParentForm, frm, "Ticket", Windows.Forms.FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, True, True)

        If frm.Procesado = False Then
            Exit Sub
        End If

        TicketIDTransaccion = frm.IDTransaccionTicket

        CargarOperacion(TicketIDTransaccion)

    End Sub

    Public Sub Cobrar()


    End Sub

    ''' <summary>
    ''' Opens the record behind the comprobante chosen in the search grid. Invoiced tickets go to
    ''' the invoice form and all others go to the payment form.
    ''' </summary>
    Public Sub BuscarComprobante()

        Dim BloquearAnulacion As Boolean = False

        Dim frm As New frmBuscarComprobante
        FGMostrarFormulario(ParentForm, frm, "Comprobante", Windows.Forms.FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, True, False)

        If frm.Procesado = False Then
            Exit Sub
        End If

        Dim IDTransaccionSeleccionada As Integer = frm.dgv.GetRowCellValue(frm.dgv.FocusedRowHandle, "IDTransaccion")

        ' The two IDs are compared as text, so the cell's data type does not matter. A comprobante
        ' from another cash session opens with cancellation blocked.
        If TicketIDTransaccionCaja.ToString <> frm.dgv.GetRowCellValue(frm.dgv.FocusedRowHandle, "IDTransaccionCaja").ToString Then
            BloquearAnulacion = True
        End If

        If frm.dgv.GetRowCellValue(frm.dgv.FocusedRowHandle, "Estado") = "Facturado" Then
            Dim frmComp As New frmTicketFactura
            frmComp.BloquearAnulacion = BloquearAnulacion
            ' The invoice form needs the sale transaction linked to the ticket, not the ticket's
            ' own transaction ID, so it is looked up in Ticket.
            frmComp.IDTransaccion = CSistema.ExecuteScalar("Select IDTransaccionVenta From Ticket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & IDTransaccionSeleccionada)
            FGMostrarFormulario(ParentForm, frmComp, "Factura", Windows.Forms.FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)
        Else
            Dim frmComp As New frmPagoRegistrado
            frmComp.BloquearAnulacion = BloquearAnulacion
            frmComp.IDTransaccion = IDTransaccionSeleccionada
            FGMostrarFormulario(ParentForm, frmComp, "Pago Registrado", Windows.Forms.FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)
        End If

    End Sub

    Public Sub Imprimir()


    End Sub

    ''' <summary>
    ''' Creates a new ticket through SpTicket with the INS operation for the current branch, cash
    ''' session and operation, then loads the ID the procedure returns.
    ''' </summary>
    Public Sub LiberarSinMovimientos()

        'Facturacion
        Dim Consulta As String = "Exec SpTicket "

        'Cabecera
        CSistema.ConcatenarParametro(Consulta, "@IDSucursalOperacion", TicketIDSucursal)
        CSistema.ConcatenarParametro(Consulta, "@Operacion", CSistema.NUMOperacionesRegistro.INS.ToString)
        CSistema.ConcatenarParametro(Consulta, "@IDTransaccionCaja", TicketIDTransaccionCaja)
        CSistema.ConcatenarParametro(Consulta, "@IDDepositoOperacion", vgIDDeposito)
        CSistema.ConcatenarParametro(Consulta, "@IDOperacion", TicketIDOperacion)
        CSistema.ConcatenarParametro(Consulta, "@IDUsuario", vgIDUsuario)
        CSistema.ConcatenarParametro(Consulta, "@IDSucursal", vgIDSucursal)
        CSistema.ConcatenarParametro(Consulta, "@IDDeposito", vgIDDeposito)
        CSistema.ConcatenarParametro(Consulta, "@IDTerminal", vgIDTerminal)

        Dim oRow As DataRow
        ' This overload fills oRow with the first result row. A False return means the call itself
        ' failed, and the method leaves without a message.
        If CSistema.ExecuteToDataTable(oRow, Consulta) = False Then
            Exit Sub
        End If

        'Verificamos si se proceso
        If CBool(oRow("Procesado")) = False Then
            MessageBox.Show(oRow("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        'Actualizamos el IDTransaccion
        TicketIDTransaccion = oRow("IDTransaccion")

        'Cargar el Operacion
        CargarOperacion(oRow("IDTransaccion"))

    End Sub

    ''' <summary>
    ''' Disables or enables the previous, next, last and new buttons together, so no second move can
    ''' start while one is still loading.
    ''' </summary>
    Public Sub BloquearNavegador(bloquear As Boolean)

        btnAnterior.Enabled = Not bloquear
        btnSiguiente.Enabled = Not bloquear
        btnUltimo.Enabled = Not bloquear
        btnNuevo.Enabled = Not bloquear


    End Sub

    ''' <summary>
    ''' Finds the target ticket within the current cash session by its Numero, using the number in
    ''' txtTicket as the reference point, then loads it.
    ''' </summary>
    Public Sub Navegar(Operacion As CSistema.NUMNavegar)

        BloquearNavegador(True)

        'Limpiar Pantalla
        InicializarControles()

        Dim IDTransaccion As Integer

        Dim OrdenPago As String = txtTicket.EditValue
        ' An empty or non-numeric number becomes "0" so the SQL text stays valid. For example, an
        ' empty box with Siguiente finds the lowest ticket above 0.
        If OrdenPago = "" Then
            OrdenPago = "0"
        End If
        If IsNumeric(OrdenPago) = False Then
            OrdenPago = "0"
        End If

        'Obtenemos el ID de acuerdo a la seleccion
        Select Case Operacion
            Case CSistema.NUMNavegar.Primero
                ' IsNull turns "no matching ticket" into 0 instead of a null scalar. Every case
                ' below relies on this.
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccionCaja=" & TicketIDTransaccionCaja & " Order By Numero Asc), 0)")
            Case CSistema.NUMNavegar.Anterior
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccionCaja=" & TicketIDTransaccionCaja & " And Numero<" & OrdenPago & " Order By Numero Desc), 0)")
            Case CSistema.NUMNavegar.Siguiente
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccionCaja=" & TicketIDTransaccionCaja & " And Numero>" & OrdenPago & " Order By Numero Asc), 0)")
            Case CSistema.NUMNavegar.Ultimo
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccionCaja=" & TicketIDTransaccionCaja & " Order By Numero Desc), 0)")
            Case CSistema.NUMNavegar.Seleccionar
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccionCaja=" & TicketIDTransaccionCaja & " And Numero=" & OrdenPago & "), 0)")
        End Select

        ' When nothing matches (for example Siguiente past the last ticket, or an unknown number)
        ' the method calls Generar instead of loading. It still unlocks the buttons before
        ' leaving.
        If IDTransaccion = 0 Then
            Generar()
            BloquearNavegador(False)
            Exit Sub
        End If

        'Cargar el Operacion
        CargarOperacion(IDTransaccion)

        BloquearNavegador(False)

    End Sub

    ''' <summary>
    ''' The customer is saved on the ticket before any local field changes. If the save fails,
    ''' TicketIDCliente and the event stay as they were.
    ''' </summary>
    Public Sub SeleccionarCliente()

        Dim frm As New frmClienteSeleccionar
        frm.Venta = True
        FGMostrarFormulario(ParentForm, frm, "Cliente", Windows.Forms.FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, False)

        If frm.Procesado = False Then
            Exit Sub
        End If

        If ActualizarCliente(frm.IDCliente) = False Then
            Exit Sub
        End If

        'Variables
        TicketIDCliente = frm.IDCliente
        TicketCliente = frm.Cliente("RazonSocial")
        TicketClienteRUC = frm.Cliente("RUC")


        RaiseEvent TicketClienteSeleccionado(TicketIDCliente, TicketCliente, TicketClienteRUC)


    End Sub
    ''' <summary>
    ''' Same save-then-notify order as SeleccionarCliente, but the customer comes from the quick
    ''' search dialog.
    ''' </summary>
    Public Sub BuscarClienteRUC()
        Dim frm As New frmBuscarClienteRapido

        FGMostrarFormulario(ParentForm, frm, "FACTURAR", Windows.Forms.FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

        If frm.Procesado = False Then
            Exit Sub
        End If

        If ActualizarCliente(frm.IDCliente) = False Then
            Exit Sub
        End If

        'Variables
        TicketIDCliente = frm.IDCliente
        TicketCliente = frm.Cliente("RazonSocial")
        TicketClienteRUC = frm.Cliente("RUC")


        RaiseEvent TicketClienteSeleccionado(TicketIDCliente, TicketCliente, TicketClienteRUC)
    End Sub
    ''' <summary>
    ''' Saves the customer on the current ticket through SpTicketCliente. It returns True only when
    ''' the call runs and Procesado is true. A refusal shows the procedure's Mensaje first.
    ''' </summary>
    Private Function ActualizarCliente(vCliente As Integer) As Boolean

        ActualizarCliente = False

        'Facturacion
        Dim Consulta As String = "Exec SpTicketCliente "

        'Cabecera
        CSistema.ConcatenarParametro(Consulta, "@IDTransaccion", TicketIDTransaccion)
        CSistema.ConcatenarParametro(Consulta, "@IDCliente", vCliente)
        CSistema.ConcatenarParametro(Consulta, "@IDTransaccionCaja", TicketIDTransaccionCaja)
        CSistema.ConcatenarParametro(Consulta, "@IDOperacion", TicketIDOperacion)
        CSistema.ConcatenarParametro(Consulta, "@IDUsuario", vgIDUsuario)
        CSistema.ConcatenarParametro(Consulta, "@IDSucursal", vgIDSucursal)
        CSistema.ConcatenarParametro(Consulta, "@IDDeposito", vgIDDeposito)
        CSistema.ConcatenarParametro(Consulta, "@IDTerminal", vgIDTerminal)

        Dim oRow As DataRow
        If CSistema.ExecuteToDataTable(oRow, Consulta) = False Then
            Exit Function
        End If

        'Verificamos si se proceso
        If CBool(oRow("Procesado")) = False Then
            MessageBox.Show(oRow("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End If

        Return True

    End Function
    ''' <summary>
    ''' Same contract as ActualizarCliente, but SpTicketVendedor saves the seller on the current
    ''' ticket.
    ''' </summary>
    Private Function ActualizarVendedor(IDVendedor As Integer) As Boolean

        ActualizarVendedor = False

        'Facturacion
        Dim Consulta As String = "Exec SpTicketVendedor "

        'Cabecera
        CSistema.ConcatenarParametro(Consulta, "@IDTransaccion", TicketIDTransaccion)
        CSistema.ConcatenarParametro(Consulta, "@IDVendedor", IDVendedor)
        CSistema.ConcatenarParametro(Consulta, "@IDTransaccionCaja", TicketIDTransaccionCaja)
        CSistema.ConcatenarParametro(Consulta, "@IDOperacion", TicketIDOperacion)
        CSistema.ConcatenarParametro(Consulta, "@IDUsuario", vgIDUsuario)
        CSistema.ConcatenarParametro(Consulta, "@IDSucursal", vgIDSucursal)
        CSistema.ConcatenarParametro(Consulta, "@IDDeposito", vgIDDeposito)
        CSistema.ConcatenarParametro(Consulta, "@IDTerminal", vgIDTerminal)

        Dim oRow As DataRow
        If CSistema.ExecuteToDataTable(oRow, Consulta) = False Then
            Exit Function
        End If

        'Verificamos si se proceso
        If CBool(oRow("Procesado")) = False Then
            MessageBox.Show(oRow("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End If

        Return True

    End Function

    Public Sub SeleccionarListaPrecio()

        Dim frm As New frmListaPrecioSeleccionar
        FGMostrarFormulario(ParentForm, frm, "Listas de Precios", Windows.Forms.FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

        If frm.Procesado = False Then
            Exit Sub
        End If

        ' TicketIDListaPrecio and TicketListaPrecio change, and the event is raised, only after
        ' the server update reports success.
        If ActualizarListaPrecio(frm.IDListaPrecio) = False Then
            Exit Sub
        End If

        'Variables
        TicketIDListaPrecio = frm.IDListaPrecio
        TicketListaPrecio = frm.ListaPrecio

        RaiseEvent TicketListaPrecioSeleccionado(TicketIDListaPrecio, TicketListaPrecio)


    End Sub

End Class
