Imports System.Data.SqlClient

''' <summary>Salones, mesas, mapa de mesas y comandas de cocina (RES). Lo que una prueba crea lleva su nombre
''' propio y se borra al final.</summary>
Public Class RestauranteTests
    Implements IDisposable

    ReadOnly Nombre As String = "PRUEBA " & (Now.Ticks Mod 1000000000).ToString
    ReadOnly Tickets As New List(Of Integer)

    Public Sub New()
        Preparar()
        IniciarSesion()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CerrarFormularios()
        vgConfiguracionesTPV("KDSActivado") = False
        Tickets.ForEach(AddressOf BorrarTicket)
        Ejecutar("Delete From Mesa Where IDEntidad=1 And IDSalon In (Select IDSalon From Salon Where IDEntidad=1 And Descripcion=@N)", New SqlParameter("@N", Nombre))
        Ejecutar("Delete From Salon Where IDEntidad=1 And Descripcion=@N", New SqlParameter("@N", Nombre))
        For Each Fila As DataRow In New CSistema().ExecuteToDataTable("Select ID From Producto Where IDEntidad=1 And Descripcion=@N", {New SqlParameter("@N", Nombre)}).Rows
            Ejecutar("Exec SpProducto @IDEntidad=1, @ID=@ID, @Operacion='DEL'", New SqlParameter("@ID", Fila(0)))
        Next
    End Sub

    ''' <summary>Un ticket nuevo de la caja abierta de esta terminal, con una linea del producto dado.</summary>
    Private Function Ticket(IDProducto As Integer) As Integer
        Dim ID = TicketDeCaja(IDProducto)
        Tickets.Add(ID)
        Return ID
    End Function

    'RES-01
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
        For Each Vez In {1, 2}
            Pulsar(Mesa.btnBotones, "Nuevo")
            Mesa.cbxSalon.EditValue = IDSalon
            Mesa.txtNumero.EditValue = 7
            Mesa.txtSilla.EditValue = 4
            Mesa.cbxVendedor.EditValue = 1
            Pulsar(Mesa.btnBotones, "Guardar")
        Next
        Assert.Equal({"Atencion: El numero de mesa ya existe en el salon!"}, Mensajes)
        Assert.Equal("MESA 7", Valor("Select Descripcion From VMesa Where IDEntidad=1 And IDSalon=@S", New SqlParameter("@S", IDSalon)))
    End Sub

    'RES-02
    <Fact>
    Public Sub MapaDeMesasMuestraLaMesaOcupadaPorSuTicket()
        Dim ID = Ticket(2)
        Ejecutar("Update Ticket Set IDMesa=1 Where IDTransaccion=@ID", New SqlParameter("@ID", ID))
        Dim Mapa As New ocxMesas
        Mapa.ListarMesas()
        Mapa.ListarTicket()
        Dim Mesas = Mapa.FlowLayoutPanel1.Controls.OfType(Of ocxMesa).ToList
        Assert.Equal(CInt(Valor("Select Count(*) From VMesa Where IDEntidad=1")), Mesas.Count)
        Dim Mesa1 = Mesas.Single(Function(m) m.IDMesa = 1)
        Assert.False(Mesa1.Libre)
        Assert.Equal(ID, Mesa1.IDTransaccionTicket)
    End Sub

    'RES-03, RES-04
    <Fact>
    Public Sub ComandaEnviadaAlMonitorAvanzaDeEstado()
        Dim IDProducto As Integer = Valor("Select Max(ID)+1 From Producto Where IDEntidad=1")
        Ejecutar("Exec SpProducto @IDEntidad=1, @ID=@ID, @Referencia=@N, @CodigoBarra=@N, @Descripcion=@N, @IDImpuesto=1, @MandarCocina=1, @Precio=1000, @Operacion='INS'",
                 New SqlParameter("@ID", IDProducto), New SqlParameter("@N", Nombre))
        Dim ID = Ticket(IDProducto)
        vgConfiguracionesTPV("KDSActivado") = True
        Dim Funciones As New ocxTicketFunciones With {.IDTransaccion = ID}
        Funciones.ImprimirComanda()
        ' El monitor de cocina: PEDIDO del menu principal con Ctrl pulsado, sin abrir tambien los pedidos.
        Dialogos.Add("frmPedido", Nothing)
        Tecla(Keys.ControlKey, True)
        Try
            Application.OpenForms.OfType(Of frmPrincipal).Single.btnPedido.PerformClick()
        Finally
            Tecla(Keys.ControlKey, False)
        End Try
        Assert.DoesNotContain("Abierto: frmPedido", Mensajes)
        Dim Monitor = Application.OpenForms.OfType(Of frmComandaMonitor).Single
        Dim Comanda = Monitor.OcxComandas1.flpComandas.Controls.OfType(Of ocxComanda).Single(Function(c) c.Comanda("IDTransaccion") = ID)
        Comanda.btnOperacion.PerformClick()
        Comanda.CalcularTiempoEspera() ' el reloj de cada segundo de la tarjeta: la hora de entrada como TimeSpan
        Monitor.btnSalir.PerformClick()
        Assert.Equal(2, Valor("Select KDSEstado From Ticket Where IDTransaccion=@ID", New SqlParameter("@ID", ID)))
    End Sub

End Class
