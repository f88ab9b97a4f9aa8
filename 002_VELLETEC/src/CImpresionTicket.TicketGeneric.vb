' Draws two ticket layouts on a print page from the PrintPageEventArgs it is given. Both load rows
' for vgIDEntidad and IDTransaccion through CSistema.ExecuteToDataTable, then draw top to bottom
' with one row counter, vLinea, passed to ImprimirCentradoGeneric, ImprimirTextoGeneric and
' ImprimirImporteGeneric. TicketGeneric prints a plain ticket: issuer header, ticket data, items,
' total, payments and a note that it is not valid for IVA. TicketTimbradoGeneric follows the
' ticket to its sale and the sale's expedition point to print timbrado and invoice data, adds tax
' lines, and moves client and ticket status to the bottom. In both, an amount that follows a label
' printed with the flag True is drawn at vLinea - 1, so it sits on the label's row.
Imports System.Drawing.Printing

Partial Public Class CImpresionTicket

#Region "VARIABLES"

#End Region

#Region "FUNCIONES GENERALES"

    ''' <summary>
    ''' Permite invocar a un de ticket personalizable
    ''' </summary>
    ''' <param name="e">PrintPageEventArgs</param>
    Private Sub TicketGeneric(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        ' All three queries are keyed by the same entity and transaction, so header, items and
        ' payments come from one ticket; the detail query is ordered by ID so items print in that
        ' order.
        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtDetalleTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        'Variables Locales
        Dim vLinea As Integer = 1
        ' Forty dashes, printed as a separator row between sections.
        Dim vBorde As String = "----------------------------------------"
        Dim Datos As String = ""

        'Conceptos Iniciales
        Datos = vgLicenciaOtorgadoRazonSocial & " - RUC: " & vgLicenciaOtorgadoRUC
        ' The fantasy name is always printed first and centered; Datos is only used to decide how
        ' the legal name and RUC are laid out.
        ImprimirCentradoGeneric(e, vgLicenciaOtorgadoNombreFantasia, vLinea, 5, True, "Arial", 8)
        ' When the combined legal name and RUC text is over 35 characters, they go on two centered
        ' rows. For example, a 30-character name gives 30 + 8 for " - RUC: " + a 10-character RUC
        ' = 48, so it splits.
        If Datos.Length > 35 Then
            ImprimirCentradoGeneric(e, vgLicenciaOtorgadoRazonSocial, vLinea, 5, True, "Arial", 8)
            ImprimirCentradoGeneric(e, " RUC: " & vgLicenciaOtorgadoRUC, vLinea, 5, True, "Arial", 8)
        Else
            ImprimirCentradoGeneric(e, vgLicenciaOtorgadoRazonSocial & " - RUC: " & vgLicenciaOtorgadoRUC, vLinea, 5, True, "Arial", 8)
        End If

        ' Unlike TicketTimbradoGeneric, the phone comes from the TPV setting TelefonoTicket rather
        ' than the licence phone.
        ImprimirCentradoGeneric(e, vgLicenciaOtorgadoDireccion, vLinea, 5, True, "Arial", 8)
        ImprimirCentradoGeneric(e, "Tel: " & vgConfiguracionesTPV("TelefonoTicket"), vLinea, 5, True, "Arial", 8)
        ImprimirTextoGeneric(e, vBorde, vLinea, 5, True, "Arial", 8, 17)

        ' The header row is read from the first ticket row, so the ticket query must return at
        ' least one row or this indexer throws.
        Dim oRow As DataRow = dtTicket.Rows(0)
        ImprimirTextoGeneric(e, "TICKET NRO: " & CSistema.FormatSeisDigito(oRow("Numero")), vLinea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "Fecha: " & oRow("Fecha") & "   -   Hora: " & oRow("Hora"), vLinea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "Cliente: " & oRow("Cliente"), vLinea, 5, True, "Arial", 8, 17)
        ' A "Pendiente" state is expanded to "Pendiente de Cobro". Any other state text is printed
        ' as it stands.
        If oRow("Estado").ToString = "Pendiente" Then
            ImprimirTextoGeneric(e, "Estado: Pendiente de Cobro", vLinea, 5, True, "Arial", 8, 17)
        Else
            ImprimirTextoGeneric(e, "Estado: " & oRow("Estado"), vLinea, 5, True, "Arial", 8, 17)
        End If
        ImprimirTextoGeneric(e, vBorde, vLinea, 5, True, "Arial", 8, 17)

        'Productos Vendidos
        Dim oRowPrimerDetalle As DataRow = dtDetalleTicket.Rows(0)

        ImprimirTextoGeneric(e, "Descripcion", vLinea, 5, True, "Arial", 8, 17)
        ' The column captions line up with the x positions used in the item loop: quantity at 200,
        ' unit price at 290 and subtotal at 390.
        ImprimirTextoGeneric(e, "Cod. Bar.      Cant. Pr.Unit.   SubTotal", vLinea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, vBorde, vLinea, 5, True, "Arial", 8, 17)

        Dim oRowDetalle As DataRow
        For Each oRowDetalle In dtDetalleTicket.Rows

            ' The description takes a full row. Barcode, quantity, subtotal and unit price then
            ' share the next row, which the manual increment below closes. Each item therefore
            ' uses two rows.
            ImprimirTextoGeneric(e, oRowDetalle("DescripcionTPV"), vLinea, 5, True, "Arial", 8, 17)
            ImprimirTextoGeneric(e, oRowDetalle("CodigoBarra"), vLinea, 5, False, "Arial", 8, 17)
            ImprimirImporteGeneric(e, CSistema.FormatoNumero(oRowDetalle("Cantidad"), True, 2), vLinea, 200, False, "Arial", 8, 17)
            ' The subtotal is drawn before the unit price, but each value has its own x position,
            ' so call order does not change the layout.
            ImprimirImporteGeneric(e, CSistema.FormatoMoneda(oRowDetalle("Total"), False), vLinea, 390, False, "Arial", 8, 17)
            ImprimirImporteGeneric(e, CSistema.FormatoMoneda(oRowDetalle("PrecioUnitario"), False), vLinea, 290, False, "Arial", 8, 17)
            vLinea = vLinea + 1

        Next
        ImprimirTextoGeneric(e, vBorde, vLinea, 5, True, "Arial", 8, 17)

        'Total
        ImprimirTextoGeneric(e, "TOTAL: ", vLinea, 5, True, "Arial", 8, 17)
        ' The ticket total is drawn one row up, beside the "TOTAL: " label just printed, at the
        ' same x as the item subtotals.
        ImprimirImporteGeneric(e, CSistema.FormatoMoneda(oRow("Total"), False), vLinea - 1, 390, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, vBorde, vLinea, 5, True, "Arial", 8, 17)

        '0005: Forma de pago    
        Dim NombreFormaPagoDetalle As String
        Dim ImporteReciboDetalle As String
        Dim oRowFormaPago As DataRow
        For Each oRowFormaPago In dtFormaPago.Rows

            ' Each grouped payment form is printed as "name: " at x 200 with its amount at x 390
            ' on the same row, followed by a manual row increment.
            NombreFormaPagoDetalle = oRowFormaPago("FormaPago").ToString & ": "
            ImporteReciboDetalle = CSistema.FormatoMoneda(oRowFormaPago("Importe"), False)

            ImprimirImporteGeneric(e, NombreFormaPagoDetalle, vLinea, 200, True, "Arial", 8, 17)
            ImprimirImporteGeneric(e, ImporteReciboDetalle, vLinea - 1, 390, False, "Arial", 8, 17)
            vLinea = vLinea + 1
        Next

        ' Fixed x offsets of 45 and 30, rather than ImprimirCentradoGeneric, place these two
        ' closing lines.
        ImprimirTextoGeneric(e, "Comprobante no valido para el IVA", vLinea, 45, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "### GRACIAS POR SU PREFERENCIA ###", vLinea, 30, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, vBorde, vLinea, 5, True, "Arial", 8, 17)

        ' Nine empty rows and a final "." extend the drawn content further down the page past the
        ' closing separator.
        ImprimirTextoGeneric(e, "", vLinea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "", vLinea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "", vLinea, 5, True, "Arial", 8, 17)

        ImprimirTextoGeneric(e, "", vLinea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "", vLinea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "", vLinea, 5, True, "Arial", 8, 17)

        ImprimirTextoGeneric(e, "", vLinea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "", vLinea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "", vLinea, 5, True, "Arial", 8, 17)

        ImprimirTextoGeneric(e, ".", vLinea, 5, True, "Arial", 8, 17)

    End Sub

    ''' <summary>
    ''' Permite invocar a un Ticket de Venta Timbrada Personalizable
    ''' </summary>
    Private Sub TicketTimbradoGeneric(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        'Totales del Ticket/Venta/Detalles
        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select T.* From VTicket T Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        ' The lookups are chained. The sale comes from the ticket's IDTransaccionVenta, and the
        ' expedition point from the sale's IDPuntoExpedicion, so each earlier query must return a
        ' row before the next one can be built.
        Dim dtVenta As DataTable = CSistema.ExecuteToDataTable("Select * From VVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dtTicket.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)
        Dim dtPuntoExpedicion As DataTable = CSistema.ExecuteToDataTable("Select * From VPuntoExpedicion Where IDEntidad=" & vgIDEntidad & " And ID = " & dtVenta.Rows(0)("IDPuntoExpedicion"), "", 30, True, True, True)
        ' Unlike TicketGeneric, this detail query has no Order By, so items print in the order the
        ' view returns them.
        Dim dtDetalleTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        ' Taxes are read for the sale transaction, not the ticket transaction.
        Dim dtImpuesto As DataTable = CSistema.ExecuteToDataTable("select * From VDetalleImpuesto Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dtTicket.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)

        'Variables Locales
        Dim vLinea As Integer = 1
        Dim vBorde As String = "----------------------------------------"

        'Conceptos Iniciales
        If vgLicenciaOtorgadoNombreFantasia <> "" Then

            ' The fantasy name is printed in upper case, and only when it is not empty. Otherwise
            ' the header starts with the legal name.
            ImprimirCentradoGeneric(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, vLinea, 5, True, "Arial", 8)
        End If

        ImprimirCentradoGeneric(e, vgLicenciaOtorgadoRazonSocial, vLinea, 5, True, "Arial", 8)
        ImprimirCentradoGeneric(e, "RUC: " & vgLicenciaOtorgadoRUC, vLinea, 5, True, "Arial", 8)
        ImprimirCentradoGeneric(e, vgLicenciaOtorgadoDireccion, vLinea, 5, True, "Arial", 8)
        ' The phone here is the licence phone, not the TPV TelefonoTicket setting used by
        ' TicketGeneric.
        ImprimirCentradoGeneric(e, "Tel: " & vgLicenciaOtorgadoTelefono, vLinea, 5, True, "Arial", 8)
        ImprimirTextoGeneric(e, vBorde, vLinea, 5, True, "Arial", 8, 17)

        'Datos del Timbrado
        Dim oRow As DataRow
        ' Timbrado number and validity dates come from the sale's expedition point row.
        oRow = dtPuntoExpedicion.Rows(0)

        ImprimirTextoGeneric(e, "TIMBRADO Nro " & oRow("Timbrado"), vLinea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "INICIO:" & oRow("InicioVigencia") & " - VTO:" & oRow("Vencimiento"), vLinea, 5, True, "Arial", 8, 17)

        ' Invoice type and number come from the first sale row.
        ImprimirTextoGeneric(e, "FACTURA " & dtVenta.Rows(0)("CreditoContado") & " NRO: " & dtVenta.Rows(0)("Factura"), vLinea, 5, True, "Arial", 8, 17)
        Dim oRowTicket As DataRow = dtTicket.Rows(0)
        ImprimirTextoGeneric(e, "Fecha: " & oRowTicket("Fecha") & " -   Hora: " & oRowTicket("Hora"), vLinea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, vBorde, vLinea, 5, True, "Arial", 8, 17)


        'Productos Vendidos
        Dim oRowPrimerDetalle As DataRow = dtDetalleTicket.Rows(0)

        ImprimirTextoGeneric(e, "Descripcion", vLinea, 5, True, "Arial", 8, 17)
        ' The subtotal column in this layout is at x 380, ten units left of TicketGeneric, and the
        ' caption spacing differs to match.
        ImprimirTextoGeneric(e, "Cod. Bar.      Cant. Pr.Unit. SubTotal", vLinea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, vBorde, vLinea, 5, True, "Arial", 8, 17)


        Dim oRowDetalle As DataRow
        For Each oRowDetalle In dtDetalleTicket.Rows

            ImprimirTextoGeneric(e, oRowDetalle("DescripcionTPV"), vLinea, 5, True, "Arial", 8, 17)
            ImprimirTextoGeneric(e, oRowDetalle("CodigoBarra"), vLinea, 5, False, "Arial", 8, 17)
            ImprimirImporteGeneric(e, CSistema.FormatoNumero(oRowDetalle("Cantidad"), True, 2), vLinea, 200, False, "Arial", 8, 17)
            ImprimirImporteGeneric(e, CSistema.FormatoMoneda(oRowDetalle("Total"), False), vLinea, 380, False, "Arial", 8, 17)
            ImprimirImporteGeneric(e, CSistema.FormatoMoneda(oRowDetalle("PrecioUnitario"), False), vLinea, 290, False, "Arial", 8, 17)
            vLinea = vLinea + 1

        Next
        ImprimirTextoGeneric(e, vBorde, vLinea, 5, True, "Arial", 8, 17)

        'Total
        ImprimirTextoGeneric(e, "TOTAL: ", vLinea, 5, True, "Arial", 8, 17)
        ' The ticket total is placed on the "TOTAL: " label's row at x 380, aligned with the item
        ' subtotals above.
        ImprimirImporteGeneric(e, CSistema.FormatoMoneda(oRowTicket("Total"), False), vLinea - 1, 380, True, "Arial", 8, 17)

        ImprimirTextoGeneric(e, vBorde, vLinea, 5, True, "Arial", 8, 17)

        'Impuestos
        Dim NombreImpuesto As String
        Dim ImporteImpuesto As String
        Dim oRowImpuesto As DataRow
        ' Each tax row prints "name: " and its TotalImpuesto. No manual increment follows, so the
        ' row count depends only on the label calls.
        For Each oRowImpuesto In dtImpuesto.Rows

            NombreImpuesto = oRowImpuesto("Impuesto").ToString & ": "
            ImporteImpuesto = CSistema.FormatoMoneda(oRowImpuesto("TotalImpuesto"), False)
            ImprimirTextoGeneric(e, NombreImpuesto, vLinea, 5, True, "Arial", 8, 17)
            ImprimirImporteGeneric(e, ImporteImpuesto, vLinea - 1, 370, False, "Arial", 8, 17)

            ' A tax whose name contains "10" also prints its taxed base,
            ' TotalSinImpuestoRedondeado, as "Gravado 10%". For example, "IVA 10%" yields two
            ' rows: the tax amount, then the base.
            If oRowImpuesto("Impuesto").ToString.Contains("10") = True Then

                NombreImpuesto = "Gravado 10%: "
                ImporteImpuesto = CSistema.FormatoMoneda(oRowImpuesto("TotalSinImpuestoRedondeado"), False)
                ImprimirTextoGeneric(e, NombreImpuesto, vLinea, 5, True, "Arial", 8, 17)
                ImprimirImporteGeneric(e, ImporteImpuesto, vLinea - 1, 370, False, "Arial", 8, 17)

            End If

            ' This is a separate substring test, not an Else branch, so a name containing "5" adds
            ' a "Gravado 5%" row with the same base column.
            If oRowImpuesto("Impuesto").ToString.Contains("5") = True Then

                NombreImpuesto = "Gravado 5%: "
                ImporteImpuesto = CSistema.FormatoMoneda(oRowImpuesto("TotalSinImpuestoRedondeado"), False)
                ImprimirTextoGeneric(e, NombreImpuesto, vLinea, 5, True, "Arial", 8, 17)
                ImprimirImporteGeneric(e, ImporteImpuesto, vLinea - 1, 370, False, "Arial", 8, 17)

            End If

        Next

        '0005: Forma de pago    
        Dim NombreFormaPagoDetalle As String
        Dim ImporteFormaPago As String
        Dim oRowFormaPago As DataRow
        ' Payment rows use x 5 for the label and x 370 for the amount, matching the tax rows
        ' above.
        For Each oRowFormaPago In dtFormaPago.Rows

            NombreFormaPagoDetalle = oRowFormaPago("FormaPago").ToString & ": "
            ImporteFormaPago = CSistema.FormatoMoneda(oRowFormaPago("Importe"), False)
            ImprimirTextoGeneric(e, NombreFormaPagoDetalle, vLinea, 5, True, "Arial", 8, 17)
            ImprimirImporteGeneric(e, ImporteFormaPago, vLinea - 1, 370, False, "Arial", 8, 17)
            vLinea = vLinea + 1
        Next

        ' This undoes the increment from the last payment row. With no payment rows there is
        ' nothing to undo.
        If dtFormaPago.Rows.Count > 0 Then vLinea = vLinea - 1

        ' The separator is drawn on the row vLinea holds after the adjustment above.
        ImprimirTextoGeneric(e, vBorde, vLinea, 5, True, "Arial", 8, 17)

        'Datos Cliente
        ImprimirTextoGeneric(e, "Cliente: " & oRowTicket("Cliente"), vLinea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "RUC: " & oRowTicket("RUC"), vLinea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "Dir: " & oRowTicket("Direccion"), vLinea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "Tel: " & oRowTicket("Telefono"), vLinea, 5, True, "Arial", 8, 17)

        ImprimirTextoGeneric(e, vBorde, vLinea, 5, True, "Arial", 8, 17)

        ' The ticket number and state share one row, with "Pendiente" shown as "Pendiente de
        ' Cobro" as in TicketGeneric.
        If oRowTicket("Estado").ToString = "Pendiente" Then
            ImprimirTextoGeneric(e, "TICKET NRO: " & CSistema.FormatSeisDigito(oRowTicket("Numero")) & " - Pendiente de Cobro", vLinea, 5, True, "Arial", 8, 17)
        Else
            ImprimirTextoGeneric(e, "TICKET NRO: " & CSistema.FormatSeisDigito(oRowTicket("Numero")) & " - " & oRowTicket("Estado"), vLinea, 5, True, "Arial", 8, 17)
        End If
        ' These fixed lines name where the original and the duplicate copy go.
        ImprimirTextoGeneric(e, "ORIGINAL: CLIENTE", vLinea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "DUPLICADO: ARCHIVO TRIBUTARIO", vLinea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, vBorde, vLinea, 5, True, "Arial", 8, 17)

        ImprimirTextoGeneric(e, "### GRACIAS POR SU PREFERENCIA ###", vLinea, 30, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, vBorde, vLinea, 5, True, "Arial", 8, 17)


    End Sub

#End Region

End Class
