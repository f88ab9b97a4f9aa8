' Draws one invoice ticket for a 58 mm receipt printer from inside a PrintPage handler. It first
' loads the ticket, its sale, the sale's expedition point, the sale's item lines, the grouped
' payments and the tax breakdown, each from a view filtered by vgIDEntidad. It then prints the
' sections top to bottom in a fixed order: issuer header, stamp data, items, total, tax summary,
' payments, customer, ticket status and care notice. A single Fila row counter is passed to every
' print helper. Fila is bumped by hand or rewound with Fila - 1 when several values must share one
' row.
Imports System.Drawing.Printing
Partial Public Class CImpresionTicket

    Private Sub TicketTimbradoPOS58(ByVal e As PrintPageEventArgs)

        ' The queries must run in this order: the ticket supplies IDTransaccionVenta, and the sale
        ' row supplies IDPuntoExpedicion and IDTransaccion for the next two lookups. Each Rows(0)
        ' read throws if the previous query returned no rows.
        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select T.* From VTicket T Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtVenta As DataTable = CSistema.ExecuteToDataTable("Select * From VVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dtTicket.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)
        Dim dtPuntoExpedicion As DataTable = CSistema.ExecuteToDataTable("Select * From VPuntoExpedicion Where IDEntidad=" & vgIDEntidad & " And ID = " & dtVenta.Rows(0)("IDPuntoExpedicion"), "", 30, True, True, True)
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & dtVenta.Rows(0)("IDTransaccion") & " Order By ID", "", 30, True, True, True)
        ' Payments are filtered by the ticket's own IDTransaccion, while items and taxes use the
        ' sale's transaction id.
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtImpuesto As DataTable = CSistema.ExecuteToDataTable("select * From VDetalleImpuesto Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dtTicket.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)

        Dim Renglon As String = "-------------------------------------------------------------"

        Dim Fila As Integer = 1

        ' The trade name line is skipped entirely when empty, so the header can be one row
        ' shorter.
        If vgLicenciaOtorgadoNombreFantasia <> "" Then
            ImprimirCentradoPOS58(e, vgLicenciaOtorgadoNombreFantasia.ToUpper(), Fila, 0, True, 8, FontStyle.Bold)
        End If

        ImprimirCentradoPOS58(e, vgLicenciaOtorgadoRazonSocial, Fila, 0, True, 7, FontStyle.Bold)
        ImprimirCentradoPOS58(e, "RUC: " & vgLicenciaOtorgadoRUC, Fila, 0, True, 7, FontStyle.Bold)
        ImprimirCentradoPOS58(e, vgLicenciaOtorgadoDireccion, Fila, 0, True, 7, FontStyle.Bold)
        ImprimirCentradoPOS58(e, "Tel: " & vgLicenciaOtorgadoTelefono, Fila, 0, True, 7, FontStyle.Bold)
        ImprimirCentradoPOS58(e, Renglon, Fila, 0, True, 7, FontStyle.Regular)

        Dim rowPuntoExpedicion As DataRow = dtPuntoExpedicion.Rows(0)

        ImprimirTextoPOS58(e, "TIMBRADO Nro " & rowPuntoExpedicion("Timbrado"), Fila, 0, True, 7, FontStyle.Regular)
        ImprimirTextoPOS58(e, "INICIO:" & rowPuntoExpedicion("InicioVigencia"), Fila, 0, True, 7, FontStyle.Regular)
        ImprimirTextoPOS58(e, "VTO:" & rowPuntoExpedicion("Vencimiento"), Fila, 0, True, 7, FontStyle.Regular)

        ImprimirTextoPOS58(e, "FACTURA " & dtVenta.Rows(0)("CreditoContado") & " NRO:" & dtVenta.Rows(0)("Comprobante7"), Fila, 0, True, 7, FontStyle.Regular)

        ' Credit sales get an extra line with the due date taken from the "Fec. Venc." column.
        If dtVenta.Rows(0)("Credito") = True Then
            ImprimirTextoPOS58(e, "VENC. CREDITO:" & dtVenta.Rows(0)("Fec. Venc."), Fila, 0, True, 7, FontStyle.Regular)
        End If

        Dim rowTicket As DataRow = dtTicket.Rows(0)

        ImprimirTextoPOS58(e, "Fecha: " & rowTicket("Fecha") & " -   Hora: " & rowTicket("Hora"), Fila, 0, True, 7, FontStyle.Regular)

        ImprimirTextoPOS58(e, Renglon, Fila, 0, True, 7, FontStyle.Regular)

        Dim rowDetalle As DataRow = dt.Rows(0)

        ImprimirTextoPOS58(e, "DESCRIPCIÓN", Fila, 0, True, 7, FontStyle.Bold)
        ImprimirTextoPOS58(e, "COD. BAR.  CANT. PR.UNIT   IMPORTE  IVA", Fila, 0, True, 7, FontStyle.Bold)
        ImprimirTextoPOS58(e, Renglon, Fila, 0, True, 7, FontStyle.Regular)

        ' Each item takes two rows: the description on its own line, then a row of columns drawn
        ' with False calls and advanced manually at the end of the loop.
        For Each oRow As DataRow In dt.Rows
            'Agregamos el Detalle
            ImprimirTextoPOS58(e, oRow("Descripcion"), Fila, 0, True, 7, FontStyle.Regular)
            ' An empty barcode falls back to the product reference. Anything longer than 8
            ' characters keeps only its last 7, prefixed with "*", so it fits before the quantity
            ' column. For example, "7791234567890" becomes "*4567890", while an 8-character code
            ' is printed unchanged.
            Dim sCodigoBarra As String = oRow("CodigoBarra").ToString
            If sCodigoBarra = "" Then
                sCodigoBarra = oRow("Referencia").ToString
            End If

            If sCodigoBarra.Length > 8 Then
                sCodigoBarra = "*" & sCodigoBarra.Substring(sCodigoBarra.Length - 7, 7)
            End If


            ImprimirTextoPOS58(e, sCodigoBarra, Fila, 0, False, 7, FontStyle.Regular)
            'Detalle Precios 
            ImprimirImportePOS58(e, CSistema.FormatoNumero(oRow("Cantidad"), True, 2), Fila, 65, False, 7, FontStyle.Regular)
            ImprimirImportePOS58(e, CSistema.FormatoMoneda(oRow("Total"), False), Fila, 165, False, 7, FontStyle.Regular)
            ImprimirImportePOS58(e, CSistema.FormatoMoneda(oRow("PrecioUnitario"), False), Fila, 110, False, 7, FontStyle.Regular)
            ImprimirTextoPOS58(e, oRow("Ref Imp"), Fila, 170, False, 7, FontStyle.Regular)


            ' This is the only row advance for the item's column row, since every call above
            ' passed False.
            Fila = Fila + 1
        Next

        ImprimirTextoPOS58(e, Renglon, Fila, 0, True, 7, FontStyle.Regular)

        ImprimirTextoPOS58(e, "TOTAL: ", Fila, 0, True, 8, FontStyle.Bold)
        ' Fila - 1 puts the amount on the same row as the "TOTAL: " label printed just before it.
        ImprimirImportePOS58(e, CSistema.FormatoMoneda(dtVenta.Rows(0)("Total"), False), Fila - 1, 165, True, 8, FontStyle.Bold)
        ImprimirTextoPOS58(e, Renglon, Fila, 0, True, 7, FontStyle.Regular)




        ImprimirTextoPOS58(e, "SUB TOTALES      LIQUIDACIÓN         IVA", Fila, 0, True, 7, FontStyle.Bold)

        ' These defaults of "0" are printed for any tax class that has no matching row.
        Dim ExentoItem As String = "0"
        Dim IVA10Item As String = "0"
        Dim IVA5Item As String = "0"
        Dim Liq10IVAItem As String = "0"
        Dim Liq5IVAItem As String = "0"

        ' Tax rows are classified by substring of the Impuesto text, so a row whose text contains
        ' both "10" and "5" fills both groups. When several rows match the same class, the last
        ' one overwrites the earlier ones.
        For Each oRow As DataRow In dtImpuesto.Rows

            If oRow("Impuesto").ToString.Contains("10") Then
                Liq10IVAItem = oRow("Total")
                IVA10Item = oRow("TotalImpuesto")
            End If

            If oRow("Impuesto").ToString.Contains("5") Then
                Liq5IVAItem = oRow("Total")
                IVA5Item = oRow("TotalImpuesto")
            End If
            If oRow("Impuesto").ToString.Contains("Exento") Then
                ExentoItem = oRow("Total")
            End If
        Next

        ' Each summary row puts the label at x 0, the taxable amount at 130 and the tax at 190.
        ' Only the last call passes True, which ends the row.
        ImprimirTextoPOS58(e, "Gravado 10%", Fila, 0, False, 7, FontStyle.Regular)
        ImprimirImportePOS58(e, CSistema.FormatoNumero(Liq10IVAItem, False, 2), Fila, 130, False, 7, FontStyle.Regular)
        ImprimirImportePOS58(e, CSistema.FormatoNumero(IVA10Item, False, 2), Fila, 190, True, 7, FontStyle.Regular)

        ImprimirTextoPOS58(e, "Gravado 5%", Fila, 0, False, 7, FontStyle.Regular)
        ImprimirImportePOS58(e, CSistema.FormatoNumero(Liq5IVAItem, False, 2), Fila, 130, False, 7, FontStyle.Regular)
        ImprimirImportePOS58(e, CSistema.FormatoNumero(IVA5Item, False, 2), Fila, 190, True, 7, FontStyle.Regular)

        ImprimirTextoPOS58(e, "Exento", Fila, 0, False, 7, FontStyle.Regular)
        ImprimirImportePOS58(e, CSistema.FormatoNumero(ExentoItem, False, 2), Fila, 130, False, 7, FontStyle.Regular)
        ' Exempt sales carry no tax, so a literal "0" is printed instead of a looked-up value.
        ImprimirImportePOS58(e, "0", Fila, 190, True, 7, FontStyle.Regular)

        ImprimirTextoPOS58(e, Renglon, Fila, 0, True, 7, FontStyle.Regular)

        ImprimirTextoPOS58(e, "FORMA DE PAGO                   IMPORTE", Fila, 0, True, 7, FontStyle.Bold)
        ImprimirTextoPOS58(e, Renglon, Fila, 0, True, 7, FontStyle.Regular)

        ' Each payment prints its uppercased name with True, then writes the amount back onto that
        ' same row through Fila - 1 at x 180.
        For Each oRow As DataRow In dtFormaPago.Rows

            Dim sFormaPago As String = oRow("FormaPago").ToString.ToUpper & ": "
            Dim sImporte As String = CSistema.FormatoMoneda(oRow("Importe"), False)

            ImprimirTextoPOS58(e, sFormaPago, Fila, 0, True, 7, FontStyle.Regular)
            ImprimirImportePOS58(e, sImporte, Fila - 1, 180, False, 7, FontStyle.Regular)

        Next
        ImprimirTextoPOS58(e, Renglon, Fila, 0, True, 7, FontStyle.Regular)


        ImprimirTextoPOS58(e, "Cliente: " & rowTicket("Cliente"), Fila, 0, True, 7, FontStyle.Regular)
        ImprimirTextoPOS58(e, "RUC: " & rowTicket("RUC"), Fila, 0, True, 7, FontStyle.Regular)
        ImprimirTextoPOS58(e, "Dir: " & rowTicket("Direccion"), Fila, 0, True, 7, FontStyle.Regular)
        ImprimirTextoPOS58(e, "Tel: " & rowTicket("Telefono"), Fila, 0, True, 7, FontStyle.Regular)

        ImprimirTextoPOS58(e, Renglon, Fila, 0, True, 7, FontStyle.Regular)

        ' The "Pendiente" state is expanded to "Pendiente de Cobro". Any other state text is
        ' printed as stored.
        If rowTicket("Estado").ToString = "Pendiente" Then
            ImprimirTextoPOS58(e, "TICKET NRO: " & CSistema.FormatSeisDigito(rowTicket("Numero")) & " - Pendiente de Cobro", Fila, 0, True, 7, FontStyle.Regular)
        Else
            ImprimirTextoPOS58(e, "TICKET NRO: " & CSistema.FormatSeisDigito(rowTicket("Numero")) & " - " & rowTicket("Estado"), Fila, 0, True, 7, FontStyle.Regular)
        End If

        ImprimirTextoPOS58(e, "NRO. TRANSACCIÓN: " & dtTicket.Rows(0)("IDTransaccionVenta"), Fila, 0, True, 7, FontStyle.Regular)


        ImprimirTextoPOS58(e, "ATENDIDO POR: " & dtTicket.Rows(0)("Usuario"), Fila, 0, True, 7, FontStyle.Regular)
        ImprimirTextoPOS58(e, "ORIGINAL: CLIENTE", Fila, 0, True, 7, FontStyle.Regular)
        ImprimirTextoPOS58(e, "DUPLICADO: ARCHIVO TRIBUTARIO", Fila, 0, True, 7, FontStyle.Regular)

        ImprimirTextoPOS58(e, Renglon, Fila, 0, True, 7, FontStyle.Regular)

        ' The care notice uses a smaller 5.5 pt bold font. Its lines are hyphenated by hand so
        ' each one fits the paper width without wrapping.
        ImprimirTextoPOS58(e, "LOS DATOS IMPRESOS REQUIEREN DE CUIDADOS ESPECIALES.", Fila, 0, True, 5.5D, FontStyle.Bold)
        ImprimirTextoPOS58(e, "PARA ELLO EVITESE EL CONTACTO DIRECTO CON LOS PLAS-", Fila, 0, True, 5.5D, FontStyle.Bold)
        ImprimirTextoPOS58(e, "-TICOS, SOLVENTES DE PRODUCTOS QUIMICOS.EVITE TAM- ", Fila, 0, True, 5.5D, FontStyle.Bold)
        ImprimirTextoPOS58(e, "-BIEN LA EXPOSICIÓN AL CALOR Y HUMEDAD EN EXCESO, ", Fila, 0, True, 5.5D, FontStyle.Bold)
        ImprimirTextoPOS58(e, "LUZ SOLAR O LÁMPARAS FLUORESCENTES. ", Fila, 0, True, 5.5D, FontStyle.Bold)

        ImprimirTextoPOS58(e, Renglon, Fila, 0, True, 7, FontStyle.Regular)

        ' The closing message is centred, unlike the left-aligned lines around it, and a final
        ' separator ends the ticket.
        ImprimirCentradoPOS58(e, "### GRACIAS POR SU PREFERENCIA ###", Fila, 0, True, 7, FontStyle.Regular)
        ImprimirTextoPOS58(e, Renglon, Fila, 0, True, 7, FontStyle.Regular)

    End Sub

End Class
