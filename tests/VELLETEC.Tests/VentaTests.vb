' Test helpers and xUnit tests that drive the point-of-sale ticket screen through its real forms
' and check the results in the database. The PantallaVenta module makes sure a cash register is
' open, opens the sale screen, and answers dialogs through handlers that AlAbrir registers per
' form type. Lineas, Estado and direct queries then read back what the screen saved. VentaTests
' opens a fresh sale screen in its constructor and annuls the pending ticket in Dispose, so every
' test starts and ends with a register that can be closed. Tests that change products or global
' settings put them back in Finally blocks or through RejectChanges.
Imports System.Data.SqlClient

''' <summary>La pantalla de venta como la abre el programa (Caja en el menu principal, con la caja abierta de
''' esta terminal) y lo que las pruebas de venta, cobro, facturacion y caja leen de ella.</summary>
Public Module PantallaVenta

    ''' <summary>Deja una caja abierta en esta terminal (por SpCaja si no hay ninguna) y el formato de impresion
    ''' ya elegido, como los encuentra quien entra a la caja.</summary>
    Public Sub AsegurarCaja()
        ' An open register is one row in Caja for entity 1 and terminal 1 with Cerrado=0. SpCaja
        ' is called only when the count is zero, so calling this repeatedly reuses the same open
        ' register and does not open another one.
        If CInt(Valor("Select Count(*) From Caja Where IDEntidad=1 And IDTerminal=1 And Cerrado=0")) = 0 Then
            ' The register is opened with an opening amount of 0, using the same entity, branch,
            ' deposit, terminal and user ids as every other stored procedure call in this file.
            Ejecutar("Exec SpCaja @IDEntidad=1, @ImporteApertura=0, @Operacion='APERTURA', @IDSucursal=1, @IDDeposito=1, @IDTerminal=1, @IDUsuario=1")
        End If
        ' The print format is written to the INI file on every call, even when the register was
        ' already open, so code that reads this setting always finds a value.
        Call New CArchivoInicio().IniWrite(VGArchivoINI, "FORMATO IMPRESION", "SELECCIONADO", "1")
    End Sub

    ''' <summary>Un ticket nuevo de la caja abierta de esta terminal, con una linea del producto dado.</summary>
    Public Function TicketDeCaja(IDProducto As Integer) As Integer
        AsegurarCaja()
        ' The ticket is tied to the IDTransaccion of the open register, which AsegurarCaja has
        ' just guaranteed exists.
        Dim Caja = New SqlParameter("@C", Valor("Select IDTransaccion From Caja Where IDEntidad=1 And IDTerminal=1 And Cerrado=0"))
        ' The new ticket's id is taken from the third column (index 2) of the first row that
        ' SpTicket returns for the INS operation.
        Dim ID As Integer = New CSistema().ExecuteToDataTable("Exec SpTicket @IDEntidad=1, @IDTransaccionCaja=@C, @Operacion='INS', @IDUsuario=1", {Caja}).Rows(0)(2)
        ' The line is added with a fixed quantity of 1 to the ticket created just above.
        Ejecutar("Exec SpDetalleTicket @IDEntidad=1, @IDTransaccion=@ID, @IDProducto=@P, @Cantidad=1, @Operacion='INS', @IDUsuario=1", New SqlParameter("@ID", ID), New SqlParameter("@P", IDProducto))
        Return ID
    End Function

    ''' <summary>
    ''' Deletes a ticket straight from the tables, without annulling it through the stored
    ''' procedures.
    ''' </summary>
    Public Sub BorrarTicket(ID As Integer)
        ' The detail lines are removed before the ticket row they belong to, so no line is left
        ' pointing at a missing ticket.
        Ejecutar("Delete From DetalleTicket Where IDTransaccion=@ID", New SqlParameter("@ID", ID))
        Ejecutar("Delete From Ticket Where IDTransaccion=@ID", New SqlParameter("@ID", ID))
    End Sub

    ''' <summary>Entra a la caja de la terminal desde el menu principal y empieza un ticket.</summary>
    Public Function AbrirVenta() As frmTicket
        ' The register must be open before the Caja entry of the main menu is used, because the
        ' sale screen opens on that register.
        AsegurarCaja()
        IniciarSesion().Caja()
        ' Single throws if there is no frmTicket open, or more than one, so a leftover screen from
        ' another test makes this fail right here.
        Dim frm = Application.OpenForms.OfType(Of frmTicket).Single
        ' Clicking Nuevo starts an empty ticket, so each test works on a ticket of its own.
        frm.OcxTicket1.btnNuevo.PerformClick()
        Return frm
    End Function

    ''' <summary>Atiende una vez cada dialogo de ese tipo, ya abierto (con BeginInvoke), de modo que los
    ''' dialogos y preguntas que la accion abra se atienden tambien. Si la accion lo deja abierto, se
    ''' cierra (y queda "Sin cerrar" en Mensajes), para que la prueba falle en vez de quedar esperando.</summary>
    Public Sub AlAbrir(Tipo As String, Accion As Action(Of Form))
        ' Atendidos remembers form instances that have already been handled. A form raised again
        ' through the hook is handled only once, but a new instance of the same type is handled
        ' again, using the same Accion.
        Dim Atendidos As New HashSet(Of Form)
        ' Registering a second time for the same Tipo replaces the earlier handler.
        Dialogos(Tipo) = Sub(f)
                             ' BeginInvoke posts the work to the dialog's own message queue. It
                             ' therefore runs while that dialog is up and its loop is pumping,
                             ' which lets nested dialogs opened by Accion be handled in the same
                             ' way.
                             If Atendidos.Add(f) Then f.BeginInvoke(Sub()
                                                                        Dim Cerrado = False
                                                                        ' Cerrado ends up True only if the last FormClosing
                                                                        ' raised was not cancelled, so a close that the form
                                                                        ' refuses still counts as open.
                                                                        AddHandler f.FormClosing, Sub(s, e) Cerrado = Not e.Cancel
                                                                        Try
                                                                            ' A Nothing action just dismisses the dialog through
                                                                            ' the Close further down, without recording "Sin
                                                                            ' cerrar".
                                                                            If Accion IsNot Nothing Then Accion(f)
                                                                        Catch ex As Exception
                                                                            ' An exception from the action is recorded in
                                                                            ' Mensajes and not rethrown, so the test fails on
                                                                            ' its assertions and not inside the message loop.
                                                                            Mensajes.Add("Error en " & Tipo & ": " & ex.Message)
                                                                        End Try
                                                                        If Cerrado Then Exit Sub
                                                                        If Accion IsNot Nothing Then Mensajes.Add("Sin cerrar: " & Tipo)
                                                                        f.Close()
                                                                    End Sub)
                         End Sub
    End Sub

    ''' <summary>Los mensajes mostrados, sin los dialogos abiertos.</summary>
    Public Function Avisos() As List(Of String)
        ' Entries starting with "Abierto: " are dropped, so tests can compare the exact list of
        ' warnings shown.
        Return Mensajes.Where(Function(m) Not m.StartsWith("Abierto: ")).ToList
    End Function

    Public Function IDTicket(frm As frmTicket) As Integer
        ' The id is read from the detail control of the screen, so it follows whatever ticket is
        ' currently shown, for example after navigating or recovering.
        Return frm.OcxTicketDetalle1.IDTransaccionTicket
    End Function

    ''' <summary>Un producto leido por el lector de codigos de barras.</summary>
    Public Sub Escanear(frm As frmTicket, Codigo As String, Optional Cantidad As Decimal = 1)
        ' The quantity is set before the code is searched, so Buscar uses it for the line it adds.
        frm.OcxTicketProducto1.txtCantidad.EditValue = Cantidad
        frm.OcxTicketProducto1.OcxCodigoBarra1.txtCodigo.EditValue = Codigo
        frm.OcxTicketProducto1.OcxCodigoBarra1.Buscar()
    End Sub

    ''' <summary>Las lineas del ticket en pantalla como las guarda la base: Producto, Cantidad, Total, Observacion.</summary>
    Public Function Lineas(frm As frmTicket) As List(Of String)
        ' Lines are ordered by ID, which keeps them in insertion order. The ticket id is
        ' concatenated directly into the SQL text.
        Dim dt = New CSistema().ExecuteToDataTable("Select Producto, Cantidad, Total, Observacion From VDetalleTicket Where IDEntidad=1 And IDTransaccion=" & IDTicket(frm) & " Order By ID")
        ' Each row becomes product, quantity and total, with the observation at the end, and is
        ' then trimmed. For example ARROZ 1 KG with quantity 2, total 19000 and no observation
        ' becomes "ARROZ 1 KG x2 = 19000". Quantity keeps up to three decimals in the current
        ' culture, so 0.5 shows as "x0,5" in the tests, and the total is rounded to a whole
        ' number.
        Return dt.Rows.Cast(Of DataRow).Select(Function(r) String.Format("{0} x{1:0.###} = {2:0} {3}", r(0), r(1), r(2), r(3)).Trim).ToList
    End Function

    Public Function Estado(IDTransaccion As Integer) As String
        ' The state comes from the VTicket view as text, for example "Pendiente", "Anulado" or
        ' "Cancelado", as the tests compare it.
        Return Valor("Select Estado From VTicket Where IDEntidad=1 And IDTransaccion=@ID", New SqlParameter("@ID", IDTransaccion)).ToString
    End Function

    ''' <summary>Procesa los eventos de la ventana hasta que se cumpla la condicion (los mosaicos se cargan en otro hilo).</summary>
    Public Sub Esperar(Condicion As Func(Of Boolean))
        ' The wait gives up after 15 seconds without an error, so a condition that never holds
        ' surfaces in the assertion that follows.
        Dim Limite = Now.AddSeconds(15)
        While Not Condicion() AndAlso Now < Limite
            ' DoEvents lets the window process the messages that the background loads post. The 50
            ' ms sleep keeps the loop from spinning.
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        End While
    End Sub

    ''' <summary>Cierra las ventanas y anula el ticket de la prueba si quedo pendiente, para que la caja se pueda cerrar.</summary>
    Public Sub Terminar(IDTransaccion As Integer)
        ' Forms are closed before the state is read. Callers such as Dispose evaluate the ticket
        ' id beforehand, while the screen still exists.
        CerrarFormularios()
        ' Only a pending ticket is annulled. An id of 0 or less, or a ticket already cancelled or
        ' annulled, is left alone.
        If IDTransaccion > 0 AndAlso Estado(IDTransaccion) = "Pendiente" Then
            ' Annulling with register transaction 0 keeps an unpaid test ticket from blocking the
            ' closing of the register.
            Ejecutar("Exec SpTicketAnular @IDEntidad=1, @IDTransaccion=@ID, @IDTransaccionCaja=0, @IDUsuario=1, @IDSucursal=1, @IDDeposito=1, @IDTerminal=1", New SqlParameter("@ID", IDTransaccion))
        End If
    End Sub

