' Draws a sales invoice ticket onto one print page. It loads the ticket by entity and transaction,
' takes the sale ID from that row, and uses the sale row to reach the expedition point, line items
' and tax breakdown. It then writes the issuer header, stamp data, items, total, tax summary,
' payments, client, ticket status and fixed footer, top to bottom. All layout flows through the
' shared FilaDatos row counter. Calls passing True are followed by FilaDatos - 1 wherever a value
' must share the previous line, so the code relies on those calls moving to the next row.
Partial Public Class CImpresionTicket

    ''' <summary>
    ''' Needs at least one row from the ticket, sale, expedition point and detail lookups, because
    ''' each is read through Rows(0). An empty result raises an IndexOutOfRangeException before
    ''' anything is drawn.
    ''' </summary>
    Private Sub TicketTimbradoPOS80(ByVal e As System.Drawing.Printing.PrintPageEventArgs)


        Dim Referencia As String
        Dim PorcentajeDescuento As String

        ' The ticket row is fetched first because its IDTransaccionVenta links to the sale. The
        ' sale row in turn supplies the expedition point and detail lookups.
        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select T.* From VTicket T Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtVenta As DataTable = CSistema.ExecuteToDataTable("Select * From VVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dtTicket.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)

        Dim dtPuntoExpedicion As DataTable = CSistema.ExecuteToDataTable("Select * From VPuntoExpedicion Where IDEntidad=" & vgIDEntidad & " And ID = " & dtVenta.Rows(0)("IDPuntoExpedicion"), "", 30, True, True, True)
        Dim dtTicketDet As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & dtVenta.Rows(0)("IDTransaccion") & " Order By ID", "", 30, True, True, True)

        ' Payments are filtered by the ticket's own IDTransaccion. The tax breakdown on the next
        ' line uses the sale's transaction instead.
        Dim dtFormaPagoAgrupado As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtFactura As DataTable = CSistema.ExecuteToDataTable("select * From VDetalleImpuesto Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dtTicket.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)

        ' These start as "0" so that a tax category with no matching row in dtFactura still prints
        ' as zero.
        Dim IVA10 As String = "0"
        Dim IVA5 As String = "0"
        Dim IVA0 As String = "0"
        Dim Gra10 As String = "0"
        Dim Gra5 As String = "0"

        Dim FilaDatos As Integer = 1
        ' Dash rule printed between sections.
        Dim Centrado As String = "------------------------------------------------------"

        ' The trade name is printed bold at size 11 only when set, with an empty line below it.
        If vgLicenciaOtorgadoNombreFantasia <> "" Then
            ImprimirCentradoPOS80(e, vgLicenciaOtorgadoNombreFantasia.ToUpper(), FilaDatos, 0, True, "Ticketing", FontStyle.Bold, 11, 13)
            ImprimirTextoPOS80(e, "", FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        End If

        ' This joined string is built only to measure length. The fixed separator adds 23
        ' characters, so a 6-character name with a 7-character RUC gives 36 and takes the first
        ' branch.
        Dim razonsocial As String = vgLicenciaOtorgadoRazonSocial + "                - RUC: " + vgLicenciaOtorgadoRUC

        ' Too long for one line: the name and the RUC are printed on separate centred lines.
        ' Otherwise the name line is followed by a line joining the name and RUC.
        If razonsocial.Length > 35 Then
            ImprimirCentradoPOS80(e, vgLicenciaOtorgadoRazonSocial, FilaDatos, 0, True, "Ticketing", FontStyle.Regular, 8, 13)
            ImprimirCentradoPOS80(e, "RUC: " + vgLicenciaOtorgadoRUC, FilaDatos, 0, True, "Ticketing", FontStyle.Regular, 8, 13)
        Else
            ImprimirCentradoPOS80(e, vgLicenciaOtorgadoRazonSocial, FilaDatos, 0, True, "Ticketing", FontStyle.Regular, 8, 13)
            ImprimirCentradoPOS80(e, vgLicenciaOtorgadoRazonSocial + " - RUC: " + vgLicenciaOtorgadoRUC, FilaDatos, 0, True, "Ticketing", FontStyle.Regular, 8, 13)
        End If

        ImprimirCentradoPOS80(e, vgLicenciaOtorgadoDireccion, FilaDatos, 0, True, "Ticketing", FontStyle.Regular, 8, 13)
        ImprimirCentradoPOS80(e, "Tel: " + vgLicenciaOtorgadoTelefono, FilaDatos, 0, True, "Ticketing", FontStyle.Regular, 8, 13)
        ImprimirTextoPOS80(e, Centrado, FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        ' Supplies the stamp number and its validity dates.
        Dim Puntoexpedicion As DataRow = dtPuntoExpedicion.Rows(0)

        ImprimirTextoPOS80(e, "TIMBRADO Nro " & Puntoexpedicion("Timbrado"), FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirTextoPOS80(e, "INICIO:" & Puntoexpedicion("InicioVigencia"), FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirTextoPOS80(e, "VTO:" & Puntoexpedicion("Vencimiento"), FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ' The invoice line combines the sale's CreditoContado value with its Comprobante7 number.
        ImprimirTextoPOS80(e, "FACTURA " & dtVenta.Rows(0)("CreditoContado") & " NRO:" & dtVenta.Rows(0)("Comprobante7"), FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        Dim Cabecera As DataRow = dtTicket.Rows(0)
        ImprimirTextoPOS80(e, "Fecha: " & Cabecera("Fecha") & " -   Hora: " & Cabecera("Hora"), FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirTextoPOS80(e, Centrado, FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        Dim Detalle As DataRow = dtTicketDet.Rows(0)

        ImprimirTextoPOS80(e, "DESCRIPCIÓN", FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Bold)
        ' Column captions line up with the x offsets used for each item row in the loop below.
        ImprimirTextoPOS80(e, "COD. BAR. CANT.      PR.UNIT  DESC.    IMPORTE IVA", FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Bold)
        ImprimirTextoPOS80(e, Centrado, FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        ' Each item takes two printed lines. The description comes first on its own line, then one
        ' row of code, quantity, unit price, discount, total and tax reference.
        For Each rw As DataRow In dtTicketDet.Rows

            ImprimirTextoPOS80(e, rw("Descripcion"), FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

            ' Falls back to the item reference when there is no barcode.
            Referencia = rw("CodigoBarra").ToString()
            If Referencia = "" Then
                Referencia = rw("Referencia").ToString()
            End If

            ' Codes over 8 characters keep only the last 7 behind a star. For example,
            ' 7790001234567 becomes *1234567, which is still 8 characters wide.
            If Referencia.Length > 8 Then
                Referencia = "*" & Referencia.Substring(Referencia.Length - 7, 7)
            End If

            ' Every call in this row passes False, so the fields stay on the same line until the
            ' explicit increment below.
            ImprimirTextoPOS80(e, Referencia, FilaDatos, 0, False, "Ticketing", 8, 13, FontStyle.Regular)
            ImprimirImportePOS80(e, CSistema.FormatoNumero(rw("Cantidad"), True, 2), FilaDatos, 75, False, "Ticketing", 8, FontStyle.Regular, 13)
            ImprimirImportePOS80(e, CSistema.FormatoMoneda(rw("PrecioUnitario"), False), FilaDatos, 160, False, "Ticketing", 8, FontStyle.Regular, 13)

            ' Formatted with 2 decimals, then suffixed with %.
            PorcentajeDescuento = CSistema.FormatoNumero(rw("PorcentajeDescuento"), True, 2)
            PorcentajeDescuento = PorcentajeDescuento & "%"

            ImprimirTextoPOS80(e, PorcentajeDescuento, FilaDatos, 180, False, "Ticketing", 8, 13, FontStyle.Regular)

            ImprimirImportePOS80(e, CSistema.FormatoMoneda(rw("Total"), False), FilaDatos, 255, False, "Ticketing", 8, FontStyle.Regular, 13)
            ImprimirTextoPOS80(e, rw("Ref Imp"), FilaDatos, 260, False, "Ticketing", 8, 13, FontStyle.Regular)
            ' Manual advance, needed because no call in the item row moved to the next line.
            FilaDatos = FilaDatos + 1
        Next

        ImprimirTextoPOS80(e, Centrado, FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ' The label call advances the row, so the total is drawn at FilaDatos - 1 to sit beside
        ' it.
        ImprimirTextoPOS80(e, "TOTAL: ", FilaDatos, 5, True, "Ticketing", 10, 13, FontStyle.Bold)

        ImprimirImportePOS80(e, CSistema.FormatoMoneda(Cabecera("Total"), False), FilaDatos - 1, 270, True, "Ticketing", 10, FontStyle.Bold, 13)

        ImprimirTextoPOS80(e, Centrado, FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        ImprimirTextoPOS80(e, "SUB TOTALES            LIQUIDACIÓN              IVA", FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Bold)

        ' Categories are matched by substring of the Impuesto text, and the checks are
        ' independent. A later matching row overwrites an earlier one, and rows matching none are
        ' ignored. The exempt row's Total lands in IVA0.
        For Each ro As DataRow In dtFactura.Rows

            If ro("Impuesto").ToString.Contains("10") = True Then
                Gra10 = ro("Total")
                IVA10 = ro("TotalImpuesto")
            End If
            If ro("Impuesto").ToString.Contains("5") = True Then
                Gra5 = ro("Total")
                IVA5 = ro("TotalImpuesto")
            End If
            If ro("Impuesto").ToString.Contains("Exento") = True Then
                IVA0 = ro("Total")
            End If

        Next

        ' On each summary line the label and taxable base use False, and the tax amount at x 280
        ' uses True to close the line.
        ImprimirTextoPOS80(e, "Gravado 10%", FilaDatos, 5, False, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirImportePOS80(e, CSistema.FormatoNumero(Gra10, False, 2), FilaDatos, 190, False, "Ticketing", 8, FontStyle.Regular, 13)
        ImprimirImportePOS80(e, CSistema.FormatoNumero(IVA10, False, 2), FilaDatos, 280, True, "Ticketing", 8, FontStyle.Regular, 13)

        ImprimirTextoPOS80(e, "Gravado 5%", FilaDatos, 5, False, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirImportePOS80(e, CSistema.FormatoNumero(Gra5, False, 2), FilaDatos, 190, False, "Ticketing", 8, FontStyle.Regular, 13)
        ImprimirImportePOS80(e, CSistema.FormatoNumero(IVA5, False, 2), FilaDatos, 280, True, "Ticketing", 8, FontStyle.Regular, 13)

        ' The exempt base is printed from IVA0. Its tax column is always the literal "0".
        ImprimirTextoPOS80(e, "Exento", FilaDatos, 5, False, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirImportePOS80(e, CSistema.FormatoNumero(IVA0, False, 2), FilaDatos, 190, False, "Ticketing", 8, FontStyle.Regular, 13)
        ImprimirImportePOS80(e, "0", FilaDatos, 280, True, "Ticketing", 8, FontStyle.Regular, 13)

        ImprimirTextoPOS80(e, "FORMA DE PAGO        -                      IMPORTE", FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Bold)

        ' Each grouped payment prints its uppercased name, which advances the row. The amount is
        ' then drawn back on that same line at FilaDatos - 1.
        For Each rw As DataRow In dtFormaPagoAgrupado.Rows
            Dim forma As String = rw("FormaPago").ToString.ToUpper & ": "
            Dim importe As String = CSistema.FormatoMoneda(rw("Importe"), False)

            ImprimirTextoPOS80(e, forma, FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
            ImprimirImportePOS80(e, importe, FilaDatos - 1, 280, False, "Ticketing", 8, FontStyle.Regular, 13)
        Next

        ImprimirTextoPOS80(e, Centrado, FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        ImprimirTextoPOS80(e, "Cliente: " & Cabecera("Cliente"), FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirTextoPOS80(e, "RUC: " & Cabecera("RUC"), FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirTextoPOS80(e, "Dir: " & Cabecera("Direccion"), FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirTextoPOS80(e, "Tel: " & Cabecera("Telefono"), FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        ImprimirTextoPOS80(e, Centrado, FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        ' A Pendiente status gets the longer "Pendiente de Cobro" wording. Any other status is
        ' printed exactly as stored. The ticket number goes through FormatSeisDigito in both
        ' cases.
        If Cabecera("Estado").ToString = "Pendiente" Then
            ImprimirTextoPOS80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(Cabecera("Numero")) & " - Pendiente de Cobro", FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        Else
            ImprimirTextoPOS80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(Cabecera("Numero")) & " - " & Cabecera("Estado"), FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        End If

        ' The transaction number shown is the linked sale's ID, not the ticket's IDTransaccion.
        ImprimirTextoPOS80(e, "NRO. TRANSACCIÓN: " & dtTicket.Rows(0)("IDTransaccionVenta"), FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirTextoPOS80(e, "ATENDIDO POR: " & dtTicket.Rows(0)("Usuario"), FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        ImprimirTextoPOS80(e, "ORIGINAL: CLIENTE", FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirTextoPOS80(e, "DUPLICADO: ARCHIVO TRIBUTARIO", FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        ImprimirTextoPOS80(e, Centrado, FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ' The paper care notice uses bold size 6, split across four lines so each line fits the
        ' width.
        ImprimirTextoPOS80(e, "Los datos impresos requieren cuidados especiales.", FilaDatos, 5, True, "Ticketing", 6, 13, FontStyle.Bold)
        ImprimirTextoPOS80(e, "Para ello evitese el contacto con los plasticos, solventes y químicos.", FilaDatos, 5, True, "Ticketing", 6, 13, FontStyle.Bold)
        ImprimirTextoPOS80(e, "Evite tambien la exposición al calor y humedad en exceso, luz solar-", FilaDatos, 5, True, "Ticketing", 6, 13, FontStyle.Bold)
        ImprimirTextoPOS80(e, "-o lamparas fluorescentes. ", FilaDatos, 5, True, "Ticketing", 6, 13, FontStyle.Bold)
        ImprimirTextoPOS80(e, Centrado, FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        ' The closing message is centred between two dash rules.
        ImprimirCentradoPOS80(e, "### GRACIAS POR SU PREFERENCIA ###", FilaDatos, 0, True, "Ticketing", FontStyle.Regular, 8, 13)
        ImprimirTextoPOS80(e, Centrado, FilaDatos, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

    End Sub

End Class
