' Drives the customer, customer type, seller, staff, branch, deposit and terminal screens, logging
' in once per test in the constructor. Records a test creates carry Nombre, or the fixed RUC
' 4444444-3 taken from the RUC registry, and Dispose deletes them by those values, a terminal
' before its deposit and a branch's TPV settings before the branch. The Cliente helper fills and
' inserts a customer and is called both directly and from the frmCliente dialog handler.
Imports System.Data.SqlClient

''' <summary>Clientes, vendedores, personal, sucursales, depositos y terminales. Lo que una prueba crea
''' lleva su nombre propio y se borra al final.</summary>
Public Class ClienteTests
    Implements IDisposable

    ''' <summary>
    ''' Nombre is "PRUEBA " plus up to nine digits; Substring(7) drops those seven characters, so
    ''' "PRUEBA 123456789" gives the RUC "123456789-1".
    ''' </summary>
    ReadOnly Nombre As String = "PRUEBA " & (Now.Ticks Mod 1000000000).ToString
    ReadOnly RUC As String = Nombre.Substring(7) & "-1"
    ''' <summary>
    ''' Only ClienteNuevoDesdeElRegistroDeRuc sets this; Dispose passes it to BorrarTicket after
    ''' every test.
    ''' </summary>
    Dim Ticket As Integer

    Public Sub New()
        Preparar()
        IniciarSesion()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CerrarFormularios()
        BorrarTicket(Ticket)
        Ejecutar("Delete From Cliente Where IDEntidad=1 And (RazonSocial=@N Or RUC='4444444-3')", New SqlParameter("@N", Nombre))
        Ejecutar("Delete From Producto.Cliente Where Ruc='4444444-3'")
        Ejecutar("Delete From Terminal Where IDEntidad=1 And Descripcion=@N", New SqlParameter("@N", Nombre))
        Ejecutar("Delete From Deposito Where IDEntidad=1 And Descripcion=@N", New SqlParameter("@N", Nombre))
        ' These settings are found through the branch's Descripcion, so they must be deleted
        ' before the branch row.
        Ejecutar("Delete From ConfiguracionesTPV Where IDEntidad=1 And IDSucursal In (Select ID From Sucursal Where IDEntidad=1 And Descripcion=@N)", New SqlParameter("@N", Nombre))
        Ejecutar("Delete From Sucursal Where IDEntidad=1 And Descripcion=@N", New SqlParameter("@N", Nombre))
    End Sub

    ''' <summary>
    ''' Fills reference, name, the given RUC and price list 1, then inserts through Procesar with
    ''' INS.
    ''' </summary>
    Private Sub Cliente(frm As frmCliente, RUC As String)
        frm.txtReferencia.EditValue = "REF"
        frm.txtRazonSocial.EditValue = Nombre
        frm.txtRuc.EditValue = RUC
        frm.cbxListaPrecio.EditValue = 1
        frm.Procesar(CSistema.NUMOperacionesABM.INS)
    End Sub

    <Fact>
    Public Sub ClienteNuevoSeBuscaEnLaListaYSeElimina()
        ' The frmCliente handler inserts the customer when Editar(True) opens it; the search by
        ' Nombre must then show its RUC on the first row before it is deleted.
        Dialogos.Add("frmCliente", Sub(f) Cliente(DirectCast(f, frmCliente), RUC))
        Dim frm As New frmClienteSeleccionar With {.Administrador = True}
        frm.Show()
        frm.Editar(True)
        frm.txtBusqueda.EditValue = Nombre
        frm.Busqueda()
        Assert.Equal(RUC, frm.dgv.GetRowCellValue(0, "RUC"))
        Respuesta = DialogResult.Yes
        frm.Eliminar()
        Assert.Equal(0, Valor("Select Count(*) From VCliente Where IDEntidad=1 And RazonSocial=@N", New SqlParameter("@N", Nombre)))
    End Sub

    <Fact>
    Public Sub EnterEnLaListaAbreElClienteUnaSolaVez()
        ' The handler does nothing; the exact single "Abierto: frmCliente" message below is what
        ' shows Enter opened the customer only once.
        Dialogos.Add("frmCliente", Nothing)
        Dim frm As New frmClienteSeleccionar With {.Administrador = True}
        frm.Show()
        frm.txtBusqueda.EditValue = "PEREZ"
        frm.Busqueda()
        frm.GridControl1.Focus()
        Soltar(frm.GridControl1, Keys.Enter)
        Assert.Equal({"Abierto: frmCliente"}, Mensajes)
    End Sub

    <Fact>
    Public Sub AceptarConLaListaVaciaNoEligeNinguno()
        Dim frm As New frmClienteSeleccionar
        frm.Show()
        ' Aceptar is pressed on the empty list and again after searching for Nombre, which no
        ' customer has in this test; neither may select anything or produce a message.
        Pulsar(frm.WindowsUIButtonPanel1, "Aceptar")
        frm.txtBusqueda.EditValue = Nombre
        frm.Busqueda()
        Pulsar(frm.WindowsUIButtonPanel1, "Aceptar")
        Assert.False(frm.Procesado)
        Assert.Empty(Mensajes)
    End Sub

    <Fact>
    Public Sub ClienteEditadoGuardaSusDatosYElRucRepetidoSeRechaza()
        Dim Nuevo As New frmCliente With {.Nuevo = True}
        Nuevo.Show()
        Cliente(Nuevo, RUC)
        Dim frm As New frmCliente With {.IDCliente = Nuevo.IDCliente}
        frm.Show()
        frm.txtTelefono.EditValue = "0981 222 333"
        ' Only the phone is changed before the UPD.
        frm.Procesar(CSistema.NUMOperacionesABM.UPD)
        Assert.Equal("0981 222 333", Valor("Select Telefono From VCliente Where IDEntidad=1 And ID=@ID", New SqlParameter("@ID", Nuevo.IDCliente)))
        Dim Repetido As New frmCliente With {.Nuevo = True}
        Repetido.Show()
        ' 1234567-9 must already belong to a customer; the exact message list also shows the
        ' insert and update above produced no message.
        Cliente(Repetido, "1234567-9")
        Assert.Equal({"Atencion: Ya existe un cliente con ese RUC!"}, Mensajes)
    End Sub

    'En FACTURAR el RUC se escribe tecla a tecla en la caja de cliente, que tiene el foco, y Enter lo busca; el
    'que no es cliente se ofrece del registro de RUC y se guarda.
    <Fact>
    Public Sub ClienteNuevoDesdeElRegistroDeRuc()
        ' The registry row is deleted and inserted again so exactly one exists with this RUC;
        ' Dispose removes it and the customer made from it.
        Ejecutar("Delete From Producto.Cliente Where Ruc='4444444-3'; Insert Into Producto.Cliente(Ruc, RazonSocial) Values('4444444-3', 'REGISTRO PRUEBA S.A.')")
        ' Forms left open by the constructor's login are closed before the sale screen opens.
        CerrarFormularios()
        Dim frm = AbrirVenta()
        ' The ticket is kept so Dispose can remove it.
        Ticket = IDTicket(frm)
        vgConfiguracionesTPV("AgregarClientePorRuc") = True
        ' Both handlers are registered before btnCliente; the quick search types the RUC one
        ' character at a time and presses Enter, and the new customer form is saved with GUARDAR.
        AlAbrir("frmNuevoCliente", Sub(f) Pulsar(DirectCast(f, frmNuevoCliente).btnOpciones, "GUARDAR"))
        AlAbrir("frmBuscarClienteRapido", Sub(f)
                                             Dim c = DirectCast(f, frmBuscarClienteRapido).OcxCliente1
                                             For Each Caracter In "4444444-3"
                                                 c.txtRUC.Text &= Caracter
                                             Next
                                             Soltar(c.txtRUC, Keys.Enter)
                                         End Sub)
        frm.OcxTicket1.btnCliente.PerformClick()
        ' The name comes from the registry row and must be both on the ticket and saved as a
        ' customer.
        Assert.Equal("REGISTRO PRUEBA S.A.", frm.OcxTicket1.TicketRegistro("Cliente"))
        Assert.Equal("REGISTRO PRUEBA S.A.", Valor("Select RazonSocial From VCliente Where IDEntidad=1 And RUC='4444444-3'"))
    End Sub

    <Fact>
    Public Sub TipoDeClienteNuevoSeGuardaYSeElimina()
        Dim frm As New frmTipoCliente
        frm.Show()
        Pulsar(frm.btnBotones, "Nuevo")
        frm.txtDescripcion.EditValue = Nombre
        Pulsar(frm.btnBotones, "Guardar")
        ' The new type is found by its unique Descripcion, and its row is focused before Eliminar,
        ' which is answered with Yes.
        Dim ID As Integer = Valor("Select ID From VTipoCliente Where IDEntidad=1 And Descripcion=@N", New SqlParameter("@N", Nombre))
        frm.dgv.FocusedRowHandle = BuscarFila(frm.dgv, "ID", ID)
        Respuesta = DialogResult.Yes
        Pulsar(frm.btnBotones, "Eliminar")
        Assert.Equal(0, Valor("Select Count(*) From VTipoCliente Where IDEntidad=1 And ID=@ID", New SqlParameter("@ID", ID)))
    End Sub

    <Fact>
    Public Sub VendedorNuevoSeGuardaYSeElimina()
        Dim frm As New frmVendedor
        frm.Show()
        Pulsar(frm.btnBotones, "Nuevo")
        frm.txtNombres.EditValue = Nombre
        Pulsar(frm.btnBotones, "Guardar")
        Dim ID As Integer = Valor("Select ID From VVendedor Where IDEntidad=1 And Nombres=@N", New SqlParameter("@N", Nombre))
        frm.dgv.FocusedRowHandle = BuscarFila(frm.dgv, "ID", ID)
        Respuesta = DialogResult.Yes
        Pulsar(frm.btnBotones, "Eliminar")
        Assert.Equal(0, Valor("Select Count(*) From VVendedor Where IDEntidad=1 And ID=@ID", New SqlParameter("@ID", ID)))
    End Sub

    'En el pedido la referencia del vendedor se escribe en su caja, que tiene el foco (en minusculas), y Enter la busca.
    <Fact>
    Public Sub VendedorHalladoPorReferenciaMuestraSuNombre()
        Dim frm As New frmPedido
        frm.Show()
        frm.Activate()
        Dim v = frm.OcxVendedor2
        v.txtReferencia.Focus()
        For Each Caracter In "v01"
            v.txtReferencia.Text &= Caracter
        Next
        Soltar(v.txtReferencia, Keys.Enter)
        Assert.True(v.Seleccionado)
        Assert.Equal("CARLOS GOMEZ", v.txtRazonSocial.Text)
    End Sub

    <Fact>
    Public Sub PersonalNuevoSeGuardaYSinNombreNo()
        Dim frm As New frmPersonal
        frm.Show()
        Pulsar(frm.btnBotones, "Nuevo")
        ' The first Guardar has no name and is refused; the exact single message shows the second
        ' save, with the name, produced none and the field keeps its value.
        Pulsar(frm.btnBotones, "Guardar")
        frm.txtNombres.EditValue = Nombre
        Pulsar(frm.btnBotones, "Guardar")
        Assert.Equal({"Atencion: Debe ingresar un Nombre valido!"}, Mensajes)
        Assert.Equal(Nombre, frm.txtNombres.EditValue)
        Dim ID As Integer = Valor("Select ID From VPersonal Where IDEntidad=1 And Nombres=@N", New SqlParameter("@N", Nombre))
        frm.dgv.FocusedRowHandle = BuscarFila(frm.dgv, "ID", ID)
        Respuesta = DialogResult.Yes
        Pulsar(frm.btnBotones, "Eliminar")
        Assert.Equal(0, Valor("Select Count(*) From VPersonal Where IDEntidad=1 And ID=@ID", New SqlParameter("@ID", ID)))
    End Sub

    <Fact>
    Public Sub SucursalConSuDepositoYSuTerminal()
        Dim Sucursal As New frmSucursal
        Sucursal.Show()
        Pulsar(Sucursal.btnBotones, "Nuevo")
        Sucursal.txtDescripcion.EditValue = Nombre
        Sucursal.txtCodigo.EditValue = "T"
        Pulsar(Sucursal.btnBotones, "Guardar")
        Dim IDSucursal As Integer = Valor("Select ID From VSucursal Where IDEntidad=1 And Descripcion=@N", New SqlParameter("@N", Nombre))
        Dim Deposito As New frmDeposito
        Deposito.Show()
        Pulsar(Deposito.btnBotones, "Nuevo")
        Deposito.txtDescripcion.EditValue = Nombre
        Deposito.cbxSucursal.EditValue = IDSucursal
        Pulsar(Deposito.btnBotones, "Guardar")
        ' The branch is new, so the only deposit with its ID is the one just saved.
        Dim IDDeposito As Integer = Valor("Select ID From VDeposito Where IDEntidad=1 And IDSucursal=@S", New SqlParameter("@S", IDSucursal))
        Dim Terminal As New frmTerminal
        Terminal.Show()
        Pulsar(Terminal.btnBotones, "Nuevo")
        Terminal.txtDescripcion.EditValue = Nombre
        Terminal.cbxDeposito.EditValue = IDDeposito
        Terminal.txtCodigoActivacion.EditValue = Nombre
        Pulsar(Terminal.btnBotones, "Guardar")
        Assert.Equal({"Terminal: Registro guardado!"}, Mensajes)
        ' The terminal form only set a deposit, yet the terminal found by its activation code must
        ' report the new branch.
        Assert.Equal(IDSucursal, Valor("Select IDSucursal From VTerminal Where IDEntidad=1 And CodigoActivacion=@N", New SqlParameter("@N", Nombre)))
    End Sub

End Class
