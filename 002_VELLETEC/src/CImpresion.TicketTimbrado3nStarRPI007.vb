' Lays out two sale receipts on a print page: a stamped invoice-style ticket in
' TicketTimbrado3nStarRPI007 and a plain sale ticket in TicketVentaEpsonTMU that declares itself
' not valid for IVA. Each method queries the database views it needs for the current IDTransaccion
' within vgIDEntidad. It then moves a shared row counter, vLinea, down the page. That counter is
' passed with a font, size and x offset to the ImprimirTexto3NSTAR80, ImprimirCentrado3NSTAR80 and
' ImprimirImporte3NSTAR80 helpers. Cells drawn with the same vLinea value land side by side, which
' is how the multi-column detail, total and payment rows are built. IDTransaccion must be set
' before the print page event runs, and the header is taken from the vgLicenciaOtorgado globals.
Imports System.Drawing.Printing

Partial Public Class CImpresion

#Region "DATOS"

#End Region

    REM M3nStarRPI007
#Region "TICKET M3nStarRPI007"

    Private Sub TicketTimbrado3nStarRPI007(e As PrintPageEventArgs)

        'Select para traer la capera
        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select T.* From VTicket T Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        ' The sale is found through the ticket's IDTransaccionVenta, and the expedition point is
        ' then found through the sale. The ticket query must return a row before this line can
        ' run, and so must the sale query before the next one.
        Dim dtVenta As DataTable = CSistema.ExecuteToDataTable("Select * From VVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dtTicket.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)

        Dim dtPuntoExpedicion As DataTable = CSistema.ExecuteToDataTable("Select * From VPuntoExpedicion Where IDEntidad=" & vgIDEntidad & " And ID = " & dtVenta.Rows(0)("IDPuntoExpedicion"), "", 30, True, True, True)


        ' Detail lines and payments are keyed by the ticket transaction. Taxes below are keyed by
        ' the sale transaction taken from the ticket row.
        Dim dtDetalle As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)
        Dim dtFormasPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtImp As DataTable = CSistema.ExecuteToDataTable("select * From VDetalleImpuesto Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dtTicket.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)

        ' vLinea is the row position shared by every print call in this method. It starts at the
        ' first row and only grows.
        Dim vLinea As Integer = 1
        Dim vLinearaya As String = "-----------------------------------------------------------------------------------------------------"

        ' The trade name line is skipped entirely when it is empty, so the razón social then
        ' becomes the first printed row.
        If vgLicenciaOtorgadoNombreFantasia <> "" Then
            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, vLinea, 0, True, "Arial", FontStyle.Bold, 14, 1)
        End If

        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial, vLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ImprimirCentrado3NSTAR80(e, "RUC: " & vgLicenciaOtorgadoRUC, vLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoDireccion, vLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ImprimirCentrado3NSTAR80(e, "Tel: " & vgLicenciaOtorgadoTelefono, vLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)


        ImprimirTexto3NSTAR80(e, vLinearaya, vLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)


        Dim drP As DataRow = dtPuntoExpedicion.Rows(0)
        ' The stamp number and its validity dates come from the expedition point row of the sale,
        ' not from the license globals.
        ImprimirTexto3NSTAR80(e, "TIMBRADO Nro " & drP("Timbrado"), vLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "INICIO:" & drP("InicioVigencia") & " - VTO:" & drP("Vencimiento"), vLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)

        ' The CreditoContado value of the sale is shown as the invoice type, followed by its
        ' Comprobante7 number.
        ImprimirTexto3NSTAR80(e, "FACTURA " & dtVenta.Rows(0)("CreditoContado") & " NRO: ### " & dtVenta.Rows(0)("Comprobante7"), vLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)

        Dim dr As DataRow = dtTicket.Rows(0)
        ImprimirTexto3NSTAR80(e, "Fecha: " & dr("Fecha") & " -   Hora: " & dr("Hora"), vLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, vLinearaya, vLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        Dim druni As DataRow = dtDetalle.Rows(0)

        ImprimirTexto3NSTAR80(e, "Descripcion", vLinea, 0, True, "Arial", 10, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Cant.                  Pr.Unit.            SubTotal", vLinea, 0, True, "Arial", 10, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, vLinearaya, vLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' Each detail row prints its description on one row, then quantity, total and unit price
        ' as cells of the next row. The cells go at x offsets 25, 240 and 140, so their print
        ' order does not change their columns.
        For Each drDetalle As DataRow In dtDetalle.Rows


            ImprimirTexto3NSTAR80(e, drDetalle("DescripcionTPV"), vLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoNumero(drDetalle("Cantidad"), True, 2), vLinea, 25, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(drDetalle("Total"), False), vLinea, 240, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(drDetalle("PrecioUnitario"), False), vLinea, 140, False, "Arial", 8, FontStyle.Regular, 17)
            ' The explicit increment steps vLinea past the amount cells of this detail line before
            ' the next item starts.
            vLinea = vLinea + 1

        Next

        ImprimirTexto3NSTAR80(e, vLinearaya, vLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ' The label at x 5 and the amount at x 240 share one vLinea value, so "TOTAL:" and the
        ' ticket total appear on one row.
        ImprimirTexto3NSTAR80(e, "TOTAL: ", vLinea, 5, False, "Arial", 8, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(dr("Total"), False), vLinea, 240, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, vLinearaya, vLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' Each tax row prints its name and TotalImpuesto amount. It then prints the taxable base,
        ' TotalSinImpuestoRedondeado, under a fixed heading chosen by substring.
        For Each dri As DataRow In dtImp.Rows

            Dim vImpuesto As String = dri("Impuesto").ToString & ": "
            Dim vTotal As String = CSistema.FormatoMoneda(dri("TotalImpuesto"), False)
            ImprimirTexto3NSTAR80(e, vImpuesto, vLinea, 5, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, vTotal, vLinea, 240, True, "Arial", 8, FontStyle.Regular, 17)

            ' A tax name containing "10" gets the "Gravado 10%" base line. The test is a plain
            ' substring match on the text, not a numeric comparison.
            If dri("Impuesto").ToString.Contains("10") = True Then
                vImpuesto = "Gravado 10%: "
                vTotal = CSistema.FormatoMoneda(dri("TotalSinImpuestoRedondeado"), False)
                ImprimirTexto3NSTAR80(e, vImpuesto, vLinea, 5, False, "Arial", 8, FontStyle.Regular, 17)
                ImprimirImporte3NSTAR80(e, vTotal, vLinea, 240, True, "Arial", 8, FontStyle.Regular, 17)
            End If
            ' This is a separate If rather than an ElseIf. A name containing both "10" and "5"
            ' would therefore print both base lines.
            If dri("Impuesto").ToString.Contains("5") = True Then
                vImpuesto = "Gravado 5%: "
                vTotal = CSistema.FormatoMoneda(dri("TotalSinImpuestoRedondeado"), False)
                ImprimirTexto3NSTAR80(e, vImpuesto, vLinea, 5, False, "Arial", 8, FontStyle.Regular, 17)
                ImprimirImporte3NSTAR80(e, vTotal, vLinea, 240, True, "Arial", 8, FontStyle.Regular, 17)
            End If

        Next
        ' This extra step separates the tax block from the payment block.
        vLinea = vLinea + 1
        For Each drFormaPago As DataRow In dtFormasPago.Rows

            Dim vFormaPago As String = drFormaPago("FormaPago").ToString & ": "
            Dim vImporte As String = CSistema.FormatoMoneda(drFormaPago("Importe"), False)
            ' vLinea is advanced before each payment row is drawn. This differs from the EPSON
            ' layout, which advances after each one.
            vLinea = vLinea + 1
            ImprimirTexto3NSTAR80(e, vFormaPago, vLinea, 5, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, vImporte, vLinea, 240, False, "Arial", 8, FontStyle.Regular, 17)

        Next

        vLinea = vLinea + 1

        ImprimirTexto3NSTAR80(e, vLinearaya, vLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Cliente: " & dr("Cliente"), vLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "RUC: " & dr("RUC"), vLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Dir: " & dr("Direccion"), vLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Tel: " & dr("Telefono"), vLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, vLinearaya, vLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' A ticket whose Estado is exactly "Pendiente" is printed as pending collection. Any other
        ' state is printed as stored.
        If dr("Estado").ToString = "Pendiente" Then
            ImprimirTexto3NSTAR80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(dr("Numero")) & " - Pendiente de Cobro", vLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)
        Else
            ImprimirTexto3NSTAR80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(dr("Numero")) & " - " & dr("Estado"), vLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)
        End If

        ' These two fixed lines label who keeps which copy of the stamped ticket.
        ImprimirTexto3NSTAR80(e, "ORIGINAL: CLIENTE", vLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "DUPLICADO: ARCHIVO TRIBUTARIO", vLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, vLinearaya, vLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ' The closing message is framed by separator rules above and below.
        ImprimirCentrado3NSTAR80(e, "### GRACIAS POR SU PREFERENCIA ###", vLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ImprimirTexto3NSTAR80(e, vLinearaya, vLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)


    End Sub

#End Region

    REM TICKET EPSON TMU220
#Region "TICKET EPSON TMU220"

    ''' <summary>
    ''' Prints a non-fiscal sale ticket. It has an optional company header, lines with barcode,
    ''' discount and total columns, payments, an optional observation and an optional system footer.
    ''' </summary>
    Private Sub TicketVentaEpsonTMU(e As PrintPageEventArgs)

        'Select para traer la capera
        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        ' Detail rows are ordered by ID so items print in the order they were stored.
        Dim dtDetalle As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)
        Dim dtFormasPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim vLinea As Integer = 1
        Dim vLineaRaya As String = "-------------------------------------------------------------------------------------------------"
        ' This string only feeds the width test below and is never printed. Its padding spaces
        ' plus "- RUC: " add more than twenty characters, so the single-line header is chosen only
        ' for very short names and RUCs.
        Dim vNombreRazonSocial As String = vgLicenciaOtorgadoRazonSocial & "                - RUC: " & vgLicenciaOtorgadoRUC

        ' With no detail rows the method returns before drawing anything, so an empty ticket
        ' produces a blank page. The check also runs before the ticket row is read.
        If dtDetalle.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim dr As DataRow = dtTicket.Rows(0)

        ' A missing setting is written back as True, so the company header prints by default. The
        ' check on the next line and any later read of this configuration then see True.
        If IsDBNull(vgConfiguracionesTPV("ImprimirDatoEmpresaTicket")) = True Then
            vgConfiguracionesTPV("ImprimirDatoEmpresaTicket") = True
        End If

        If vgConfiguracionesTPV("ImprimirDatoEmpresaTicket") = True Then
            ' Entity 135 gets a fixed three-line header at size 11 in place of the trade name.
            If vgIDEntidad = 135 Then
                ImprimirCentrado3NSTAR80(e, "LA ESQUINA", vLinea, 0, True, "Arial", FontStyle.Regular, 11, 17)
                ImprimirCentrado3NSTAR80(e, "CAFETERIA", vLinea, 0, True, "Arial", FontStyle.Regular, 11, 17)
                ImprimirCentrado3NSTAR80(e, "GOURMET", vLinea, 0, True, "Arial", FontStyle.Regular, 11, 17)
            Else
                ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoNombreFantasia, vLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)
            End If
            ' When the padded test string exceeds 35 characters, the name and RUC go on two size 8
            ' rows. Otherwise they are joined on one size 7 row.
            If vNombreRazonSocial.Length > 35 Then
                ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial, vLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)
                ImprimirCentrado3NSTAR80(e, "RUC: " & vgLicenciaOtorgadoRUC, vLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)
            Else
                ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial & " - RUC: " & vgLicenciaOtorgadoRUC, vLinea, 0, True, "Arial", FontStyle.Regular, 7, 17)
            End If
        Else
            ' Without the company header the ticket number leads the page in bold. It is printed
            ' again after the separator below, so it appears twice.
            ImprimirCentrado3NSTAR80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(dr("Numero")), vLinea, 0, True, "Arial", FontStyle.Bold, 9, 17)
        End If

        ' Entity 150 prints a fixed two-line address. Every other entity prints the license
        ' address.
        If vgIDEntidad = 150 Then
            ImprimirCentrado3NSTAR80(e, "Avda. Ejemplo esq.", vLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)
            ImprimirCentrado3NSTAR80(e, "Calle Ficticia (Centro Comercial)", vLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)
        Else
            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoDireccion, vLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)
        End If

        ' The phone here comes from the TPV configuration, unlike the stamped ticket, which uses
        ' the license phone.
        ImprimirCentrado3NSTAR80(e, "Tel: " & vgConfiguracionesTPV("TelefonoTicket"), vLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ImprimirTexto3NSTAR80(e, vLineaRaya, vLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(dr("Numero")), vLinea, 0, True, "Arial", 8, FontStyle.Bold, 17)
        ImprimirTexto3NSTAR80(e, "Fecha: " & dr("Fecha") & "   -   Hora: " & dr("Hora"), vLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Cliente: " & dr("Cliente"), vLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)

        ' This applies the same Pendiente rule as the stamped ticket, but prefixes the line with
        ' "Estado:".
        If dr("Estado").ToString = "Pendiente" Then
            ImprimirTexto3NSTAR80(e, "Estado: Pendiente de Cobro", vLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)
        Else
            ImprimirTexto3NSTAR80(e, "Estado: " & dr("Estado"), vLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)
        End If

        ImprimirTexto3NSTAR80(e, vLineaRaya, vLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        Dim druni As DataRow = dtDetalle.Rows(0)
        ImprimirTexto3NSTAR80(e, "Descripcion", vLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Cod. Barra    Cant.      Pr.Unit.    Desc.       Total", vLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, vLineaRaya, vLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        Dim vPorcentajeDescuento As String


        ' Each item prints its description on one row. Barcode, quantity, unit price, discount and
        ' total then form the next row at x offsets 0, 90, 150, 190 and 245.
        For Each dr1 As DataRow In dtDetalle.Rows

            ImprimirTexto3NSTAR80(e, dr1("Descripcion"), vLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)
            Dim vCodigoBarra As String = dr1("CodigoBarra").ToString
            ' Only barcodes longer than 8 characters are shortened, to "*" plus their last 7
            ' characters. For example, the 13-character "7840001234567" becomes "*1234567", while
            ' an 8-character code prints unchanged.
            If vCodigoBarra.Length > 8 Then
                vCodigoBarra = "*" & vCodigoBarra.Substring(vCodigoBarra.Length - 7, 7)
            End If
            ' This cell uses the plain ImprimirTexto helper, which takes no font style argument,
            ' unlike the other cells of the row.
            ImprimirTexto(e, vCodigoBarra, vLinea, 0, False, "Arial", 8, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoNumero(dr1("Cantidad"), True, 2), vLinea, 90, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(dr1("PrecioUnitario"), False), vLinea, 150, False, "Arial", 8, FontStyle.Regular, 17)
            ' The discount percentage is formatted with two decimals and then suffixed with "%".
            ' For example, a discount of 10 prints as the formatted number followed by the percent
            ' sign.
            vPorcentajeDescuento = CSistema.FormatoNumero(dr1("PorcentajeDescuento"), True, 2)
            vPorcentajeDescuento = vPorcentajeDescuento & "%"
            ImprimirImporte3NSTAR80(e, vPorcentajeDescuento, vLinea, 190, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(dr1("Total"), False), vLinea, 245, True, "Arial", 8, FontStyle.Regular, 17)

        Next

        ImprimirTexto3NSTAR80(e, vLineaRaya, vLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "TOTAL: ", vLinea, 5, False, "Arial", 8, FontStyle.Bold, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(dr("Total"), False), vLinea, 245, True, "Arial", 8, FontStyle.Bold, 17)


        ' After each payment row, vLinea is advanced and a separator rule is drawn. Each payment
        ' therefore ends with its own rule.
        For Each drFormaPago As DataRow In dtFormasPago.Rows

            Dim vFormaPago As String = drFormaPago("FormaPago").ToString & ": "
            Dim vImporte As String = CSistema.FormatoMoneda(drFormaPago("Importe"), False)


            ImprimirTexto3NSTAR80(e, vFormaPago, vLinea, 5, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, vImporte, vLinea, 245, False, "Arial", 8, FontStyle.Regular, 17)
            vLinea = vLinea + 1
            ImprimirTexto3NSTAR80(e, vLineaRaya, vLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        Next


        If dr("Observacion").ToString IsNot Nothing Then
            ' The observation prints only when its text is not empty. If there were no payments,
            ' no rule follows the total yet, so one is drawn first to keep the block separated.
            If dr("Observacion").ToString.Length > 0 Then

                If dtFormasPago.Rows.Count = 0 Then
                    ImprimirTexto3NSTAR80(e, vLineaRaya, vLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)
                End If

                ImprimirTexto3NSTAR80(e, "Observación: " & dr("Observacion"), vLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)

            End If
        End If

        ImprimirTexto3NSTAR80(e, vLineaRaya, vLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ' The footer states that the ticket is not valid for IVA. This separates it from the
        ' stamped invoice layout above.
        ImprimirCentrado3NSTAR80(e, "Comprobante no valido para el IVA", vLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ImprimirCentrado3NSTAR80(e, "### GRACIAS POR SU PREFERENCIA ###", vLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)

        ' Like the header setting, a missing value is stored as True, so the system footer prints
        ' unless it is explicitly set to False.
        If IsDBNull(vgConfiguracionesTPV("ImprimirSistema")) = True Then
            vgConfiguracionesTPV("ImprimirSistema") = True
        End If

        If vgConfiguracionesTPV("ImprimirSistema") = True Then
            ImprimirCentrado3NSTAR80(e, "### Usamos TELMEDOR TPV ###", vLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)
            ImprimirCentrado3NSTAR80(e, "www.ticketera.example", vLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)
        End If

        ImprimirTexto3NSTAR80(e, vLineaRaya, vLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' Printing an empty text row after the final rule leaves one blank row at the bottom of
        ' the ticket.
        ImprimirTexto3NSTAR80(e, "", vLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)


    End Sub

#End Region


End Class
