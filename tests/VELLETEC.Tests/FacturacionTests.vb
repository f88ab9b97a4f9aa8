' Runs the billing paths of the sale screen against the demo database. Each test instance opens a
' sale, scans two units into a ticket and keeps its ID. Dispose passes that ticket to Terminar and
' deletes any expedition point or voucher type named with the instance's tag. The INI keys and
' vgCuadroDialogoAlImprimir that the flows change are saved in the constructor and restored in
' Dispose. Before each click that opens a modal dialog, a test registers through AlAbrir what to
' do in it, and Respuesta decides how questions are answered.
Imports System.Data.SqlClient

''' <summary>Facturacion: FACTURAR en la pantalla de venta con un ticket de dos arroces (19.000, IVA 5%),
''' la factura emitida, su anulacion, la nota de credito, los timbrados y tipos de comprobante.</summary>
Public Class FacturacionTests
    Implements IDisposable

    ReadOnly frm As frmTicket
    ReadOnly ID As Integer
    ''' <summary>
    ''' Tags the expedition points and voucher types created by this instance, so Dispose deletes
    ''' only those.
    ''' </summary>
    ReadOnly Nombre As String = "PRUEBA " & (Now.Ticks Mod 1000000000).ToString
    ''' <summary>
    ''' Captured at construction so Dispose can restore the global after Facturar sets it to False.
    ''' </summary>
    ReadOnly Dialogo As Boolean = vgCuadroDialogoAlImprimir
    ''' <summary>Las claves del INI que el programa o las pruebas cambian, con su valor de antes.</summary>
    ReadOnly Claves As New Dictionary(Of String(), String)

    Public Sub New()
        Preparar()
        ' Each pair is a section and a key. A key that is missing is saved as empty and written
        ' back empty.
        For Each Clave In New String()() {New String() {"frmTicketVenta", "IDTIMBRADO"}, New String() {"frmNotaCredito", "IDTIMBRADO"}, New String() {"IMPRESORAS", "TICKET"}, New String() {"IMPRESORAS", "TICKET FORMATO"}}
            Claves(Clave) = New CArchivoInicio().IniGet(VGArchivoINI, Clave(0), Clave(1), "")
        Next
        frm = AbrirVenta()
        ' The quantity 2 builds the two-unit ticket whose 19.000 total the tests check.
        Escanear(frm, "7840001000042", 2)
        ID = IDTicket(frm)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Terminar(ID)
        vgCuadroDialogoAlImprimir = Dialogo
        For Each Clave In Claves
            Call New CArchivoInicio().IniWrite(VGArchivoINI, Clave.Key(0), Clave.Key(1), Clave.Value)
        Next
        Ejecutar("Delete From PuntoExpedicion Where IDEntidad=1 And Descripcion=@N", New SqlParameter("@N", Nombre))
        Ejecutar("Delete From TipoComprobante Where IDEntidad=1 And Descripcion=@N", New SqlParameter("@N", Nombre))
    End Sub

    <Fact>
    Public Sub FacturarCobraEmiteConElTimbradoElegidoYEmpiezaOtroTicket()
        ' With IDTIMBRADO at 0, the test expects the timbrado chosen in the selector, ID 1, to be
        ' written back to the INI, as checked at the end.
        Call New CArchivoInicio().IniWrite(VGArchivoINI, "frmTicketVenta", "IDTIMBRADO", "0")
        vgConfiguracionesTPV("GenerarTicketAutomaticamente") = True
        ' Read before billing because the invoice must take this number; 42, for example, gives
        ' "001-001-0000042".
        Dim Numero = CInt(Valor("Select ProximoNumero From VPuntoExpedicion Where IDEntidad=1 And ID=1"))
        Respuesta = DialogResult.Yes
        AlAbrir("frmFormaPago", Sub(f) DirectCast(f, frmFormaPago).btnCobrar.PerformClick())
        ' frmTicketVenta abre el selector de timbrados al cargarse: se atiende cuando ya se eligio el timbrado.
        AlAbrir("frmTimbradoSeleccionar", Sub(f)
                                              Dim t = DirectCast(f, frmTimbradoSeleccionar)
                                              ' BuscarFila needs exactly one row with ID 1,
                                              ' otherwise Single throws.
                                              t.dgv.FocusedRowHandle = BuscarFila(t.dgv, "ID", 1)
                                              ' Registered only after the timbrado is chosen, so
                                              ' frmTicketVenta is handled with it already filled.
                                              ' Respuesta turns to No before accepting, so
                                              ' questions asked after this point get No, while
                                              ' earlier ones got Yes.
                                              AlAbrir("frmTicketVenta", Sub(g)
                                                                            Dim v = DirectCast(g, frmTicketVenta)
                                                                            Assert.Equal("12345678", v.txtTimbrado.EditValue)
                                                                            Assert.Equal("19.000", v.txtTotal.EditValue)
                                                                            Respuesta = DialogResult.No
                                                                            v.btnAceptar.PerformClick()
                                                                        End Sub)
                                              Pulsar(t.WindowsUIButtonPanel1, "Aceptar")
                                          End Sub)
        frm.OcxTicketFunciones1.btnFacturar.PerformClick()
        Dim Venta = New CSistema().ExecuteToDataTable("Select V.Comprobante, V.Total, V.TotalImpuesto, T.Estado From VVenta V Join VTicket T On T.IDEntidad=V.IDEntidad And T.IDTransaccionVenta=V.IDTransaccion Where V.IDEntidad=1 And T.IDTransaccion=" & ID).Rows(0)
        Assert.Equal("001-001-" & Numero.ToString("0000000"), Venta("Comprobante"))
        ' Tax is included in the total at 5%, so 19000 × 5 / 105 = 904.76.
        Assert.Equal({19000D, 904.76D}, {CDec(Venta("Total")), CDec(Venta("TotalImpuesto"))})
        Assert.Equal("Facturado", Venta("Estado"))
        ' With GenerarTicketAutomaticamente on, a new pending ticket replaces the billed one.
        Assert.NotEqual(ID, IDTicket(frm))
        Assert.Equal("Pendiente", Estado(IDTicket(frm)))
        Assert.Equal("1", New CArchivoInicio().IniGet(VGArchivoINI, "frmTicketVenta", "IDTIMBRADO", ""))
    End Sub

    ''' <summary>Factura el ticket de la prueba con el timbrado dado, sin imprimir, y devuelve la venta.</summary>
    Private Function Facturar(IDTimbrado As Integer) As Integer
        ' The timbrado is written to the INI and the print dialog is turned off before billing.
        ' Respuesta No then answers the questions that follow with No until a test changes it.
        Call New CArchivoInicio().IniWrite(VGArchivoINI, "frmTicketVenta", "IDTIMBRADO", IDTimbrado.ToString)
        vgCuadroDialogoAlImprimir = False
        Respuesta = DialogResult.No
        AlAbrir("frmFormaPago", Sub(f) DirectCast(f, frmFormaPago).btnCobrar.PerformClick())
        AlAbrir("frmTicketVenta", Sub(f) DirectCast(f, frmTicketVenta).btnAceptar.PerformClick())
        frm.OcxTicketFunciones1.btnFacturar.PerformClick()
        ' Returns the sale the ticket was billed into, as recorded on the ticket in VTicket.
        Return CInt(Valor("Select IDTransaccionVenta From VTicket Where IDEntidad=1 And IDTransaccion=" & ID))
    End Function

    <Fact>
    Public Sub UltimasFacturasDelTimbradoMuestranLaEmitidaYSugierenElNumeroSiguiente()
        Dim Venta = Facturar(1)
        Dim Comprobante = Valor("Select Comprobante From VVenta Where IDEntidad=1 And IDTransaccion=" & Venta)
        Escanear(frm, "7840001000042")
        AlAbrir("frmTicketVentaVerUltimasFacturas", Sub(f)
                                                        Dim u = DirectCast(f, frmTicketVentaVerUltimasFacturas)
                                                        Assert.Equal(Comprobante, u.dgv.GetRowCellValue(0, "Comprobante"))
                                                        Assert.Equal("12345678", u.txtTimbrado.EditValue)
                                                        Pulsar(u.WindowsUIButtonPanel1, "Sugerir Numero")
                                                    End Sub)
        AlAbrir("frmTicketVenta", Sub(f)
                                      Dim v = DirectCast(f, frmTicketVenta)
                                      v.btnConsultarTimbrado.PerformClick()
                                      ' The suggested number is logged into Mensajes so it can
                                      ' still be checked after the dialog has closed.
                                      Mensajes.Add("Numero: " & v.txtNroComprobante.EditValue.ToString)
                                      v.btnCancelar.PerformClick()
                                  End Sub)
        frm.OcxTicket1.btnNuevo.PerformClick()
        Escanear(frm, "7840001000042")
        AlAbrir("frmFormaPago", Sub(f) DirectCast(f, frmFormaPago).btnCobrar.PerformClick())
        frm.OcxTicketFunciones1.btnFacturar.PerformClick()
        ' Substring(8) drops the "001-001-" prefix, so "001-001-0000042" gives 42 and the
        ' suggestion must be 43.
        Assert.Contains("Numero: " & (CInt(Comprobante.ToString.Substring(8)) + 1), Mensajes)
        ' This second ticket is not the one Dispose receives, so it is ended here.
        Terminar(IDTicket(frm))
    End Sub

    <Fact>
    Public Sub FacturaSeAnulaConMotivoJuntoConSuTicket()
        Dim Venta = Facturar(1)
        Respuesta = DialogResult.Yes
        ' The first Anular, with the observation emptied, must only warn. The second, with a
        ' reason, annuls the invoice, while Respuesta Yes answers any question it asks.
        AlAbrir("frmTicketFactura", Sub(f)
                                        Dim t = DirectCast(f, frmTicketFactura)
                                        Assert.Equal("19.000", t.txtTotal.EditValue)
                                        t.txtObservacion.EditValue = Nothing
                                        Pulsar(t.btnOpciones, "Anular")
                                        t.txtObservacion.EditValue = "CLIENTE EQUIVOCADO"
                                        Pulsar(t.btnOpciones, "Anular")
                                        Pulsar(t.btnOpciones, "Salir")
                                    End Sub)
        frm.OcxTicketFunciones1.btnFacturar.PerformClick()
        Assert.Contains("Atencion: Ingrese una motivo de anulacion en la observación!", Avisos())
        Assert.True(CBool(Valor("Select Anulado From VVenta Where IDEntidad=1 And IDTransaccion=" & Venta)))
        Assert.Equal("Anulado", Estado(ID))
    End Sub

    <Fact>
    Public Sub NotaDeCreditoDeAnulacionSeEmiteSobreLaFactura()
        Dim Venta = Facturar(1)
        ' Set to 0 for credit notes; the selector then picks row 3, which the test expects as the
        ' note's IDPuntoExpedicion.
        Call New CArchivoInicio().IniWrite(VGArchivoINI, "frmNotaCredito", "IDTIMBRADO", "0")
        Respuesta = DialogResult.Yes
        AlAbrir("frmTimbradoSeleccionar", Sub(f)
                                              Dim t = DirectCast(f, frmTimbradoSeleccionar)
                                              t.dgv.FocusedRowHandle = BuscarFila(t.dgv, "ID", 3)
                                              Pulsar(t.WindowsUIButtonPanel1, "Aceptar")
                                          End Sub)
        AlAbrir("frmNotaCredito", Sub(f)
                                      Dim n = DirectCast(f, frmNotaCredito)
                                      Assert.Equal(1, n.dgvProducto.RowCount)
                                      Assert.True(n.chkParaAnulacion.Checked)
                                      n.btnAceptar.PerformClick()
                                  End Sub)
        AlAbrir("frmTicketFactura", Sub(f)
                                        Pulsar(DirectCast(f, frmTicketFactura).btnOpciones, "Nota de Credito")
                                        f.Close()
                                    End Sub)
        frm.OcxTicketFunciones1.btnFacturar.PerformClick()
        Dim Nota = New CSistema().ExecuteToDataTable("Select Comprobante, Total, IDPuntoExpedicion From VNotaCredito Where IDEntidad=1 And IDTransaccionVenta=" & Venta).Rows(0)
        ' Formatting with "0" makes a stored 19000.00 compare as "19000".
        Assert.Equal({"19000", "3"}, {CDec(Nota("Total")).ToString("0"), Nota("IDPuntoExpedicion").ToString})
        Assert.Contains("Informacion: Nota de credito guardada", Avisos())
    End Sub

    <Fact>
    Public Sub PuntoDeExpedicionNuevoExigeTimbradoYSeOfreceAlFacturar()
        Dim p As New frmPuntoExpedicion
        p.Show()
        Pulsar(p.btnBotones, "Nuevo")
        p.txtDescripcion.EditValue = Nombre
        ' With reference 009 and a range starting at 1, the point's next number is expected to be
        ' "001-009-0000001".
        p.txtReferencia.EditValue = "009"
        p.txtInicioVigencia.EditValue = Today
        p.txtVencimiento.EditValue = Today.AddYears(1)
        p.txtDesde.EditValue = 1
        p.txtHasta.EditValue = 100
        p.chkAutoImpresor.Checked = True
        ' The first Guardar has no timbrado, so it must only warn and save nothing.
        Pulsar(p.btnBotones, "Guardar")
        Assert.Equal({"Atencion: Debe ingresar un timbraddo valido!"}, Avisos())
        p.txtTimbrado.EditValue = "99999999"
        Pulsar(p.btnBotones, "Guardar")
        Dim IDPunto = Valor("Select ID From VPuntoExpedicion Where IDEntidad=1 And Descripcion=@N", New SqlParameter("@N", Nombre))
        ' The selector is opened for the same operation as point 1, so the new point has to be
        ' offered alongside it.
        Dim t As New frmTimbradoSeleccionar With {.IDoperacion = CInt(Valor("Select IDOperacion From VPuntoExpedicion Where IDEntidad=1 And ID=1"))}
        t.Show()
        Assert.Contains(Enumerable.Range(0, t.dgv.RowCount), Function(i) t.dgv.GetRowCellValue(i, "ID") = IDPunto AndAlso t.dgv.GetRowCellValue(i, "Prox. Nro.") = "001-009-0000001")
    End Sub

    <Fact>
    Public Sub TipoDeComprobanteNuevoSeGuardaYSeElimina()
        Dim t As New frmTipoComprobante
        t.Show()
        Pulsar(t.btnBotones, "Nuevo")
        Pulsar(t.btnBotones, "Guardar")
        Assert.Equal({"Atencion: Debe ingresar una descripcion valida!"}, Avisos())
        t.txtDescripcion.EditValue = Nombre
        t.txtCodigo.EditValue = "PRB"
        Pulsar(t.btnBotones, "Guardar")
        Assert.Equal("PRB", Valor("Select Codigo From VTipoComprobante Where IDEntidad=1 And Descripcion=@N", New SqlParameter("@N", Nombre)))
        ' La lista vuelve a la primera fila al guardar: se elige la propia, como el usuario, antes de eliminar.
        t.dgv.FocusedRowHandle = BuscarFila(t.dgv, "Descripcion", Nombre)
        ' Counted before Eliminar so the delete is checked as exactly one row fewer.
        Dim Total = CInt(Valor("Select Count(*) From TipoComprobante Where IDEntidad=1"))
        Respuesta = DialogResult.Yes
        Pulsar(t.btnBotones, "Eliminar")
        Assert.Equal(0, CInt(Valor("Select Count(*) From VTipoComprobante Where IDEntidad=1 And Descripcion=@N", New SqlParameter("@N", Nombre))))
        Assert.Equal(Total - 1, CInt(Valor("Select Count(*) From TipoComprobante Where IDEntidad=1")))
    End Sub

    <Fact>
    Public Sub FacturaImpresaDesdeLaPantallaDeVentaSaleEnLaImpresora()
        Dim Venta = Facturar(1)
        ' These printer keys were saved by the constructor and are restored in Dispose.
        Call New CArchivoInicio().IniWrite(VGArchivoINI, "IMPRESORAS", "TICKET", "PDF")
        Call New CArchivoInicio().IniWrite(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", "2")
        Respuesta = DialogResult.Yes
        ' Respuesta Yes chooses the invoice over the ticket when printing is asked. The text
        ' sought includes the sale's Comprobante7 number.
        Dim Texto = ImpresionTests.Impreso(AddressOf frm.OcxTicketFunciones1.btnImprimir.PerformClick, "FACTURA CONTADO NRO:" & Valor("Select Comprobante7 From VVenta Where IDEntidad=1 And IDTransaccion=" & Venta).ToString & "\b")
        Assert.Contains("Atencion: Desea Imprimir la Factura? al seleccionar 'NO' se imprimira el Ticket", Avisos())
        Assert.Contains("TIMBRADO Nro 12345678", Texto)
        Assert.Contains("Cliente: " & Valor("Select Cliente From VVenta Where IDEntidad=1 And IDTransaccion=" & Venta).ToString, Texto)
    End Sub

End Class
