' Prints two receipt layouts into a print-page event by querying database views filtered by the
' current entity and IDTransaccion, then drawing each line with the class's Imprimir* helpers.
' Both layouts share one row counter, Y, which every helper call receives.
' TicketTimbradoBematechMP chains its queries: the ticket row leads to the sale, and the sale
' leads to its expedition point, detail lines and taxes. It then prints the header, items, tax
' summary, payments, customer and status. TicketEpsonGeneric1 reads the ticket, ticket detail and
' grouped payments directly by IDTransaccion and prints a shorter receipt without fiscal data.
Imports System.Data.SqlClient
Imports System.Data
Imports System.Windows.Forms

Partial Public Class CImpresion



#Region "IMPRESION TERMICA"

    ''' <summary>
    ''' Draws the fiscal (stamped) invoice ticket in the "Ticketing" font for 80 mm printing. Every
    ''' header query below indexes Rows(0), so the ticket, its sale and the sale's expedition point
    ''' must each exist, or the method throws before anything is drawn.
    ''' </summary>
    Private Sub TicketTimbradoBematechMP(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' The ticket row supplies IDTransaccionVenta. The sale query on the next line is keyed by
        ' that value, and the expedition-point and detail queries are in turn keyed by columns of
        ' the sale row, so the order of these statements matters.
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select T.* From VTicket T Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dt2 As DataTable = CSistema.ExecuteToDataTable("Select * From VVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dt.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)
        Dim dtPe As DataTable = CSistema.ExecuteToDataTable("Select * From VPuntoExpedicion Where IDEntidad=" & vgIDEntidad & " And ID = " & dt2.Rows(0)("IDPuntoExpedicion"), "", 30, True, True, True)
        Dim dt1 As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & dt2.Rows(0)("IDTransaccion") & " Order By ID", "", 30, True, True, True)
        ' Payments are filtered by the ticket's own IDTransaccion. The tax breakdown on the next
        ' line is filtered by the sale transaction taken from the ticket row.
        Dim dtf2 As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtDI As DataTable = CSistema.ExecuteToDataTable("select * From VDetalleImpuesto Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dt.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)
        ' Y counts printed rows from the top and is passed to every helper. The item and payment
        ' loops also adjust it directly, with Y += 1 or by printing at Y - 1.
        Dim Y As Integer = 1
        Dim Linea As String = "-----------------------------------------------------------------------------------------"


        ' The trade name is printed large (14 pt) only when one is configured. When it is empty,
        ' the header starts with the legal name.
        If vgLicenciaOtorgadoNombreFantasia <> "" Then


            ImprimirCentradoTicketing80(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, Y, 0, True, "Ticketing", Drawing.FontStyle.Bold, 14, 17)

        End If

        ' np is used only to measure the combined name and RUC line, padding spaces included.
        ' Above 35 characters, name and RUC go on two separate 9-pt lines. Otherwise the name is
        ' printed, followed by a smaller 7-pt Arial line that joins name and RUC.
        Dim np As String = vgLicenciaOtorgadoRazonSocial & "                - RUC: " & vgLicenciaOtorgadoRUC
        If np.Length > 35 Then
            ImprimirCentradoTicketing80(e, vgLicenciaOtorgadoRazonSocial, Y, 0, True, "Ticketing", Drawing.FontStyle.Bold, 9, 17)
            ImprimirCentradoTicketing80(e, "RUC: " & vgLicenciaOtorgadoRUC, Y, 0, True, "Ticketing", Drawing.FontStyle.Bold, 9, 17)
        Else
            ImprimirCentradoTicketing80(e, vgLicenciaOtorgadoRazonSocial, Y, 0, True, "Ticketing", Drawing.FontStyle.Bold, 9, 17)
            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial & " - RUC: " & vgLicenciaOtorgadoRUC, Y, 0, True, "Arial", Drawing.FontStyle.Bold, 7, 17)
        End If
        ImprimirCentradoTicketing80(e, vgLicenciaOtorgadoDireccion, Y, 0, True, "Ticketing", Drawing.FontStyle.Bold, 9, 17)
        ImprimirCentradoTicketing80(e, "Tel: " & vgLicenciaOtorgadoTelefono, Y, 0, True, "Ticketing", Drawing.FontStyle.Bold, 9, 17)
        ImprimirTextoTicketing80(e, Linea, Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
        ' The expedition point supplies the stamp number and its validity window. dtPe must
        ' contain at least one row.
        Dim rowPe As DataRow = dtPe.Rows(0)
        ImprimirTextoTicketing80(e, "TIMBRADO Nro " & rowPe("Timbrado"), Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
        ImprimirTextoTicketing80(e, "INICIO:" & rowPe("InicioVigencia"), Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
        ImprimirTextoTicketing80(e, "VTO:" & rowPe("Vencimiento"), Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
        ' The invoice line joins the sale's credit/cash field with its Comprobante7 number,
        ' exactly as stored.
        ImprimirTextoTicketing80(e, "FACTURA " & dt2.Rows(0)("CreditoContado") & " NRO:" & dt2.Rows(0)("Comprobante7"), Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)

        Dim rowcab As DataRow = dt.Rows(0)
        ImprimirTextoTicketing80(e, "Fecha: " & rowcab("Fecha") & " -   Hora: " & rowcab("Hora"), Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
        ImprimirTextoTicketing80(e, Linea, Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)

        ' This initial read requires at least one detail line, because Rows(0) throws on an empty
        ' table. The loop below then reuses row as its iteration variable.
        Dim row As DataRow = dt1.Rows(0)

        ImprimirTextoTicketing80(e, "DESCRIPCIÓN", Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Bold, 17)
        ImprimirTextoTicketing80(e, "COD. BAR.  CANT.    PR.UNIT       IMPORTE   IVA", Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Bold, 17)
        ImprimirTextoTicketing80(e, Linea, Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)


        ' Each item takes two rows: the description on its own row, then a row of barcode,
        ' quantity, unit price, total and tax reference at fixed x offsets.
        For Each row In dt1.Rows


            ImprimirTextoTicketing80(e, row("Descripcion"), Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
            ' Barcodes longer than 8 characters are cut to "*" plus their last 7 characters, so
            ' 7891234567890 prints as *4567890. A code of exactly 8 characters is left whole, so
            ' the column never exceeds 8 characters.
            Dim CodBar As String = row("CodigoBarra").ToString
            If CodBar.Length > 8 Then
                CodBar = "*" + CodBar.Substring(CodBar.Length - 7, 7)
            End If
            ImprimirTextoTicketing80(e, CodBar, Y, 0, False, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
            ' The fifth argument is False on every call in this row, so all fields share the same
            ' Y. Each field is placed by its x offset (75, 160, 250, 260), which is why total can
            ' be drawn before unit price.
            ImprimirImporteTicketing80(e, CSistema.FormatoNumero(row("Cantidad"), True, 2), Y, 75, False, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
            ImprimirImporteTicketing80(e, CSistema.FormatoMoneda(row("Total"), False), Y, 250, False, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
            ImprimirImporteTicketing80(e, CSistema.FormatoMoneda(row("PrecioUnitario"), False), Y, 160, False, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
            ImprimirTextoTicketing80(e, row("Ref Imp"), Y, 260, False, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
            ' Y is advanced explicitly once the whole item row has been drawn.
            Y += 1
        Next
        ImprimirTextoTicketing80(e, Linea, Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
        ImprimirTextoTicketing80(e, "TOTAL: ", Y, 0, True, "Ticketing", 10, Drawing.FontStyle.Bold, 17)
        ' The amount is printed at Y - 1, one row above the current counter, so it lands on the
        ' row of the "TOTAL: " label just printed.
        ImprimirImporteTicketing80(e, CSistema.FormatoMoneda(rowcab("Total"), False), Y - 1, 270, True, "Ticketing", 10, Drawing.FontStyle.Bold, 17)
        ImprimirTextoTicketing80(e, Linea, Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)

        ImprimirTextoTicketing80(e, "SUB TOTALES         LIQUIDACIÓN             IVA", Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Bold, 17)
        Dim rowimp As DataRow
        ' These stay "0" when dtDI has no matching row, so the summary always prints all three
        ' lines. The values are taken from the rows by implicit conversion to String.
        Dim exentas As String = "0"
        Dim iva10 As String = "0"
        Dim iva5 As String = "0"
        Dim total10 As String = "0"
        Dim total5 As String = "0"

        ' Rows are classified by substring of the Impuesto text, not by exact value, and a later
        ' matching row overwrites an earlier one. A label containing both "10" and "5" would fill
        ' both slots.
        For Each rowimp In dtDI.Rows

            If rowimp("Impuesto").ToString.Contains("10") Then
                total10 = rowimp("Total")
                iva10 = rowimp("TotalImpuesto")
            End If

            If rowimp("Impuesto").ToString.Contains("5") Then
                total5 = rowimp("Total")
                iva5 = rowimp("TotalImpuesto")
            End If

            ' For the exempt row the Descripcion column is taken, not Total. That string is
            ' printed unformatted in the IVA column below.
            If rowimp("Impuesto").ToString.Contains("Exento") Then
                exentas = rowimp("Descripcion")
            End If


        Next

        ' In these summary rows the label and middle amount pass False, and the last amount passes
        ' True. This takes the place of the explicit Y += 1 used in the item loop.
        ImprimirTextoTicketing80(e, "Gravado 10%", Y, 0, False, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
        ImprimirImporteTicketing80(e, CSistema.FormatoNumero(total10, False, 2), Y, 190, False, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
        ImprimirImporteTicketing80(e, CSistema.FormatoNumero(iva10, False, 2), Y, 280, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)

        ImprimirTextoTicketing80(e, "Gravado 5%", Y, 0, False, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
        ImprimirImporteTicketing80(e, CSistema.FormatoNumero(total5, False, 2), Y, 190, False, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
        ImprimirImporteTicketing80(e, CSistema.FormatoNumero(iva5, False, 2), Y, 280, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)

        ImprimirTextoTicketing80(e, "Exento", Y, 0, False, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
        ' The liquidation column of the exempt line is always the literal "0", whatever dtDI
        ' contains.
        ImprimirTextoTicketing80(e, "0", Y, 180, False, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
        ImprimirImporteTicketing80(e, exentas, Y, 280, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)

        ImprimirTextoTicketing80(e, "FORMA DE PAGO        -                   IMPORTE", Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Bold, 17)
        ' Each grouped payment prints its upper-cased method label. The amount is then printed at
        ' Y - 1 so it shares the label's row at x 280. An empty dtf2 prints only the heading.
        For Each rowf2 As DataRow In dtf2.Rows

            Dim FPDesc As String = rowf2("FormaPago").ToString.ToUpper & ": "
            Dim FPImporte As String = CSistema.FormatoMoneda(rowf2("Importe"), False)

            ImprimirTextoTicketing80(e, FPDesc, Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
            ImprimirImporteTicketing80(e, FPImporte, Y - 1, 280, False, "Ticketing", 9, Drawing.FontStyle.Regular, 17)

        Next
        ImprimirTextoTicketing80(e, Linea, Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
        ImprimirTextoTicketing80(e, "Cliente: " & rowcab("Cliente"), Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
        ImprimirTextoTicketing80(e, "RUC: " & rowcab("RUC"), Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
        ImprimirTextoTicketing80(e, "Dir: " & rowcab("Direccion"), Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
        ImprimirTextoTicketing80(e, "Tel: " & rowcab("Telefono"), Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
        ImprimirTextoTicketing80(e, Linea, Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)

        ' The "Pendiente" state gets a fixed "Pendiente de Cobro" suffix. Any other state text is
        ' appended as stored.
        If rowcab("Estado").ToString = "Pendiente" Then
            ImprimirTextoTicketing80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(rowcab("Numero")) & " - Pendiente de Cobro", Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
        Else
            ImprimirTextoTicketing80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(rowcab("Numero")) & " - " & rowcab("Estado"), Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
        End If
        ImprimirTextoTicketing80(e, "NRO. TRANSACCIÓN: " & dt.Rows(0)("IDTransaccionVenta"), Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
        ImprimirTextoTicketing80(e, "ATENDIDO POR: " & dt.Rows(0)("Usuario"), Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
        ImprimirTextoTicketing80(e, "ORIGINAL: CLIENTE", Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
        ImprimirTextoTicketing80(e, "DUPLICADO: ARCHIVO TRIBUTARIO", Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)
        ImprimirTextoTicketing80(e, Linea, Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)

        ' The paper-care notice is pre-split into 6-pt lines by hand, with the word broken across
        ' lines using hyphens, since each call prints one line.
        ImprimirTextoTicketing80(e, "Los datos impresos requieren cuidados especiales.", Y, 0, True, "Ticketing", 6, Drawing.FontStyle.Bold, 17)
        ImprimirTextoTicketing80(e, "Para ello evitese el contacto con los plas-", Y, 0, True, "Ticketing", 6, Drawing.FontStyle.Bold, 17)
        ImprimirTextoTicketing80(e, "-ticos, solventes y químicos. Evite tambien ", Y, 0, True, "Ticketing", 6, Drawing.FontStyle.Bold, 17)
        ImprimirTextoTicketing80(e, "la exposición al calor y humedad en exceso, ", Y, 0, True, "Ticketing", 6, Drawing.FontStyle.Bold, 17)
        ImprimirTextoTicketing80(e, "luz solar o lamparas fluorescentes. ", Y, 0, True, "Ticketing", 6, Drawing.FontStyle.Bold, 17)
        ImprimirTextoTicketing80(e, Linea, Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)

        ImprimirCentradoTicketing80(e, "### GRACIAS POR SU PREFERENCIA ###", Y, 0, True, "Ticketing", Drawing.FontStyle.Bold, 9, 17)
        ImprimirTextoTicketing80(e, Linea, Y, 0, True, "Ticketing", 9, Drawing.FontStyle.Regular, 17)

    End Sub

    ''' <summary>
    ''' Draws a simpler ticket in 8-pt Arial with a 5-unit left margin, using ImprimirTexto,
    ''' ImprimirImporte and ImprimirCentrado instead of the 80 mm Ticketing helpers. It prints no
    ''' stamp, tax summary or customer tax id. dt must contain at least one row.
    ''' </summary>
    Private Sub TicketEpsonGeneric1(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dt1 As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)
        Dim dt2 As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim Y As Integer = 1
        Dim Linea As String = "--------------------------------------"

        ' A missing ImprimirDatoEmpresaTicket setting is written back into vgConfiguracionesTPV as
        ' True. The company header therefore prints by default, and later calls see the stored
        ' True.
        If IsDBNull(vgConfiguracionesTPV("ImprimirDatoEmpresaTicket")) = True Then
            vgConfiguracionesTPV("ImprimirDatoEmpresaTicket") = True
        End If

        If vgConfiguracionesTPV("ImprimirDatoEmpresaTicket") = True Then


            ' The company block here uses the trade name and TelefonoTicket from the TPV
            ' configuration, not the legal name and licence telephone used by the fiscal layout.
            ImprimirCentrado(e, vgLicenciaOtorgadoNombreFantasia, Y, 5, True, "Arial", 8)

            ImprimirCentrado(e, "RUC: " & vgLicenciaOtorgadoRUC, Y, 5, True, "Arial", 8)

            ImprimirCentrado(e, vgLicenciaOtorgadoDireccion, Y, 5, True, "Arial", 8)
            ImprimirCentrado(e, "Tel: " & vgConfiguracionesTPV("TelefonoTicket"), Y, 5, True, "Arial", 8)


            ImprimirTexto(e, Linea, Y, 5, True, "Arial", 8, 17)
        End If

        Dim rowcab As DataRow = dt.Rows(0)
        ImprimirTexto(e, "TICKET NRO: " & CSistema.FormatSeisDigito(rowcab("Numero")), Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Fecha: " & rowcab("Fecha") & " -   Hora: " & rowcab("Hora"), Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Cliente: " & rowcab("Cliente"), Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Telefono: " & rowcab("Telefono"), Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Direccion: " & rowcab("Direccion"), Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, Linea, Y, 5, True, "Arial", 8, 17)

        ' As in the fiscal layout, dt1 must have at least one detail row before the loop reuses
        ' row.
        Dim row As DataRow = dt1.Rows(0)

        ImprimirTexto(e, "Descripcion", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Cod. Bar.      Cant. Pr.Unit. SubTotal", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, Linea, Y, 5, True, "Arial", 8, 17)


        For Each row In dt1.Rows


            ' This layout prints DescripcionTPV and the full barcode without truncation, at the
            ' wider x offsets 200, 290 and 380.
            ImprimirTexto(e, row("DescripcionTPV"), Y, 5, True, "Arial", 8, 17)
            ImprimirTexto(e, row("CodigoBarra"), Y, 5, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoNumero(row("Cantidad"), True, 2), Y, 200, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(row("Total"), False), Y, 380, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(row("PrecioUnitario"), False), Y, 290, False, "Arial", 8, 17)
            Y += 1
        Next

        ImprimirTexto(e, Linea, Y, 5, True, "Arial", 8, 17)

        ' The "TOTAL: " label goes through ImprimirImporte at x 200, so it sits beside the amount
        ' column. The amount is then drawn at Y - 1 on the same row.
        ImprimirImporte(e, "TOTAL: ", Y, 200, True, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(rowcab("Total"), False), Y - 1, 380, True, "Arial", 8, 17)
        ' An extra Y += 1 leaves a blank row before the separator.
        Y += 1
        ImprimirTexto(e, Linea, Y, 5, True, "Arial", 8, 17)

        For Each rowf2 As DataRow In dt2.Rows


            Dim FPDesc As String = rowf2("FormaPago").ToString & ": "
            Dim FPImporte As String = CSistema.FormatoMoneda(rowf2("Importe"), False)

            ' Payments print as label/amount pairs with the amount at Y - 1. Each pair is followed
            ' by an explicit Y += 1.
            ImprimirImporte(e, FPDesc, Y, 200, True, "Arial", 8, 17)
            ImprimirImporte(e, FPImporte, Y - 1, 370, False, "Arial", 8, 17)
            Y += 1
        Next
        If rowcab("Estado").ToString = "Pendiente" Then
            ImprimirTexto(e, "Pendiente de Cobro", Y, 5, True, "Arial", 8, 17)
        Else
            ImprimirTexto(e, rowcab("Estado"), Y, 5, True, "Arial", 8, 17)
        End If
        ' Blank lines, each printed as a single space, add empty rows before and after the closing
        ' notices.
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Comprobante no valido para el IVA", Y, 45, True, "Arial", 8, 17)
        ImprimirTexto(e, "### GRACIAS POR SU PREFERENCIA ###", Y, 30, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)

        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)

        ' One more increment adds space before the final separator line, which closes the receipt.
        Y += 1
        ImprimirTexto(e, Linea, Y, 5, True, "Arial", 8, 17)

    End Sub


#End Region


End Class
