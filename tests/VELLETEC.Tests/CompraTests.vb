' Buys product 4, the ARROZ barcode, through the purchase screens and checks stock in deposit 1,
' totals and balances, together with supplier credit notes, payment orders, expenses, suppliers,
' banks and accounts. Each test tags its documents with Comprobante, "T-" plus up to nine clock
' digits, and Dispose voids, through each document's stored procedure, the credit notes, the
' payment orders of such purchases, the purchases and the expenses whose number starts with it,
' and turns CompraGestionPrecio off. Comprar, NotaCredito, Pagar and Gasto fill one form as a user
' would, and Administracion reaches a form through the main menu's Administracion tiles; values
' needed after that form closes are captured inside its handler.
Imports System.Data.SqlClient

''' <summary>Compras, notas de credito y pagos a proveedores, gastos, proveedores y bancos.
''' Cada prueba compra el producto 4 de la demostracion con un comprobante propio y lo anula al final.</summary>
Public Class CompraTests
    Implements IDisposable

    Const Arroz = "7840001000042"
    ReadOnly Comprobante As String = "T-" & (Now.Ticks Mod 1000000000).ToString

    Public Sub New()
        Preparar()
        IniciarSesion()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CerrarFormularios()
        vgConfiguracionesTPV("CompraGestionPrecio") = False
        ' Credit notes and payment orders are voided before the purchases they refer to, and
        ' expenses last; the LIKE pattern Comprobante & "%" also matches the "-NC" credit notes.
        Anular("SpNotaCreditoProveedor", "Select IDTransaccion From NotaCreditoProveedor Where IDEntidad=1 And Anulado=0 And NroComprobante Like @C")
        Anular("SpOrdenPago", "Select Distinct D.IDTransaccion From DetalleOrdenPago D Join Compra C On C.IDTransaccion=D.IDTransaccionCompra Where C.IDEntidad=1 And C.NroComprobante Like @C")
        Anular("SpCompra", "Select IDTransaccion From Compra Where IDEntidad=1 And Eliminado=0 And NroComprobante Like @C")
        Anular("SpGasto", "Select IDTransaccion From Gasto Where IDEntidad=1 And Eliminado=0 And Comprobante Like @C")
    End Sub

    ''' <summary>Anula por su procedimiento lo que una prueba dejo con el comprobante, como el boton ANULAR.</summary>
    Private Sub Anular(Procedimiento As String, Consulta As String)
        ' The query must return IDTransaccion in its first column; each ID found is passed to the
        ' procedure with Operacion DEL and user 1.
        Dim IDs = New CSistema().ExecuteToDataTable(Consulta, {New SqlParameter("@C", Comprobante & "%")})
        For Each Fila As DataRow In IDs.Rows
            Ejecutar("Exec " & Procedimiento & " @IDEntidad=1, @IDTransaccion=@ID, @Operacion='DEL', @IDUsuario=1", New SqlParameter("@ID", Fila(0)))
        Next
    End Sub

    ''' <summary>
    ''' Stock of product 4 in deposit 1; tests compare it before and after an operation.
    ''' </summary>
    Private Function Existencia() As Decimal
        Return Valor("Select Existencia From VExistenciaDeposito Where IDEntidad=1 And IDDeposito=1 And IDProducto=4")
    End Function

    ''' <summary>
    ''' Reads one column of the purchase with this test's Comprobante; Campo goes into the SQL as
    ''' text, and the callers here pass only column names.
    ''' </summary>
    Private Function Compra(Campo As String) As Object
        Return Valor("Select " & Campo & " From VCompra Where IDEntidad=1 And Comprobante=@C", New SqlParameter("@C", Comprobante))
    End Function

    ''' <summary>La pantalla del mosaico de ese titulo, abierta como el usuario (Administracion en el menu principal
    ''' y el mosaico), donde se hace lo dado antes de cerrarla.</summary>
    Private Sub Administracion(Of Pantalla As Form)(Titulo As String, Hacer As Action(Of Pantalla))
        ' The target form's handler runs Hacer and closes the form, the frmDatos handler touches
        ' the tile Titulo and closes; the click on btnAdministracion below starts the chain, and
        ' Single needs exactly one main form open.
        AlAbrir(GetType(Pantalla).Name, Sub(f)
                                            Hacer(f)
                                            f.Close()
                                        End Sub)
        AlAbrir("frmDatos", Sub(f)
                                Tocar(DirectCast(f, frmDatos).TileControl1, Titulo)
                                f.Close()
                            End Sub)
        Application.OpenForms.OfType(Of frmPrincipal).Single.btnAdministracion.PerformClick()
    End Sub

    ''' <summary>Una compra del producto 4 en frmCompra, como la carga el usuario.</summary>
    Private Function Comprar(Cantidad As Decimal, Optional Credito As Boolean = False, Optional AntesDeGuardar As Action(Of frmCompra) = Nothing) As frmCompra
        ' Every line costs 6000, so the total is Cantidad x 6000, e.g. 5 gives 30000; Credito
        ' picks the second condition, which the note and payment tests use for a balance.
        Dim frm As New frmCompra
        frm.Show()
        frm.Nuevo()
        frm.cbxProveedor.EditValue = 1
        frm.txtComprobante.EditValue = Comprobante
        If Credito Then frm.cbxCondicion.SelectedIndex = 1
        frm.OcxCodigoBarra1.txtCodigo.EditValue = Arroz
        frm.OcxCodigoBarra1.Buscar()
        frm.txtCantidad.EditValue = Cantidad
        frm.txtCosto.EditValue = 6000D
        frm.CargarProducto()
        ' AntesDeGuardar runs after the line is loaded and before INS, so it can change the line.
        If AntesDeGuardar IsNot Nothing Then AntesDeGuardar(frm)
        frm.Guardar(CSistema.NUMOperacionesRegistro.INS)
        Return frm
    End Function

    <Fact>
    Public Sub CompraSubeLaExistenciaYQuedaRegistrada()
        Dim Antes = Existencia()
        Comprar(5)
        Assert.Equal(Antes + 5, Existencia())
        Assert.Equal(30000D, CDec(Compra("Total")))
        Assert.Empty(Mensajes)
    End Sub

    <Fact>
    Public Sub MenosEnUnaLineaDeUnaUnidadNoLaDejaEnCero()
        Dim Antes = Existencia()
        ' MENOS on a one unit line must leave it at 1: stock up 1 and a 6000 total.
        Comprar(1, AntesDeGuardar:=Sub(frm) frm.MasMenos("MENOS"))
        Assert.Equal(Antes + 1, Existencia())
        Assert.Equal(6000D, CDec(Compra("Total")))
    End Sub

    <Fact>
    Public Sub AnularLaCompraDevuelveLaExistencia()
        Dim Antes = Existencia()
        Dim frm = Comprar(5)
        Respuesta = DialogResult.Yes
        ' After DEL, answered with Yes, stock must be back to Antes and the voided label visible.
        frm.Guardar(CSistema.NUMOperacionesRegistro.DEL)
        Assert.Equal(Antes, Existencia())
        Assert.True(frm.lblAnulado.Visible)
    End Sub

    <Fact>
    Public Sub ComprobanteRepetidoOVacioRecibeElMensajeDelProcedimiento()
        Comprar(1)
        ' Antes is read after the first purchase, so unchanged stock shows the second purchase,
        ' with the same number and supplier, was refused; then one with no number is tried, and
        ' both messages must come in that order.
        Dim Antes = Existencia()
        Comprar(1)
        Dim frm As New frmCompra
        frm.Show()
        frm.Nuevo()
        frm.cbxProveedor.EditValue = 1
        frm.Guardar(CSistema.NUMOperacionesRegistro.INS)
        Assert.Equal(Antes, Existencia())
        Assert.Equal({"Error: El comprobante ya fue registrado para este proveedor!", "Error: Introduzca el numero de comprobante!"}, Mensajes)
    End Sub

    <Fact>
    Public Sub CompraConGestionDePrecioFijaElPrecioDeVenta()
        ' The list 1 price is saved so Finally can put it back whatever the asserts do.
        Dim Precio As Decimal = Valor("Select Precio From ProductoListaPrecio Where IDEntidad=1 And IDProducto=4 And IDListaPrecio=1")
        vgConfiguracionesTPV("CompraGestionPrecio") = True
        Try
            Dim Antes = Existencia()
            Dim frm As New frmCompra2
            frm.Show()
            frm.Nuevo()
            frm.cbxProveedor.EditValue = 1
            frm.txtComprobante.EditValue = Comprobante
            frm.OcxCodigoBarra1.txtCodigo.EditValue = Arroz
            frm.OcxCodigoBarra1.Buscar()
            ' With price management on, the barcode lookup fills the sale price from list 1; the
            ' purchase then raises it by 500.
            Assert.Equal(Precio, frm.txtPrecioVenta.EditValue)
            frm.txtCantidad.EditValue = 3D
            frm.txtCosto.EditValue = 6000D
            frm.txtPrecioVenta.EditValue = Precio + 500
            frm.CargarProducto()
            frm.Guardar(CSistema.NUMOperacionesRegistro.INS)
            Assert.Equal(Antes + 3, Existencia())
            Assert.Equal(Precio + 500, CDec(Valor("Select Precio From ProductoListaPrecio Where IDEntidad=1 And IDProducto=4 And IDListaPrecio=1")))
        Finally
            Ejecutar("Update ProductoListaPrecio Set Precio=@P Where IDEntidad=1 And IDProducto=4 And IDListaPrecio=1", New SqlParameter("@P", Precio))
        End Try
    End Sub

    ''' <summary>El mismo producto otra vez a otro costo en frmCompra2: No deja el costo anterior, Si el nuevo,
    ''' y la linea vale su cantidad por el costo que queda.</summary>
    <Fact>
    Public Sub CostoDistintoDelMismoProductoDejaLaLineaAlCostoElegido()
        Dim frm As New frmCompra2
        frm.Show()
        frm.Nuevo()
        frm.cbxProveedor.EditValue = 1
        ' Each tuple is quantity, cost and the answer for the repeated product: 3 at 6000; 2 at
        ' 7000 answered No keeps 6000, so row 0 is 5 x 6000 = 30000; 1 at 8000 answered Yes moves
        ' to 8000, so 6 x 8000 = 48000.
        For Each Linea In {(3D, 6000D, DialogResult.No), (2D, 7000D, DialogResult.No), (1D, 8000D, DialogResult.Yes)}
            Respuesta = Linea.Item3
            frm.OcxCodigoBarra1.txtCodigo.EditValue = Arroz
            frm.OcxCodigoBarra1.Buscar()
            frm.txtCantidad.EditValue = Linea.Item1
            frm.txtCosto.EditValue = Linea.Item2
            frm.CargarProducto()
            If Linea.Item2 = 7000D Then Assert.Equal(30000D, CDec(frm.dgvProducto.GetRowCellValue(0, "Total")))
        Next
        Assert.Equal(8000D, CDec(frm.dgvProducto.GetRowCellValue(0, "PrecioUnitario")))
        Assert.Equal(48000D, CDec(frm.dgvProducto.GetRowCellValue(0, "Total")))
    End Sub

    <Fact>
    Public Sub CompraPendienteSubeLaExistenciaSoloAlProcesarla()
        Dim Antes = Existencia()
        Dim frm As New frmCompra3
        frm.Show()
        frm.Nuevo()
        frm.cbxProveedor.EditValue = 1
        frm.txtComprobante.EditValue = Comprobante
        frm.OcxCodigoBarra1.txtCodigo.EditValue = Arroz
        frm.OcxCodigoBarra1.Buscar()
        frm.txtCantidad.EditValue = 4D
        frm.txtCosto.EditValue = 6000D
        frm.CargarProducto()
        ' frmCompra3 stores the purchase as PENDIENTE without touching stock; Procesar, confirmed
        ' with Yes, adds the 4 units, 4 x 6000 = 24000.
        frm.Guardar()
        Assert.Equal("PENDIENTE", frm.lblEstado.Text)
        Assert.Equal(Antes, Existencia())
        Respuesta = DialogResult.Yes
        frm.Procesar()
        Assert.Equal("PROCESADO", frm.lblEstado.Text)
        Assert.Equal(Antes + 4, Existencia())
        Assert.Equal(24000D, CDec(Compra("Total")))
    End Sub

    <Fact>
    Public Sub ConsultaDeComprasDelMesDevuelveLaElegida()
        Comprar(1)
        Dim IDTransaccion As Integer = Compra("IDTransaccion")
        Dim frm As New frmConsultaCompra
        frm.Show()
        ' This month's list must include today's purchase; the focused row's detail total is one
        ' unit at 6000, and selecting it returns its IDTransaccion.
        frm.btnRegistrosDelMes.PerformClick()
        Dim Fila = BuscarFila(frm.dgvOperacion, "IDTransaccion", IDTransaccion)
        frm.dgvOperacion.FocusedRowHandle = Fila
        Assert.Equal(6000D, CDec(frm.txtTotalDetalle.Text))
        frm.SeleccionarRegistro()
        Assert.True(frm.Procesado)
        Assert.Equal(IDTransaccion, frm.IDTransaccion)
    End Sub

    ''' <summary>Nota de credito de devolucion de 2 unidades de la compra a credito del comprobante.</summary>
    Private Sub NotaCredito(frm As frmNotaCreditoProveedor, Optional AntesDeGuardar As Action(Of frmNotaCreditoProveedor) = Nothing)
        frm.Nuevo()
        frm.cbxProveedor.EditValue = 1
        ' The note refers to the purchase by its number and gets its own number with "-NC", which
        ' the Dispose pattern still matches.
        frm.cbxComprobante.EditValue = Comprobante
        frm.txtComprobante.EditValue = Comprobante & "-NC"
        frm.OcxCodigoBarra1.txtCodigo.EditValue = Arroz
        frm.OcxCodigoBarra1.Buscar()
        ' 2 units back at 6000 each make the 12000 note.
        frm.txtCantidad.EditValue = 2D
        frm.CargarProducto()
        If AntesDeGuardar IsNot Nothing Then AntesDeGuardar(frm)
        frm.Guardar(CSistema.NUMOperacionesRegistro.INS)
    End Sub

    <Fact>
    Public Sub NotaDeCreditoDeDevolucionBajaLaExistenciaYElSaldo()
        Comprar(5, True)
        Dim Antes = Existencia()
        Administracion("Nota de Credito Proveedor", Sub(frm As frmNotaCreditoProveedor) NotaCredito(frm))
        ' The credit purchase of 5 is 30000; returning 2 units lowers stock by 2 and leaves the
        ' balance at 30000 - 12000 = 18000.
        Assert.Equal(Antes - 2, Existencia())
        Assert.Equal(18000D, CDec(Compra("Saldo")))
        Assert.Equal(12000D, CDec(Valor("Select Total From VNotaCreditoProveedor Where IDEntidad=1 And Comprobante=@C And Anulado=0", New SqlParameter("@C", Comprobante & "-NC"))))
    End Sub

    <Fact>
    Public Sub MasEnLaNotaDeCreditoGuardaElImpuestoDeLaNuevaCantidad()
        Comprar(5, True)
        ' MAS turns the 2 units into 3 before saving; the query sets the line next to the note's
        ' tax total and the sum of its DetalleImpuesto rows.
        Administracion("Nota de Credito Proveedor", Sub(frm As frmNotaCreditoProveedor) NotaCredito(frm, Sub(f) Pulsar(f.btnOpcionesDetalles, "MAS")))
        ' 857 + 17143 = 18000, so the tax and the untaxed part add up to the line total.
        Dim Nota = New CSistema().ExecuteToDataTable("Select D.Cantidad, D.Total, D.TotalImpuesto, D.TotalDiscriminado, N.TotalImpuesto As Impuesto, (Select Sum(I.TotalImpuesto) From DetalleImpuesto I Where I.IDTransaccion=N.IDTransaccion) As Detalle From DetalleNotaCreditoProveedor D Join NotaCreditoProveedor N On N.IDTransaccion=D.IDTransaccion Where N.IDEntidad=1 And N.NroComprobante=@C And N.Anulado=0", {New SqlParameter("@C", Comprobante & "-NC")}).Rows(0)
        ' 3 x 6000 al 5 %: 18000 / 21 de impuesto y 18000 / 1,05 discriminado, en guaranies.
        Assert.Equal({3D, 18000D, 857D, 17143D, 857D, 857D}, Nota.ItemArray.Select(Function(v) CDec(v)))
    End Sub

    <Fact>
    Public Sub AnularLaNotaDeCreditoDevuelveExistenciaYSaldo()
        Comprar(5, True)
        Dim Antes = Existencia()
        Administracion("Nota de Credito Proveedor", Sub(frm As frmNotaCreditoProveedor)
                                                        NotaCredito(frm)
                                                        Respuesta = DialogResult.Yes
                                                        frm.Guardar(CSistema.NUMOperacionesRegistro.DEL)
                                                    End Sub)
        ' Voiding the note in the same form restores both the stock to Antes and the balance to
        ' the full 30000.
        Assert.Equal(Antes, Existencia())
        Assert.Equal(30000D, CDec(Compra("Saldo")))
    End Sub

    ''' <summary>Orden de pago de la compra del comprobante por el importe dado en frmOrdenPagoAgregarComprobante.</summary>
    Private Sub Pagar(frm As frmOrdenPago, Importe As Decimal)
        ' The purchase ID is read before the dialog handler is registered, so the handler focuses
        ' that row; CargarComprobante runs with the handler in place.
        Dim IDTransaccion As Integer = Compra("IDTransaccion")
        Dialogos.Add("frmOrdenPagoAgregarComprobante", Sub(f)
                                                            Dim Agregar = DirectCast(f, frmOrdenPagoAgregarComprobante)
                                                            Agregar.dgv.FocusedRowHandle = BuscarFila(Agregar.dgv, "IDTransaccion", IDTransaccion)
                                                            Agregar.txtImporte.Value = Importe
                                                            Agregar.btnAceptar.PerformClick()
                                                        End Sub)
        frm.Nuevo()
        frm.cbxProveedor.EditValue = 1
        frm.CargarComprobante()
        frm.Guardar(CSistema.NUMOperacionesRegistro.INS)
    End Sub

    <Fact>
    Public Sub OrdenDePagoSaldaLaCompraYAnuladaDevuelveElSaldo()
        Comprar(5, True)
        ' Saldo and Estado are filled inside the handler because the form is closed after it.
        Dim Saldo As Decimal, Estado As String = ""
        Administracion("Pago", Sub(frm As frmOrdenPago)
                                   Pagar(frm, 10000)
                                   Saldo = Compra("Saldo")
                                   Estado = Valor("Select Estado From VOrdenPago Where IDEntidad=1 And IDTransaccion=@ID", New SqlParameter("@ID", frm.IDTransaccion))
                                   Respuesta = DialogResult.Yes
                                   frm.Guardar(CSistema.NUMOperacionesRegistro.DEL)
                               End Sub)
        ' Paying 10000 of 30000 leaves 20000; voiding the order gives the 30000 back.
        Assert.Equal(20000D, Saldo)
        Assert.Equal("PROCESADO", Estado)
        Assert.Equal(30000D, CDec(Compra("Saldo")))
    End Sub

    <Fact>
    Public Sub ImporteMayorAlSaldoNoSeAgregaALaOrden()
        Comprar(5, True)
        Dim frm As New frmOrdenPagoAgregarComprobante With {.IDProveedor = 1}
        frm.Show()
        frm.dgv.FocusedRowHandle = BuscarFila(frm.dgv, "IDTransaccion", Compra("IDTransaccion"))
        ' The amount starts at the full 30000 balance; 30001, one above it, is refused.
        Assert.Equal(30000D, frm.txtImporte.Value)
        frm.txtImporte.Value = 30001
        frm.SeleccionarRegistro()
        Assert.False(frm.Procesado)
        Assert.Equal({"Atención: Indique un monto correcto"}, Mensajes)
    End Sub

    ''' <summary>Gasto de ANDE con el importe dado en la fila del IVA 10%.</summary>
    Private Sub Gasto(frm As frmGasto, Total As Decimal)
        frm.Nuevo()
        frm.cbxProveedor.EditValue = 1
        frm.cbxConcepto.EditValue = 2
        frm.txtComprobante.EditValue = Comprobante
        ' The total goes into the dgvTotales row with ID 1, which the summary calls the 10% VAT
        ' row.
        frm.dgvTotales.SetRowCellValue(BuscarFila(frm.dgvTotales, "ID", 1), "Total", Total)
        frm.Guardar(CSistema.NUMOperacionesRegistro.INS)
    End Sub

    <Fact>
    Public Sub GastoSeGuardaConSuImpuesto()
        Dim ID As Integer
        Administracion("Gasto", Sub(frm As frmGasto)
                                    Gasto(frm, 110000)
                                    ID = frm.IDTransaccion
                                End Sub)
        Assert.Empty(Avisos())
        Assert.Equal(110000D, CDec(Valor("Select Total From VGasto Where IDEntidad=1 And IDTransaccion=@ID", New SqlParameter("@ID", ID))))
        ' 110000 with 10% VAT included holds 110000 / 11 = 10000 of tax.
        Assert.Equal(10000D, CDec(Valor("Select TotalImpuesto From VDetalleImpuesto Where IDEntidad=1 And IDTransaccion=@ID And IDImpuesto=1", New SqlParameter("@ID", ID))))
    End Sub

    <Fact>
    Public Sub GastoSinImporteRecibeElMensajeDelProcedimiento()
        ' A zero total is refused with the procedure's message and nothing is stored under this
        ' number.
        Administracion("Gasto", Sub(frm As frmGasto) Gasto(frm, 0))
        Assert.Equal({"Error: El total debe ser mayor a cero!"}, Avisos())
        Assert.Equal(0, Valor("Select Count(*) From VGasto Where IDEntidad=1 And Comprobante=@C", New SqlParameter("@C", Comprobante)))
    End Sub

    <Fact>
    Public Sub ProveedorNuevoSeListaYSeElimina()
        ' The frmProveedor handler saves a supplier whose RUC is the Comprobante when Editar(True)
        ' opens it; the first row must show it before it is deleted.
        Dialogos.Add("frmProveedor", Sub(f)
                                         Dim frmP = DirectCast(f, frmProveedor)
                                         frmP.txtRazonSocial.EditValue = "PROVEEDOR " & Comprobante
                                         frmP.txtRuc.EditValue = Comprobante
                                         frmP.Procesar()
                                     End Sub)
        Dim frm As New frmProveedorSeleccionar
        frm.Show()
        frm.Editar(True)
        Assert.Equal(Comprobante, frm.dgv.GetRowCellValue(0, "RUC"))
        Respuesta = DialogResult.Yes
        frm.Eliminar()
        Assert.Equal(0, Valor("Select Count(*) From VProveedor Where IDEntidad=1 And RUC=@R", New SqlParameter("@R", Comprobante)))
    End Sub

    <Fact>
    Public Sub BancoYSuCuentaSeGuardanYElBancoConCuentasNoSeElimina()
        Try
            Dim IDBanco As Integer
            Administracion("Bancos", Sub(Banco As frmBanco)
                                         Pulsar(Banco.btnBotones, "Nuevo")
                                         ' The bank's ID is read right after Nuevo, before saving,
                                         ' and then used to link the account.
                                         IDBanco = Banco.txtID.EditValue
                                         Banco.txtDescripcion.EditValue = "BANCO " & Comprobante
                                         Pulsar(Banco.btnBotones, "Guardar")
                                     End Sub)
            Administracion("Cuentas Bancarias", Sub(Cuenta As frmCuentaBancaria)
                                                    Pulsar(Cuenta.btnBotones, "Nuevo")
                                                    Cuenta.cbxBanco.EditValue = IDBanco
                                                    Cuenta.txtNumero.EditValue = Comprobante
                                                    Pulsar(Cuenta.btnBotones, "Guardar")
                                                End Sub)
            ' The account's description joins bank and number as "BANCO <Comprobante> -
            ' <Comprobante>".
            Assert.Equal("BANCO " & Comprobante & " - " & Comprobante, Valor("Select Descripcion From VCuentaBancaria Where IDEntidad=1 And IDBanco=@B", New SqlParameter("@B", IDBanco)))
            Administracion("Bancos", Sub(Banco As frmBanco)
                                         Banco.dgv.FocusedRowHandle = BuscarFila(Banco.dgv, "ID", IDBanco)
                                         Respuesta = DialogResult.Yes
                                         Pulsar(Banco.btnBotones, "Eliminar")
                                     End Sub)
            ' With an account attached, deleting the bank must be refused and the bank must still
            ' exist.
            Assert.Contains("Atencion: El banco tiene cuentas bancarias, no se puede eliminar!", Mensajes)
            Assert.Equal(1, Valor("Select Count(*) From VBanco Where IDEntidad=1 And ID=@B", New SqlParameter("@B", IDBanco)))
        Finally
            ' The account is deleted before its bank.
            Ejecutar("Delete From CuentaBancaria Where IDEntidad=1 And Numero=@C", New SqlParameter("@C", Comprobante))
            Ejecutar("Delete From Banco Where IDEntidad=1 And Descripcion=@C", New SqlParameter("@C", "BANCO " & Comprobante))
        End Try
    End Sub

End Class
