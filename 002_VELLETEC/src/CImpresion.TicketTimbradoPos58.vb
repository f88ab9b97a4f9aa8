' Prints a sale ticket with its tax stamp (timbrado) data onto a narrow receipt page, using the
' page event arguments of a print job. The sub first reads the ticket row for IDTransaccion and
' vgIDEntidad. That row's IDTransaccionVenta then loads the sale, the sale's point of issue, its
' detail lines and its tax totals, while payment forms are read by the ticket's own IDTransaccion.
' Sections are written top to bottom through the Ticketing58 helpers, with one row counter y
' threaded through every call so each section lands below the previous one.
Partial Public Class CImpresion

    ''' <summary>
    ''' The code treats each helper's Boolean as "move to the next row after drawing": calls passing
    ''' False leave y alone so the next call shares the row, which is how columns sit side by side.
    ''' </summary>
    Private Sub TicketTimbradoPos58(e As System.Drawing.Printing.PrintPageEventArgs)


        ' Every later query depends on the first row of this result, so a ticket with no row makes
        ' Rows(0) raise before anything is drawn.
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select T.* From VTicket T Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtVenta As DataTable = CSistema.ExecuteToDataTable("Select * From VVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dt.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)
        Dim dtPunto As DataTable = CSistema.ExecuteToDataTable("Select * From VPuntoExpedicion Where IDEntidad=" & vgIDEntidad & " And ID = " & dtVenta.Rows(0)("IDPuntoExpedicion"), "", 30, True, True, True)
        Dim dtDetalleVenta As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & dtVenta.Rows(0)("IDTransaccion") & " Order By ID", "", 30, True, True, True)
        ' Payments are keyed by the ticket transaction, unlike the detail and tax queries, which
        ' use the sale transaction taken from the ticket row.
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtImp As DataTable = CSistema.ExecuteToDataTable("select * From VDetalleImpuesto Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dt.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)
        Dim linea As String
        ' Row counter shared by every print call below; it starts at 1 and only grows.
        Dim y = 1
        linea = "-------------------------------------------------------------"
        Dim codigoDebar As String
        ' The trade name line is optional: it is skipped when empty and printed upper-cased one
        ' point larger than the rest of the header.
        If vgLicenciaOtorgadoNombreFantasia <> "" Then
            ImprimirCentradoTicketing58(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, y, 0, True, New Decimal(8), FontStyle.Bold)
        End If
        ImprimirCentradoTicketing58(e, vgLicenciaOtorgadoRazonSocial, y, 0, True, New Decimal(7), FontStyle.Bold)
        ImprimirCentradoTicketing58(e, "RUC: " & vgLicenciaOtorgadoRUC, y, 0, True, New Decimal(7), FontStyle.Bold)
        ImprimirCentradoTicketing58(e, vgLicenciaOtorgadoDireccion, y, 0, True, New Decimal(7), FontStyle.Bold)
        ImprimirCentradoTicketing58(e, "Tel: " & vgLicenciaOtorgadoTelefono, y, 0, True, New Decimal(7), FontStyle.Bold)
        ImprimirCentradoTicketing58(e, linea, y, 0, True, New Decimal(7), FontStyle.Regular)

        Dim rowPunto As DataRow = dtPunto.Rows(0)
        ImprimirTextoTicketing58(e, "TIMBRADO Nro " & rowPunto("Timbrado"), y, 0, True, New Decimal(7), FontStyle.Regular)
        ImprimirTextoTicketing58(e, "INICIO:" & rowPunto("InicioVigencia"), y, 0, True, New Decimal(7), FontStyle.Regular)
        ImprimirTextoTicketing58(e, "VTO:" & rowPunto("Vencimiento"), y, 0, True, New Decimal(7), FontStyle.Regular)
        ImprimirTextoTicketing58(e, "FACTURA " & dtVenta.Rows(0)("CreditoContado") & " NRO:" & dtVenta.Rows(0)("Comprobante7"), y, 0, True, New Decimal(7), FontStyle.Regular)
        ' Only credit sales get a due-date line, read from the column literally named "Fec.
        ' Venc.".
        If dtVenta.Rows(0)("Credito") = True Then
            ImprimirTextoTicketing58(e, "VENC. CREDITO:" & dtVenta.Rows(0)("Fec. Venc."), y, 0, True, New Decimal(7), FontStyle.Regular)
        End If

        Dim row As DataRow = dt.Rows(0)
        ImprimirTextoTicketing58(e, "Fecha: " & row("Fecha") & " -   Hora: " & row("Hora"), y, 0, True, New Decimal(7), FontStyle.Regular)
        ImprimirTextoTicketing58(e, linea, y, 0, True, New Decimal(7), FontStyle.Regular)
        Dim lv1 As DataRow
        Dim rowDetalleVenta As DataRow = dtDetalleVenta.Rows(0)
        ImprimirTextoTicketing58(e, "DESCRIPCIÓN", y, 0, True, New Decimal(7), FontStyle.Bold)
        ImprimirTextoTicketing58(e, "COD. BAR.  CANT. PR.UNIT   IMPORTE  IVA", y, 0, True, New Decimal(7), FontStyle.Bold)
        ImprimirTextoTicketing58(e, linea, y, 0, True, New Decimal(7), FontStyle.Regular)

        ' Each item takes two rows: the description on its own row, then barcode, quantity, price,
        ' amount and tax reference at fixed x offsets on a shared row.
        For Each lv1 In dtDetalleVenta.Rows

            ImprimirTextoTicketing58(e, lv1("Descripcion"), y, 0, True, New Decimal(7), FontStyle.Regular)
            codigoDebar = lv1("CodigoBarra").ToString
            ' Long barcodes are cut to fit the narrow column, for example "7791234567890" becomes
            ' "*4567890", an asterisk plus the last 7 characters, while codes of 8 characters or
            ' fewer print unchanged.
            If codigoDebar.Length > 8 Then
                codigoDebar = "*" & codigoDebar.Substring(codigoDebar.Length - 7, 7)
            End If

            ImprimirTextoTicketing58(e, codigoDebar, y, 0, False, New Decimal(7), FontStyle.Regular)
            ImprimirImporteTicketing58(e, CSistema.FormatoNumero(lv1("Cantidad"), True, 2), y, 65, False, New Decimal(7), FontStyle.Regular)
            ' Draw order within the row does not matter, because each value is placed by its own x
            ' offset (65, 110, 165, 170).
            ImprimirImporteTicketing58(e, CSistema.FormatoMoneda(lv1("Total"), False), y, 165, False, New Decimal(7), FontStyle.Regular)
            ImprimirImporteTicketing58(e, CSistema.FormatoMoneda(lv1("PrecioUnitario"), False), y, 110, False, New Decimal(7), FontStyle.Regular)
            ImprimirTextoTicketing58(e, lv1("Ref Imp"), y, 170, False, New Decimal(7), FontStyle.Regular)
            ' Every call in the row above passed False, so the counter is advanced by hand here to
            ' start the next item.
            y = y + 1

        Next

        ImprimirTextoTicketing58(e, linea, y, 0, True, New Decimal(7), FontStyle.Regular)
        ImprimirTextoTicketing58(e, "TOTAL: ", y, 0, True, New Decimal(8), FontStyle.Bold)
        ' Drawing at y - 1 puts the total on the row of the TOTAL label, which was printed with
        ' True and so already moved y down.
        ImprimirImporteTicketing58(e, CSistema.FormatoMoneda(dtVenta.Rows(0)("Total"), False), y - 1, 165, True, New Decimal(8), FontStyle.Bold)


        ImprimirTextoTicketing58(e, linea, y, 0, True, New Decimal(7), FontStyle.Regular)
        ImprimirTextoTicketing58(e, "SUB TOTALES      LIQUIDACIÓN         IVA", y, 0, True, New Decimal(7), FontStyle.Bold)
        Dim lq1 As DataRow
        ' Defaults of "0" make a tax kind with no row in dtImp print as zero instead of an empty
        ' column.
        Dim liqIva5 As String = "0"
        Dim exentas As String = "0"
        Dim liqIva10 As String = "0"
        Dim iva10 As String = "0"
        Dim iva5 As String = "0"

        For Each lq1 In dtImp.Rows
            ' Rows are classified by substring of the tax name, and if several rows match the same
            ' kind, the last one read wins.
            If lq1("Impuesto").ToString.Contains("10") Then
                iva10 = lq1("Total")
                liqIva10 = lq1("TotalImpuesto")
            End If

            If lq1("Impuesto").ToString.Contains("5") Then
                iva5 = lq1("Total")
                liqIva5 = lq1("TotalImpuesto")
            End If
            If lq1("Impuesto").ToString.Contains("Exento") Then
                exentas = lq1("Total")
            End If

        Next

        ImprimirTextoTicketing58(e, "Gravado 10%", y, 0, False, New Decimal(7), FontStyle.Regular)
        ImprimirImporteTicketing58(e, CSistema.FormatoNumero(iva10, False, 2), y, 130, False, New Decimal(7), FontStyle.Regular)
        ' Only the last call of each summary row passes True, so the label, base and liquidated
        ' tax share one row.
        ImprimirImporteTicketing58(e, CSistema.FormatoNumero(liqIva10, False, 2), y, 190, True, New Decimal(7), FontStyle.Regular)

        ImprimirTextoTicketing58(e, "Gravado 5%", y, 0, False, New Decimal(7), FontStyle.Regular)
        ImprimirImporteTicketing58(e, CSistema.FormatoNumero(iva5, False, 2), y, 130, False, New Decimal(7), FontStyle.Regular)
        ImprimirImporteTicketing58(e, CSistema.FormatoNumero(liqIva5, False, 2), y, 190, True, New Decimal(7), FontStyle.Regular)

        ImprimirTextoTicketing58(e, "Exento", y, 0, False, New Decimal(7), FontStyle.Regular)
        ImprimirImporteTicketing58(e, CSistema.FormatoNumero(exentas, False, 2), y, 130, False, New Decimal(7), FontStyle.Regular)
        ' Exempt sales carry no tax, so the liquidation column is a fixed "0".
        ImprimirImporteTicketing58(e, "0", y, 190, True, New Decimal(7), FontStyle.Regular)

        ImprimirTextoTicketing58(e, linea, y, 0, True, New Decimal(7), FontStyle.Regular)
        ImprimirTextoTicketing58(e, "FORMA DE PAGO                   IMPORTE", y, 0, True, New Decimal(7), FontStyle.Bold)
        ImprimirTextoTicketing58(e, linea, y, 0, True, New Decimal(7), FontStyle.Regular)


        Dim lr As DataRow
        For Each lr In dtFormaPago.Rows
            ' Each payment uses the same label-then-amount trick as TOTAL: the label advances y
            ' and the amount goes back to y - 1 at x 180.
            Dim formaPago As String = lr("FormaPago").ToString.ToUpper & ": "
            Dim importe As String = CSistema.FormatoMoneda(lr("Importe"), False)
            ImprimirTextoTicketing58(e, formaPago, y, 0, True, New Decimal(7), FontStyle.Regular)
            ImprimirImporteTicketing58(e, importe, y - 1, 180, False, New Decimal(7), FontStyle.Regular)
        Next


        ImprimirTextoTicketing58(e, linea, y, 0, True, New Decimal(7), FontStyle.Regular)

        ImprimirTextoTicketing58(e, "Cliente: " & row("Cliente"), y, 0, True, New Decimal(7), FontStyle.Regular)
        ImprimirTextoTicketing58(e, "RUC: " & row("RUC"), y, 0, True, New Decimal(7), FontStyle.Regular)
        ImprimirTextoTicketing58(e, "Dir: " & row("Direccion"), y, 0, True, New Decimal(7), FontStyle.Regular)
        ImprimirTextoTicketing58(e, "Tel: " & row("Telefono"), y, 0, True, New Decimal(7), FontStyle.Regular)

        ImprimirTextoTicketing58(e, linea, y, 0, True, New Decimal(7), FontStyle.Regular)

        ' The "Pendiente" state is printed as "Pendiente de Cobro"; any other state value is
        ' printed as stored.
        If row("Estado").ToString = "Pendiente" Then
            ImprimirTextoTicketing58(e, "TICKET NRO: " & CSistema.FormatSeisDigito(row("Numero")) & " - Pendiente de Cobro", y, 0, True, New Decimal(7), FontStyle.Regular)
        Else
            ImprimirTextoTicketing58(e, "TICKET NRO: " & CSistema.FormatSeisDigito(row("Numero")) & " - " & row("Estado"), y, 0, True, New Decimal(7), FontStyle.Regular)
        End If
        ImprimirTextoTicketing58(e, "NRO. TRANSACCIÓN: " & dt.Rows(0)("IDTransaccionVenta"), y, 0, True, New Decimal(7), FontStyle.Regular)
        ImprimirTextoTicketing58(e, "ATENDIDO POR: " & dt.Rows(0)("Usuario"), y, 0, True, New Decimal(7), FontStyle.Regular)

        ImprimirTextoTicketing58(e, "ORIGINAL: CLIENTE", y, 0, True, New Decimal(7), FontStyle.Regular)
        ImprimirTextoTicketing58(e, "DUPLICADO: ARCHIVO TRIBUTARIO", y, 0, True, New Decimal(7), FontStyle.Regular)
        ImprimirTextoTicketing58(e, linea, y, 0, True, New Decimal(7), FontStyle.Regular)

        ' The notice is hyphenated by hand across fixed lines at 5.5 points so each line fits the
        ' paper width without wrapping.
        ImprimirTextoTicketing58(e, "LOS DATOS IMPRESOS REQUIEREN DE CUIDADOS ESPECIALES.", y, 0, True, New Decimal(5.5), FontStyle.Bold)
        ImprimirTextoTicketing58(e, "PARA ELLO EVITESE EL CONTACTO DIRECTO CON LOS PLAS-", y, 0, True, New Decimal(5.5), FontStyle.Bold)
        ImprimirTextoTicketing58(e, "-TICOS, SOLVENTES DE PRODUCTOS QUIMICOS.EVITE TAM- ", y, 0, True, New Decimal(5.5), FontStyle.Bold)
        ImprimirTextoTicketing58(e, "-BIEN LA EXPOSICIÓN AL CALOR Y HUMEDAD EN EXCESO, ", y, 0, True, New Decimal(5.5), FontStyle.Bold)
        ImprimirTextoTicketing58(e, "LUZ SOLAR O LÁMPARAS FLUORESCENTES. ", y, 0, True, New Decimal(5.5), FontStyle.Bold)
        ImprimirTextoTicketing58(e, linea, y, 0, True, New Decimal(7), FontStyle.Regular)

        ' The closing line is centered, while the separator after it uses the left-aligned helper
        ' like the other separators.
        ImprimirCentradoTicketing58(e, "### GRACIAS POR SU PREFERENCIA ###", y, 0, True, New Decimal(7), FontStyle.Regular)
        ImprimirTextoTicketing58(e, linea, y, 0, True, New Decimal(7), FontStyle.Regular)

    End Sub

End Class
