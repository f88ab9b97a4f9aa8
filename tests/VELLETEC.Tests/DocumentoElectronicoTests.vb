' Bills a new ticket with an electronic stamp and checks the electronic document, the console's
' follow-up actions and the monthly RG90 file. The constructor opens a sale, scans a product, and
' keeps its ticket ID and the INI stamp setting; Dispose finishes that ticket and writes the
' setting back. FacturarElectronica runs the billing with actions registered for the payment and
' sale dialogs. Documento reads the resulting document row, and Consola opens the console on it.
' One test switches the global entity to 409 and logs in again as entity 1 in its Finally block.
Imports System.Data.SqlClient

''' <summary>Documentos electronicos: la factura con timbrado electronico que se genera y se envia al
''' servicio de facturacion electronica, y la consola de documentos.</summary>
Public Class DocumentoElectronicoTests
    Implements IDisposable

    ReadOnly frm As frmTicket
    ReadOnly ID As Integer
    ReadOnly Timbrado As String

    Public Sub New()
        Preparar()
        ' Saved here because FacturarElectronica and the entity 409 test overwrite this INI entry.
        Timbrado = New CArchivoInicio().IniGet(VGArchivoINI, "frmTicketVenta", "IDTIMBRADO", "")
        frm = AbrirVenta()
        Escanear(frm, "7840001000042", 2)
        ID = IDTicket(frm)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Terminar(ID)
        Call New CArchivoInicio().IniWrite(VGArchivoINI, "frmTicketVenta", "IDTIMBRADO", Timbrado)
    End Sub

    ''' <summary>Factura el ticket con el timbrado electronico (punto 4), sin imprimir, y devuelve la venta.</summary>
    Private Function FacturarElectronica() As Integer
        Call New CArchivoInicio().IniWrite(VGArchivoINI, "frmTicketVenta", "IDTIMBRADO", "4")
        vgCuadroDialogoAlImprimir = False
        ' Registered before the click, since the payment and sale dialogs open during it: one
        ' charges, the other accepts.
        AlAbrir("frmFormaPago", Sub(f) DirectCast(f, frmFormaPago).btnCobrar.PerformClick())
        AlAbrir("frmTicketVenta", Sub(f) DirectCast(f, frmTicketVenta).btnAceptar.PerformClick())
        frm.OcxTicketFunciones1.btnFacturar.PerformClick()
        ' The sale transaction that billing links to the ticket is what identifies the electronic
        ' document.
        Return CInt(Valor("Select IDTransaccionVenta From VTicket Where IDEntidad=1 And IDTransaccion=" & ID))
    End Function

    Private Function Documento(Venta As Integer) As DataRow
        ' Rows(0) throws when the sale has no electronic document, so callers must pass a billed
        ' sale.
        Return New CSistema().ExecuteToDataTable("Select * From VDEComprobante Where IDEntidad=1 And IDTransaccion=" & Venta).Rows(0)
    End Function

    ''' <summary>La consola de documentos electronicos con el documento de la venta enfocado.</summary>
    Private Function Consola(Venta As Integer) As frmFacturacionElectronica
        Dim c As New frmFacturacionElectronica
        c.Show()
        ' BuscarFila locates the sale's row so the console's buttons act on that document.
        c.dgvComprobante.FocusedRowHandle = BuscarFila(c.dgvComprobante, "IDTransaccion", Venta)
        Return c
    End Function

    <Fact>
    Public Sub FacturaElectronicaSeGeneraSeEnviaYQuedaAprobada()
        Dim Venta = FacturarElectronica()
        Dim de = Documento(Venta)
        Assert.Equal("APROBADO", de("Estado"))
        Assert.Equal(44, de("CDC").ToString.Length)
        ' The stored document text must carry the ticket total with two decimals.
        Assert.Contains("""total"": 19000.00", de("Archivo").ToString)
        Assert.Equal("Facturado", Estado(ID))
    End Sub

    <Fact>
    Public Sub ConsolaConsultaNoReenviaMandaPorCorreoYAnulaLaFacturaElectronica()
        Dim Venta = FacturarElectronica()
        Dim c = Consola(Venta)
        ' Sending an approved document again must be refused with a warning.
        c.btnEnviar.PerformClick()
        Assert.Equal({"Atencion: El documento ya ha sido enviado!"}, Avisos())
        c.btnConsultar.PerformClick()
        ' The query is expected to return at least two answer rows.
        Assert.True(c.dgvRespuesta.RowCount >= 2)
        AlAbrir("frmFacturacionElectronicaReenviarMail", Sub(f)
                                                             DirectCast(f, frmFacturacionElectronicaReenviarMail).txtMail.EditValue = "cliente@example.com"
                                                             DirectCast(f, frmFacturacionElectronicaReenviarMail).btnAceptar.PerformClick()
                                                         End Sub)
        c.btnReenviarMail.PerformClick()
        Assert.Contains("Documento Electronico: Documento y KuDE reenviados a cliente@example.com", Avisos())
        ' Yes confirms the cancellation; the annulment form that follows is accepted by its
        ' action.
        Respuesta = DialogResult.Yes
        AlAbrir("frmFacturacionElectronicaInutilizacion", Sub(f) DirectCast(f, frmFacturacionElectronicaInutilizacion).btnAceptar.PerformClick())
        c.btnAnular.PerformClick()
        Assert.True(CBool(Documento(Venta)("DECancelado")))
    End Sub

    'Buscar por numero con la casilla vaciada (sin valor) avisa, y la consola sigue listando
    <Fact>
    Public Sub BuscarSinNumeroAvisaYLaConsolaSigueListando()
        Dim c As New frmFacturacionElectronica
        c.Show()
        ' With the number box emptied, searching must warn instead of searching.
        c.txtComprobante.EditValue = Nothing
        c.btnBuscarComprobante.PerformClick()
        Assert.Equal({"Atencion: Favor de ingresar 3 digitos como minimo!"}, Avisos())
        ' A negative quantity is not kept: after Listar the box must hold the number of rows
        ' listed.
        c.txtCantidad.EditValue = -1
        c.Listar()
        Assert.Equal(c.dgvComprobante.RowCount, CInt(c.txtCantidad.EditValue))
    End Sub

    'Con un token equivocado el servicio rechaza el envio y su mensaje queda en la consola; el numero,
    'nunca aprobado, se inutiliza.
    <Fact>
    Public Sub EnvioConTokenEquivocadoSeRechazaConElMensajeDelServicioYSuNumeroSeInutiliza()
        Dim Token = vgConfiguracionesTPV("DEToken")
        Dim Venta As Integer
        Try
            ' The token is changed only in the cached settings row and restored in Finally, even
            ' if billing throws.
            vgConfiguracionesTPV("DEToken") = "token-equivocado"
            Venta = FacturarElectronica()
        Finally
            vgConfiguracionesTPV("DEToken") = Token
        End Try
        Assert.Contains("Atencion: Error: No se pudo enviar el documento electronico", Avisos())
        ' The failed send must still leave the sale form closed.
        Assert.DoesNotContain("Sin cerrar: frmTicketVenta", Avisos())
        ' The document stays GENERADO, never approved, and that is the state it is inutilized from
        ' below.
        Assert.Equal("GENERADO", Documento(Venta)("Estado"))
        Dim c = Consola(Venta)
        Assert.Equal("Acceso denegado: token invalido", c.dgvRespuesta.GetRowCellValue(0, "Mensaje"))
        AlAbrir("frmFacturacionElectronicaInutilizacion", Sub(f) DirectCast(f, frmFacturacionElectronicaInutilizacion).btnAceptar.PerformClick())
        c.btnInutilizar.PerformClick()
        Assert.True(CBool(Documento(Venta)("DEInutilizado")))
    End Sub

    'La entidad 409, la que el programa conecta con PentaAPI, registrada como la registra la licencia,
    'con un producto, su precio, el cliente por defecto y un timbrado de autoimpresor.
    <Fact>
    Public Sub FacturaDeLaEntidadPentaAPILlegaAlServicioDeVentas()
        CerrarFormularios()
        Try
            vgIDEntidad = 409
            If CInt(Valor("Select Count(*) From Entidad Where IDEntidad=409")) = 0 Then
                ' Registration runs only when entity 409 is missing, so repeated runs reuse it;
                ' the terminal code is this machine's hardware code.
                Ejecutar("Exec SpRegistrarEntidad @IDEntidad=409, @RazonSocial='PENTA DEMO S.A.', @RUC='80000409-0', @NombreFantasia='', @Direccion='', @Telefono='', @CodigoTerminal=@Codigo", New SqlParameter("@Codigo", New CInfoHardware().CODIGO))
                Ejecutar("Insert Into ListaPrecio (IDEntidad, ID, Descripcion, Referencia, Predeterminado) Values (409, 1, 'LISTA GENERAL', 'GEN', 1)")
                Ejecutar("Insert Into Cliente (IDEntidad, ID, RazonSocial, RUC, Referencia, Predeterminado, IDListaPrecio) Values (409, 1, 'CONSUMIDOR FINAL', '44444401-7', 'CF', 1, 1)")
                Ejecutar("Insert Into Producto (IDEntidad, ID, Referencia, CodigoBarra, Descripcion, DescripcionTPV, IDImpuesto) Values (409, 1, '00001', '7840001000042', 'ARROZ 1 KG', 'ARROZ 1KG', 2)")
                Ejecutar("Insert Into ProductoListaPrecio (IDEntidad, IDProducto, IDListaPrecio, Precio, PrecioMinimo) Values (409, 1, 1, 9500, 9500)")
                ' The stamp is valid from a month ago to eleven months ahead, so it is current
                ' whenever the test runs.
                Ejecutar("Insert Into PuntoExpedicion (IDEntidad, ID, IDTipoComprobante, IDSucursal, Referencia, Descripcion, Timbrado, InicioVigencia, Vencimiento, NumeracionDesde, NumeracionHasta, ProximoNumero, AutoImpresor, Ticket) Values (409, 1, 1, 1, '001', 'FACTURA TICKET', '12340409', @Desde, @Hasta, 1, 9999999, 1, 1, 1)", New SqlParameter("@Desde", Today.AddMonths(-1)), New SqlParameter("@Hasta", Today.AddMonths(11)))
            End If
            ' A cash session is opened only if none is open for terminal 1.
            If CInt(Valor("Select Count(*) From Caja Where IDEntidad=409 And IDTerminal=1 And Cerrado=0")) = 0 Then
                Ejecutar("Exec SpCaja @IDEntidad=409, @ImporteApertura=0, @Operacion='APERTURA', @IDSucursal=1, @IDDeposito=1, @IDTerminal=1, @IDUsuario=1")
            End If
            ' Logging in and opening the cash screen must leave exactly one sale form, as Single
            ' requires.
            IniciarSesion().Caja()
            Dim v = Application.OpenForms.OfType(Of frmTicket).Single
            v.OcxTicket1.btnNuevo.PerformClick()
            Escanear(v, "7840001000042", 2)
            Dim Ticket = IDTicket(v)
            Call New CArchivoInicio().IniWrite(VGArchivoINI, "frmTicketVenta", "IDTIMBRADO", "1")
            vgCuadroDialogoAlImprimir = False
            Respuesta = DialogResult.No
            AlAbrir("frmFormaPago", Sub(f) DirectCast(f, frmFormaPago).btnCobrar.PerformClick())
            AlAbrir("frmTicketVenta", Sub(f) DirectCast(f, frmTicketVenta).btnAceptar.PerformClick())
            v.OcxTicketFunciones1.btnFacturar.PerformClick()
            Dim Comprobante = Valor("Select V.Comprobante From VVenta V Join VTicket T On T.IDEntidad=V.IDEntidad And T.IDTransaccionVenta=V.IDTransaccion Where V.IDEntidad=409 And T.IDTransaccion=" & Ticket).ToString
            ' Received requests are read from a JSON file in the temp folder, keyed by receipt
            ' number. The price of 9500 inserted above, with Escanear's count of 2, gives the
            ' expected total of 19000.
            Dim Recibidas = Newtonsoft.Json.Linq.JObject.Parse(IO.File.ReadAllText(IO.Path.Combine(IO.Path.GetTempPath(), "velletec-webservices", "pentaapi.json")))
            Assert.Equal("19000", Recibidas(Comprobante)("total").ToString)
            Assert.DoesNotContain(Avisos(), Function(m) m.Contains("Error al solicitar"))
        Finally
            ' Forms are closed and entity 1 is restored with a new login, so other tests do not
            ' start in entity 409.
            CerrarFormularios()
            vgIDEntidad = 1
            IniciarSesion()
        End Try
    End Sub

    <Fact>
    Public Sub ArchivoRG90DelMesSeGeneraConLosComprobantesListados()
        ' The folder name includes this instance's ticket ID, so each run writes to its own
        ' folder, which Finally deletes.
        Dim Carpeta = IO.Path.Combine(IO.Path.GetTempPath(), "RG90 " & ID)
        IO.Directory.CreateDirectory(Carpeta)
        Try
            ' Year and month come from sale 8, an existing sale expected in that month's list.
            Dim Fecha = CDate(Valor("Select FechaEmision From VVenta Where IDEntidad=1 And IDTransaccion=8"))
            Dim ocx = ReporteTests.Abrir(Of ocxRG90Venta)()
            ocx.txtAño.EditValue = Fecha.Year
            Dim Meses = {ocx.btnEnero, ocx.btnFebrero, ocx.btnMarzo, ocx.btnAbril, ocx.btnMayo, ocx.btnJunio, ocx.btnJulio, ocx.btnAgosto, ocx.btnSeptiembre, ocx.btnOctubre, ocx.btnNoviembre, ocx.btnDiciembre}
            ' Month buttons are indexed from 0; for example, a March sale (month 3) clicks
            ' Meses(2), btnMarzo.
            Meses(Fecha.Month - 1).PerformClick()
            ' The folder dialog is answered with the test folder, and the generate dialog presses
            ' Generar.
            Dialogos.Add("DialogForm", Aceptar(Carpeta))
            AlAbrir("frmGenerarArchivoRG90", Sub(f) Pulsar(DirectCast(f, frmGenerarArchivoRG90).btnBotones, "Generar"))
            ocx.btnGenerarArchivo.PerformClick()
            ' Assert.Single requires exactly one file in the folder, and each listed receipt must
            ' become one line.
            Dim Lineas = IO.File.ReadAllLines(Assert.Single(IO.Directory.GetFiles(Carpeta)))
            Assert.Equal(ocx.dgv.RowCount, Lineas.Length)
            Assert.Contains(Lineas, Function(l) l.Contains("001-001-0000002"))
        Finally
            IO.Directory.Delete(Carpeta, True)
        End Try
    End Sub

End Class
