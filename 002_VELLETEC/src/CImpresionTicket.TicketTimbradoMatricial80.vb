' Draws one printed page of a sales invoice ticket in an 80-column matrix layout, using the
' current IDTransaccion and vgIDEntidad. The data comes from ticket, sale, expedition point,
' detail, payment and tax views. The queries must run in this order: the sale and tax lookups use
' the ticket's IDTransaccionVenta, and the expedition point lookup uses the sale's
' IDPuntoExpedicion. Every print helper receives the shared row counter i, and the method also
' advances i itself where several values share a row. The page follows a fixed order: issuer
' header, Timbrado and invoice number, item lines, total, tax breakdown, payments, customer data
' and footer.
Imports System.Drawing.Printing
Partial Public Class CImpresionTicket

    Private Sub TicketTimbradoMatricial80(e As PrintPageEventArgs)
        ' Row 0 of the ticket supplies IDTransaccionVenta for the sale and tax queries, so this
        ' query must return a row; every later lookup here reads only row 0 of its result.
        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select T.* From VTicket T Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtVenta As DataTable = CSistema.ExecuteToDataTable("Select * From VVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dtTicket.Rows(0).Item("IDTransaccionVenta") & " ", "", 30, True, True, True)

        'Datos del Punto de Expedicion
        Dim dtPE As DataTable = CSistema.ExecuteToDataTable("Select * From VPuntoExpedicion Where IDEntidad=" & vgIDEntidad & " And ID = " & dtVenta.Rows(0).Item("IDPuntoExpedicion"), "", 30, True, True, True)
        'Detalle
        Dim dtDetalle As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)
        ' Payments are read by the ticket's own transaction, like the detail lines.
        Dim dtFormasPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        ' Tax detail is keyed by the sale's transaction, not the ticket's, unlike the detail and
        ' payment queries above.
        Dim dtImpuesto As DataTable = CSistema.ExecuteToDataTable("select * From VDetalleImpuesto Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dtTicket.Rows(0).Item("IDTransaccionVenta"), "", 30, True, True, True)

        ' i is the row position handed to every print call; it starts at the first row and only
        ' ever grows.
        Dim i As Integer
        'Posicion Inicial
        i = 1
        Dim separador1 As String = "------------------------------------------------------------------------------------------"
        Dim separador2 As String = "......................................................................................"
        Dim separador3 As String = "``````````````````````````````````````````````````````````````````````````````````````"

        ' Entity 135 gets a fixed three-line heading in place of the licence trade name.
        If vgIDEntidad = 135 Then
            ImprimirCentradoMatricial80(e, "CASA EJEMPLO", i, 0, True, "Arial", FontStyle.Regular, 11, 17)
            ImprimirCentradoMatricial80(e, "RESTAURANTE", i, 0, True, "Arial", FontStyle.Regular, 11, 17)
            ImprimirCentradoMatricial80(e, "DEMOSTRACION", i, 0, True, "Arial", FontStyle.Regular, 11, 17)
        Else
            If vgLicenciaOtorgadoNombreFantasia <> "" Then
                ' The trade name prints upper-cased and bold, at 12 points when longer than 16
                ' characters and 14 otherwise, so a 20-character name prints at 12. An empty name
                ' prints no heading line.
                If vgLicenciaOtorgadoNombreFantasia.Length > 16 Then
                    ImprimirCentradoMatricial80(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, i, 0, True, "Arial", FontStyle.Bold, 12, 1)
                Else
                    ImprimirCentradoMatricial80(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, i, 0, True, "Arial", FontStyle.Bold, 14, 1)
                End If
            End If
        End If

        ImprimirCentradoMatricial80(e, vgLicenciaOtorgadoRazonSocial, i, 0, True, "Arial", FontStyle.Regular, 8, 17)

        ' Entity 130 adds one extra line under the company name; other entities add nothing.
        If vgIDEntidad = 130 Then
            ImprimirCentradoMatricial80(e, "UNIPERSONAL", i, 0, True, "Arial", FontStyle.Regular, 7, 17)
        Else

        End If

        ImprimirCentradoMatricial80(e, "RUC: " & vgLicenciaOtorgadoRUC, i, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ' Entity 150 prints a fixed two-line address instead of the expedition point's address.
        If vgIDEntidad = 150 Then
            ImprimirCentradoMatricial80(e, "Avda. Principal esq.", i, 0, True, "Arial", FontStyle.Regular, 8, 17)
            ImprimirCentradoMatricial80(e, "Calle Secundaria (Centro)", i, 0, True, "Arial", FontStyle.Regular, 8, 17)
        Else
            Dim Direccion As String = ""
            ' Any failure reading the address, such as an empty dtPE or a missing column, leaves
            ' an empty string. An empty address then falls back to the licence address.
            Try
                Direccion = dtPE.Rows(0).Item("Direccion").ToString
            Catch ex As Exception
                Direccion = ""
            End Try

            If Direccion = "" Then Direccion = vgLicenciaOtorgadoDireccion
            ImprimirCentradoMatricial80(e, Direccion, i, 0, True, "Arial", FontStyle.Regular, 8, 17)
        End If

        Dim Telefono As String = ""
        ' The phone read is guarded the same way but has no fallback, so a failure prints "Tel: "
        ' with nothing after it.
        Try
            Telefono = dtPE.Rows(0).Item("Telefono").ToString
        Catch ex As Exception
            Telefono = ""
        End Try
        ImprimirCentradoMatricial80(e, "Tel: " & Telefono, i, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ImprimirTextoMatricial80(e, separador1, i, 5, True, "Arial", 8, 17, FontStyle.Regular)

        ' Unlike the address and phone, these reads are not guarded, so dtPE must have a row by
        ' this point.
        With dtPE.Rows(0)
            ImprimirTextoMatricial80(e, "TIMBRADO Nro " & .Item("Timbrado"), i, 5, True, "Arial", 8, 17, FontStyle.Regular)
            ImprimirTextoMatricial80(e, "INICIO:" & .Item("InicioVigencia") & " - VTO:" & .Item("Vencimiento"), i, 5, True, "Arial", 8, 17, FontStyle.Regular)
        End With

        With dtVenta.Rows(0)
            ImprimirTextoMatricial80(e, "FACTURA " & .Item("CreditoContado") & " NRO: " & .Item("Comprobante7"), i, 5, True, "Arial", 8, 17, FontStyle.Regular)
        End With

        With dtTicket.Rows(0)
            ImprimirTextoMatricial80(e, "Fecha: " & .Item("Fecha") & " -   Hora: " & .Item("Hora"), i, 5, True, "Arial", 8, 17, FontStyle.Regular)
        End With

        ImprimirTextoMatricial80(e, separador1, i, 5, True, "Arial", 8, 17, FontStyle.Regular)

        'Recorremos los detalles del Ticket
        With dtDetalle.Rows(0)
            'Descripcion
            ImprimirTextoMatricial80(e, "Descripcion", i, 5, True, "Arial", 9, 17, FontStyle.Regular)

            ' The header labels line up with the X offsets used in the item loop: quantity at 90,
            ' unit price at 145, discount at 190 and total at 245.
            ImprimirTextoMatricial80(e, "Cod. Barra  Cant.   Pr.Unit.   Desc.      Total", i, 5, True, "Arial", 9, 17, FontStyle.Regular)
            ImprimirTextoMatricial80(e, separador1, i, 5, True, "Arial", 8, 17, FontStyle.Regular)
        End With

        Dim CodigoBarra As String
        ' Each item uses two rows. The description and tax label are drawn with True, then the
        ' barcode and four amounts are drawn with False on the following row. The loop then steps
        ' i itself before the next item.
        For Each odr As DataRow In dtDetalle.Rows
            'Descripcion
            ImprimirTextoMatricial80(e, odr("DescripcionTPV") & " (" & odr("Impuesto") & ")", i, 0, True, "Arial", 8, 17, FontStyle.Regular)

            'Codigo de Barra
            CodigoBarra = odr("CodigoBarra").ToString
            ' Long barcodes keep only their last seven characters behind an asterisk. For example,
            ' a 13-character code ending in 1234567 prints as *1234567. A code of 8 or fewer
            ' characters prints whole.
            If CodigoBarra.Length > 8 Then
                CodigoBarra = "*" & CodigoBarra.Substring(CodigoBarra.Length - 7, 7)
            End If

            ImprimirTextoMatricial80(e, CodigoBarra, i, 0, False, "Arial", 8, 17, FontStyle.Regular)

            'Descuento
            Dim Descuento As String = CSistema.FormatoNumero(odr("PorcentajeDescuento"), True, 2)
            Descuento = Descuento & "%"

            ImprimirImporteMatricial80(e, Descuento, i, 190, False, "Arial", 8, FontStyle.Regular, 17)

            ImprimirImporteMatricial80(e, CSistema.FormatoNumero(odr("Cantidad"), True, 2), i, 90, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporteMatricial80(e, CSistema.FormatoMoneda(odr("Total"), False), i, 245, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporteMatricial80(e, CSistema.FormatoMoneda(odr("PrecioUnitario"), False), i, 145, False, "Arial", 8, FontStyle.Regular, 17)

            i = i + 1
        Next

        ImprimirTextoMatricial80(e, separador1, i, 5, True, "Arial", 8, 17, FontStyle.Regular)

        ' The label is drawn with False and the amount with True, so both share one row. The
        ' amount is the ticket's stored Total, not a sum of the item lines.
        ImprimirTextoMatricial80(e, "TOTAL: ", i, 5, False, "Arial", 8, 17, FontStyle.Regular)
        ImprimirImporteMatricial80(e, CSistema.FormatoMoneda(dtTicket.Rows(0).Item("Total"), False), i, 245, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTextoMatricial80(e, separador1, i, 5, True, "Arial", 8, 17, FontStyle.Regular)
        'Detalle de Impuesto

        Dim GrabadoDiez As Decimal = 0
        Dim GrabadoCinco As Decimal = 0
        Dim ImpuestoDiez As Decimal = 0
        Dim ImpuestoCinco As Decimal = 0
        Dim Exento As Decimal = 0

        ' Each tax row adds into one of five buckets according to its Impuesto text. A row with
        ' any other label contributes nothing.
        For Each odr As DataRow In dtImpuesto.Rows
            Dim Impuesto As String = odr("Impuesto").ToString
            Dim Total As String = CSistema.FormatoMoneda(odr("TotalImpuesto"), False)

            Select Case Impuesto
                Case "IVA 10%"
                    GrabadoDiez += odr("TotalSinImpuestoRedondeado")
                    ImpuestoDiez += odr("TotalImpuestoRedondeado")
                Case "IVA 5%"
                    GrabadoCinco += odr("TotalSinImpuestoRedondeado")
                    ImpuestoCinco += odr("TotalImpuestoRedondeado")
                Case "EXENTO"
                    Exento += odr("TotalSinImpuestoRedondeado")
                Case "10% + EXE"
                    ' A mixed row splits TotalDiscriminado evenly between taxed and exempt. For
                    ' example, 20000 adds 10000 to GrabadoDiez and 10000 to Exento, while
                    ' ImpuestoDiez takes the row's rounded tax as is.
                    GrabadoDiez += odr("TotalDiscriminado") / 2
                    ImpuestoDiez += odr("TotalImpuestoRedondeado")
                    Exento += odr("TotalDiscriminado") / 2
            End Select

        Next

        ' All five lines print even when a bucket stays at zero, so the tax block always has the
        ' same height.
        ImprimirTextoMatricial80(e, "IVA 10%: ", i, 5, False, "Arial", 8, 17, FontStyle.Regular)
        ImprimirImporteMatricial80(e, CSistema.FormatoMoneda(ImpuestoDiez, False), i, 245, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTextoMatricial80(e, "IVA 5%: ", i, 5, False, "Arial", 8, 17, FontStyle.Regular)
        ImprimirImporteMatricial80(e, CSistema.FormatoMoneda(ImpuestoCinco, False), i, 245, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTextoMatricial80(e, "Gravado 10%: ", i, 5, False, "Arial", 8, 17, FontStyle.Regular)
        ImprimirImporteMatricial80(e, CSistema.FormatoMoneda(GrabadoDiez, False), i, 245, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTextoMatricial80(e, "Gravado 5%: ", i, 5, False, "Arial", 8, 17, FontStyle.Regular)
        ImprimirImporteMatricial80(e, CSistema.FormatoMoneda(GrabadoCinco, False), i, 245, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTextoMatricial80(e, "Exento: ", i, 5, False, "Arial", 8, 17, FontStyle.Regular)
        ImprimirImporteMatricial80(e, CSistema.FormatoMoneda(Exento, False), i, 245, True, "Arial", 8, FontStyle.Regular, 17)
        ' This separator is drawn with False. The payment loop therefore advances i before each
        ' payment so that each one gets its own row after it.
        ImprimirTextoMatricial80(e, separador1, i, 5, False, "Arial", 8, 17, FontStyle.Regular)

        'Forma de Pago
        Dim Detalle As String = ""
        For Each odr As DataRow In dtFormasPago.Rows
            ' Each payment prints its method name and amount on the same row: the label with False
            ' at 5, the amount at 245.
            Detalle = odr("FormaPago").ToString & ": "
            Dim Importe As String = CSistema.FormatoMoneda(odr("Importe"), False)
            i = i + 1
            ImprimirTextoMatricial80(e, Detalle, i, 5, False, "Arial", 8, 17, FontStyle.Regular)
            ImprimirImporteMatricial80(e, Importe, i, 245, False, "Arial", 8, FontStyle.Regular, 17)
        Next

        ' This extra step moves past the last payment row before the separator and the customer
        ' block.
        i = i + 1
        ImprimirTextoMatricial80(e, separador1, i, 5, True, "Arial", 8, 17, FontStyle.Regular)
        With dtTicket.Rows(0)
            ' Customer name, RUC, address and phone come from the ticket row as stored, each on
            ' its own row.
            ImprimirTextoMatricial80(e, "Cliente: " & .Item("Cliente"), i, 5, True, "Arial", 8, 17, FontStyle.Regular)
            ImprimirTextoMatricial80(e, "RUC: " & .Item("RUC"), i, 5, True, "Arial", 8, 17, FontStyle.Regular)
            ImprimirTextoMatricial80(e, "Dir: " & .Item("Direccion"), i, 5, True, "Arial", 8, 17, FontStyle.Regular)
            ImprimirTextoMatricial80(e, "Tel: " & .Item("Telefono"), i, 5, True, "Arial", 8, 17, FontStyle.Regular)
        End With
        ImprimirTextoMatricial80(e, separador1, i, 5, True, "Arial", 8, 17, FontStyle.Regular)

        'Pie de Factura
        If vgIDEntidad = 130 Or vgIDEntidad = 1 Then
            ImprimirTextoMatricial80(e, "AUTORIZADO COMO AUTOIMPRESOR por la SET", i, 5, True, "Arial", 7, 17, FontStyle.Regular)
            ImprimirTextoMatricial80(e, "Solicitud: 350010016573", i, 5, True, "Arial", 7, 17, FontStyle.Regular)
            ImprimirTextoMatricial80(e, "Fecha Solicitud: 17/05/2023", i, 5, True, "Arial", 7, 17, FontStyle.Regular)
        Else

        End If

        ImprimirTextoMatricial80(e, "ORIGINAL: CLIENTE", i, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, "DUPLICADO: ARCHIVO TRIBUTARIO", i, 5, True, "Arial", 8, 17, FontStyle.Regular)

        'Observacion
        If dtTicket.Rows(0).Item("Observacion").ToString = "" Then
        Else
            ImprimirTextoMatricial80(e, "OBS.: " & dtTicket.Rows(0).Item("Observacion"), i, 5, True, "Arial", 7, 17, FontStyle.Regular)
        End If
        ImprimirTextoMatricial80(e, separador1, i, 5, True, "Arial", 8, 17, FontStyle.Regular)

        ImprimirCentradoMatricial80(e, "### GRACIAS POR SU PREFERENCIA ###", i, 0, True, "Arial", FontStyle.Regular, 7, 17)

        ' A null setting is written back as True into the shared vgConfiguracionesTPV. The option
        ' therefore defaults to on, and later readers see True instead of null.
        If IsDBNull(vgConfiguracionesTPV("ImprimirSistema")) = True Then
            vgConfiguracionesTPV("ImprimirSistema") = True
        End If
        If vgConfiguracionesTPV("ImprimirSistema") = True Then
            ' When the setting is on, two closing lines print in the smallest font used on the
            ' ticket.
            ImprimirCentradoMatricial80(e, "### Este negocio usa Sistema Caja Nexo ###", i, 0, True, "Arial", FontStyle.Regular, 6, 17)
            ImprimirCentradoMatricial80(e, "www.cajanexo.example", i, 0, True, "Arial", FontStyle.Regular, 6, 17)
        Else

        End If
    End Sub

End Class
