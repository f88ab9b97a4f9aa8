' Exercises the cash register screens end to end against the database: opening with a cash count,
' entering one's own register or another's as a guest, the daily exchange rate prompt, the
' register report, cash movements and closing. The constructor saves the global terminal, rate and
' licence values and the ticket printer setting, then inserts a terminal of its own, so tests that
' open or close registers can point vgIDTerminal at it. Dispose puts those values back, voids
' tickets of the terminal's still-open registers, closes every register of that terminal and
' deletes it.
Imports System.Data.SqlClient

''' <summary>Caja. Lo que abre o cierra cajas lo hace en una terminal propia de la prueba, para no tocar la
''' caja abierta de esta terminal; al final se cierran sus cajas y se borra la terminal.</summary>
Public Class CajaTests
    Implements IDisposable

    ''' <summary>
    ''' Up to nine digits from the clock tick count make the name unlikely to clash with an earlier
    ''' run; it is also stored as the terminal's activation code, and EntrarEnLaTerminal puts it in
    ''' vgTerminal.
    ''' </summary>
    ReadOnly Nombre As String = "PRUEBA " & (Now.Ticks Mod 1000000000).ToString
    ReadOnly Terminal As Integer
    ''' <summary>
    ''' Field initializers run before the constructor body, so these are the global values as they
    ''' were before Preparar; Dispose restores the first three, and only the exchange rate test
    ''' restores the fourth.
    ''' </summary>
    ReadOnly Globales As Object() = {vgIDTerminal, vgTerminal, vgCotizacionDelDia, vgLicenciaMonedaSistema}
    ''' <summary>
    ''' Saved because ReporteDeCajaMuestraElSaldoYLoCobradoYSeImprime writes PDF into this setting;
    ''' Dispose writes it back.
    ''' </summary>
    ReadOnly Impresora As String

    Public Sub New()
        Preparar()
        Impresora = New CArchivoInicio().IniGet(VGArchivoINI, "IMPRESORAS", "TICKET", "")
        ' The new terminal takes the next ID after the highest one of entity 1, e.g. 7 when the
        ' highest is 6.
        Terminal = CInt(Valor("Select Max(ID)+1 From Terminal Where IDEntidad=1"))
        Ejecutar("Insert Into Terminal (IDEntidad, ID, Descripcion, IDDeposito, CodigoActivacion) Values (1, @T, @N, 1, @N)", New SqlParameter("@T", Terminal), New SqlParameter("@N", Nombre))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CerrarFormularios()
        vgIDTerminal = Globales(0) : vgTerminal = Globales(1) : vgCotizacionDelDia = Globales(2)
        Call New CArchivoInicio().IniWrite(VGArchivoINI, "IMPRESORAS", "TICKET", Impresora)
        ' A new array with new SqlParameter objects is built for each of the three statements, so
        ' none of them shares a parameter object.
        Dim Parametros = Function() {New SqlParameter("@T", Terminal)}
        ' This must run before the Caja update: its subquery only picks registers with Cerrado=0,
        ' which the next statement sets to 1.
        Ejecutar("Update Ticket Set Anulado=1 Where IDEntidad=1 And IDTransaccionCaja In (Select IDTransaccion From Caja Where IDEntidad=1 And IDTerminal=@T And Cerrado=0)", Parametros())
        Ejecutar("Update Caja Set Cerrado=1, Cierre=Now() Where IDEntidad=1 And IDTerminal=@T", Parametros())
        ' The terminal row goes last, after its registers are closed.
        Ejecutar("Delete From Terminal Where IDEntidad=1 And ID=@T", Parametros())
    End Sub

    ''' <summary>Abre una caja en la terminal de la prueba, como frmApertura, y devuelve su IDTransaccion.</summary>
    Private Function AbrirCajaDePrueba() As Integer
        ' SpCaja opens the register with a 50000 opening amount on the test terminal; its ID is
        ' then read back as that terminal's open register.
        Ejecutar("Exec SpCaja @IDEntidad=1, @ImporteApertura=50000, @Operacion='APERTURA', @IDSucursal=1, @IDDeposito=1, @IDTerminal=@T, @IDUsuario=1", New SqlParameter("@T", Terminal))
        Return CInt(Valor("Select IDTransaccion From Caja Where IDEntidad=1 And IDTerminal=@T And Cerrado=0", New SqlParameter("@T", Terminal)))
    End Function

    ''' <summary>Entra como admin y pasa a ser la terminal de la prueba.</summary>
    Private Function EntrarEnLaTerminal() As frmPrincipal
        ' The terminal globals are switched only after AsegurarCaja and IniciarSesion, so those
        ' two still see the previous values and only what follows sees the test terminal.
        AsegurarCaja()
        Dim Principal = IniciarSesion()
        vgIDTerminal = Terminal
        vgTerminal = Nombre
        Return Principal
    End Function

    <Fact>
    Public Sub CajaEntraEnLaCajaDeLaTerminalYComoInvitadoEnLaDeOtra()
        Dim frm = AbrirVenta()
        ' On terminal 1 the ticket form must use that terminal's own open register, not as a
        ' guest, and its footer label must start with the register's Numero followed by " - ".
        Assert.Equal(CInt(Valor("Select IDTransaccion From Caja Where IDEntidad=1 And IDTerminal=1 And Cerrado=0")), frm.IDTransaccionCaja)
        Assert.False(frm.Invitado)
        Assert.StartsWith("CAJA: " & Valor("Select Numero From Caja Where IDTransaccion=" & frm.IDTransaccionCaja).ToString & " - ", frm.OcxTicketPie1.lblCaja.Text)
        CerrarFormularios()
        ' A second register is opened on the test terminal while vgIDTerminal stays unchanged;
        ' only vgTerminal is renamed, and the handler picks that register's row by IDTransaccion.
        Dim Otra = AbrirCajaDePrueba()
        AsegurarCaja()
        Dim Principal = IniciarSesion()
        vgTerminal = "OTRA"
        AlAbrir("frmCajasAbiertas", Sub(f)
                                        Dim c = DirectCast(f, frmCajasAbiertas)
                                        c.dgv.FocusedRowHandle = BuscarFila(c.dgv, "IDTransaccion", Otra)
                                        c.btnSeleccionar.PerformClick()
                                    End Sub)
        Principal.Caja()
        ' Single also checks that exactly one ticket form is open after Caja().
        Dim Invitado = Application.OpenForms.OfType(Of frmTicket).Single
        Assert.Equal(Otra, Invitado.IDTransaccionCaja)
        Assert.True(Invitado.Invitado)
        ' The guest ticket must have the receipt button disabled.
        Assert.False(Invitado.OcxTicketFunciones1.btnRecibo.Enabled)
    End Sub

    <Fact>
    Public Sub AperturaConRecuentoAbreLaCajaYNoSeAbreOtraEnLaMismaTerminal()
        Dim Principal = EntrarEnLaTerminal()
        ' The three counted amounts add up to 50000 + 50000 + 10000 = 110000, the opening amount
        ' checked below.
        AlAbrir("frmCajaRecuentoEfectivo", Sub(f)
                                               Dim r = DirectCast(f, frmCajaRecuentoEfectivo)
                                               r.Sumar(50000)
                                               r.Sumar(50000)
                                               r.Sumar(10000)
                                               r.Aceptar()
                                           End Sub)
        AlAbrir("frmApertura", Sub(f)
                                   Dim a = DirectCast(f, frmApertura)
                                   a.btnEfectivo.PerformClick()
                                   Pulsar(a.WindowsUIButtonPanel1, "Aceptar")
                               End Sub)
        ' btnAbrir is clicked first, then the row of the new register is found by the test
        ' terminal's Nombre and selected.
        AlAbrir("frmCajasAbiertas", Sub(f)
                                        Dim c = DirectCast(f, frmCajasAbiertas)
                                        c.btnAbrir.PerformClick()
                                        c.dgv.FocusedRowHandle = BuscarFila(c.dgv, "Terminal", Nombre)
                                        c.btnSeleccionar.PerformClick()
                                    End Sub)
        Principal.Caja()
        ' Terminal is an Integer, so it goes into the SQL as a plain number; Rows(0) is the open
        ' register of the test terminal.
        Dim Caja = New CSistema().ExecuteToDataTable("Select IDTransaccion, ImporteApertura From VCaja Where IDEntidad=1 And IDTerminal=" & Terminal & " And Cerrado=0").Rows(0)
        Assert.Equal(110000D, CDec(Caja("ImporteApertura")))
        Assert.Equal(CInt(Caja("IDTransaccion")), Application.OpenForms.OfType(Of frmTicket).Single.IDTransaccionCaja)
        ' vgIDTerminal still points at the test terminal, so a second opening there must be
        ' refused with exactly one message.
        Dim Otra As New frmApertura With {.IDSucursal = 1, .IDDeposito = 1}
        Otra.Show()
        Pulsar(Otra.WindowsUIButtonPanel1, "Aceptar")
        Assert.Equal({"Atencion: Ya existe una caja abierta en esta terminal!"}, Avisos())
    End Sub

    <Fact>
    Public Sub SinCotizacionDelDiaSePideAntesDeEntrarALaCaja()
        ' Every rate dated today or later is moved back one day so the day has no rate; DeHoy
        ' keeps the original dates for the Finally block.
        Dim DeHoy = New CSistema().ExecuteToDataTable("Select ID, Fecha From Cotizacion Where IDEntidad=1 And Fecha >= '" & Today.ToString("yyyyMMdd") & "'")
        For Each r As DataRow In DeHoy.Rows
            Ejecutar("Update Cotizacion Set Fecha=@F Where IDEntidad=1 And ID=@ID", New SqlParameter("@F", CDate(r("Fecha")).AddDays(-1)), New SqlParameter("@ID", r("ID")))
        Next
        Try
            AsegurarCaja()
            Dim Principal = IniciarSesion()
            vgLicenciaMonedaSistema = 2
            ' Saving 0 first is refused with the valid rate message, then 7450 is saved, which
            ' must reach both vgCotizacionDelDia and the database.
            AlAbrir("frmCotizacion", Sub(f)
                                         Dim c = DirectCast(f, frmCotizacion)
                                         c.txtCotizacion.EditValue = 0
                                         c.btnGuardar.PerformClick()
                                         c.txtCotizacion.EditValue = 7450
                                         c.btnGuardar.PerformClick()
                                     End Sub)
            ' This first call opens no ticket form; the second call below, with the rate now
            ' stored, opens exactly one.
            Principal.Caja()
            Assert.Empty(Application.OpenForms.OfType(Of frmTicket))
            Assert.Equal({"Atencion: Ingrese una cotizacion valida!"}, Avisos())
            Assert.Equal(7450D, vgCotizacionDelDia)
            Assert.Equal(7450D, CDec(Valor("Select Cotizacion From VCotizacion Where IDEntidad=1 And IDMoneda=2 And Fecha >= @D", New SqlParameter("@D", Today))))
            Principal.Caja()
            Assert.Single(Application.OpenForms.OfType(Of frmTicket))
        Finally
            vgLicenciaMonedaSistema = Globales(3)
            ' Today's rows are deleted before the moved rows get their dates back; in the other
            ' order the delete would also remove the restored originals.
            Ejecutar("Delete From Cotizacion Where IDEntidad=1 And Fecha >= @D", New SqlParameter("@D", Today))
            For Each r As DataRow In DeHoy.Rows
                Ejecutar("Update Cotizacion Set Fecha=@F Where IDEntidad=1 And ID=@ID", New SqlParameter("@F", r("Fecha")), New SqlParameter("@ID", r("ID")))
            Next
        End Try
    End Sub

    <Fact>
    Public Sub ReporteDeCajaMuestraElSaldoYLoCobradoYSeImprime()
        Dim frm = AbrirVenta()
        Escanear(frm, "7840001000042", 2)
        ' The sale is collected first so the report has an ARROZ 1 KG product row to find.
        AlAbrir("frmFormaPago", Sub(f) DirectCast(f, frmFormaPago).btnCobrar.PerformClick())
        frm.OcxTicketFunciones1.btnCobrar.PerformClick()
        ' The printer is set to PDF and the files in HOME/PDF are counted, so printing can be
        ' detected as one new file there.
        Call New CArchivoInicio().IniWrite(VGArchivoINI, "IMPRESORAS", "TICKET", "PDF")
        Dim Carpeta = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Dim Antes = IO.Directory.GetFiles(Carpeta).Length
        Dim Saldo = CDec(Valor("Select SaldoCaja From VCaja Where IDTransaccion=" & frm.IDTransaccionCaja))
        Respuesta = DialogResult.No
        ' The report is closed inside the handler, so its saldo label and whether any product row
        ' reads ARROZ 1 KG are copied into Mensajes for the asserts below; the Boolean joins the
        ' text as True or False.
        AlAbrir("frmReporteCaja", Sub(f)
                                      Dim r = DirectCast(f, frmReporteCaja)
                                      Mensajes.Add(r.lblSaldo.Text)
                                      Mensajes.Add("Arroz: " & Enumerable.Range(0, r.dgvProducto.RowCount).Any(Function(i) r.dgvProducto.GetRowCellValue(i, "Producto").ToString = "ARROZ 1 KG"))
                                      r.btnImprimir.PerformClick()
                                      r.Close()
                                  End Sub)
        frm.OcxTicket1.btnCaja.PerformClick()
        ' The file may appear after the click returns, hence the wait until the count grows; the
        ' last assert then demands exactly one new file.
        Esperar(Function() IO.Directory.GetFiles(Carpeta).Length > Antes)
        Assert.Contains("SALDO EN CAJA: " & New CSistema().FormatoMoneda(Saldo, False), Mensajes)
        Assert.Contains("Arroz: True", Mensajes)
        Assert.Equal(Antes + 1, IO.Directory.GetFiles(Carpeta).Length)
    End Sub

    <Fact>
    Public Sub CierreSeRechazaConTicketsPendientesYCerradaVuelveAlMenu()
        Dim Caja = AbrirCajaDePrueba()
        EntrarEnLaTerminal().Caja()
        Dim frm = Application.OpenForms.OfType(Of frmTicket).Single
        Escanear(frm, "7840001000042", 2)
        ' The handler captures this variable and reads it each time frmCierreCaja opens, so
        ' setting it to 69000 later changes what the second closing enters.
        Dim Rendicion As Decimal = 0
        AlAbrir("frmCierreCaja", Sub(f)
                                     Dim c = DirectCast(f, frmCierreCaja)
                                     c.txtImporte.EditValue = Rendicion
                                     Pulsar(c.WindowsUIButtonPanel1, "Aceptar")
                                     ' When the closing is not processed the form is cancelled, so
                                     ' the first attempt ends without closing the register.
                                     If Not c.Procesado Then Pulsar(c.WindowsUIButtonPanel1, "Cancelar")
                                 End Sub)
        AlAbrir("frmReporteCaja", Sub(f)
                                      DirectCast(f, frmReporteCaja).btnCierre.PerformClick()
                                      ' The report is closed here only while the register is still
                                      ' open in the database.
                                      If Not CBool(Valor("Select Cerrado From Caja Where IDTransaccion=" & Caja)) Then f.Close()
                                  End Sub)
        ' This first closing happens with the two scanned units still unpaid and must be refused
        ' with exactly the pending tickets message.
        frm.OcxTicket1.btnCaja.PerformClick()
        Assert.Equal({"Atencion: Existen tickets pendientes de cobro en la caja!"}, Avisos())
        AlAbrir("frmFormaPago", Sub(f) DirectCast(f, frmFormaPago).btnCobrar.PerformClick())
        frm.OcxTicketFunciones1.btnCobrar.PerformClick()
        ' 69000 is the saldo the closing message must report, 19000 above the 50000 opening amount
        ' from AbrirCajaDePrueba, so the difference comes out as 0.
        Rendicion = 69000
        Respuesta = DialogResult.No
        frm.OcxTicket1.btnCaja.PerformClick()
        ' After a successful close the ticket form is disposed and only the main menu form
        ' remains.
        Esperar(Function() frm.IsDisposed)
        Assert.True(frm.IsDisposed)
        Assert.Single(Application.OpenForms.OfType(Of frmPrincipal))
        Assert.Contains("Cierre: Caja cerrada! Saldo: 69.000 - Rendicion: 69.000 - Diferencia: 0", Avisos())
        Assert.True(CBool(Valor("Select Cerrado From VCaja Where IDTransaccion=" & Caja)))
        ' A new closing form for the same register, now closed, must be refused.
        Dim Otra As New frmCierreCaja With {.IDTransaccionCaja = Caja}
        Otra.Show()
        Pulsar(Otra.WindowsUIButtonPanel1, "Aceptar")
        Assert.Contains("Atencion: La caja ya esta cerrada!", Avisos())
    End Sub

    <Fact>
    Public Sub MovimientoDeCajaRegistraElEgresoYRechazaElImporteCero()
        Dim frm = AbrirVenta()
        ' The register's outflow total is read first so the check below depends only on the 15000
        ' added here.
        Dim Salida = CDec(Valor("Select TotalSalida From VCaja Where IDTransaccion=" & frm.IDTransaccionCaja))
        Respuesta = DialogResult.No
        ' The first save has no total and is refused with the greater than zero message; the
        ' second, with 15000, records the outflow.
        AlAbrir("frmMovimientoCaja", Sub(f)
                                         Dim m = DirectCast(f, frmMovimientoCaja)
                                         m.rdbEgreso.Checked = True
                                         m.txtComprobante.EditValue = "R-1"
                                         m.txtEntregadoRecibido.EditValue = "PROVEEDOR"
                                         m.txtObservacion.EditValue = "HIELO"
                                         m.btnGuardar.PerformClick()
                                         m.txtTotal.EditValue = 15000
                                         m.btnGuardar.PerformClick()
                                     End Sub)
        AlAbrir("frmReporteCaja", Sub(f)
                                      Dim r = DirectCast(f, frmReporteCaja)
                                      r.btnMovimiento.PerformClick()
                                      ' btnMovimiento is clicked with the frmMovimientoCaja
                                      ' handler already registered; the in and out label is copied
                                      ' afterwards and must end with the new SALIDAS total.
                                      Mensajes.Add(r.lblEntradaSalida.Text)
                                      r.Close()
                                  End Sub)
        frm.OcxTicket1.btnCaja.PerformClick()
        Assert.Equal(Salida + 15000, CDec(Valor("Select TotalSalida From VCaja Where IDTransaccion=" & frm.IDTransaccionCaja)))
        Assert.Contains("Atencion: El importe debe ser mayor a cero!", Avisos())
        Assert.Contains(Avisos(), Function(m) m.EndsWith("SALIDAS: " & New CSistema().FormatoMoneda(Salida + 15000, False)))
    End Sub

    <Fact>
    Public Sub AdministrarCierreCierraUnaCajaAbiertaYNoUnaCerrada()
        ' A fresh register with a 50000 opening amount and no sales, so closing it with 50000
        ' reports a difference of 0.
        Dim Caja = AbrirCajaDePrueba()
        IniciarSesion()
        Dim frm As New frmAdministrarCierre
        frm.Show()
        frm.dgv.FocusedRowHandle = BuscarFila(frm.dgv, "IDTransaccion", Caja)
        Respuesta = DialogResult.No
        AlAbrir("frmCierreCaja", Sub(f)
                                     DirectCast(f, frmCierreCaja).txtImporte.EditValue = 50000
                                     Pulsar(DirectCast(f, frmCierreCaja).WindowsUIButtonPanel1, "Aceptar")
                                 End Sub)
        Pulsar(frm.btnBotones, "Cerrar Caja")
        Assert.True(CBool(Valor("Select Cerrado From VCaja Where IDTransaccion=" & Caja)))
        Assert.Contains("Cierre: Caja cerrada! Saldo: 50.000 - Rendicion: 50.000 - Diferencia: 0", Avisos())
        ' The row is found again and must now show Cerrado; pressing Cerrar Caja on it a second
        ' time is refused.
        frm.dgv.FocusedRowHandle = BuscarFila(frm.dgv, "IDTransaccion", Caja)
        Assert.True(CBool(frm.dgv.GetRowCellValue(frm.dgv.FocusedRowHandle, "Cerrado")))
        Pulsar(frm.btnBotones, "Cerrar Caja")
        Assert.Contains("Atencion: La caja ya se encuentra cerrada!", Avisos())
    End Sub

End Class
