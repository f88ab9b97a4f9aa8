' Exercises the restaurant screens end to end through the real forms and the database: salons and
' mesas, the mesa map on the sales screen, and kitchen comandas on the monitor. Everything a test
' creates is tagged with the per-instance Nombre, and every ticket it touches is added to Tickets,
' so Dispose can remove exactly those rows. The constructor runs Preparar and IniciarSesion before
' each test. Dispose puts back the KDS setting and the licence type that tests change. The mesa
' tests share VentaConMesas, Mesa, TocarMesa, Marcar and Ocupadas, which find mesa controls by
' their database ID and read occupancy back as "numero:ticket" text.
Imports System.Data.SqlClient

''' <summary>Salones, mesas, mapa de mesas y comandas de cocina. Lo que una prueba crea lleva su nombre
''' propio y se borra al final.</summary>
Public Class RestauranteTests
    Implements IDisposable

    ''' <summary>
    ''' Mod 1000000000 keeps at most nine digits of the tick count, so ticks ending in 123456789
    ''' give "PRUEBA 123456789"; xUnit builds a new instance for each test, so each test gets its
    ''' own name.
    ''' </summary>
    ReadOnly Nombre As String = "PRUEBA " & (Now.Ticks Mod 1000000000).ToString
    ReadOnly Tickets As New List(Of Integer)
    ''' <summary>
    ''' Captured at construction so Dispose can restore the global after VentaConMesas switches it
    ''' to RESTAURANT.
    ''' </summary>
    ReadOnly Licencia As ENUMLicenciaTipo = vgLicenciaTipo

    Public Sub New()
        Preparar()
        IniciarSesion()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CerrarFormularios()
        vgConfiguracionesTPV("KDSActivado") = False
        vgLicenciaTipo = Licencia
        ' Tickets go first because they point at mesas through Ticket.IDMesa; the list may hold
        ' the same ID more than once, since TocarMesa and the tests add IDs independently.
        Tickets.ForEach(AddressOf BorrarTicket)
        ' Must run before the salon delete, because the subquery finds the mesas through the Salon
        ' row that the next line removes.
        Ejecutar("Delete From Mesa Where IDEntidad=1 And IDSalon In (Select IDSalon From Salon Where IDEntidad=1 And Descripcion=@N)", New SqlParameter("@N", Nombre))
        Ejecutar("Delete From Salon Where IDEntidad=1 And Descripcion=@N", New SqlParameter("@N", Nombre))
        ' Only ComandaEnviadaAlMonitorAvanzaDeEstado creates a product with this description; it
        ' is deleted through SpProducto rather than a plain Delete.
        For Each Fila As DataRow In New CSistema().ExecuteToDataTable("Select ID From Producto Where IDEntidad=1 And Descripcion=@N", {New SqlParameter("@N", Nombre)}).Rows
            Ejecutar("Exec SpProducto @IDEntidad=1, @ID=@ID, @Operacion='DEL'", New SqlParameter("@ID", Fila(0)))
        Next
    End Sub

    ''' <summary>Un ticket nuevo de la caja abierta de esta terminal, con una linea del producto dado.</summary>
    Private Function Ticket(IDProducto As Integer) As Integer
        Dim ID = TicketDeCaja(IDProducto)
        ' Recorded so Dispose deletes the ticket even if the test fails afterwards.
        Tickets.Add(ID)
        Return ID
    End Function

    <Fact>
    Public Sub SalonConSuMesaYMesaRepetidaRechazada()
        Dim Salon As New frmSalon
        Salon.Show()
        Pulsar(Salon.btnBotones, "Nuevo")
        Salon.txtDescripcion.EditValue = Nombre
        Salon.cbxSucursal.EditValue = 1
        Pulsar(Salon.btnBotones, "Guardar")
        Dim IDSalon As Integer = Valor("Select IDSalon From VSalon Where IDEntidad=1 And Descripcion=@N", New SqlParameter("@N", Nombre))
        Dim Mesa As New frmMesa
        Mesa.Show()
        ' The same mesa 7 is saved twice in the same salon; the second save must be refused.
        For Each Vez In {1, 2}
            Pulsar(Mesa.btnBotones, "Nuevo")
            Mesa.cbxSalon.EditValue = IDSalon
            Mesa.txtNumero.EditValue = 7
            Mesa.txtSilla.EditValue = 4
            Mesa.cbxVendedor.EditValue = 1
            Pulsar(Mesa.btnBotones, "Guardar")
        Next
        ' Exactly one warning means the first save went through silently and only the duplicate
        ' was rejected.
        Assert.Equal({"Atencion: El numero de mesa ya existe en el salon!"}, Mensajes)
        Assert.Equal("MESA 7", Valor("Select Descripcion From VMesa Where IDEntidad=1 And IDSalon=@S", New SqlParameter("@S", IDSalon)))
    End Sub

    <Fact>
    Public Sub TicketDeMesaSeCambiaSeUneYSeLibera()
        Dim frm = VentaConMesas()
        Dim Mapa = frm.OcxTicketProducto1.OcxMesas1
        ' The Mesa button must switch the product panel to its mesa tab.
        frm.OcxTicket1.btnMesa.PerformClick()
        Assert.Same(frm.OcxTicketProducto1.xtpMesa, frm.OcxTicketProducto1.XtraTabControl1.SelectedTabPage)
        Dim Uno = TocarMesa(frm, 1)
        ' Scanning a product gives the ticket a line, after which mesa 1 shows as occupied by
        ' ticket Uno.
        Escanear(frm, "7840001000042")
        Assert.Equal("1:" & Uno, Ocupadas())
        Marcar(frm, 1, 2)
        ' With mesas 1 and 2 checked, Cambiar moves ticket Uno from mesa 1 to mesa 2.
        Mapa.btnCambiar.PerformClick()
        Assert.Equal("2:" & Uno, Ocupadas())
        TocarMesa(frm, 3)
        Escanear(frm, "7840001000042")
        Marcar(frm, 2, 3)
        ' Mesa 3 got its own ticket and line; Unir on mesas 2 and 3 leaves only mesa 2 occupied,
        ' and Uno now holds 1 + 1 = 2 detail lines.
        Mapa.btnUnir.PerformClick()
        Assert.Equal("2:" & Uno, Ocupadas())
        Assert.Equal(2, Valor("Select Count(*) From DetalleTicket Where IDTransaccion=@ID", New SqlParameter("@ID", Uno)))
        Marcar(frm, 2)
        Mapa.btnLiberar.PerformClick()
        ' Liberar on mesa 2 leaves no open ticket in the salon, and String.Join over no rows gives
        ' "".
        Assert.Equal("", Ocupadas())
    End Sub

    <Fact>
    Public Sub MesaConTicketAbreSuTicketSinEmpezarOtro()
        Dim frm = VentaConMesas()
        Dim Uno = TocarMesa(frm, 1)
        ' Nuevo starts a separate ticket on screen, which is also recorded for cleanup.
        frm.OcxTicket1.btnNuevo.PerformClick()
        Tickets.Add(frm.OcxTicket1.TicketIDTransaccion)
        ' Opening mesa 1 again must bring back Uno instead of the ticket now on screen or a new
        ' one.
        Assert.Equal(Uno, TocarMesa(frm, 1))
        Assert.Equal("1:" & Uno, Ocupadas())
    End Sub

    ''' <summary>Las mesas 1 a 3 de un salon propio, y la pantalla de venta abierta desde el menu principal con
    ''' licencia de restaurante, sin el hilo que relee los tickets de las mesas cada 10 segundos.</summary>
    Private Function VentaConMesas() As frmTicket
        Ejecutar("Exec SpSalon @IDEntidad=1, @Descripcion=@N, @IDSucursal=1, @Operacion='INS'", New SqlParameter("@N", Nombre))
        ' The ID is read from the Salon table just after SpSalon inserts the row.
        Dim IDSalon = Valor("Select IDSalon From Salon Where IDEntidad=1 And Descripcion=@N", New SqlParameter("@N", Nombre))
        For Each Numero In {1, 2, 3}
            Ejecutar("Exec SpMesa @IDEntidad=1, @Numero=@Num, @IDSalon=@S, @Operacion='INS'", New SqlParameter("@Num", Numero), New SqlParameter("@S", IDSalon))
        Next
        ' Set before Caja opens the sales screen; Dispose restores it.
        vgLicenciaTipo = ENUMLicenciaTipo.RESTAURANT
        AsegurarCaja()
        Application.OpenForms.OfType(Of frmPrincipal).Single.Caja()
        ' Single fails if Caja left no sales screen open, or more than one.
        Dim frm = Application.OpenForms.OfType(Of frmTicket).Single
        frm.OcxTicketProducto1.OcxMesas1.BMesas = False
        Return frm
    End Function

    Private Function Mesa(frm As frmTicket, Numero As Integer) As ocxMesa
        ' Looks the mesa up by salon description and number, then takes the only ocxMesa in the
        ' map with that ID; Single throws if the map drew it zero times or twice.
        Dim IDMesa As Integer = Valor("Select IDMesa From VMesa Where IDEntidad=1 And Salon=@N And Numero=@Num", New SqlParameter("@N", Nombre), New SqlParameter("@Num", Numero))
        Return frm.OcxTicketProducto1.OcxMesas1.FlowLayoutPanel1.Controls.OfType(Of ocxMesa).Single(Function(m) m.IDMesa = IDMesa)
    End Function

    ''' <summary>Doble clic en la mesa; devuelve el ticket que queda en pantalla.</summary>
    Private Function TocarMesa(frm As frmTicket, Numero As Integer) As Integer
        ' OnDoubleClick is protected on Control, so it is invoked through reflection to raise
        ' DoubleClick on the mesa control.
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Mesa(frm, Numero), {EventArgs.Empty})
        Tickets.Add(frm.OcxTicket1.TicketIDTransaccion)
        Return frm.OcxTicket1.TicketIDTransaccion
    End Function

    Private Sub Marcar(frm As frmTicket, ParamArray Numeros() As Integer)
        For Each Numero In Numeros
            ' The Cambiar, Unir and Liberar buttons pressed afterwards work on the mesas checked
            ' here.
            Mesa(frm, Numero).chkSeleccion.Checked = True
        Next
    End Sub

    ''' <summary>Las mesas del salon propio con su ticket abierto (VTicketMesa, por Ticket.IDMesa): "numero:ticket".</summary>
    Private Function Ocupadas() As String
        ' Ordered by NumeroMesa so the text is stable: mesa 2 with ticket 55 and mesa 3 with
        ' ticket 60 give "2:55 3:60".
        Dim dt = New CSistema().ExecuteToDataTable("Select NumeroMesa, IDTransaccion From VTicketMesa Where IDEntidad=1 And Salon=@N Order By NumeroMesa", {New SqlParameter("@N", Nombre)})
        Return String.Join(" ", dt.Rows.Cast(Of DataRow).Select(Function(r) r(0) & ":" & r(1)))
    End Function

    <Fact>
    Public Sub ComandaEnviadaAlMonitorAvanzaDeEstado()
        ' Max(ID)+1 gives an unused product ID. The reference, barcode and description are all
        ' Nombre so Dispose can find the product, and MandarCocina=1 marks it for the kitchen.
        Dim IDProducto As Integer = Valor("Select Max(ID)+1 From Producto Where IDEntidad=1")
        Ejecutar("Exec SpProducto @IDEntidad=1, @ID=@ID, @Referencia=@N, @CodigoBarra=@N, @Descripcion=@N, @IDImpuesto=1, @MandarCocina=1, @Precio=1000, @Operacion='INS'",
                 New SqlParameter("@ID", IDProducto), New SqlParameter("@N", Nombre))
        Dim ID = Ticket(IDProducto)
        ' Switched on before ImprimirComanda; Dispose switches it off again.
        vgConfiguracionesTPV("KDSActivado") = True
        Dim Funciones As New ocxTicketFunciones With {.IDTransaccion = ID}
        Funciones.ImprimirComanda()
        ' El monitor de cocina: PEDIDO del menu principal con Ctrl pulsado, sin abrir tambien los pedidos.
        Dialogos.Add("frmPedido", Nothing)
        Tecla(Keys.ControlKey, True)
        ' Finally releases Ctrl even if the click throws, so the key is not left down for later
        ' tests.
        Try
            Application.OpenForms.OfType(Of frmPrincipal).Single.btnPedido.PerformClick()
        Finally
            Tecla(Keys.ControlKey, False)
        End Try
        Assert.DoesNotContain("Abierto: frmPedido", Mensajes)
        Dim Monitor = Application.OpenForms.OfType(Of frmComandaMonitor).Single
        ' The card for this ticket must appear exactly once on the monitor.
        Dim Comanda = Monitor.OcxComandas1.flpComandas.Controls.OfType(Of ocxComanda).Single(Function(c) c.Comanda("IDTransaccion") = ID)
        ' Con la base caida, ACTUALIZAR y el listado de comandas dejan las tarjetas y no dan el listado por cambiado,
        ' y la relectura de cada 5 segundos sigue tras una lectura fallida.
        Dim Comandas As New ocxComandas
        Dim Cambios = 0
        ' The first load below, made against the working database, should be the only change
        ' counted.
        AddHandler Comandas.ListadoCambiado, Sub() Cambios += 1
        Comandas.CargarComandas()
        Dim Cadena = vgCadenaConexion
        ' Renaming the database in the connection string makes every connection fail until the
        ' Finally restores it.
        vgCadenaConexion = Cadena.Replace("VELLETEC", "NoExiste")
        Try
            Comandas.CargarComandas()
            Monitor.btnActualizar.PerformClick()
            Dim Avisos = Mensajes.Count
            Dim Limite = Now.AddSeconds(7)
            ' Pumps the message loop for up to 7 seconds until a new message appears, which is
            ' long enough for one 5-second reread.
            Do Until Mensajes.Count > Avisos OrElse Now > Limite
                Application.DoEvents()
                Threading.Thread.Sleep(20)
            Loop
        Finally
            vgCadenaConexion = Cadena
        End Try
        Threading.Thread.Sleep(300)
        ' Tarea is a private field, so the monitor's reread thread is read through reflection.
        Dim Relectura = CType(GetType(ocxComandas).GetField("Tarea", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Monitor.OcxComandas1), Threading.Thread)
        Assert.True(Relectura.IsAlive)
        Assert.Equal(1, Cambios)
        ' Both the separate list and the monitor must still show the card after the failed reads.
        Assert.Contains(Comandas.flpComandas.Controls.OfType(Of ocxComanda), Function(c) c.Comanda("IDTransaccion") = ID)
        Assert.Contains(Comanda, Monitor.OcxComandas1.flpComandas.Controls.OfType(Of ocxComanda))
        Comanda.btnOperacion.PerformClick()
        Comanda.CalcularTiempoEspera() ' el reloj de cada segundo de la tarjeta: la hora de entrada como TimeSpan
        Monitor.btnSalir.PerformClick()
        ' After one press of btnOperacion and closing the monitor, the ticket's KDSEstado must
        ' read 2.
        Assert.Equal(2, Valor("Select KDSEstado From Ticket Where IDTransaccion=@ID", New SqlParameter("@ID", ID)))
    End Sub

End Class
