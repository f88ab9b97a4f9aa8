' Draws one 80 mm receipt for an invoiced ticket onto a print page. TicketTimbradoEpsonTMU takes
' the PrintPage event arguments, reads the ticket and its linked records from database views, and
' then draws the page from top to bottom. The ticket row gives the linked sale transaction, and
' the sale gives the expedition point, so those queries must run in that order. Every drawn line
' goes through the Imprimir*3NSTAR80 helpers, which share the local rowCount as the vertical
' position. The order of the calls is therefore the order on paper. Global license and
' configuration values supply the business header and the closing message.
Imports System.Drawing.Printing
Imports Newtonsoft.Json

Partial Public Class CImpresion

#Region "Formatos para la impresión - 80mm"

#Region "Ticket"

    ''' <summary>
    ''' Builds the whole receipt in one call. An empty ticket or sale result throws before anything
    ''' is drawn, because the queries below read Rows(0) from both. An empty expedition point result
    ''' is tolerated for the address and phone, but it throws later at the timbrado block.
    ''' </summary>
    Private Sub TicketTimbradoEpsonTMU(e As Printing.PrintPageEventArgs)

        'Variables
        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select T.* From VTicket T Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim dtRegistro As DataRow
        Dim dtRegistroDetalle As DataRow
        ' The sale is looked up through the ticket's IDTransaccionVenta rather than IDTransaccion,
        ' so the ticket query must run first.
        Dim dtTicketVenta As DataTable = CSistema.ExecuteToDataTable("Select * From VVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dtTicket.Rows(0)("IDTransaccionVenta") & " ", "", 30, True, True, True)
        Dim dtTicketPuntoVenta As DataTable = CSistema.ExecuteToDataTable("Select * From VPuntoExpedicion Where IDEntidad=" & vgIDEntidad & " And ID = " & dtTicketVenta.Rows(0)("IDPuntoExpedicion"), "", 30, True, True, True)

        Dim dtDetalleTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        ' Tax lines are read for the sale transaction, while the detail and payment queries use
        ' the ticket's own IDTransaccion.
        Dim dtImpuestos As DataTable = CSistema.ExecuteToDataTable("select * From VDetalleImpuesto Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dtTicket.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)

        'Valores
        Dim rowCount As Integer = 1
        Dim lineaLeft As String = "------------------------------------------------------------------------------------------"
        Dim lineaLeft2 As String = "......................................................................................"
        Dim lineaLeft3 As String = "``````````````````````````````````````````````````````````````````````````````````````"

        'Encabezado

        If vgIDEntidad = 135 Then

            ' Entity 135 gets a fixed three-line heading in place of the fantasy name.
            ImprimirCentrado3NSTAR80(e, "LA BUONA", rowCount, 0, True, "Arial", FontStyle.Regular, 11, 17)
            ImprimirCentrado3NSTAR80(e, "CUCINA", rowCount, 0, True, "Arial", FontStyle.Regular, 11, 17)
            ImprimirCentrado3NSTAR80(e, "ITALIANA", rowCount, 0, True, "Arial", FontStyle.Regular, 11, 17)

        Else

            If vgLicenciaOtorgadoNombreFantasia <> "" Then

                ' Names longer than 16 characters drop from 14 to 12 points. A 20-character name
                ' prints at 12, and a 10-character name prints at 14. An empty name prints no
                ' heading line at all.
                If (vgLicenciaOtorgadoNombreFantasia.Length > 16) Then
                    ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, rowCount, 0, True, "Arial", FontStyle.Bold, 12, 1)
                Else
                    ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, rowCount, 0, True, "Arial", FontStyle.Bold, 14, 1)
                End If

            End If

        End If

        ''Razon Social
        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial, rowCount, 0, True, "Arial", FontStyle.Regular, 8, 17)

        If vgIDEntidad = 130 Then
            ' Only entity 130 gets this extra line under the company name.
            ImprimirCentrado3NSTAR80(e, "UNIPERSONAL", rowCount, 0, True, "Arial", FontStyle.Regular, 7, 17)
        Else

        End If


        ''RUC y Direccion
        ImprimirCentrado3NSTAR80(e, "RUC: " & vgLicenciaOtorgadoRUC, rowCount, 0, True, "Arial", FontStyle.Regular, 8, 17)

        ' Entity 150 prints two fixed address lines and ignores the expedition point address.
        If vgIDEntidad = 150 Then
            ImprimirCentrado3NSTAR80(e, "Avda. Ejemplo esq.", rowCount, 0, True, "Arial", FontStyle.Regular, 8, 17)
            ImprimirCentrado3NSTAR80(e, "Calle Ficticia (Centro Demo)", rowCount, 0, True, "Arial", FontStyle.Regular, 8, 17)

        Else
            Dim Direccion As String = ""
            ' The Try covers an empty expedition point table or a missing column. In either case
            ' the address stays empty and falls back below.
            Try
                Direccion = dtTicketPuntoVenta.Rows(0)("Direccion").ToString
            Catch ex As Exception
                Direccion = ""
            End Try

            ' A DBNull address also ends up here, because its ToString gives an empty string, so
            ' the license address is used.
            If Direccion = "" Then
                Direccion = vgLicenciaOtorgadoDireccion

            End If

            ImprimirCentrado3NSTAR80(e, Direccion, rowCount, 0, True, "Arial", FontStyle.Regular, 8, 17)



        End If

        Dim Telefono As String = ""
        ' The phone has no fallback. When it cannot be read, the line still prints as just "Tel:
        ' ".
        Try
            Telefono = dtTicketPuntoVenta.Rows(0)("Telefono").ToString
        Catch ex As Exception
            Telefono = ""
        End Try

        ImprimirCentrado3NSTAR80(e, "Tel: " & Telefono, rowCount, 0, True, "Arial", FontStyle.Regular, 8, 17)

        ' Lines that stand alone pass True. Pieces that share a row pass False, and the code then
        ' advances rowCount itself, as in the detail and payment loops.
        ImprimirTexto3NSTAR80(e, lineaLeft, rowCount, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ''Datos Timbrado   
        dtRegistro = dtTicketPuntoVenta.Rows(0)
        ' Timbrado number and validity dates come from the expedition point, while the invoice
        ' type and number come from the sale.
        ImprimirTexto3NSTAR80(e, "TIMBRADO Nro " & dtRegistro("Timbrado"), rowCount, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "INICIO:" & dtRegistro("InicioVigencia") & " - VTO:" & dtRegistro("Vencimiento"), rowCount, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "FACTURA " & dtTicketVenta.Rows(0)("CreditoContado") & " NRO: " & dtTicketVenta.Rows(0)("Comprobante7"), rowCount, 0, True, "Arial", 8, FontStyle.Regular, 17)

        'Datos del ticket
        Dim dtRegistroTicket As DataRow = dtTicket.Rows(0)
        ImprimirTexto3NSTAR80(e, "Fecha: " & dtRegistroTicket("Fecha") & " -   Hora: " & dtRegistroTicket("Hora"), rowCount, 0, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, lineaLeft, rowCount, 0, True, "Arial", 7, FontStyle.Regular, 17)

        'Cabecera del detalle

        dtRegistroDetalle = dtDetalleTicket.Rows(0)

        ImprimirTexto3NSTAR80(e, "Descripcion", rowCount, 0, True, "Arial", 9, FontStyle.Regular, 17)
        ' These labels line up with the horizontal offsets used for each detail row below.
        ImprimirTexto3NSTAR80(e, "Cod. Barra  Cant.   Pr.Unit.   Desc.      Total", rowCount, 0, True, "Arial", 9, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, lineaLeft, rowCount, 0, True, "Arial", 7, FontStyle.Regular, 17)

        'Detalle
        Dim CodigoBarra As String

        ' Each detail row gives a description line, then one shared row with the barcode and four
        ' amounts.
        For Each oRow As DataRow In dtDetalleTicket.Rows

            'Descripcion
            ImprimirTexto3NSTAR80(e, oRow("DescripcionTPV") & " (" & oRow("Impuesto") & ")", rowCount, 0, True, "Arial", 8, FontStyle.Regular, 17)

            'Codigo de Barra
            CodigoBarra = oRow("CodigoBarra").ToString
            ' Long barcodes are cut to their last seven characters behind an asterisk.
            ' "7791234567890" prints as "*4567890". A code of exactly 8 characters prints
            ' unchanged.
            If CodigoBarra.Length > 8 Then
                CodigoBarra = "*" & CodigoBarra.Substring(CodigoBarra.Length - 7, 7)
            End If
            ImprimirTexto3NSTAR80(e, CodigoBarra, rowCount, 0, False, "Arial", 8, FontStyle.Regular, 17)

            'Descuento
            Dim PorcentajeDescuento As String = CSistema.FormatoNumero(oRow("PorcentajeDescuento"), True, 2)
            PorcentajeDescuento = PorcentajeDescuento & "%"

            ' Offsets place the values under the header: quantity at 90, unit price at 145,
            ' discount at 190 and total at 245. These calls all pass False with the same rowCount,
            ' so their order among themselves does not change the layout.
            ImprimirImporte3NSTAR80(e, PorcentajeDescuento, rowCount, 190, False, "Arial", 8, FontStyle.Regular, 17)

            ImprimirImporte3NSTAR80(e, CSistema.FormatoNumero(oRow("Cantidad"), True, 2), rowCount, 90, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRow("Total"), False), rowCount, 245, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRow("PrecioUnitario"), False), rowCount, 145, False, "Arial", 8, FontStyle.Regular, 17)

            ' Advances past the shared amounts row so that the next description starts below it.
            rowCount = rowCount + 1

        Next

        'Total
        ImprimirTexto3NSTAR80(e, lineaLeft, rowCount, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "TOTAL: ", rowCount, 5, False, "Arial", 8, FontStyle.Regular, 17)
        ' The printed total is the ticket's stored Total, not a sum of the detail rows shown
        ' above.
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(dtRegistroTicket("Total"), False), rowCount, 245, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, lineaLeft, rowCount, 0, True, "Arial", 7, FontStyle.Regular, 17)

        'Impuestos
        Dim VarIva10Imponible As Decimal = 0
        Dim VarIva5Imponible As Decimal = 0

        Dim VarIva10 As Decimal = 0
        Dim VarIva5 As Decimal = 0
        Dim VarIvaExento As Decimal = 0

        Dim VarIvaNombre As String
        Dim VarIvaImporte As String

        ' Tax rows are summed by name. Names other than the four cases below add nothing to any
        ' total.
        For Each orow As DataRow In dtImpuestos.Rows

            VarIvaNombre = orow("Impuesto").ToString
            VarIvaImporte = CSistema.FormatoMoneda(orow("TotalImpuesto"), False)

            Select Case VarIvaNombre

                Case "IVA 10%"
                    ' Rounded taxable and tax amounts are used so that the printed figures match
                    ' the rounded tax lines.
                    VarIva10Imponible = VarIva10Imponible + orow("TotalSinImpuestoRedondeado")
                    VarIva10 = VarIva10 + orow("TotalImpuestoRedondeado")

                Case "IVA 5%"
                    VarIva5Imponible = VarIva5Imponible + orow("TotalSinImpuestoRedondeado")
                    VarIva5 = VarIva5 + orow("TotalImpuestoRedondeado")

                Case "EXENTO"
                    VarIvaExento = VarIvaExento + orow("TotalSinImpuestoRedondeado")

                Case "10% + EXE"
                    ' A mixed line splits TotalDiscriminado evenly between taxed and exempt. For
                    ' example, 22000 adds 11000 to Gravado 10% and 11000 to Exento. Its tax still
                    ' comes from TotalImpuestoRedondeado.
                    VarIva10Imponible = VarIva10Imponible + (orow("TotalDiscriminado") / 2)
                    VarIva10 = VarIva10 + orow("TotalImpuestoRedondeado")
                    VarIvaExento = VarIvaExento + (orow("TotalDiscriminado") / 2)

            End Select

        Next

        ' All five tax lines always print, and a category with no rows shows zero.
        ImprimirTexto3NSTAR80(e, "IVA 10%: ", rowCount, 5, False, "Arial", 8, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(VarIva10, False), rowCount, 245, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "IVA 5%: ", rowCount, 5, False, "Arial", 8, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(VarIva5, False), rowCount, 245, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Gravado 10%: ", rowCount, 5, False, "Arial", 8, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(VarIva10Imponible, False), rowCount, 245, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Gravado 5%: ", rowCount, 5, False, "Arial", 8, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(VarIva5Imponible, False), rowCount, 245, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Exento: ", rowCount, 5, False, "Arial", 8, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(VarIvaExento, False), rowCount, 245, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, lineaLeft, rowCount, 0, False, "Arial", 7, FontStyle.Regular, 17)

        'Formas de pago
        For Each oRow As DataRow In dtFormaPago.Rows
            Dim VarFormaPago As String = oRow("FormaPago").ToString & ": "
            Dim VarFormaPagoTotal As String = CSistema.FormatoMoneda(oRow("Importe"), False)

            ' rowCount is raised before each payment row, not after it. This pairs with the False
            ' passed for the separator just above, and each row then pairs the method name with
            ' its amount at 245.
            rowCount = rowCount + 1

            ImprimirTexto3NSTAR80(e, VarFormaPago, rowCount, 5, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, VarFormaPagoTotal, rowCount, 245, False, "Arial", 8, FontStyle.Regular, 17)

        Next

        ''espacio
        rowCount = rowCount + 1

        ' The increment after the payment loop leaves a blank gap above this separator.
        ImprimirTexto3NSTAR80(e, lineaLeft, rowCount, 0, True, "Arial", 7, FontStyle.Regular, 17)

        'Datos cliente
        ImprimirTexto3NSTAR80(e, "Cliente: " & dtRegistroTicket("Cliente"), rowCount, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "RUC: " & dtRegistroTicket("RUC"), rowCount, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Dir: " & dtRegistroTicket("Direccion"), rowCount, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Tel: " & dtRegistroTicket("Telefono"), rowCount, 0, True, "Arial", 8, FontStyle.Regular, 17)

        'Pie

        ImprimirTexto3NSTAR80(e, lineaLeft, rowCount, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' Entities 130 and 1 get a fixed authorization block in the footer, and the others print
        ' nothing here.
        If vgIDEntidad = 130 Or vgIDEntidad = 1 Then
            ImprimirTexto3NSTAR80(e, "AUTORIZADO COMO AUTOIMPRESOR por la SET", rowCount, 0, True, "Arial", 7, FontStyle.Regular, 17)
            ImprimirTexto3NSTAR80(e, "Solicitud: 350010016573", rowCount, 0, True, "Arial", 7, FontStyle.Regular, 17)
            ImprimirTexto3NSTAR80(e, "Fecha Solicitud: 17/05/2023", rowCount, 0, True, "Arial", 7, FontStyle.Regular, 17)

        Else

        End If


        ' Both copy labels print on every receipt, whichever copy is being printed.
        ImprimirTexto3NSTAR80(e, "ORIGINAL: CLIENTE", rowCount, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "DUPLICADO: ARCHIVO TRIBUTARIO", rowCount, 0, True, "Arial", 8, FontStyle.Regular, 17)

        ' DBNull also converts to an empty string here, so a null observation is skipped as well.
        If dtRegistroTicket("Observacion").ToString() = "" Then
            'Nothing
        Else
            ImprimirTexto3NSTAR80(e, "OBS.: " & dtRegistroTicket("Observacion"), rowCount, 0, True, "Arial", 7, FontStyle.Regular, 17)
        End If

        ImprimirTexto3NSTAR80(e, lineaLeft, rowCount, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirCentrado3NSTAR80(e, "### GRACIAS POR SU PREFERENCIA ###", rowCount, 0, True, "Arial", FontStyle.Regular, 7, 17)


        'Imprimir Mensaje de Soft
        If IsDBNull(vgConfiguracionesTPV("ImprimirSistema")) = True Then
            ' A missing setting is written back as True into the shared configuration, so later
            ' prints also see True.
            vgConfiguracionesTPV("ImprimirSistema") = True
        End If

        ' When the setting is False, the receipt ends after the thank-you line.
        If vgConfiguracionesTPV("ImprimirSistema") = True Then
            ImprimirCentrado3NSTAR80(e, "### Este negocio usa Sistema TELMEDOR TPV ###", rowCount, 0, True, "Arial", FontStyle.Regular, 6, 17)
            ImprimirCentrado3NSTAR80(e, "www.sistema-pos.example", rowCount, 0, True, "Arial", FontStyle.Regular, 6, 17)
        Else

        End If

    End Sub




#End Region

#End Region


End Class
