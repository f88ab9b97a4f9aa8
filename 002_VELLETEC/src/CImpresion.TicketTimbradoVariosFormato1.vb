' Prints two layouts of a sales receipt, one page each, from a PrintPageEventArgs. Each routine
' loads the ticket, sale, expedition point, detail, tax and payment rows for the class's
' IDTransaccion from database views. It then writes lines from top to bottom with the class's
' print helpers, passing a single row counter, Filas, to every call. The second layout also
' filters every query by vgIDEntidad and puts the client block and copy labels after the payments.
' Both layouts read Rows(0) of several results, so they need at least one row there or indexing
' throws.
Imports System.Drawing.Printing

Partial Public Class CImpresion

    Private Sub TicketTimbradoVariosFormato1(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim dt As DataTable
        ' IDTransaccion is joined into each SQL text as it stands. The ticket is found through its
        ' IDTransaccionVenta, the sale and detail through the same id.
        dt = CSistema.ExecuteToDataTable("Select * From VTicket Where IDTransaccionVenta=" & IDTransaccion, "", 30, True, True, True)

        Dim oDataTableVenta As DataTable
        oDataTableVenta = CSistema.ExecuteToDataTable("Select * from VVenta where IDTransaccion = " & IDTransaccion, "", 30, True, True, True)

        Dim oDataTableExpedicion As DataTable
        ' The expedition point id comes from the sale row, so an empty VVenta result throws here
        ' before anything is printed.
        oDataTableExpedicion = CSistema.ExecuteToDataTable("Select * From VPuntoExpedicion where id = " & oDataTableVenta.Rows(0)("IDPuntoExpedicion"), "", 30, True, True, True)

        Dim odtDetalle As DataTable
        odtDetalle = CSistema.ExecuteToDataTable("Select * From VImpresionFacturaDetalleTPV Where IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim dtFormaPago As DataTable
        dtFormaPago = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim oDtImpuestos As DataTable
        ' dt was filtered on IDTransaccionVenta = IDTransaccion, so this key holds the same value,
        ' but dt must have a row for Rows(0) to succeed.
        oDtImpuestos = CSistema.ExecuteToDataTable("select * from vDetalleImpuesto where IDTransaccion = " & dt.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)

        Dim Filas As Integer
        Dim Linea As String
        ' Filas is the vertical row cursor shared by every print call below and starts at the
        ' first row.
        Filas = 1

        Linea = "--------------------------------------"

        ImprimirCentrado(e, MVariablesGlobales.vgLicenciaOtorgadoRazonSocial + " - RUC: " + MVariablesGlobales.vgLicenciaOtorgadoRUC, Filas, 5, True, "Arial", 8)
        ImprimirCentrado(e, MVariablesGlobales.vgLicenciaOtorgadoDireccion, Filas, 5, True, "Arial", 8)
        ImprimirCentrado(e, "Tel: " + MVariablesGlobales.vgLicenciaOtorgadoTelefono, Filas, 5, True, "Arial", 8)


        ImprimirTexto(e, Linea, Filas, 5, True, "Arial", 8, 17)


        Dim oFilaExpedicion As DataRow

        oFilaExpedicion = oDataTableExpedicion.Rows(0)

        ' Stamp number and validity dates come from the expedition point, not from the sale.
        ImprimirTexto(e, "TIMBRADO Nro " & oFilaExpedicion("Timbrado"), Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "INICIO:" & oFilaExpedicion("InicioVigencia") & " - VTO:" & oFilaExpedicion("Vencimiento"), Filas, 5, True, "Arial", 8, 17)

        ImprimirTexto(e, "Factura " & oDataTableVenta.Rows(0)("CreditoContado") & " Nro: " & oDataTableVenta.Rows(0)("Comprobante7"), Filas, 5, True, "Arial", 8, 17)
        Dim oFilaVent As DataRow
        oFilaVent = oDataTableVenta.Rows(0)
        ImprimirTexto(e, "Fecha: " & oFilaVent("Fecha") & " -   Hora: " & oFilaVent("Hora"), Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Cliente: " & oFilaVent("Cliente"), Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, Linea, Filas, 5, True, "Arial", 8, 17)
        Dim dr As DataRow
        dr = odtDetalle.Rows(0)
        ImprimirTexto(e, "Descripcion", Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Cod. Bar.      Cant. Pr.Unit. SubTotal", Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, Linea, Filas, 5, True, "Arial", 8, 17)

        ' Each item uses two rows. The description is drawn with the flag True, then the barcode
        ' and the three amounts are drawn with False at x 5, 200, 290 and 380 under the header
        ' columns, and the explicit increment steps past that second row.
        For Each oRow As DataRow In odtDetalle.Rows
            ImprimirTexto(e, oRow("DescripcionTPV"), Filas, 5, True, "Arial", 8, 17)
            ImprimirTexto(e, oRow("CodigoBarra"), Filas, 5, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoNumero(oRow("Cantidad"), True, 2), Filas, 200, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(oRow("Total"), False), Filas, 380, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(oRow("PrecioUnitario"), False), Filas, 290, False, "Arial", 8, 17)

            Filas = Filas + 1
        Next
        ImprimirTexto(e, Linea, Filas, 5, True, "Arial", 8, 17)
        ' The label goes at x 200 with True and the amount at Filas - 1, so the two share one row
        ' only if the True call moved Filas by one. The increment that follows leaves a blank row
        ' before the rule.
        ImprimirImporte(e, "TOTAL: ", Filas, 200, True, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(oFilaVent("Total"), False), Filas - 1, 380, True, "Arial", 8, 17)

        Filas = Filas + 1

        ImprimirTexto(e, Linea, Filas, 5, True, "Arial", 8, 17)

        ' Each tax row prints its name and TotalImpuesto, then its taxed base from
        ' TotalDiscriminado. For example "IVA 10%" contains "10" but not "5", so only the Gravado
        ' 10% line follows, while "IVA 5%" gets only the 5% line. A name with neither digit gets
        ' no base line.
        For Each oRow As DataRow In oDtImpuestos.Rows
            Dim sCadena As String = ""
            sCadena = oRow("Impuesto").ToString & ": "

            Dim sCadenaImporte As String = ""
            sCadenaImporte = CSistema.FormatoMoneda(oRow("TotalImpuesto"), False)

            ImprimirImporte(e, sCadena, Filas, 200, True, "Arial", 8, 17)
            ImprimirImporte(e, sCadenaImporte, Filas - 1, 370, False, "Arial", 8, 17)

            If oRow("Impuesto").ToString.Contains("10") Then
                sCadena = "Gravado 10%: "

                sCadenaImporte = CSistema.FormatoMoneda(oRow("TotalDiscriminado"), False)

                ImprimirImporte(e, sCadena, Filas, 200, True, "Arial", 8, 17)
                ImprimirImporte(e, sCadenaImporte, Filas - 1, 370, False, "Arial", 8, 17)

            End If
            If oRow("Impuesto").ToString.Contains("5") Then
                sCadena = "Gravado 5%: "

                sCadenaImporte = CSistema.FormatoMoneda(oRow("TotalDiscriminado"), False)

                ImprimirImporte(e, sCadena, Filas, 200, True, "Arial", 8, 17)
                ImprimirImporte(e, sCadenaImporte, Filas - 1, 370, False, "Arial", 8, 17)

            End If
        Next

        ImprimirTexto(e, Linea, Filas, 5, True, "Arial", 8, 17)

        ' Unlike the tax loop, each payment pair is followed by an explicit increment, so every
        ' payment method is followed by one extra row.
        For Each oRow As DataRow In dtFormaPago.Rows
            Dim sCadena As String = ""
            sCadena = oRow("FormaPago").ToString & ": "

            Dim sCadenaImporte As String = ""
            sCadenaImporte = CSistema.FormatoMoneda(oRow("Importe"), False)

            ImprimirImporte(e, sCadena, Filas, 200, True, "Arial", 8, 17)
            ImprimirImporte(e, sCadenaImporte, Filas - 1, 370, False, "Arial", 8, 17)

            Filas = Filas + 1
        Next

        ' A status of exactly "Pendiente" is shown as "Pendiente de Cobro"; any other value is
        ' printed as it is.
        If oFilaVent("Estado").ToString = "Pendiente" Then
            ImprimirTexto(e, "Pendiente de Cobro", Filas, 5, True, "Arial", 8, 17)
        Else
            ImprimirTexto(e, oFilaVent("Estado"), Filas, 5, True, "Arial", 8, 17)
        End If
        ' Blank lines separate the thank-you text, which is indented to x 30, from the status and
        ' leave rows under it before the closing rule.
        ImprimirTexto(e, " ", Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "### GRACIAS POR SU PREFERENCIA ###", Filas, 30, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Filas, 5, True, "Arial", 8, 17)

        Filas = Filas + 1
        ImprimirTexto(e, Linea, Filas, 5, True, "Arial", 8, 17)

    End Sub
    ''' <summary>
    ''' Every query here also carries vgIDEntidad. The ticket is looked up by its own IDTransaccion,
    ''' and the sale and taxes through the ticket's IDTransaccionVenta, so an empty ticket result
    ''' throws at once.
    ''' </summary>
    Private Sub TickeTimbradoStarSP700R(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim odtTicket As DataTable
        odtTicket = CSistema.ExecuteToDataTable("Select T.* From VTicket T Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim odtVenta As DataTable
        odtVenta = CSistema.ExecuteToDataTable("Select * From VVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & odtTicket.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)

        Dim oDtExpedicion As DataTable
        oDtExpedicion = CSistema.ExecuteToDataTable("Select * From VPuntoExpedicion Where IDEntidad=" & vgIDEntidad & " And ID = " & odtVenta.Rows(0)("IDPuntoExpedicion"), "", 30, True, True, True)

        Dim odtDetalle As DataTable
        ' Ordering by ID keeps items in stored order on paper.
        odtDetalle = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)

        Dim dtFormaPago As DataTable
        dtFormaPago = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim oDtImpuestos As DataTable
        oDtImpuestos = CSistema.ExecuteToDataTable("select * From VDetalleImpuesto Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & odtTicket.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)

        Dim Filas As Integer
        Dim Linea As String
        Filas = 1

        Linea = "----------------------------------------"

        ' The trade name is printed upper-cased and only when it is not empty, so the header has
        ' four or five centred lines.
        If vgLicenciaOtorgadoNombreFantasia <> "" Then ImprimirCentrado(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, Filas, 5, True, "Arial", 8)
        ImprimirCentrado(e, vgLicenciaOtorgadoRazonSocial, Filas, 5, True, "Arial", 8)
        ImprimirCentrado(e, "RUC: " & vgLicenciaOtorgadoRUC, Filas, 5, True, "Arial", 8)
        ImprimirCentrado(e, vgLicenciaOtorgadoDireccion, Filas, 5, True, "Arial", 8)
        ImprimirCentrado(e, "Tel: " + vgLicenciaOtorgadoTelefono, Filas, 5, True, "Arial", 8)

        ImprimirTexto(e, Linea, Filas, 5, True, "Arial", 8, 17)

        Dim oFilaExpedicion As DataRow

        oFilaExpedicion = oDtExpedicion.Rows(0)

        ImprimirTexto(e, "TIMBRADO Nro " & oFilaExpedicion("Timbrado"), Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "INICIO:" & oFilaExpedicion("InicioVigencia") & " - VTO:" & oFilaExpedicion("Vencimiento"), Filas, 5, True, "Arial", 8, 17)
        ' The invoice line takes CreditoContado and Comprobante7 from the sale row and is drawn
        ' with the title helper, which gets no font or size arguments here.
        ImprimirTextoTitulo(e, "FACTURA " & odtVenta.Rows(0)("CreditoContado") & " NRO: ### " & odtVenta.Rows(0)("Comprobante7"), Filas, 5, True)

        Dim oFilaVent As DataRow
        ' Here oFilaVent is the ticket row, not the sale row. Fecha, Total, Cliente, RUC,
        ' Direccion, Telefono, Estado and Numero therefore come from VTicket.
        oFilaVent = odtTicket.Rows(0)
        ImprimirTexto(e, "Fecha: " & oFilaVent("Fecha") & " -   Hora: " & oFilaVent("Hora"), Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, Linea, Filas, 5, True, "Arial", 8, 17)
        Dim dr As DataRow
        ' The header row reads Cant., Pr.Unit. and SubTotal, which the amounts below line up with
        ' at x 30, 200 and 380.
        dr = odtDetalle.Rows(0)
        ImprimirTexto(e, "Descripcion", Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Cant.         Pr.Unit.         SubTotal", Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, Linea, Filas, 5, True, "Arial", 8, 17)

        ' The description takes one row with True. Quantity, total and unit price follow on the
        ' next row with False, and the increment moves past them.
        For Each oRow As DataRow In odtDetalle.Rows
            ImprimirTexto(e, oRow("DescripcionTPV"), Filas, 5, True, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoNumero(oRow("Cantidad"), True, 2), Filas, 30, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(oRow("Total"), False), Filas, 380, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(oRow("PrecioUnitario"), False), Filas, 200, False, "Arial", 8, 17)
            Filas = Filas + 1
        Next

        ImprimirTexto(e, Linea, Filas, 5, True, "Arial", 8, 17)

        ' The label is at x 5 through ImprimirTexto and the amount at x 370 on Filas - 1, which
        ' assumes the label call advanced the cursor.
        ImprimirTexto(e, "TOTAL: ", Filas, 5, True, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(oFilaVent("Total"), False), Filas - 1, 370, True, "Arial", 8, 17)

        ImprimirTexto(e, Linea, Filas, 5, True, "Arial", 8, 17)

        ' Same tax layout as the first routine, with labels at x 5 and the base taken from
        ' TotalSinImpuestoRedondeado instead of TotalDiscriminado. No rule is drawn between taxes
        ' and payments.
        For Each oRow As DataRow In oDtImpuestos.Rows

            Dim sCadena As String = ""
            sCadena = oRow("Impuesto").ToString & ": "

            Dim sCadenaImporte As String = ""
            sCadenaImporte = CSistema.FormatoMoneda(oRow("TotalImpuesto"), False)
            ImprimirTexto(e, sCadena, Filas, 5, True, "Arial", 8, 17)
            ImprimirImporte(e, sCadenaImporte, Filas - 1, 370, False, "Arial", 8, 17)

            If oRow("Impuesto").ToString.Contains("10") Then
                sCadena = "Gravado 10%: "

                sCadenaImporte = CSistema.FormatoMoneda(oRow("TotalSinImpuestoRedondeado"), False)

                ImprimirTexto(e, sCadena, Filas, 5, True, "Arial", 8, 17)
                ImprimirImporte(e, sCadenaImporte, Filas - 1, 370, False, "Arial", 8, 17)

            End If
            If oRow("Impuesto").ToString.Contains("5") Then
                sCadena = "Gravado 5%: "

                sCadenaImporte = CSistema.FormatoMoneda(oRow("TotalSinImpuestoRedondeado"), False)

                ImprimirTexto(e, sCadena, Filas, 5, True, "Arial", 8, 17)
                ImprimirImporte(e, sCadenaImporte, Filas - 1, 370, False, "Arial", 8, 17)

            End If


        Next

        ' Each payment method gets its label at x 5 and its amount at x 370 on the same row, then
        ' an explicit row advance.
        For Each oRow As DataRow In dtFormaPago.Rows

            Dim sCadena As String = ""
            sCadena = oRow("FormaPago").ToString & ": "

            Dim sCadenaImporte As String = ""
            sCadenaImporte = CSistema.FormatoMoneda(oRow("Importe"), False)

            ImprimirTexto(e, sCadena, Filas, 5, True, "Arial", 8, 17)
            ImprimirImporte(e, sCadenaImporte, Filas - 1, 370, False, "Arial", 8, 17)

            Filas = Filas + 1
        Next

        ' Takes back one row advance from the payment loop. With no payment rows, Filas is left
        ' as it is.
        If dtFormaPago.Rows.Count > 0 Then Filas = Filas - 1

        ImprimirTexto(e, Linea, Filas, 5, True, "Arial", 8, 17)
        ' The client block comes after the payments and reads all of its fields from the ticket
        ' row.
        ImprimirTexto(e, "Cliente: " & oFilaVent("Cliente"), Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "RUC: " & oFilaVent("RUC"), Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Dir: " & oFilaVent("Direccion"), Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Tel: " & oFilaVent("Telefono"), Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, Linea, Filas, 5, True, "Arial", 8, 17)

        ' The ticket number is passed through FormatSeisDigito and followed by the status, where
        ' "Pendiente" becomes "Pendiente de Cobro".
        If oFilaVent("Estado").ToString = "Pendiente" Then
            ImprimirTexto(e, "TICKET NRO: " & CSistema.FormatSeisDigito(oFilaVent("Numero")) & " - Pendiente de Cobro", Filas, 5, True, "Arial", 8, 17)
        Else
            ImprimirTexto(e, "TICKET NRO: " & CSistema.FormatSeisDigito(oFilaVent("Numero")) & " - " & oFilaVent("Estado"), Filas, 5, True, "Arial", 8, 17)
        End If

        ' Fixed copy labels print on every page of this layout, whatever the sale's state.
        ImprimirTexto(e, "ORIGINAL: CLIENTE", Filas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "DUPLICADO: ARCHIVO TRIBUTARIO", Filas, 5, True, "Arial", 8, 17)

        ImprimirTexto(e, Linea, Filas, 5, True, "Arial", 8, 17)

        ImprimirTexto(e, "### GRACIAS POR SU PREFERENCIA ###", Filas, 30, True, "Arial", 8, 17)

        ImprimirTexto(e, Linea, Filas, 5, True, "Arial", 8, 17)


    End Sub

End Class