End Module

''' <summary>Ventas y tickets, todo dentro de la pantalla de venta.</summary>
Public Class VentaTests
    Implements IDisposable

    ''' <summary>
    ''' The sale screen opened for this test instance. xUnit builds a new instance for each test, so
    ''' every test gets its own screen and ticket.
    ''' </summary>
    ReadOnly frm As frmTicket

    Public Sub New()
        ' Preparar runs before the screen is opened, so the screen opens on whatever state it sets
        ' up.
        Preparar()
        frm = AbrirVenta()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The id is read from the screen before Terminar closes the forms.
        Terminar(IDTicket(frm))
        ' Undoes the in-memory changes the tests make to vgConfiguracionesTPV, such as
        ' AgregarClientePorRuc or ExijirVendedor, so the next test starts from the stored
        ' configuration.
        vgConfiguracionesTPV.RejectChanges()
    End Sub

    <Fact>
    Public Sub NuevoTicketTomaElNumeroSiguienteYQuedaPendienteSinLineas()
        ' The number of the ticket that AbrirVenta started serves as the baseline for the next
        ' one.
        Dim Numero As Integer = frm.OcxTicket1.txtTicket.EditValue
        frm.OcxTicket1.btnNuevo.PerformClick()
        Assert.Equal(Numero + 1, CInt(frm.OcxTicket1.txtTicket.EditValue))
        Assert.Equal("Pendiente", Estado(IDTicket(frm)))
        Assert.Equal(0, frm.OcxTicketDetalle1.dgvDetalle.RowCount)
    End Sub

    <Fact>
    Public Sub NavegarMuestraElTicketAnteriorYVuelveAlUltimo()
        ' Scanning a product makes this ticket distinct from the previous one, and gives it a line
        ' to check after returning to it.
        Escanear(frm, "7840001000042")
        Dim ID = IDTicket(frm)
        Dim Numero As Integer = frm.OcxTicket1.txtTicket.EditValue
        frm.OcxTicket1.btnAnterior.PerformClick()
        ' Going back shows a lower ticket number with a different transaction id.
        Assert.True(CInt(frm.OcxTicket1.txtTicket.EditValue) < Numero)
        Assert.NotEqual(ID, IDTicket(frm))
        frm.OcxTicket1.btnUltimo.PerformClick()
        Assert.Equal(Numero, CInt(frm.OcxTicket1.txtTicket.EditValue))
        Assert.Equal(ID, IDTicket(frm))
        ' The line scanned at the start is still on the ticket after leaving and coming back.
        Assert.Equal({"ARROZ 1 KG x1 = 9500"}, Lineas(frm))
    End Sub

    <Fact>
    Public Sub RecuperarAnulaElTicketMarcadoYLoAbreDesdeSuTarjeta()
        Escanear(frm, "7840001000042")
        Dim ID = IDTicket(frm)
        ' Respuesta is set to Yes before the dialogs run, for the confirmation that the Anular
        ' option may ask for.
        Respuesta = DialogResult.Yes
        AlAbrir("frmTicketRecuperar", Sub(f)
                                               Dim r = DirectCast(f, frmTicketRecuperar)
                                               ' The card is found by transaction id, and Single
                                               ' fails if the ticket is not listed exactly once
                                               ' among the pending cards.
                                               Dim Tarjeta = r.FlowLayoutPanel1.Controls.Cast(Of ocxTicketSeleccion).Single(Function(c) c.IDTransaccion = ID)
                                               Tarjeta.Checked = True
                                               Pulsar(r.btnOpciones, "Anular")
                                               ' Switching to the annulled list makes the panel
                                               ' show the cards again, this time including the one
                                               ' just annulled.
                                               r.rdbAnulados.Checked = True
                                               Dim Anulada = r.FlowLayoutPanel1.Controls.Cast(Of ocxTicketSeleccion).Single(Function(c) c.IDTransaccion = ID)
                                               ' Control.OnClick is protected, and the card has no
                                               ' PerformClick, so it is called through reflection
                                               ' to raise Click as a user click would.
                                               GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Anulada, {EventArgs.Empty})
                                           End Sub)
        frm.OcxTicket1.btnTicket.PerformClick()
        Assert.Equal("Anulado", Estado(ID))
        Assert.Equal(ID, IDTicket(frm))
        ' The screen's own record of the ticket must also show the annulled state, not only the
        ' database.
        Assert.Equal("Anulado", frm.OcxTicket1.TicketRegistro("Estado"))
    End Sub

    <Fact>
    Public Sub PresupuestoElegidoGeneraUnTicketNuevoConSusLineas()
        ' Two units of ARROZ at 9500 give the 19000 total that the recovered ticket must carry.
        Escanear(frm, "7840001000042", 2)
        Dim ID = IDTicket(frm)
        ' The client is assigned and the ticket turned into a quote through the stored procedures,
        ' without going through the screen.
        Ejecutar("Exec SpTicketCliente @IDEntidad=1, @IDTransaccion=@ID, @IDCliente=2, @IDTransaccionCaja=0, @IDOperacion=0, @IDUsuario=1, @IDSucursal=1, @IDDeposito=1, @IDTerminal=1", New SqlParameter("@ID", ID))
        Ejecutar("Exec SpTicketPresupuesto @IDEntidad=1, @IDTransaccion=@ID, @IDTransaccionCaja=0, @IDOperacion=0, @IDUsuario=1, @IDSucursal=1, @IDDeposito=1, @IDTerminal=1", New SqlParameter("@ID", ID))
        Respuesta = DialogResult.Yes
        AlAbrir("frmTicketRecuperar", Sub(f) Pulsar(DirectCast(f, frmTicketRecuperar).btnOpciones, "Presupuesto"))
        AlAbrir("frmTicketPresupuesto", Sub(f)
                                                 Dim p = DirectCast(f, frmTicketPresupuesto).dgvPresupuesto
                                                 ' The quote is chosen by its transaction id, in a
                                                 ' grid that may list other quotes.
                                                 p.FocusedRowHandle = BuscarFila(p, "IDTransaccion", ID)
                                                 DirectCast(f, frmTicketPresupuesto).Seleccionar()
                                             End Sub)
        frm.OcxTicket1.btnTicket.PerformClick()
        ' Choosing a quote creates a new pending ticket and does not reopen the quote itself.
        Assert.NotEqual(ID, IDTicket(frm))
        Assert.Equal("Pendiente", Estado(IDTicket(frm)))
        Assert.Equal({"ARROZ 1 KG x2 = 19000"}, Lineas(frm))
    End Sub

    <Fact>
    Public Sub ClienteElegidoDeLaListaOPorRucQuedaEnElTicket()
        ' With the default setting, the client button opens the list-based selection dialog.
        AlAbrir("frmClienteSeleccionar", Sub(f)
                                                  Dim c = DirectCast(f, frmClienteSeleccionar)
                                                  c.txtBusqueda.EditValue = "PEREZ"
                                                  c.btnBuscar.PerformClick()
                                                  Pulsar(c.WindowsUIButtonPanel1, "Aceptar")
                                              End Sub)
        frm.OcxTicket1.btnCliente.PerformClick()
        ' The client must be saved both on the ticket row in the database and in the screen's
        ' ticket record.
        Assert.Equal("JUAN PEREZ", Valor("Select Cliente From VTicket Where IDEntidad=1 And IDTransaccion=" & IDTicket(frm)))
        Assert.Equal("JUAN PEREZ", frm.OcxTicket1.TicketRegistro("Cliente"))
        ' With AgregarClientePorRuc on, the same button opens the quick RUC dialog instead.
        ' Dispose reverts this setting.
        vgConfiguracionesTPV("AgregarClientePorRuc") = True
        AlAbrir("frmBuscarClienteRapido", Sub(f)
                                                   Dim c = DirectCast(f, frmBuscarClienteRapido)
                                                   c.OcxCliente1.txtRUC.EditValue = "80055555-4"
                                                   c.btnAceptar.PerformClick()
                                               End Sub)
        frm.OcxTicket1.btnCliente.PerformClick()
        Assert.Equal("COMERCIAL EJEMPLO S.A.", frm.OcxTicket1.TicketRegistro("Cliente"))
        ' The client found by RUC (id 3) must also reach the product control, which uses it for
        ' the lines that follow.
        Assert.Equal(3, frm.OcxTicketProducto1.IDCliente)
    End Sub

    'El RUC escrito tecla a tecla en la caja, que tiene el foco, con un espacio de mas al final; Enter lo busca.
    <Fact>
    Public Sub ClienteHalladoPorRucMuestraSuNombre()
        vgConfiguracionesTPV("AgregarClientePorRuc") = True
        ' The name is captured inside the handler, while the dialog is still open, since the
        ' dialog's fields cannot be read after it closes.
        Dim Nombre = ""
        AlAbrir("frmBuscarClienteRapido", Sub(f)
                                                   Dim c = DirectCast(f, frmBuscarClienteRapido).OcxCliente1
                                                   For Each Caracter In "1234567-9 "
                                                       c.txtRUC.Text &= Caracter
                                                   Next
                                                   ' Soltar is given the RUC field and the Enter key,
                                                   ' the key that starts the search.
                                                   Soltar(c.txtRUC, Keys.Enter)
                                                   Nombre = c.txtRazonSocial.Text
                                               End Sub)
        frm.OcxTicket1.btnCliente.PerformClick()
        Assert.Equal("JUAN PEREZ", frm.OcxTicket1.TicketRegistro("Cliente"))
        Assert.Equal("JUAN PEREZ", Nombre)
    End Sub

    <Fact>
    Public Sub VendedorElegidoQuedaEnElTicketYEsExigidoAlCobrarSiSeConfigura()
        Escanear(frm, "7840001000042")
        ' With ExijirVendedor on and no vendor chosen, charging must stop with a message.
        vgConfiguracionesTPV("ExijirVendedor") = True
        frm.OcxTicketFunciones1.btnCobrar.PerformClick()
        ' Comparing the whole Mensajes list checks that this warning was the only thing recorded,
        ' and that no payment dialog was opened.
        Assert.Equal({"Atencion!: Seleccione un Vendedor"}, Mensajes)
        AlAbrir("frmVendedorSeleccionar", Sub(f)
                                                   Dim v = DirectCast(f, frmVendedorSeleccionar)
                                                   v.btnBuscar.PerformClick()
                                                   Pulsar(v.WindowsUIButtonPanel1, "Aceptar")
                                               End Sub)
        frm.OcxTicket1.btnVendedor.PerformClick()
        Assert.Equal("CARLOS GOMEZ", Valor("Select Vendedor From VTicket Where IDEntidad=1 And IDTransaccion=" & IDTicket(frm)))
        ' The chosen vendor must reach the functions control, the ticket's vendor document field
        ' and the visible label.
        Assert.Equal(1, frm.OcxTicketFunciones1.IDVendedor)
        Assert.Equal("3456789", frm.OcxTicket1.TicketVendedorNroDocumento)
        Assert.Equal("CARLOS GOMEZ", frm.OcxTicket1.lblVendedor.Text)
        ' This handler is registered only after the first, rejected attempt, so the payment dialog
        ' is expected only on the second Cobrar.
        AlAbrir("frmFormaPago", Sub(f) DirectCast(f, frmFormaPago).btnCobrar.PerformClick())
        frm.OcxTicketFunciones1.btnCobrar.PerformClick()
        Assert.Equal(1, CInt(Valor("Select IDVendedor From VTicket Where IDEntidad=1 And IDTransaccion=" & IDTicket(frm))))
        ' A ticket paid in full through the payment dialog ends up "Cancelado".
        Assert.Equal("Cancelado", Estado(IDTicket(frm)))
    End Sub

    <Fact>
    Public Sub ListaDePrecioElegidaPasaAlTicketYALosProductos()
        AlAbrir("frmListaPrecioSeleccionar", Sub(f)
                                                      Dim l = DirectCast(f, frmListaPrecioSeleccionar)
                                                      ' MAYORISTA is picked by description, and is
                                                      ' expected to have id 2 in the assertions below.
                                                      l.dgv.FocusedRowHandle = BuscarFila(l.dgv, "Descripcion", "MAYORISTA")
                                                      l.btnAceptar.PerformClick()
                                                  End Sub)
        frm.OcxTicket1.btnListaPrecio.PerformClick()
        Assert.Equal("MAYORISTA", Valor("Select ListaPrecio From VTicket Where IDEntidad=1 And IDTransaccion=" & IDTicket(frm)))
        Assert.Equal(2, frm.OcxTicketProducto1.IDListaPrecio)
        ' The list id must reach both the product control and its tile control, so that both show
        ' prices from that list.
        Assert.Equal(2, frm.OcxTicketProducto1.OcxProductos1.IDListaPrecio)
    End Sub

    <Fact>
    Public Sub CodigoDeBarrasAgregaLaLineaYElCodigoDesconocidoSeAvisa()
        ' This code is expected to add a line of 6 units worth 42000, although it is scanned with
        ' the default quantity of 1.
        Escanear(frm, "7840001000103")
        Escanear(frm, "7840001000042", 2)
        Assert.Equal({"GASEOSA COLA 500 ML x6 = 42000", "ARROZ 1 KG x2 = 19000"}, Lineas(frm))
        ' After a scan, the quantity field goes back to 1, so a quantity of 2 does not carry over
        ' to the next scan.
        Assert.Equal(1D, frm.OcxTicketProducto1.txtCantidad.EditValue)
        ' Any new-product dialog opened for an unknown code is dismissed without action.
        AlAbrir("frmNuevoProducto", Nothing)
        ' The unknown code must add no line and must leave exactly one warning.
        Escanear(frm, "999999999")
        Assert.Equal(2, Lineas(frm).Count)
        Assert.Single(Mensajes, Function(m) m.StartsWith("Atencion: "))
        ' The total is 42000 + 19000 = 61000. The unknown code adds nothing.
        Assert.Equal(61000D, frm.OcxTicketFunciones1.Total)
    End Sub

    <Fact>
    Public Sub ProductoBuscadoEnLaGrillaSeAgregaYSeAgrupaConLaMismaLinea()
        frm.OcxTicketProducto1.txtBusqueda.EditValue = "ARROZ"
        ' Typing the text filters the product grid down to the one matching product.
        Assert.Equal(1, frm.OcxTicketProducto1.dgvProducto.RowCount)
        ' Seleccionar adds one unit of the filtered product.
        frm.OcxTicketProducto1.btnSeleccionar.PerformClick()
        AlAbrir("frmTicketProductoCantidad", Sub(f)
                                                      DirectCast(f, frmTicketProductoCantidad).txtCantidad.Value = 3
                                                      DirectCast(f, frmTicketProductoCantidad).Aceptar()
                                                  End Sub)
        ' Adding 3 more units of the same product merges into the existing line instead of making
        ' a new one: 1 + 3 = 4 units, 4 × 9500 = 38000.
        frm.OcxTicketProducto1.btnCantidad.PerformClick()
        Assert.Equal({"ARROZ 1 KG x4 = 38000"}, Lineas(frm))
        ' The footer formats the total with a dot as thousands separator.
        Assert.Equal("TOTAL: 38.000", frm.OcxTicketPie1.lblTotal.Text)
    End Sub

    <Fact>
    Public Sub VentaPorMitadAgregaMedioDeCadaProducto()
        ' Products 1 and 2 are enabled for half sales in the shared database. The Finally block
        ' disables them again, even when an assertion fails.
        Ejecutar("Update Producto Set HabilitarVentaPorMitad=1 Where IDEntidad=1 And ID In (1,2)")
        Try
            ' The product list is reloaded, so the screen sees the flag just changed.
            frm.OcxTicketProducto1.ActualizarListaProducto()
            frm.OcxTicketProducto1.txtBusqueda.EditValue = "COLA"
            AlAbrir("frmVentaPorMitad", Sub(f) Pulsar(DirectCast(f, frmVentaPorMitad).btnOpciones, "Aceptar"))
            frm.OcxTicketProducto1.btnSeleccionar.PerformClick()
            ' Half of each product is added, at half the unit price: 7000 / 2 = 3500 and 4000 / 2
            ' = 2000.
            Assert.Equal({"GASEOSA COLA 500 ML x0,5 = 3500", "AGUA MINERAL 500 ML x0,5 = 2000"}, Lineas(frm))
        Finally
            Ejecutar("Update Producto Set HabilitarVentaPorMitad=0 Where IDEntidad=1 And ID In (1,2)")
        End Try
    End Sub

    <Fact>
    Public Sub MosaicoDeFavoritosOClasificacionAgregaSuProducto()
        ' The tiles live on the second tab. Selecting that tab starts a load on another thread,
        ' which is why the code waits below.
        frm.OcxTicketProducto1.XtraTabControl1.SelectedTabPage = frm.OcxTicketProducto1.XtraTabControl1.TabPages(1)
        Dim Mosaicos = frm.OcxTicketProducto1.OcxProductos1
        ' Waits until the three favourite tiles have been loaded.
        Esperar(Function() Mosaicos.flpProductos.Controls.Count = 3)
        Assert.Equal({"AGUA 500", "COLA 500", "GALLETITAS"}, Mosaicos.flpProductos.Controls.Cast(Of ocxProducto).Select(Function(c) c.lblDescripcion.Text))
        ' Index 1 is COLA 500 by the order asserted just above, and its line comes first in the
        ' final check.
        CType(Mosaicos.flpProductos.Controls(1), ocxProducto).Seleccionar()
        AlAbrir("frmSeleccionarClasificacion1", Sub(f)
                                                         Dim c = DirectCast(f, frmSeleccionarClasificacion1)
                                                         c.dgv.FocusedRowHandle = BuscarFila(c.dgv, "ID", 2)
                                                         c.Seleccionar()
                                                     End Sub)
        Mosaicos.btnClasificacion1.PerformClick()
        ' The wait lasts until the tiles shown are no longer the favourites, that is, until the
        ' classification load has replaced the panel.
        Esperar(Function() Mosaicos.flpProductos.Controls.Count = 3 AndAlso CType(Mosaicos.flpProductos.Controls(0), ocxProducto).lblDescripcion.Text <> "AGUA 500")
        ' Among the classification tiles, the product is picked by id 4 (ARROZ 1 KG), so the
        ' result does not depend on the tile order.
        CType(Mosaicos.flpProductos.Controls.Cast(Of ocxProducto).Single(Function(c) c.Producto("ID") = 4), ocxProducto).Seleccionar()
        Assert.Equal({"GASEOSA COLA 500 ML x1 = 7000", "ARROZ 1 KG x1 = 9500"}, Lineas(frm))
    End Sub

    <Fact>
    Public Sub ListasPulsadasSeguidasMuestranSoloLaUltima()
        frm.OcxTicketProducto1.XtraTabControl1.SelectedTabPage = frm.OcxTicketProducto1.XtraTabControl1.TabPages(1)
        Dim Mosaicos = frm.OcxTicketProducto1.OcxProductos1
        Esperar(Function() Mosaicos.flpProductos.Controls.Count = 3)
        ' Three list buttons pressed in a row start overlapping background loads. The final check
        ' is that only the last one, favourites, is displayed.
        Mosaicos.btnFavoritos.PerformClick()
        Mosaicos.btnMasVendidos.PerformClick()
        Mosaicos.btnFavoritos.PerformClick()
        ' Las tres cargas leen su lista antes de que la ventana muestre un mosaico.
        Threading.Thread.Sleep(1000)
        ' After the blocking sleep, events are pumped for two more seconds so any late load can
        ' still reach the panel before the check.
        Dim Hasta = Now.AddSeconds(2)
        Esperar(Function() Now > Hasta)
        Assert.Equal({"AGUA 500", "COLA 500", "GALLETITAS"}, Mosaicos.flpProductos.Controls.Cast(Of ocxProducto).Select(Function(c) c.lblDescripcion.Text))
    End Sub

    <Fact>
    Public Sub DescuentoYComplementoDelMenuDeProductoCambianLaLinea()
        frm.OcxTicketProducto1.txtBusqueda.EditValue = "ARROZ"
        ' With the switch off, the value entered is taken as a percentage: 10% of 9500 leaves 8550
        ' on the line.
        AlAbrir("frmEstablecerDescuento", Sub(f)
                                                   Dim d = DirectCast(f, frmEstablecerDescuento)
                                                   d.ToggleSwitch1.IsOn = False
                                                   d.txtPorcentajeDescuento.EditValue = 10
                                                   Pulsar(d.btnOpciones, "Aceptar")
                                               End Sub)
        ' The quantity dialog is accepted as it is, leaving one unit.
        AlAbrir("frmTicketProductoCantidad", Sub(f) DirectCast(f, frmTicketProductoCantidad).Aceptar())
        frm.OcxTicketProducto1.EstablecerDescuento()
        ' Product 3 gets complement 1 in the shared database. The Finally block restores Null.
        Ejecutar("Update Producto Set IDComplemento=1 Where IDEntidad=1 And ID=3")
        Try
            frm.OcxTicketProducto1.ActualizarListaProducto()
            frm.OcxTicketProducto1.txtBusqueda.EditValue = "GALLETITAS"
            AlAbrir("frmVentaComplemento", Sub(f)
                                                    Dim c = DirectCast(f, frmVentaComplemento)
                                                    ' The first complement option is checked. It shows
                                                    ' up as the line observation "JUGOSO".
                                                    CType(c.flpComplemento.Controls(0), DevExpress.XtraEditors.CheckButton).Checked = True
                                                    c.btnAceptar.PerformClick()
                                                End Sub)
            frm.OcxTicketProducto1.Complemento()
            Assert.Equal({"ARROZ 1 KG x1 = 8550", "GALLETITAS DULCES 200 G x1 = 6000 JUGOSO"}, Lineas(frm))
        Finally
            Ejecutar("Update Producto Set IDComplemento=Null Where IDEntidad=1 And ID=3")
        End Try
    End Sub

    <Fact>
    Public Sub StockEnDepositosMuestraLaExistenciaDelProductoElegido()
        frm.OcxTicketProducto1.txtBusqueda.EditValue = "ARROZ"
        ' The expected stock is read from the view for deposit 1 and product 4 (ARROZ), and
        ' compared with the first row of the stock dialog.
        Dim Existencia = Valor("Select Existencia From VExistenciaDeposito Where IDEntidad=1 And IDDeposito=1 And IDProducto=4")
        Dim Fila As Object() = Nothing
        AlAbrir("frmProductoStock", Sub(f)
                                        Dim s = DirectCast(f, frmProductoStock)
                                        Fila = {s.dgv.GetRowCellValue(0, "Producto"), CDec(s.dgv.GetRowCellValue(0, "Existencia"))}
                                        ' The handler closes the dialog itself, so AlAbrir records
                                        ' no "Sin cerrar".
                                        s.Close()
                                    End Sub)
        frm.OcxTicketProducto1.btnStock.PerformClick()
        Assert.Equal({"ARROZ 1 KG", CDec(Existencia)}, Fila)
    End Sub

    <Fact>
    Public Sub BotonesDeLaLineaCambianCantidadObservacionYLaEliminan()
        Escanear(frm, "7840001000042")
        Escanear(frm, "7840001000011")
        Dim Detalle = frm.OcxTicketDetalle1
        ' Mas, Mas, Menos act on the focused line, leaving GASEOSA COLA at 1 + 1 + 1 − 1 = 2
        ' units, 2 × 7000 = 14000.
        Pulsar(Detalle.btnOpcionesDetalle, "Mas")
        Pulsar(Detalle.btnOpcionesDetalle, "Mas")
        Pulsar(Detalle.btnOpcionesDetalle, "Menos")
        AlAbrir("frmTicketProductoCantidad", Sub(f)
                                                      DirectCast(f, frmTicketProductoCantidad).txtCantidad.Value = 4
                                                      DirectCast(f, frmTicketProductoCantidad).Aceptar()
                                                  End Sub)
        ' The first line (ARROZ) is focused before its quantity is set to 4: 4 × 9500 = 38000.
        Detalle.dgvDetalle.FocusedRowHandle = 0
        Pulsar(Detalle.btnOpcionesDetalle, "Cantidad")
        AlAbrir("frmTicketDetalleObservacion", Sub(f)
                                                        DirectCast(f, frmTicketDetalleObservacion).txtObservacion.EditValue = "SIN SAL"
                                                        Pulsar(DirectCast(f, frmTicketDetalleObservacion).WindowsUIButtonPanel1, "Aceptar")
                                                    End Sub)
        ' The focus is set back to the first line before the observation is written, so SIN SAL
        ' goes on ARROZ.
        Detalle.dgvDetalle.FocusedRowHandle = 0
        Pulsar(Detalle.btnOpcionesDetalle, "Obs.")
        Assert.Equal({"ARROZ 1 KG x4 = 38000 SIN SAL", "GASEOSA COLA 500 ML x2 = 14000"}, Lineas(frm))
        Pulsar(Detalle.btnOpcionesDetalle, "Eliminar")
        Assert.Equal({"ARROZ 1 KG x4 = 38000 SIN SAL"}, Lineas(frm))
        ' After removing the cola line, only ARROZ remains and the total is 38000.
        Assert.Equal(38000D, frm.OcxTicketFunciones1.Total)
    End Sub

    <Fact>
    Public Sub LineaDeCantidadFraccionariaSeAvisaConSuCantidad()
        Dim Cantidades As New List(Of Decimal)
        ' Both events must report the fractional quantity unchanged: 1.5 on insertion and again on
        ' deletion.
        AddHandler frm.OcxTicketDetalle1.ProductoInsertado, Sub(IDProducto, ID, Cantidad) Cantidades.Add(Cantidad)
        AddHandler frm.OcxTicketDetalle1.ProductoEliminado, Sub(IDProducto, ID, Cantidad) Cantidades.Add(Cantidad)
        Escanear(frm, "7840001000042", 1.5D)
        Pulsar(frm.OcxTicketDetalle1.btnOpcionesDetalle, "Eliminar")
        Assert.Equal({1.5D, 1.5D}, Cantidades)
    End Sub

    <Fact>
    Public Sub DescuentoDelTicketAgregaUnaLineaNegativaYNoSeAplicaAUnTicketVacio()
        ' On an empty ticket, the discount button must only warn. The exact list check confirms
        ' that no dialog was opened.
        frm.OcxTicketFunciones1.btnDescuento.PerformClick()
        Assert.Equal({"Atencion: No se puede aplicar un descuneto a un ticket vacio!"}, Mensajes)
        Escanear(frm, "7840001000042", 2)
        AlAbrir("frmDescuento", Sub(f)
                                         Dim d = DirectCast(f, frmDescuento)
                                         ' The discount line uses product 3 as its product, with
                                         ' 10% of 2 × 9500 = 19000, giving −1900.
                                         d.cbxProducto.EditValue = 3
                                         d.txtPorcentaje.Value = 10
                                         d.btnAceptar.PerformClick()
                                     End Sub)
        frm.OcxTicketFunciones1.btnDescuento.PerformClick()
        Assert.Equal({"ARROZ 1 KG x2 = 19000", "GALLETITAS DULCES 200 G x1 = -1900 Descuento"}, Lineas(frm))
        ' The ticket total is 19000 − 1900 = 17100.
        Assert.Equal(17100D, frm.OcxTicketFunciones1.Total)
    End Sub

    <Fact>
    Public Sub DevolucionDeUnaCompraDelClienteAgregaLaLineaNegativaHastaLoVendido()
        Escanear(frm, "7840001000042", 2)
        Dim Compra = IDTicket(frm)
        ' The sale is given client 2 and paid, so it can later be picked as the invoice of a
        ' return.
        Ejecutar("Exec SpTicketCliente @IDEntidad=1, @IDTransaccion=@ID, @IDCliente=2, @IDTransaccionCaja=0, @IDOperacion=0, @IDUsuario=1, @IDSucursal=1, @IDDeposito=1, @IDTerminal=1", New SqlParameter("@ID", Compra))
        AlAbrir("frmFormaPago", Sub(f) DirectCast(f, frmFormaPago).btnCobrar.PerformClick())
        frm.OcxTicketFunciones1.btnCobrar.PerformClick()
        frm.OcxTicket1.btnNuevo.PerformClick()
        ' Devolver is captured by the frmDevolucion handler. Changing it later changes the amount
        ' returned on the second click, which reuses the same handler on a new dialog instance.
        Dim Devolver = 1
        AlAbrir("frmNotaCreditoSeleccionarFactura", Sub(f)
                                                        Dim s = DirectCast(f, frmNotaCreditoSeleccionarFactura)
                                                        s.dgv.FocusedRowHandle = BuscarFila(s.dgv, "IDTransaccion", Compra)
                                                        s.SeleccionarRegistro()
                                                    End Sub)
        AlAbrir("frmDevolucion", Sub(f)
                                     Dim d = DirectCast(f, frmDevolucion)
                                     d.OcxCliente1.Seleccionar(2)
                                     d.btnSeleccionarFactura.PerformClick()
                                     d.dgvProducto.SetRowCellValue(0, "Sel", True)
                                     d.dgvProducto.SetRowCellValue(0, "Cant. Devolver", Devolver)
                                     d.btnAceptar.PerformClick()
                                 End Sub)
        frm.OcxTicketFunciones1.btnDevolucion.PerformClick()
        ' Returning 1 unit adds a line of −1 × 9500 = −9500.
        Assert.Equal({"ARROZ 1 KG x-1 = -9500 Devolucion de Mercaderias"}, Lineas(frm))
        Devolver = 2
        frm.OcxTicketFunciones1.btnDevolucion.PerformClick()
        ' A second return of 2 would bring the returned total to 3, more than the 2 sold, so it is
        ' rejected and the lines stay unchanged.
        Assert.Equal({"ARROZ 1 KG x-1 = -9500 Devolucion de Mercaderias"}, Lineas(frm))
        Assert.Contains("Atencion: La cantidad a devolver supera la vendida! Vendido: 2,00, devuelto: 1,00", Avisos())
    End Sub

    'Aceptar antes de elegir la factura
    <Fact>
    Public Sub DevolucionSinFacturaAvisaAlAceptar()
        AlAbrir("frmDevolucion", Sub(f)
                                     ' The handler closes the dialog itself after the rejected
                                     ' Aceptar, which could otherwise stay open.
                                     DirectCast(f, frmDevolucion).btnAceptar.PerformClick()
                                     f.Close()
                                 End Sub)
        frm.OcxTicketFunciones1.btnDevolucion.PerformClick()
        Assert.Equal({"Atencion: Debe seleccionar al menos un producto!"}, Avisos())
    End Sub

    <Fact>
    Public Sub ReciboDelClienteCobraSuTicketACreditoYLoSalda()
        Escanear(frm, "7840001000042", 2)
        Dim ID = IDTicket(frm)
        Ejecutar("Exec SpTicketCliente @IDEntidad=1, @IDTransaccion=@ID, @IDCliente=2, @IDTransaccionCaja=0, @IDOperacion=0, @IDUsuario=1, @IDSucursal=1, @IDDeposito=1, @IDTerminal=1", New SqlParameter("@ID", ID))
        ' Charging on credit leaves the full 19000 as the ticket's balance.
        AlAbrir("frmFormaPago", Sub(f) DirectCast(f, frmFormaPago).btnCredito.PerformClick())
        frm.OcxTicketFunciones1.btnCobrar.PerformClick()
        Assert.Equal(19000D, CDec(Valor("Select Saldo From VTicket Where IDEntidad=1 And IDTransaccion=" & ID)))
        Dim Operacion = 0
        ' The three dialogs of the receipt screen are registered before Recibo is clicked: receipt
        ' list, new receipt and credit selection. The payment dialog that follows is registered
        ' too, so the whole flow runs from the single click.
        AlAbrir("frmReciboRegistrado", Sub(f)
                                           Operacion = DirectCast(f, frmReciboRegistrado).IDOperacion
                                           DirectCast(f, frmReciboRegistrado).btnAgregar.PerformClick()
                                           f.Close()
                                       End Sub)
        AlAbrir("frmTicketRecibo", Sub(f)
                                       Dim r = DirectCast(f, frmTicketRecibo)
                                       r.OcxCliente1.Seleccionar(2)
                                       Pulsar(r.btnOpcionesDetalles, "AGREGAR")
                                       r.btnAceptar.PerformClick()
                                   End Sub)
        AlAbrir("frmTicketCredito", Sub(f)
                                        Dim c = DirectCast(f, frmTicketCredito)
                                        c.dgv.SetRowCellValue(BuscarFila(c.dgv, "IDTransaccion", ID), "Sel", True)
                                        c.btnAceptar.PerformClick()
                                    End Sub)
        Dim Total As Object = Nothing
        AlAbrir("frmFormaPago", Sub(f)
                                    ' The amount shown in the payment dialog is captured as text,
                                    ' formatted "19.000".
                                    Total = DirectCast(f, frmFormaPago).txtTotal.EditValue
                                    DirectCast(f, frmFormaPago).btnCobrar.PerformClick()
                                End Sub)
        frm.OcxTicketFunciones1.btnRecibo.PerformClick()
        ' La pantalla de recibos anula y abre recibos con la operacion de los recibos (REC).
        Assert.Equal(CInt(Valor("Select ID From Operacion Where IDEntidad=1 And Codigo='REC'")), Operacion)
        Assert.Equal("19.000", Total)
        ' Paying the receipt brings the ticket's balance down to 0.
        Assert.Equal(0D, CDec(Valor("Select Saldo From VTicket Where IDEntidad=1 And IDTransaccion=" & ID)))
        ' The receipt linked to this ticket through VReciboTicket must be marked as paid.
        Assert.True(CBool(Valor("Select R.Cobrado From VRecibo R Join VReciboTicket T On T.IDEntidad=R.IDEntidad And T.IDTransaccionRecibo=R.IDTransaccion Where R.IDEntidad=1 And T.IDTransaccionTicket=" & ID)))
    End Sub

    'El mismo ticket dos veces por todo su saldo; la segunda linea se rechaza y no se pasa al cobro
    <Fact>
    Public Sub ReciboConUnaLineaRechazadaNoAbreElCobro()
        Escanear(frm, "7840001000042", 2)
        Dim ID = IDTicket(frm)
        Ejecutar("Exec SpTicketCliente @IDEntidad=1, @IDTransaccion=@ID, @IDCliente=2, @IDTransaccionCaja=0, @IDOperacion=0, @IDUsuario=1, @IDSucursal=1, @IDDeposito=1, @IDTerminal=1", New SqlParameter("@ID", ID))
        AlAbrir("frmFormaPago", Sub(f) DirectCast(f, frmFormaPago).btnCredito.PerformClick())
        frm.OcxTicketFunciones1.btnCobrar.PerformClick()
        ' Messages from the credit sale are cleared, so the checks only see what the receipt flow
        ' produced.
        Mensajes.Clear()
        AlAbrir("frmReciboRegistrado", Sub(f)
                                           DirectCast(f, frmReciboRegistrado).btnAgregar.PerformClick()
                                           f.Close()
                                       End Sub)
        AlAbrir("frmTicketRecibo", Sub(f)
                                       Dim r = DirectCast(f, frmTicketRecibo)
                                       r.OcxCliente1.Seleccionar(2)
                                       Pulsar(r.btnOpcionesDetalles, "AGREGAR")
                                       Pulsar(r.btnOpcionesDetalles, "AGREGAR")
                                       r.btnAceptar.PerformClick()
                                       ' After the rejected line, the dialog may still be showing,
                                       ' so it is closed only if it is still visible.
                                       If f.Visible Then f.Close()
                                   End Sub)
        AlAbrir("frmTicketCredito", Sub(f)
                                        Dim c = DirectCast(f, frmTicketCredito)
                                        c.dgv.SetRowCellValue(BuscarFila(c.dgv, "IDTransaccion", ID), "Sel", True)
                                        c.btnAceptar.PerformClick()
                                    End Sub)
        ' The payment dialog would be dismissed if it opened, but the test expects it never to
        ' open.
        AlAbrir("frmFormaPago", Nothing)
        frm.OcxTicketFunciones1.btnRecibo.PerformClick()
        ' The second line asks for the full balance again when nothing is left, which is why the
        ' message shows a limit of 0.
        Assert.Contains("Atencion: El importe debe ser mayor a cero y no superar el saldo (0)!", Avisos())
        Assert.DoesNotContain("Abierto: frmFormaPago", Mensajes)
    End Sub

    <Fact>
    Public Sub BuscarComprobanteAbreLaFacturaDelTicketFacturado()
        AlAbrir("frmBuscarComprobante", Sub(f)
                                                 Dim b = DirectCast(f, frmBuscarComprobante)
                                                 ' The search is by the invoice number, and the row
                                                 ' with transaction 4 is chosen.
                                                 b.txtBusqueda.EditValue = "001-001-0000001"
                                                 b.Busqueda()
                                                 b.dgv.FocusedRowHandle = BuscarFila(b.dgv, "IDTransaccion", 4)
                                                 b.Seleccionar()
                                             End Sub)
        Dim Factura = 0
        AlAbrir("frmTicketFactura", Sub(f)
                                        Factura = DirectCast(f, frmTicketFactura).IDTransaccion
                                        f.Close()
                                    End Sub)
        frm.OcxTicket1.btnFactura.PerformClick()
        ' The invoice dialog must open on transaction 5 for the ticket chosen.
        Assert.Equal(5, Factura)
    End Sub

    <Fact>
    Public Sub ActualizarEscribeLosArchivosDelPuntoDeVentaSinConexion()
        Dim Archivo = IO.Path.Combine(vgCarpetaTemporal, "Producto.XML")
        ' The old file is deleted first, so the read below can only succeed on a file written by
        ' Actualizar.
        IO.File.Delete(Archivo)
        frm.OcxTicketProducto1.btnActualizar.PerformClick()
        Dim ds As New DataSet
        ds.ReadXml(Archivo)
        ' The price is compared as text, with two decimals, as it was written to the XML.
        Assert.Contains(ds.Tables("Producto").Rows.Cast(Of DataRow), Function(r) r("Descripcion").ToString = "ARROZ 1 KG" AndAlso r("Precio").ToString = "9500.00")
        Assert.True(IO.File.Exists(IO.Path.Combine(vgCarpetaTemporal, "Ticket.XML")))
    End Sub

    <Fact>
    Public Sub PedidoDelMenuPrincipalAbreLosPedidosEnLugarDelMenu()
        Dim Principal = IniciarSesion()
        ' Visibility is captured while the orders form is open, because the main menu may be shown
        ' again after it closes.
        Dim MenuVisible = True
        AlAbrir("frmPedido", Sub(f)
                                 MenuVisible = Principal.Visible
                                 DirectCast(f, frmPedido).btnSalir.PerformClick()
                             End Sub)
        Principal.btnPedido.PerformClick()
        Assert.Contains("Abierto: frmPedido", Mensajes)
        Assert.False(MenuVisible)
        ' Opening orders must not leave a kitchen order monitor open.
        Assert.Empty(Application.OpenForms.OfType(Of frmComandaMonitor))
    End Sub

    <Fact>
    Public Sub MascotasDelClienteSeMuestranConLicenciaDeSpa()
        ' The license type is global, so it is saved here and restored in Finally for the tests
        ' that follow.
        Dim Tipo = vgLicenciaTipo
        Try
            vgLicenciaTipo = ENUMLicenciaTipo.SPAMASCOTA
            frm.OcxTicketProducto1.IDCliente = 2
            frm.OcxTicketProducto1.ListarMascotas()
            Assert.Equal({"FIRULAIS"}, frm.OcxTicketProducto1.OcxMascotas1.flpMascotas.Controls.Cast(Of ocxMascota).Select(Function(m) m.Nombre))
            Escanear(frm, "7840001000042")
            ' With client 2, the scanned line gets the client's pet, id 1.
            Assert.Equal(1, CInt(Valor("Select IDMascota From VDetalleTicket Where IDEntidad=1 And IDTransaccion=" & IDTicket(frm))))
            ' Otro cliente, sin mascotas: la mascota del anterior no pasa a su venta.
            frm.OcxTicketProducto1.IDCliente = 3
            frm.OcxTicketProducto1.ListarMascotas()
            Escanear(frm, "7840001000011")
            ' Max over no matching rows gives NULL, mapped to 0, so the query fails if any line of
            ' product 1 carries a pet.
            Assert.Equal(0, CInt(Valor("Select IfNull(Max(IDMascota), 0) From DetalleTicket Where IDEntidad=1 And IDProducto=1 And IDTransaccion=" & IDTicket(frm))))
        Finally
            vgLicenciaTipo = Tipo
        End Try
    End Sub

    'Una cantidad negativa es una devolucion, tambien como primera linea del ticket
    <Fact>
    Public Sub CantidadNegativaEnUnTicketVacioQuedaComoDevolucion()
        frm.OcxTicketProducto1.txtBusqueda.EditValue = "ARROZ"
        AlAbrir("frmTicketProductoCantidad", Sub(f)
                                                      DirectCast(f, frmTicketProductoCantidad).txtCantidad.Value = -1
                                                      DirectCast(f, frmTicketProductoCantidad).Aceptar()
                                                  End Sub)
        frm.OcxTicketProducto1.btnCantidad.PerformClick()
        Assert.Equal({"ARROZ 1 KG x-1 = -9500 Devolucion"}, Lineas(frm))
    End Sub

    'La observacion del ticket se guarda al salir del campo, tambien cuando se borra
    <Fact>
    Public Sub ObservacionDelTicketBorradaSeGuarda()
        Dim Campo = frm.OcxTicketDetalle1.ButtonEdit1
        ' Focusing the field and then the grid makes the field lose focus, which is when the
        ' observation is saved.
        Dim Salir = Sub()
                        Campo.Focus()
                        frm.OcxTicketDetalle1.GridControl1.Focus()
                    End Sub
        Campo.Text = "PARA LLEVAR"
        Salir()
        Assert.Equal("PARA LLEVAR", Valor("Select Observacion From Ticket Where IDTransaccion=" & IDTicket(frm)))
        Campo.Text = ""
        Salir()
        ' Clearing the field must save an empty observation, not keep "PARA LLEVAR".
        Assert.Equal("", Valor("Select Observacion From Ticket Where IDTransaccion=" & IDTicket(frm)))
    End Sub

End Class
