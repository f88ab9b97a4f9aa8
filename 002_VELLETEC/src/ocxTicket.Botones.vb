' Wires the sale screen's toolbar buttons and ticket-number box to ticket actions: moving between
' tickets, creating or recovering one, picking client, price list, seller or delivery, and opening
' the cash, report, data and tools screens. SeleccionarVendedor and SeleccionarDelivery open a
' modal picker through FGMostrarFormulario and stop when the picker's Procesado is False.
' Otherwise they save or reload, update the ticket fields and raise an event.
' ActualizarListaPrecio sends the current ticket, cash and operation IDs plus the global user,
' branch, depot and terminal to SpTicket, and that procedure decides whether the change succeeds.
Partial Public Class ocxTicket
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Declaraciones"

    ''' <summary>
    ''' Builds the SpTicket call text parameter by parameter and runs it in ActualizarListaPrecio.
    ''' </summary>
    Dim CSistema As New CSistema
    Dim CArchivoInicio As New CArchivoInicio

#End Region

#Region "PROPIEDADES"

    ''' <summary>
    ''' Signatures of the events this control raises. Most carry the ticket number and its
    ''' transaction ID, so a host form can act on the same ticket.
    ''' </summary>
    Public Delegate Sub TicketCanceladoEventHandler(Numero As Integer, IDTransaccion As Integer)
    Public Delegate Sub TicketCargadoEventHandler(Numero As Integer, IDTransaccion As Integer)
    Public Delegate Sub TicketClienteSeleccionadoEventHandler(ID As Integer, Cliente As String, RUC As String)
    Public Delegate Sub TicketCobradoEventHandler(Numero As Integer, IDTransaccion As Integer)
    Public Delegate Sub TicketConsultandoEventHandler()
    Public Delegate Sub TicketDeliverySeleccionadoEventHandler()
    Public Delegate Sub TicketFacturadoEventHandler(Numero As Integer, IDTransaccion As Integer)
    Public Delegate Sub TicketGeneradoEventHandler(Numero As Integer, IDTransaccion As Integer)
    Public Delegate Sub TicketImpresoEventHandler(Numero As Integer, IDTransaccion As Integer)
    Public Delegate Sub TicketListaPrecioSeleccionadoEventHandler(ID As Integer, ListaPrecio As String)
    Public Delegate Sub TicketVendedorSeleccionadoEventHandler(ID As Integer, Vendedor As String, NroDocumento As String)

#End Region

#Region "FUNCIONES"

    Public Function ActualizarListaPrecio(ByVal vListaPrecio As Integer) As Boolean

        ' Starting at False makes both early exits report failure to the caller.
        ActualizarListaPrecio = False

        'Procesar la venta
        Dim Consulta As String = "Exec SpTicket "

        '@Operacion varchar(50),
        CSistema.ConcatenarParametro(Consulta, "@Operacion", "LISTAPRECIO", False)

        '   --IDENTIFICADORES
        '   @IDTransaccion int,
        CSistema.ConcatenarParametro(Consulta, "@IDTransaccion", TicketIDTransaccion, False)
        '   @IDListaPrecio as integer,
        CSistema.ConcatenarParametro(Consulta, "@IDListaPrecio", vListaPrecio, False)
        '   @IDTransaccionCaja as integer = Null,
        CSistema.ConcatenarParametro(Consulta, "@IDTransaccionCaja", TicketIDTransaccionCaja, False)
        '   @IDOperacion as integer = Null,
        CSistema.ConcatenarParametro(Consulta, "@IDOperacion", TicketIDOperacion, False)
        '   @IDUsuario int=NULL,
        CSistema.ConcatenarParametro(Consulta, "@IDUsuario", vgIDUsuario, False)
        '   @IDSucursal smallint = 1,
        CSistema.ConcatenarParametro(Consulta, "@IDSucursal", vgIDSucursal, False)
        '   @IDDeposito as tinyint = (Select Top(1) IDDeposito From DepositoSucursal Where IDSucursal=1),
        CSistema.ConcatenarParametro(Consulta, "@IDDeposito", vgIDDeposito, False)
        '   @IDTerminal as integer = 1

        CSistema.ConcatenarParametro(Consulta, "@IDTerminal", vgIDTerminal, False)

        Dim dRow As DataRow = Nothing
        ' The 30 is passed as the last argument of the call. If execution fails, the method leaves
        ' before reading Procesado.
        If CSistema.ExecuteToDataTable(dRow, Consulta, "", 30) = False Then
            Exit Function
        End If

        '@Procesado,
        If CBool(dRow("Procesado")) = False Then
            ' The procedure's own Mensaje column explains the refusal, and the function still
            ' returns False.
            MessageBox.Show(dRow("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Function
        End If

        ActualizarListaPrecio = True

    End Function

    ''' <summary>
    ''' Opens the cash report for the cash session bound to the current ticket, maximized over the
    ''' parent form.
    ''' </summary>
    Public Sub MostrarCaja()

        Dim frm As New frmReporteCaja
        frm.IDTransaccionCaja = TicketIDTransaccionCaja
        frm.WindowState = FormWindowState.Maximized

        FGMostrarFormulario(Me.ParentForm, frm, "Reporte de Caja", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, True, True)

    End Sub

    ''' <summary>
    ''' The order matters. The choice is saved through ActualizarVendedor before any local field
    ''' changes, so a cancelled picker or a failed save keeps the previous seller and raises no
    ''' event.
    ''' </summary>
    Public Sub SeleccionarVendedor()

        Dim frmVen As frmVendedorSeleccionar
        frmVen = New frmVendedorSeleccionar

        FGMostrarFormulario(Me.ParentForm, frmVen, "Vendedor", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        If frmVen.Procesado = False Then
            Exit Sub
        End If

        If ActualizarVendedor(frmVen.IDVendedor) = False Then
            Exit Sub
        End If

        TicketIDVendedor = frmVen.IDVendedor
        ' The name is cast with CStr, while the document number below is assigned straight from
        ' the picker's row.
        TicketVendedor = CStr(frmVen.Vendedor("Nombres"))
        TicketVendedorNroDocumento = frmVen.Vendedor("NroDocumento")
        ' That setter also writes lblVendedor, which shows the name as CargarOperacion loads it.
        lblVendedor.Text = TicketVendedor

        ' Listeners get the seller's ID, name and document number only after the save has
        ' succeeded.
        RaiseEvent TicketVendedorSeleccionado(TicketIDVendedor, TicketVendedor, TicketVendedorNroDocumentoValue)

    End Sub

    ''' <summary>
    ''' The picker receives the current ticket and cash session IDs, so the delivery choice applies
    ''' to the ticket on screen.
    ''' </summary>
    Public Sub SeleccionarDelivery()

        Dim frmEle As frmDeliveryTicket
        frmEle = New frmDeliveryTicket

        'Establecemos que se esta trabajando en el ID anterior
        frmEle.IDTransaccionTicket = TicketIDTransaccion
        frmEle.IDTransaccionCaja = TicketIDTransaccionCaja

        FGMostrarFormulario(Me.ParentForm, frmEle, "Delivery", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        If frmEle.Procesado = False Then
            Exit Sub
        End If

        ' After this assignment the ticket is reloaded before the event is raised, so handlers see
        ' the refreshed ticket.
        TicketDelivery = frmEle.Delivery

        ' Only the exact value "PICKUP" gives that caption. Any other value, including an empty
        ' one, shows DELIVERY.
        If TicketDelivery = "PICKUP" Then
            btnDelivery.Text = "PICKUP"
        Else
            btnDelivery.Text = "DELIVERY"
        End If

        'Levantamos el Ticket que estaba seleccionado anteriormente
        CargarOperacion(TicketIDTransaccion)

        RaiseEvent TicketDeliverySeleccionado()

    End Sub

    Public Sub Reportes()

        Dim frm As frmReporte
        frm = New frmReporte

        frm.WindowState = FormWindowState.Maximized

        FGMostrarFormulario(Me.ParentForm, frm, "Reportes", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

    End Sub

    Public Sub Datos()

        Dim frm As New frmDatos
        ' Setting this to False marks the data screen as opened from the ticket control.
        frm.DesdePrincipal = False
        frm.WindowState = FormWindowState.Maximized

        FGMostrarFormulario(Me.ParentForm, frm, "DATOS", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

    End Sub

    Public Sub Opciones()

        Dim frm As New frmHerramientas
        frm.WindowState = FormWindowState.Maximized

        FGMostrarFormulario(Me.ParentForm, frm, "HERRAMIENTAS", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

    End Sub

#End Region

#Region "EVENTOS"

    Private Sub btnTicket_Click(sender As System.Object, e As System.EventArgs) Handles btnTicket.Click

        Recuperar()

    End Sub

    Private Sub btnRecuperar_Click(sender As System.Object, e As System.EventArgs)

        Recuperar()

    End Sub

    Private Sub btnAnterior_Click(sender As System.Object, e As System.EventArgs) Handles btnAnterior.Click

        ' Each navigation button passes its own NUMNavegar value to Navegar. Typing a number and
        ' pressing Enter uses TICKET.
        Navegar(CSistema.NUMNavegar.ANTERIOR)

    End Sub

    Private Sub btnSiguiente_Click(sender As System.Object, e As System.EventArgs) Handles btnSiguiente.Click

        Navegar(CSistema.NUMNavegar.SIGUIENTE)

    End Sub

    Private Sub btnUltimo_Click(sender As System.Object, e As System.EventArgs) Handles btnUltimo.Click

        Navegar(CSistema.NUMNavegar.ULTIMO)

    End Sub

    Private Sub btnNuevo_Click(sender As System.Object, e As System.EventArgs) Handles btnNuevo.Click

        Generar()

    End Sub

    Private Sub btnCliente_Click(sender As System.Object, e As System.EventArgs) Handles btnCliente.Click

        ' When the TPV setting AgregarClientePorRuc is on, the client is searched by tax ID and
        ' the normal client picker is skipped.
        If vgConfiguracionesTPV("AgregarClientePorRuc") = True Then
            BuscarClienteRUC()
            Exit Sub
        End If

        SeleccionarCliente()

    End Sub

    Private Sub btnListaPrecio_Click(sender As System.Object, e As System.EventArgs) Handles btnListaPrecio.Click

        SeleccionarListaPrecio()

    End Sub

    Private Sub btnCaja_Click(sender As System.Object, e As System.EventArgs) Handles btnCaja.Click

        MostrarCaja()

    End Sub

    Private Sub btnDatos_Click(sender As System.Object, e As System.EventArgs) Handles btnDatos.Click

        Datos()

    End Sub

    Private Sub btnFactura_Click(sender As System.Object, e As System.EventArgs) Handles btnFactura.Click

        BuscarComprobante()

    End Sub

    Private Sub btnReportes_Click(sender As System.Object, e As System.EventArgs)

        Reportes()

    End Sub

    Private Sub btnHerramientas_Click(sender As System.Object, e As System.EventArgs) Handles btnHerramientas.Click

        Opciones()

    End Sub

    Private Sub btnVendedor_Click(sender As System.Object, e As System.EventArgs) Handles btnVendedor.Click

        SeleccionarVendedor()

    End Sub

    Private Sub btnDelivery_Click(sender As System.Object, e As System.EventArgs) Handles btnDelivery.Click

        SeleccionarDelivery()

    End Sub

    ''' <summary>
    ''' Opens the table map of the sale screen's product panel.
    ''' </summary>
    Private Sub btnMesa_Click(sender As System.Object, e As System.EventArgs) Handles btnMesa.Click

        ' Switches the product panel of frmTicket to its table tab. No picker opens and no event
        ' is raised.
        frmTicket.OcxTicketProducto1.XtraTabControl1.SelectedTabPage = frmTicket.OcxTicketProducto1.xtpMesa

    End Sub

    ''' <summary>
    ''' Despite its name, this is the handler wired to btnReportes.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles btnReportes.Click

        Reportes()

    End Sub

    Private Sub txtTicket_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtTicket.KeyUp

        ' Only Enter starts the lookup, so the typed number can be edited without loading tickets
        ' on each key.
        If e.KeyCode = Keys.Enter Then
            Navegar(CSistema.NUMNavegar.TICKET)
        End If

    End Sub

    Private Sub btnActualizar_Click(sender As System.Object, e As System.EventArgs) Handles btnActualizar.Click

        ' Passes 0 rather than TicketIDTransaccion, which is the value SeleccionarDelivery uses to
        ' reload the ticket on screen.
        CargarOperacion(0)

    End Sub

#End Region

End Class
