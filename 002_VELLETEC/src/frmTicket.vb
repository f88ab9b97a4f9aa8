''' <summary>
''' Sale screen of a cash register. frmPrincipal.Caja sets IDTransaccionCaja (and Invitado when the
''' register belongs to another terminal) and shows it as the main form. It hosts the ticket header
''' (OcxTicket1), the lines (OcxTicketDetalle1), the product search (OcxTicketProducto1), the action
''' buttons (OcxTicketFunciones1) and the footer (OcxTicketPie1), and passes their events on to each
''' other. Other code reaches it through its default instance (frmTicket.OcxTicketDetalle1 ...).
''' </summary>
Public Class frmTicket

    Dim CSistema As New CSistema

    Public Property IDTransaccionCaja As Integer
    Public Property Invitado As Boolean
    Public Property IDOperacion As Integer

    Sub Inicializar()

        IDOperacion = CSistema.ObtenerIDOperacion(Me.Name, "TICKET", "TIC")

        'Cabecera
        OcxTicket1.TicketIDTransaccionCaja = IDTransaccionCaja
        OcxTicket1.TicketIDOperacion = IDOperacion
        OcxTicket1.TicketIDSucursal = vgIDSucursal
        OcxTicket1.TicketIDDeposito = vgIDDeposito
        OcxTicket1.TicketInvitado = Invitado
        OcxTicket1.Inicializar()

        'Detalle
        OcxTicketDetalle1.IDTransaccionCaja = IDTransaccionCaja
        OcxTicketDetalle1.IDDeposito = vgIDDeposito
        OcxTicketDetalle1.Inicializar()

        'Productos
        OcxTicketProducto1.IDTransaccionCaja = IDTransaccionCaja
        OcxTicketProducto1.IDDeposito = vgIDDeposito
        OcxTicketProducto1.Inicializar()

        'Funciones
        OcxTicketFunciones1.IDTransaccionCaja = IDTransaccionCaja
        OcxTicketFunciones1.IDOperacion = IDOperacion
        OcxTicketFunciones1.TicketInvitado = Invitado
        OcxTicketFunciones1.Inicializar()
        OcxTicketFunciones1.ControlarAcceso()

        ' The settings can switch off returns and discounts that the profile allows.
        OcxTicketFunciones1.btnDevolucion.Enabled = OcxTicketFunciones1.btnDevolucion.Enabled And Configuracion("HabilitarDevoluciones")
        OcxTicketFunciones1.btnDescuento.Enabled = OcxTicketFunciones1.btnDescuento.Enabled And Configuracion("HabilitarDescuentos")

        'Pie
        OcxTicketPie1.Inicializar(IDTransaccionCaja)

        ' The register's last ticket, or a new one when it has none. Loading it raises
        ' TicketCargado, which brings the other controls to that ticket.
        OcxTicket1.Navegar(CSistema.NUMNavegar.Ultimo)

    End Sub

    ''' <summary>
    ''' A ticket setting of VConfiguracionesTPV; a setting never saved counts as on.
    ''' </summary>
    Function Configuracion(ByVal Campo As String) As Boolean

        If IsDBNull(vgConfiguracionesTPV(Campo)) = True Then
            vgConfiguracionesTPV(Campo) = True
        End If

        Return CBool(vgConfiguracionesTPV(Campo))

    End Function

    ''' <summary>
    ''' After a ticket is charged or invoiced: a new ticket with GenerarTicketAutomaticamente,
    ''' otherwise the same ticket again with its new state.
    ''' </summary>
    Sub SiguienteTicket()

        If Configuracion("GenerarTicketAutomaticamente") = True Then
            OcxTicket1.Generar()
        Else
            OcxTicket1.CargarOperacion()
        End If

    End Sub

    ''' <summary>
    ''' Prices of the product grid and tiles follow the ticket's price list; the product list kept
    ''' for the search is read again with the new prices.
    ''' </summary>
    Sub EstablecerListaPrecio(ByVal IDListaPrecio As Integer)

        If OcxTicketProducto1.IDListaPrecio = IDListaPrecio And OcxTicketProducto1.dtProducto IsNot Nothing Then
            Exit Sub
        End If

        OcxTicketProducto1.IDListaPrecio = IDListaPrecio
        OcxTicketProducto1.OcxProductos1.IDListaPrecio = IDListaPrecio
        OcxTicketProducto1.ActualizarListaProducto()

        ' Before the tiles are shown their own Load starts the favourites with this list.
        If OcxTicketProducto1.OcxProductos1.Created = True Then
            OcxTicketProducto1.OcxProductos1.StartFavoritos()
        End If

    End Sub

    Sub Salir()

        If MessageBox.Show("Desea salir de la caja?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        ' Back to the main menu, which becomes the main form before this one closes.
        Dim frm As New frmPrincipal
        FGMostrarFormulario(New DevExpress.XtraEditors.XtraForm, frm, "Principal", FormBorderStyle.None, FormStartPosition.CenterScreen, False, False, False, True)
        My.Application.ApplicationContext.MainForm = frm
        Me.Close()

    End Sub

#Region "Eventos del formulario"

    Private Sub frmTicket_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub frmTicket_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Ends the loop that refreshes the tables.
        OcxTicketProducto1.OcxMesas1.BMesas = False
    End Sub

    Private Sub frmTicket_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = Keys.Escape Then
            Salir()
        End If
    End Sub

#End Region

#Region "Cabecera (OcxTicket1)"

    ''' <summary>
    ''' Every ticket shown (navigated, new, recovered, reloaded) brings the other controls to it.
    ''' </summary>
    Private Sub OcxTicket1_TicketCargado(Numero As Integer, IDTransaccion As Integer) Handles OcxTicket1.TicketCargado

        Dim oRow As DataRow = OcxTicket1.TicketRegistro

        OcxTicketDetalle1.IDTransaccionTicket = IDTransaccion
        OcxTicketDetalle1.ObservacionTicket = oRow("Observacion").ToString
        OcxTicketDetalle1.ButtonEdit1.EditValue = OcxTicketDetalle1.ObservacionTicket

        OcxTicketProducto1.IDTransaccion = IDTransaccion
        OcxTicketProducto1.IDCliente = oRow("IDCliente")
        EstablecerListaPrecio(If(IsDBNull(oRow("IDListaPrecio")), 0, oRow("IDListaPrecio")))
        OcxTicketProducto1.ListarMascotas()

        OcxTicketFunciones1.IDTransaccion = IDTransaccion
        OcxTicketFunciones1.Ticket = oRow
        OcxTicketFunciones1.IDVendedor = If(IsDBNull(oRow("IDVendedor")), 0, oRow("IDVendedor"))
        OcxTicketFunciones1.VendedorSeleccionado = OcxTicketFunciones1.IDVendedor > 0

        ' The captions choose what COBRAR and FACTURAR do: charge and invoice a pending ticket,
        ' show the payment and the invoice of a finished one.
        Select Case oRow("Estado").ToString
            Case "Pendiente", "Presupuesto"
                OcxTicketFunciones1.btnCobrar.Text = "COBRAR"
                OcxTicketFunciones1.btnFacturar.Text = "FACTURAR"
            Case "Facturado"
                OcxTicketFunciones1.btnCobrar.Text = "VER PAGO"
                OcxTicketFunciones1.btnFacturar.Text = "VER FACTURA"
            Case Else
                OcxTicketFunciones1.btnCobrar.Text = "VER PAGO"
                OcxTicketFunciones1.btnFacturar.Text = "FACTURAR"
        End Select

        OcxTicketDetalle1.ListarDetalle()

    End Sub

    ''' <summary>
    ''' A new customer or price list may change the ticket's prices: the ticket is read again, and
    ''' TicketCargado passes the customer and the list on to the products.
    ''' </summary>
    Private Sub OcxTicket1_TicketModificado() Handles OcxTicket1.TicketClienteSeleccionado, OcxTicket1.TicketListaPrecioSeleccionado
        OcxTicket1.CargarOperacion()
    End Sub

    Private Sub OcxTicket1_TicketVendedorSeleccionado(ID As Integer, Vendedor As String, NroDocumento As String) Handles OcxTicket1.TicketVendedorSeleccionado
        OcxTicketFunciones1.IDVendedor = ID
        OcxTicketFunciones1.VendedorSeleccionado = True
    End Sub

#End Region

#Region "Productos (OcxTicketProducto1)"

    ''' <summary>
    ''' A product picked by barcode, in the grid or on a tile becomes a line of the ticket.
    ''' </summary>
    Private Sub OcxTicketProducto1_ProductoSeleccionado(IDProducto As Integer, Cantidad As Decimal, Precio As Decimal, PorcentajeDescuento As Decimal, IDPersonal As Integer, Kilo As Boolean, IDMascota As Integer, Observacion As String, IDGuarnicion As Integer) Handles OcxTicketProducto1.ProductoSeleccionado
        OcxTicketDetalle1.Insertar(IDProducto, Cantidad, Precio, Observacion, 0, PorcentajeDescuento, Precio * PorcentajeDescuento / 100, IDPersonal, IDMascota, IDGuarnicion)
    End Sub

    ''' <summary>
    ''' A table with an open ticket shows that ticket; a free table starts a new ticket at it.
    ''' </summary>
    Private Sub OcxTicketProducto1_MesaSeleccionada(IDMesa As Integer, Ticket As Integer) Handles OcxTicketProducto1.MesaSeleccionada

        If Ticket = 0 Then
            OcxTicket1.Generar(IDMesa)
            Exit Sub
        End If

        OcxTicket1.txtTicket.EditValue = Ticket
        OcxTicket1.Navegar(CSistema.NUMNavegar.Seleccionar)

    End Sub

    ''' <summary>
    ''' Frees the table's ticket as frmTicketRecuperar does (SpTicketLiberar).
    ''' </summary>
    Private Sub OcxTicketProducto1_MesaLiberar(IDMesa As Integer, IDTransaccionTicket As Integer) Handles OcxTicketProducto1.MesaLiberar

        If IDTransaccionTicket = 0 Then
            Exit Sub
        End If

        Dim vSQL As String = "Exec SpTicketLiberar "
        CSistema.ConcatenarParametro(vSQL, "@IDTransaccion", IDTransaccionTicket, False)
        CSistema.ConcatenarParametro(vSQL, "@IDTransaccionCaja", IDTransaccionCaja, False)
        CSistema.ConcatenarParametro(vSQL, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(vSQL, "@IDSucursal", vgIDSucursal, False)
        CSistema.ConcatenarParametro(vSQL, "@IDDeposito", vgIDDeposito, False)
        CSistema.ConcatenarParametro(vSQL, "@IDTerminal", vgIDTerminal, False)

        Dim dr As DataRow = Nothing
        If CSistema.ExecuteToDataTable(dr, vSQL, "", 30) = False Then
            Exit Sub
        End If

        If CBool(dr("Procesado")) = False Then
            MessageBox.Show(dr("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub OcxTicketProducto1_MesasCambiadas() Handles OcxTicketProducto1.MesasCambiadas
        OcxTicket1.CargarOperacion()
    End Sub

#End Region

#Region "Detalle (OcxTicketDetalle1)"

    ''' <summary>
    ''' Raised whenever the lines are listed again (inserted, deleted, changed): the totals follow.
    ''' </summary>
    Private Sub OcxTicketDetalle1_ListadoActualizado() Handles OcxTicketDetalle1.ListadoActualizado
        OcxTicketFunciones1.Total = OcxTicketDetalle1.Total
        OcxTicketPie1.ActualizarTotales(OcxTicketDetalle1.dgvDetalle.RowCount, OcxTicketDetalle1.Total)
    End Sub

#End Region

#Region "Funciones (OcxTicketFunciones1)"

    ''' <summary>
    ''' A pending ticket that was charged is printed when ImpresionAutomaticaTicket is on, and the
    ''' next ticket starts. Closing the invoice dialog of a ticket charged before also raises
    ''' Cobrado; that ticket is only shown again.
    ''' </summary>
    Private Sub OcxTicketFunciones1_Cobrado() Handles OcxTicketFunciones1.Cobrado

        If OcxTicket1.TicketRegistro("Estado").ToString <> "Pendiente" Then
            OcxTicket1.CargarOperacion()
            Exit Sub
        End If

        If Configuracion("ImpresionAutomaticaTicket") = True Then
            OcxTicketFunciones1.Imprimir()
        End If

        SiguienteTicket()

    End Sub

    Private Sub OcxTicketFunciones1_Facturado() Handles OcxTicketFunciones1.Facturado
        SiguienteTicket()
    End Sub

    ''' <summary>
    ''' The whole-ticket discount is a line of the chosen product with the negative amount.
    ''' </summary>
    Private Sub OcxTicketFunciones1_Descuento(IDProducto As Integer, Importe As Decimal) Handles OcxTicketFunciones1.Descuento
        OcxTicketDetalle1.Insertar(IDProducto, 1, Importe, "Descuento")
    End Sub

    Private Sub OcxTicketFunciones1_ActualizarDetalle() Handles OcxTicketFunciones1.ActualizarDetalle
        OcxTicketDetalle1.ListarDetalle()
    End Sub

    ''' <summary>
    ''' The invoice form or the payment platform may have changed the ticket's state.
    ''' </summary>
    Private Sub OcxTicketFunciones1_TicketModificado() Handles OcxTicketFunciones1.FacturaAnulada, OcxTicketFunciones1.CobranzaGenerada
        OcxTicket1.CargarOperacion()
    End Sub

#End Region

End Class
