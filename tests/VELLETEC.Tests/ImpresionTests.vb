' Prints the demo documents through the program's print engines to a PDF queue and reads the text
' back. The constructor logs in and points the TICKET and FACTURA printers at "PDF" with ticket
' format 2, saving the old INI values so Dispose can write them back. Each test makes a document
' from its screen or class inside Impreso, which waits for a new finished PDF in ~/PDF, turns it
' into text with pdftotext and returns the first one matching every pattern. Tests that change
' database rows, globals or the ticket format restore them in Finally.
Imports System.Data.SqlClient

''' <summary>
''' Los motores de impresion sobre los datos de demostracion, a la impresora PDF de CUPS: cada
''' documento se imprime desde la pantalla que lo imprime y se lee el PDF que deja.
''' </summary>
Public Class ImpresionTests
    Implements IDisposable

    ''' <summary>
    ''' Holds the INI values found before the constructor overwrote them, keyed by printer name, for
    ''' Dispose to restore.
    ''' </summary>
    Dim CArchivoInicio As New CArchivoInicio
    ReadOnly Impresoras As New Dictionary(Of String, String)
    ''' <summary>El ultimo PDF que Impreso leyo en este hilo.</summary>
    <ThreadStatic> Shared UltimoPdf As String

    Public Sub New()
        Preparar()
        IniciarSesion()
        ' Las impresoras de ticket y factura son la cola PDF, y el ticket sale en su formato por defecto (2, POS80).
        For Each Clave In {"TICKET", "FACTURA", "TICKET FORMATO"}
            Impresoras(Clave) = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", Clave, "")
            CArchivoInicio.IniWrite(VGArchivoINI, "IMPRESORAS", Clave, If(Clave = "TICKET FORMATO", "2", "PDF"))
        Next
        ' Answers the file dialog with Aceptar for any print that shows it.
        Dialogos("DialogForm") = Aceptar()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CerrarFormularios()
        For Each Impresora In Impresoras
            CArchivoInicio.IniWrite(VGArchivoINI, "IMPRESORAS", Impresora.Key, Impresora.Value)
        Next
    End Sub

    ''' <summary>Hace lo pedido y devuelve el texto del PDF nuevo en el que se hallan todos los Patrones (el que la
    ''' prueba imprimio: otras pruebas imprimen a la vez en la misma cola), o "" si no llega en 20 segundos.</summary>
    Friend Shared Function Impreso(Accion As Action, ParamArray Patrones() As String) As String
        ' Snapshots the PDFs already in the folder before the action, so only files created
        ' afterwards are examined.
        Dim Carpeta = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim Vistos As New HashSet(Of String)(IO.Directory.GetFiles(Carpeta, "*.pdf"))
        Accion()
        Dim Limite = Now.AddSeconds(20)
        While Now < Limite
            Application.DoEvents()
            For Each Pdf In IO.Directory.GetFiles(Carpeta, "*.pdf").Where(Function(f) Not Vistos.Contains(f))
                ' cups-pdf escribe el archivo de a poco: se lee cuando ya tiene su final.
                Dim Contenido = IO.File.ReadAllBytes(Pdf)
                ' Checks the last 32 bytes (the whole file if shorter) for "%%EOF". An unfinished
                ' file is not added to Vistos, so it is checked again on the next pass.
                If Not Text.Encoding.ASCII.GetString(Contenido, Math.Max(0, Contenido.Length - 32), Math.Min(32, Contenido.Length)).Contains("%%EOF") Then Continue For
                ' A finished PDF is marked seen whether or not it matches, so another test's
                ' output is read once and then ignored.
                Vistos.Add(Pdf)
                ' pdftotext -layout keeps the column layout, writes the text to standard output
                ' ("-"), and is read as UTF-8.
                Dim Proceso = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & Pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8})
                Dim Salida = Proceso.StandardOutput.ReadToEnd
                Proceso.WaitForExit()
                ' Records the file even when it does not match. After a successful return it
                ' points at the returned PDF, which later tests read again with gs.
                UltimoPdf = Pdf
                If Patrones.All(Function(p) Text.RegularExpressions.Regex.IsMatch(Salida, p)) Then Return Salida
            Next
            Threading.Thread.Sleep(100)
        End While
        Return ""
    End Function

    <Fact>
    Public Sub TicketSeImprimeDesdeLaPantallaDeVenta()
        ' Transaction 6 is the demo ticket; the patterns identify its PDF among others in the
        ' queue.
        Dim Funciones As New ocxTicketFunciones With {.IDTransaccion = 6}
        Dim Texto = Impreso(AddressOf Funciones.Imprimir, "TICKET NRO: 000002", "ESTADO: Cancelado")
        Assert.Contains("AGUA", Texto)
        Assert.Matches("TOTAL:\s+12\.000", Texto)
    End Sub

    ''' <summary>El ticket de filas fijas (formato 5, STAR SJ) cobrado con tarjeta y efectivo: cada forma de pago en su fila.</summary>
    <Fact>
    Public Sub TicketDeFilasFijasConDosFormasDePago()
        CerrarFormularios()
        ' Sells two units of the scanned barcode, for a total of 19.000 split as 10.000 by card
        ' and 9.000 in cash.
        Dim frm = AbrirVenta()
        Escanear(frm, "7840001000042", 2)
        Dim ID = IDTicket(frm)
        Try
            ' Both payment dialogs are answered before Cobrar opens them. The main dialog chooses
            ' credit card with 9000, and the card dialog then confirms 10000.
            AlAbrir("frmFormaPagoTipoTarjeta", Sub(f)
                                                   DirectCast(f, frmFormaPagoTipoTarjeta).txtImporte.EditValue = 10000
                                                   DirectCast(f, frmFormaPagoTipoTarjeta).btnAceptar.PerformClick()
                                               End Sub)
            AlAbrir("frmFormaPago", Sub(f)
                                        DirectCast(f, frmFormaPago).btnTarjetaCredito.PerformClick()
                                        DirectCast(f, frmFormaPago).txtImporte.EditValue = 9000
                                        DirectCast(f, frmFormaPago).btnCobrar.PerformClick()
                                    End Sub)
            frm.OcxTicketFunciones1.btnCobrar.PerformClick()
            ' Format 5 is set only for the reprint below; Finally puts back the default 2 that the
            ' constructor set.
            CArchivoInicio.IniWrite(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", "5")
            ' FormatSeisDigito pads the ticket number to six digits, for example 2 becomes
            ' "000002", matching the printed "TICKET NRO".
            Dim Numero = New CSistema().FormatSeisDigito(Valor("Select Numero From VTicket Where IDTransaccion=@ID", New SqlParameter("@ID", ID)))
            Dim Texto = Impreso(AddressOf New CImpresion With {.IDTransaccion = ID}.ImprimirTicketVenta, "TICKET NRO: " & Numero)
            ' Multiline anchors require each payment method to sit alone on its own line with its
            ' amount.
            Assert.Matches("(?m)^\s*TARJETA CREDITO:\s+10\.000\s*$", Texto)
            Assert.Matches("(?m)^\s*EFECTIVO:\s+9\.000\s*$", Texto)
        Finally
            CArchivoInicio.IniWrite(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", "2")
            Terminar(ID)
        End Try
    End Sub

    <Fact>
    Public Sub FacturaDeAutoimpresorSaleEnTicketTimbrado()
        Dim frm As New frmTicketFactura With {.IDTransaccion = 5}
        frm.Show()
        ' The trailing \b stops a longer number such as 00000012 from matching invoice 0000001.
        Dim Texto = Impreso(Sub() Pulsar(frm.btnOpciones, "Imprimir"), "TIMBRADO Nro 12345678", "FACTURA CONTADO NRO:0000001\b")
        Assert.Contains("ARROZ 1 KG", Texto)
        Assert.Contains("Cliente: JUAN PEREZ", Texto)
        Assert.Contains("RUC: 80000001-1", Texto)
    End Sub

    <Fact>
    Public Sub FacturaSinAutoimpresorSaleEnElFormularioDiseñado()
        ' Turns off the self-printer flag for point 1 so the invoice uses designed form 1 on the
        ' PDF printer. Finally restores the flag and clears both globals.
        Ejecutar("Update PuntoExpedicion Set AutoImpresor=0 Where IDEntidad=1 And ID=1")
        vgIDFormularioImpresionFacura = "1"
        vgImpresoraFactura = "PDF"
        Try
            Dim frm As New frmTicketFactura With {.IDTransaccion = 5}
            frm.Show()
            ' Los campos del formulario 1 caen en la hoja A4, tambien los de la columna derecha (X 600 a 780).
            Dim Texto = Impreso(Sub() Pulsar(frm.btnOpciones, "Imprimir"), "(?m)^\s*JUAN PEREZ\s+1234567-9\s*$")
            Assert.Contains("Calle Palma 456", Texto)
            Assert.Matches("(?m)^\s*001-001-0000001\s*$", Texto)
            Assert.Matches("(?m)^\s*\d\d/\d\d/\d{4}\s*$", Texto)
            Assert.Matches("1\s+ARROZ 1 KG\s+9\.500\s+9\.500", Texto)
            Assert.Matches("(?m)^\s*29\.500\s*$", Texto)
            ' La hoja se dibuja una vez: dibujada dos veces, gs lee cada letra doble (JJUUAANN).
            Dim Dibujo = Process.Start(New ProcessStartInfo("gs", "-q -sDEVICE=txtwrite -o - """ & UltimoPdf & """") With {.UseShellExecute = False, .RedirectStandardOutput = True}).StandardOutput.ReadToEnd
            Assert.Contains("JUAN PEREZ", Dibujo)
        Finally
            vgIDFormularioImpresionFacura = Nothing
            vgImpresoraFactura = Nothing
            Ejecutar("Update PuntoExpedicion Set AutoImpresor=1 Where IDEntidad=1 And ID=1")
        End Try
    End Sub

    <Fact>
    Public Sub FacturaA4SaleDelAutoimpresorDeHerramientas()
        ' La observacion de la factura marca el PDF de esta prueba; VELLETECTools.exe esta junto al programa.
        Dim Marca = "PRUEBA A4 " & Now.Ticks
        Dim Carpeta = VGCarpetaAplicacion
        Dim Dialogo = vgCuadroDialogoAlImprimir
        Dim Observacion = Valor("Select Observacion From Venta Where IDEntidad=1 And IDTransaccion=5")
        ' Switches point 1 from ticket to A4 and writes the mark into the sale's observation; the
        ' old observation is saved first and put back in Finally.
        Ejecutar("Update PuntoExpedicion Set Ticket=0, A4=1 Where IDEntidad=1 And ID=1")
        Ejecutar("Update Venta Set Observacion=@M Where IDEntidad=1 And IDTransaccion=5", New SqlParameter("@M", Marca))
        vgCuadroDialogoAlImprimir = False
        ' Points the program folder at the test output folder and turns off the print dialog; both
        ' globals are restored in Finally.
        VGCarpetaAplicacion = AppDomain.CurrentDomain.BaseDirectory
        Try
            Dim frm As New frmTicketFactura With {.IDTransaccion = 5}
            frm.Show()
            Dim Texto = Impreso(Sub() Pulsar(frm.btnOpciones, "Imprimir"), "Observacion: " & Marca)
            ' TrimStart allows for the leading spaces that -layout can add before the title.
            Assert.StartsWith("FACTURA A4", Texto.TrimStart)
            Assert.Contains("Comprobante: 001-001-0000001", Texto)
            Assert.Contains("Descripcion: ARROZ 1 KG", Texto)
        Finally
            VGCarpetaAplicacion = Carpeta
            vgCuadroDialogoAlImprimir = Dialogo
            Ejecutar("Update Venta Set Observacion=@O Where IDEntidad=1 And IDTransaccion=5", New SqlParameter("@O", Observacion))
            Ejecutar("Update PuntoExpedicion Set Ticket=1, A4=0 Where IDEntidad=1 And ID=1")
        End Try
    End Sub

    <Fact>
    Public Sub ComandaSaleALaImpresoraDeCocina()
        Dim Ticket = New CSistema().ExecuteToDataTable("Select Numero, Orden From VTicket Where IDEntidad=1 And IDTransaccion=6").Rows(0)
        ' KDS is turned off and product 2 is marked for the kitchen, so the order goes to the
        ' printer.
        Dim KDS = vgConfiguracionesTPV("KDSActivado")
        Ejecutar("Update Producto Set MandarCocina=1 Where IDEntidad=1 And ID=2")
        vgConfiguracionesTPV("KDSActivado") = False
        Try
            Dim Funciones As New ocxTicketFunciones With {.IDTransaccion = 6}
            ' The order number is padded to five digits; for example 7 prints as "00007".
            Dim Texto = Impreso(AddressOf Funciones.ImprimirComanda, "ORDEN #: " & CInt(Ticket("Orden")).ToString("00000"), "AGUA MINERAL 500 ML")
            Assert.Contains("NRO. TICKET: " & Ticket("Numero").ToString & "-1", Texto)
            ' Printing the order must leave no pending prints on the ticket's lines.
            Assert.Equal(0, CInt(Valor("Select Sum(ImpresosPendientes) From VDetalleTicket Where IDTransaccion=6")))
        Finally
            vgConfiguracionesTPV("KDSActivado") = KDS
            Ejecutar("Update Producto Set MandarCocina=0 Where IDEntidad=1 And ID=2")
            ' Resets the print counters so the order can be printed again on a later run.
            Ejecutar("Update DetalleTicket Set Impresos=0 Where IDTransaccion=6")
        End Try
    End Sub

    <Fact>
    Public Sub CierreDeCajaImpresoConSusFormasDePago()
        Dim frm As New frmReporteCaja With {.IDTransaccionCaja = 3}
        frm.Show()
        ' Cash register closing 3 of the demo data, printed from its report screen.
        Dim Texto = Impreso(AddressOf frm.btnImprimir.PerformClick, "COMPROBANTE: CAJ-000001", "FORMAS DE PAGO")
        Assert.Matches("EFECTIVO\s+1\s+29\.500", Texto)
        Assert.Contains("TARJETA DEBITO", Texto)
    End Sub

    ''' <summary>El movimiento sale en el formato matricial, el unico que lo imprime.</summary>
    <Fact>
    Public Sub MovimientoDeStockImpresoConSuProducto()
        ' Ticks modulo 1e9 keeps the reason unique but short, and it identifies both the PDF and
        ' the saved movement.
        Dim Motivo = "PRUEBA IMPRESION " & (Now.Ticks Mod 1000000000).ToString
        ' Format 3 is the matrix format; it is not restored here, but Dispose writes back the
        ' original INI value.
        CArchivoInicio.IniWrite(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", "3")
        Dim frm As New frmMovimientoStock
        frm.Show()
        frm.Nuevo()
        frm.cbxTipoOperacion.EditValue = 1
        frm.cbxDepositoEntrada.EditValue = 1
        frm.txtObservacion.EditValue = Motivo
        frm.OcxCodigoBarra2.txtCodigo.EditValue = "7840001000042"
        frm.OcxCodigoBarra2.Buscar()
        frm.txtCantidad.EditValue = 1D
        frm.CargarProducto()
        ' Saves a stock entry of 1 unit into deposit 1 before printing, so the printout has a
        ' saved movement.
        frm.Guardar(CSistema.NUMOperacionesRegistro.INS)
        Try
            Dim Texto = Impreso(AddressOf frm.btnImprimir.PerformClick, "MOTIVO: " & Motivo)
            Assert.Contains("DEP. ENTRADA: CASA CENTRAL", Texto)
            Assert.Matches("\*1000042\s+ARROZ 1KG\s+1\b", Texto)
        Finally
            ' Annuls only if the movement with this ID carries this test's reason, so a failed
            ' save does not annul another movement.
            If Valor("Select Observacion From Movimiento Where IDTransaccion=@ID", New SqlParameter("@ID", frm.IDTransaccion)) = Motivo Then
                Ejecutar("Exec SpMovimientoTPV @IDEntidad=1, @IDTransaccion=@ID, @Operacion='ANULAR', @IDUsuario=1", New SqlParameter("@ID", frm.IDTransaccion))
            End If
        End Try
    End Sub

    <Fact>
    Public Sub CierreDeCajaTotalizaLosProductosVendidos()
        ' La caja 3 de la demostracion: se responde que si a imprimir los productos vendidos.
        Respuesta = DialogResult.Yes
        ' Expected total is the sum of the Total column from the same procedure the report uses
        ' for closing 3.
        Dim Total = New CSistema().ExecuteToDataTable("Exec SpViewTicketCajaProducto @IDEntidad=1, @IDTransaccionCaja=3").Rows.Cast(Of DataRow).Sum(Function(r) CDec(r("Total")))
        Dim Texto = Impreso(AddressOf New CImpresionTicket With {.IDTransaccion = 3}.ImprimirCaja, "PRODUCTOS VENDIDOS")
        ' N0 uses the current culture's grouping, for example 29500 as "29.500" or "29,500";
        ' Regex.Escape turns the separator into a literal.
        Assert.Matches("CANTIDAD: \d+ - TOTAL:\s+" & Text.RegularExpressions.Regex.Escape(Total.ToString("N0")), Texto)
    End Sub

    <Fact>
    Public Sub ReposicionSugeridaSeImprime()
        ' Una venta del queso mayor que su existencia, de una transaccion propia que luego se revierte.
        Dim Transaccion = -CInt(Now.Ticks Mod 1000000000)
        Dim Existencia = CDec(Valor("Select IFNULL(Sum(Existencia), 0) From ExistenciaDeposito Where IDEntidad=1 And IDDeposito=1 And IDProducto=5"))
        Ejecutar("Exec SpExistenciaMover @IDEntidad=1, @IDTransaccion=@T, @IDDeposito=1, @IDProducto=5, @Cantidad=@C, @Operacion='VENTA', @Comprobante='PRUEBA', @CostoUnitario=1000, @PrecioUnitario=0, @Fecha=NULL",
                 New SqlParameter("@T", Transaccion), New SqlParameter("@C", -Math.Max(Existencia, 0) - 1))
        Try
            Dim ocx = ReporteTests.Abrir(Of ocxReporteReposicionSugerida)()
            ocx.cbxDeposito.EditValue = 1
            ocx.btnActualizar.PerformClick()
            ' The report grid must list the cheese before it is printed.
            Assert.Contains(Enumerable.Range(0, ocx.dgv.RowCount), Function(i) ocx.dgv.GetRowCellValue(i, "Producto") = "QUESO PARAGUAY POR KG")
            Dim Texto = Impreso(AddressOf ocx.btnImprimir.PerformClick, "REPOSICION", "QUESO PARA")
            Assert.Contains("USUARIO: admin", Texto)
            ' El total es lo que cuesta reponer lo sugerido: la suma de la columna Total Costo.
            Dim Total = Enumerable.Range(0, ocx.dgv.RowCount).Sum(Function(i) CDec(ocx.dgv.GetRowCellValue(i, "Total Costo")))
            Assert.Matches("TOTAL:\s+" & Text.RegularExpressions.Regex.Escape(Total.ToString("N0")), Texto)
        Finally
            Ejecutar("Exec SpExistenciaRevertir @IDEntidad=1, @IDTransaccion=@T", New SqlParameter("@T", Transaccion))
        End Try
    End Sub

End Class
