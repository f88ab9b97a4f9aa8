' Draws one printed sale invoice ticket onto a PrintPageEventArgs page from data read through
' several view queries. The method reads the ticket by entity and IDTransaccion, follows its
' IDTransaccionVenta to the sale, and uses the sale to reach the expedition point, the detail
' lines and the tax breakdown. Payment forms are read by the ticket's own IDTransaccion. The
' ticket is then laid out top to bottom through the class's ImprimirXxxTicketing80 helpers, which
' all share the running row counter Linea. The order is issuer header, timbrado data, item table,
' total, tax summary, payments, customer, ticket status and fixed notices.
Partial Public Class CImpresion2

#Region "TICKET TIMBRADO BEMATECH MP"

    ''' <summary>
    ''' Builds the whole ticket in a single page pass. Each lookup indexes Rows(0) of the table read
    ''' before it, so the ticket, its sale, the expedition point and at least one detail line must
    ''' exist, or the indexing throws before anything is drawn.
    ''' </summary>
    Private Sub TicketTimbradoBematechMP(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim dt As DataTable
        Dim dttimbrado As DataTable

        'Totales
        Dim row As DataRow
        Dim Ancho As Integer

        'Ajustes x 
        Dim A As Integer = PD.DefaultPageSettings.Margins.Left

        Ancho = PD.DefaultPageSettings.PaperSize.Width / 2

        Dim vSQL As String

        'Select
        vSQL = "Select T.* From VTicket T Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion

        ' The ticket row supplies IDTransaccionVenta, which links it to the sale and tax tables,
        ' plus the date, total, customer and status fields printed later.
        dt = CSistema.ExecuteToDataTable(vSQL, "", 30, True, True, True)

        'Obtener la venta
        Dim dtventa As DataTable
        ' The sale is looked up through the ticket's IDTransaccionVenta, not through
        ' Me.IDTransaccion.
        dtventa = CSistema.ExecuteToDataTable("Select * From VVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dt.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)

        'Obtener el punto de expedicion
        dttimbrado = CSistema.ExecuteToDataTable("Select * From VPuntoExpedicion Where IDEntidad=" & vgIDEntidad & " And ID = " & dtventa.Rows(0)("IDPuntoExpedicion"), "", 30, True, True, True)

        'Obtener el detalle
        Dim dtdetalle As DataTable
        ' Order By ID keeps the printed items in the order of their detail IDs.
        dtdetalle = CSistema.ExecuteToDataTable("Select * From VDetalleVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & dtventa.Rows(0)("IDTransaccion") & " Order By ID", "", 30, True, True, True)

        'Obtener la formapago
        Dim dtFormaPago As DataTable
        ' Payments are filtered by the ticket's transaction, unlike the detail and tax queries,
        ' which use the sale's transaction.
        dtFormaPago = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & Me.IDTransaccion, "", 30, True, True, True)

        'Obtener Impuesto
        Dim dtDetalleImpuesto As DataTable
        dtDetalleImpuesto = CSistema.ExecuteToDataTable("select * From VDetalleImpuesto Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dt.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)

        'Reiniciar
        Dim Linea As Integer = 1
        Dim vLinea As String = "-----------------------------------------------------------------------------------------"
        Dim Logo As Image
        Dim Longitud As Integer

        'Longitud
        Longitud = PD.DefaultPageSettings.PaperSize.Width

        'Logo
        Logo = My.Resources.logo

        ' The 150x35 logo is centred horizontally at y = 5. With a page 300 wide, x = (300 - 150)
        ' / 2 = 75.
        e.Graphics.DrawImage(Logo, CInt((e.PageBounds.Width - 150) / 2), 5, 150, 35)

        ' The trade name line is printed only when one is configured.
        If Not vgLicenciaOtorgadoNombreFantasia = "" Then
            'Nombre de fantasia
            ImprimirCentradoTicketing80(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, Linea, 0, True, "Ticketing", FontStyle.Bold, 14, 17)
        End If

        Dim RazonSocial As String
        RazonSocial = vgLicenciaOtorgadoRazonSocial & "                - RUC: " & vgLicenciaOtorgadoRUC

        ' The composed string only measures the length. With a 10-character name and an
        ' 8-character RUC, the length is 10 + 23 + 8 = 41 > 35, so name and RUC go on separate
        ' lines. The else branch runs only when name plus RUC total at most 12 characters.
        If RazonSocial.Length > 35 Then
            ImprimirCentradoTicketing80(e, vgLicenciaOtorgadoRazonSocial, Linea, 0, True, "Ticketing", FontStyle.Bold, 9, 17)
            ImprimirCentradoTicketing80(e, "RUC: " & vgLicenciaOtorgadoRUC, Linea, 0, True, "Ticketing", FontStyle.Bold, 9, 17)
        Else
            ImprimirCentradoTicketing80(e, vgLicenciaOtorgadoRazonSocial, Linea, 0, True, "Ticketing", FontStyle.Bold, 9, 17)
            ' This line uses a different helper and a 7-point Arial font, so the name and RUC fit
            ' together on one row.
            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial & " - RUC: " & vgLicenciaOtorgadoRUC, Linea, 0, True, "Arial", FontStyle.Bold, 7, 17)
        End If
        'Direccion
        ImprimirCentradoTicketing80(e, vgLicenciaOtorgadoDireccion, Linea, 0, True, "Ticketing", FontStyle.Bold, 9, 17)
        'Telefono
        ImprimirCentradoTicketing80(e, "Tel: " & vgLicenciaOtorgadoTelefono, Linea, 0, True, "Ticketing", FontStyle.Bold, 9, 17)

        'Linea separadora
        ImprimirTextoTicketing80(e, vLinea, Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)

        ' All three timbrado lines and the invoice number come from the first expedition point row
        ' and the first sale row.
        row = dttimbrado.Rows(0)

        ImprimirTextoTicketing80(e, "TIMBRADO Nro " & row("Timbrado"), Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)
        ImprimirTextoTicketing80(e, "INICIO:" & row("InicioVigencia"), Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)
        ImprimirTextoTicketing80(e, "VTO:" & row("Vencimiento"), Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)
        ImprimirTextoTicketing80(e, "" & "FACTURA " & dtventa.Rows(0)("CreditoContado") & " NRO:" & dtventa.Rows(0)("Comprobante"), Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)

        row = dt.Rows(0)

        ImprimirTextoTicketing80(e, "Fecha: " & row("Fecha") & " -   Hora: " & row("Hora"), Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)

        'Linea separadora
        ImprimirTextoTicketing80(e, vLinea, Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)

        ' This assignment is replaced by the loop below. It still throws when the sale has no
        ' detail lines.
        row = dtdetalle.Rows(0)

        ImprimirTextoTicketing80(e, "DESCRIPCIÓN", Linea, 0, True, "Ticketing", 9, FontStyle.Bold, 17)
        ImprimirTextoTicketing80(e, "COD. BAR.  CANT.    PR.UNIT       IMPORTE   IVA", Linea, 0, True, "Ticketing", 9, FontStyle.Bold, 17)

        'Linea separadora
        ImprimirTextoTicketing80(e, vLinea, Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)

        'Recorremos
        For Each row In dtdetalle.Rows

            ' The description takes a row of its own. The code and the numeric columns below share
            ' the next row, which the loop advances by hand.
            ImprimirTextoTicketing80(e, row("Descripcion"), Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)

            Dim CodigoBarra As String = row("CodigoBarra").ToString
            ' Codes longer than 8 characters are cut to "*" plus their last 7 characters, so the
            ' column never exceeds 8 characters. For example, 7840001234567 prints as *1234567.
            If CodigoBarra.Length > 8 Then
                CodigoBarra = "*" & CodigoBarra.Substring(CodigoBarra.Length - 7, 7)
            End If

            ' Every column call in this block passes False and uses a fixed x offset (0, 75, 160,
            ' 250, 260). The row is advanced only by Linea + 1 at the end of the loop.
            ImprimirTextoTicketing80(e, CodigoBarra, Linea, 0, False, "Ticketing", 9, FontStyle.Regular, 17)

            'Cantidad			
            ImprimirImporteTicketing80(e, CSistema.FormatoNumero(row("Cantidad"), True, 2), Linea, 75, False, "Ticketing", 9, FontStyle.Regular, 17)

            ' The line total is drawn before the unit price. Drawing order does not matter because
            ' each column has its own x offset on the same row.
            ImprimirImporteTicketing80(e, CSistema.FormatoMoneda(row("Total"), False), Linea, 250, False, "Ticketing", 9, FontStyle.Regular, 17)

            'Precio unitario
            ImprimirImporteTicketing80(e, CSistema.FormatoMoneda(row("PrecioUnitario"), False), Linea, 160, False, "Ticketing", 9, FontStyle.Regular, 17)

            'Iva
            ImprimirTextoTicketing80(e, row("Ref Imp"), Linea, 260, False, "Ticketing", 9, FontStyle.Regular, 17)

            'Siguiente linea
            Linea = Linea + 1

        Next

        'Linea separadora
        ImprimirTextoTicketing80(e, vLinea, Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)

        row = dt.Rows(0)

        ' The label is printed with True. The amount below is then drawn at Linea - 1, which puts
        ' it on the same row as the label.
        ImprimirTextoTicketing80(e, "TOTAL: ", Linea, 0, True, "Ticketing", 10, FontStyle.Bold, 17)
        ImprimirImporteTicketing80(e, CSistema.FormatoMoneda(row("Total"), False), Linea - 1, 270, True, "Ticketing", 10, FontStyle.Bold, 17)


        'Linea separadora
        ImprimirTextoTicketing80(e, vLinea, Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)

        ImprimirTextoTicketing80(e, "SUB TOTALES         LIQUIDACIÓN             IVA", Linea, 0, True, "Ticketing", 9, FontStyle.Bold, 17)

        ' Each value stays "0" when no tax row matches its case.
        Dim exenta As String = "0"
        Dim iva5Total As String = "0"
        Dim iva10Total As String = "0"
        Dim dIVA5 As String = "0"
        Dim dIva10 As String = "0"


        'Mostramos el detalle de los impuestos
        For Each row In dtDetalleImpuesto.Rows

            ' String.Contains is case-sensitive, so only "Exento" with that exact casing matches
            ' the exempt test.
            If row("Impuesto").ToString.Contains("10") = True Then
                dIva10 = row("Total")
                iva10Total = row("TotalImpuesto")
            End If

            If row("Impuesto").ToString.Contains("5") = True Then
                dIVA5 = row("Total")
                iva5Total = row("TotalImpuesto")
            End If

            If row("Impuesto").ToString.Contains("Exento") = True Then
                exenta = row("Descripcion")
            End If

        Next

        ' Each summary row is built from a label at x 0 and an amount at 190 passed False, plus a
        ' tax amount at 280 passed True, which moves on to the next row.
        ImprimirTextoTicketing80(e, "Gravado 10%", Linea, 0, False, "Ticketing", 9, FontStyle.Regular, 17)
        ImprimirImporteTicketing80(e, CSistema.FormatoNumero(dIva10, False, 2), Linea, 190, False, "Ticketing", 9, FontStyle.Regular, 17)
        ImprimirImporteTicketing80(e, CSistema.FormatoNumero(iva10Total, False, 2), Linea, 280, True, "Ticketing", 9, FontStyle.Regular, 17)

        ImprimirTextoTicketing80(e, "Gravado 5%", Linea, 0, False, "Ticketing", 9, FontStyle.Regular, 17)
        ImprimirImporteTicketing80(e, CSistema.FormatoNumero(dIVA5, False, 2), Linea, 190, False, "Ticketing", 9, FontStyle.Regular, 17)
        ImprimirImporteTicketing80(e, CSistema.FormatoNumero(iva5Total, False, 2), Linea, 280, True, "Ticketing", 9, FontStyle.Regular, 17)

        ImprimirTextoTicketing80(e, "Exento", Linea, 0, False, "Ticketing", 9, FontStyle.Regular, 17)
        ImprimirTextoTicketing80(e, "0", Linea, 180, False, "Ticketing", 9, FontStyle.Regular, 17)
        ImprimirImporteTicketing80(e, exenta, Linea, 280, True, "Ticketing", 9, FontStyle.Regular, 17)

        ' When there are no payment rows, only this header is printed.
        ImprimirTextoTicketing80(e, "FORMA DE PAGO        -                   IMPORTE", Linea, 0, True, "Ticketing", 9, FontStyle.Bold, 17)

        Dim FormaPago, FormaPagoImporte As String

        'Formas de pago, recorremos si existe
        For Each row In dtFormaPago.Rows

            FormaPago = row("FormaPago").ToString.ToUpper & ": "
            FormaPagoImporte = CSistema.FormatoMoneda(row("Importe"), False)

            ImprimirTextoTicketing80(e, FormaPago, Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)
            ' The amount is drawn at Linea - 1 so that it shares the row of the payment label
            ' printed just above with True.
            ImprimirImporteTicketing80(e, FormaPagoImporte, Linea - 1, 280, False, "Ticketing", 9, FontStyle.Regular, 17)

        Next

        'Linea separadora
        ImprimirTextoTicketing80(e, vLinea, Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)

        ' The customer and status fields come from the ticket row, not from the sale.
        row = dt.Rows(0)

        ImprimirTextoTicketing80(e, "Cliente: " & row("Cliente"), Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)
        ImprimirTextoTicketing80(e, "RUC: " & row("RUC"), Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)
        ImprimirTextoTicketing80(e, "Dir: " & row("Direccion"), Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)
        ImprimirTextoTicketing80(e, "Tel: " & row("Telefono"), Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)

        'Separador
        ImprimirTextoTicketing80(e, vLinea, Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)

        ' The status "Pendiente" is printed as "Pendiente de Cobro". Any other status is printed
        ' as it is.
        If row("Estado").ToString = "Pendiente" Then
            ImprimirTextoTicketing80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(row("Numero")) & " - Pendiente de Cobro", Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)
        Else
            ImprimirTextoTicketing80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(row("Numero")) & " - " & row("Estado"), Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)
        End If


        ' The number shown as the transaction is the sale's transaction, not the ticket's own
        ' IDTransaccion.
        ImprimirTextoTicketing80(e, "NRO. TRANSACCIÓN: " & dt.Rows(0)("IDTransaccionVenta"), Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)
        ImprimirTextoTicketing80(e, "ATENDIDO POR: " & dt.Rows(0)("Usuario"), Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)


        ImprimirTextoTicketing80(e, "ORIGINAL: CLIENTE", Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)
        ImprimirTextoTicketing80(e, "DUPLICADO: ARCHIVO TRIBUTARIO", Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)

        'Separador
        ImprimirTextoTicketing80(e, vLinea, Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)

        ' The care notice is split by hand into 6-point lines, with the hyphen carried over so the
        ' word "plásticos" reads across the break.
        ImprimirTextoTicketing80(e, "Los datos impresos requieren cuidados especiales.", Linea, 0, True, "Ticketing", 6, FontStyle.Bold, 17)
        ImprimirTextoTicketing80(e, "Para ello evitese el contacto con los plas-", Linea, 0, True, "Ticketing", 6, FontStyle.Bold, 17)
        ImprimirTextoTicketing80(e, "-ticos, solventes y químicos. Evite tambien ", Linea, 0, True, "Ticketing", 6, FontStyle.Bold, 17)
        ImprimirTextoTicketing80(e, "la exposición al calor y humedad en exceso, ", Linea, 0, True, "Ticketing", 6, FontStyle.Bold, 17)
        ImprimirTextoTicketing80(e, "luz solar o lamparas fluorescentes. ", Linea, 0, True, "Ticketing", 6, FontStyle.Bold, 17)

        'Separador
        ImprimirTextoTicketing80(e, vLinea, Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)

        'GRACIAS POR SU PREFERENCIA
        ImprimirCentradoTicketing80(e, "### GRACIAS POR SU PREFERENCIA ###", Linea, 0, True, "Ticketing", FontStyle.Bold, 9, 17)

        'Separador
        ImprimirTextoTicketing80(e, vLinea, Linea, 0, True, "Ticketing", 9, FontStyle.Regular, 17)

    End Sub

#End Region

End Class
