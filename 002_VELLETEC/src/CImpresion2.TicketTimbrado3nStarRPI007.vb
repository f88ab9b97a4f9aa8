' Lays out two receipt formats on a print page from database views, taking the entity and
' transaction from class-level state (vgIDEntidad, IDTransaccion) and the heading data from the
' licence and TPV configuration globals. The stamped invoice layout follows the ticket to its
' sale, then to the sale's expedition point for the stamp data, and prints items, a tax breakdown,
' payments and customer data. The non-fiscal layout prints items with barcode and discount,
' payments and an optional observation. Both write through shared print helpers and pass a row
' counter x to every call, so the order of the calls is the order on paper. Numeric offsets such
' as 5, 140 and 240 place a label and its amounts side by side on one row.
Imports System.Drawing.Printing
Imports System.Drawing

Partial Public Class CImpresion2

    ''' <summary>
    ''' Prints the stamped invoice layout. It reads Rows(0) of the ticket, sale, expedition point
    ''' and detail tables, so each query must return at least one row or the method throws before
    ''' anything is printed.
    ''' </summary>
    Private Sub TicketTimbrado3nStarRPI007(ByVal e As PrintPageEventArgs)
        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select T.* From VTicket T Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        ' The sale is looked up by the ticket's IDTransaccionVenta, not by IDTransaccion; the tax
        ' detail query below uses the same sale id, and the expedition point is then reached
        ' through the sale's IDPuntoExpedicion.
        Dim dtVenta As DataTable = CSistema.ExecuteToDataTable("Select * From VVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dtTicket.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)
        Dim dtPuntoExpedicion As DataTable = CSistema.ExecuteToDataTable("Select * From VPuntoExpedicion Where IDEntidad=" & vgIDEntidad & " And ID = " & dtVenta.Rows(0)("IDPuntoExpedicion"), "", 30, True, True, True)
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtDetalleImpuesto As DataTable = CSistema.ExecuteToDataTable("select * From VDetalleImpuesto Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dtTicket.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)

        ' Row counter handed to every print helper; the loops below also add to it directly, so
        ' moving or dropping those increments shifts every later line.
        Dim x As Integer = 1
        Dim Espacios As String = "-----------------------------------------------------------------------------------------------------"

        'Razon Social de la Empresa
        If vgLicenciaOtorgadoNombreFantasia <> "" Then
            ' A blank fantasy name only skips this bold heading; the legal name, RUC, address and
            ' phone lines that follow are printed in every case.
            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, x, 0, True, "Arial", FontStyle.Bold, 14, 1)
        End If
        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial, x, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ImprimirCentrado3NSTAR80(e, "RUC: " & vgLicenciaOtorgadoRUC, x, 0, True, "Arial", FontStyle.Regular, 8, 17)

        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoDireccion, x, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ImprimirCentrado3NSTAR80(e, "Tel: " & vgLicenciaOtorgadoTelefono, x, 0, True, "Arial", FontStyle.Regular, 8, 17)


        ImprimirTexto3NSTAR80(e, Espacios, x, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' Stamp number and validity dates come from the first expedition-point row of the sale,
        ' not from the ticket.
        Dim datTimbrado As DataRow = dtPuntoExpedicion.Rows(0)
        ImprimirTexto3NSTAR80(e, "TIMBRADO Nro " & datTimbrado("Timbrado"), x, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "INICIO:" & datTimbrado("InicioVigencia") & " - VTO:" & datTimbrado("Vencimiento"), x, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "FACTURA " & dtVenta.Rows(0)("CreditoContado") & " NRO: ### " & dtVenta.Rows(0)("Comprobante"), x, 0, True, "Arial", 8, FontStyle.Regular, 17)

        Dim Row As DataRow = dtTicket.Rows(0)
        ImprimirTexto3NSTAR80(e, "Fecha: " & Row("Fecha") & " -   Hora: " & Row("Hora"), x, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, Espacios, x, 0, True, "Arial", 7, FontStyle.Regular, 17)

        Dim R As DataRow = dt.Rows(0)
        ImprimirTexto3NSTAR80(e, "Descripcion", x, 0, True, "Arial", 10, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Cant.                  Pr.Unit.            SubTotal", x, 0, True, "Arial", 10, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, Espacios, x, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' Each item prints its description, then quantity, total and unit price at offsets 25, 240
        ' and 140. All three amount calls pass False, and x is advanced by hand after them, so the
        ' call order within the row does not affect where each value lands.
        For Each d As DataRow In dt.Rows
            ImprimirTexto3NSTAR80(e, d("DescripcionTPV"), x, 0, True, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoNumero(d("Cantidad"), True, 2), x, 25, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(d("Total"), False), x, 240, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(d("PrecioUnitario"), False), x, 140, False, "Arial", 8, FontStyle.Regular, 17)
            x = x + 1
        Next

        ImprimirTexto3NSTAR80(e, Espacios, x, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "TOTAL: ", x, 5, False, "Arial", 8, FontStyle.Regular, 17)
        ' The grand total is read from the ticket row, not summed from the detail rows printed
        ' above.
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(Row("Total"), False), x, 240, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, Espacios, x, 0, True, "Arial", 7, FontStyle.Regular, 17)

        Dim Imp1 As String
        Dim Imp2 As String

        ' One block per tax row of the sale. A row whose Impuesto text contains "10", such as "IVA
        ' 10%", prints its tax amount and then a "Gravado 10%" line with
        ' TotalSinImpuestoRedondeado; one containing "5" gets "Gravado 5%" instead; a row matching
        ' neither, such as "Exento", prints only its own line.
        For Each dr As DataRow In dtDetalleImpuesto.Rows
            Imp1 = dr("Impuesto").ToString & ": "
            Imp2 = CSistema.FormatoMoneda(dr("TotalImpuesto"), False)
            ImprimirTexto3NSTAR80(e, Imp1, x, 5, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, Imp2, x, 240, True, "Arial", 8, FontStyle.Regular, 17)

            If dr("Impuesto").ToString.Contains("10") = True Then
                Imp1 = "Gravado 10%: "
                Imp2 = CSistema.FormatoMoneda(dr("TotalSinImpuestoRedondeado"), False)
                ImprimirTexto3NSTAR80(e, Imp1, x, 5, False, "Arial", 8, FontStyle.Regular, 17)
                ImprimirImporte3NSTAR80(e, Imp2, x, 240, True, "Arial", 8, FontStyle.Regular, 17)

            End If

            If dr("Impuesto").ToString.Contains("5") = True Then
                Imp1 = "Gravado 5%: "
                Imp2 = CSistema.FormatoMoneda(dr("TotalSinImpuestoRedondeado"), False)
                ImprimirTexto3NSTAR80(e, Imp1, x, 5, False, "Arial", 8, FontStyle.Regular, 17)
                ImprimirImporte3NSTAR80(e, Imp2, x, 240, True, "Arial", 8, FontStyle.Regular, 17)

            End If

        Next
        ' Adds an extra row between the tax block and the payment lines.
        x = x + 1
        'Condiciones de Pago
        Dim FP1 As String
        Dim FP2 As String
        ' Grouped payments: x is advanced before each line and the amount call passes False, so
        ' every payment method sits on its own row with its amount at offset 240.
        For Each FP As DataRow In dtFormaPago.Rows

            FP1 = FP("FormaPago").ToString & ": "
            FP2 = CSistema.FormatoMoneda(FP("Importe"), False)
            x = x + 1
            ImprimirTexto3NSTAR80(e, FP1, x, 5, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, FP2, x, 240, False, "Arial", 8, FontStyle.Regular, 17)


        Next

        x = x + 1
        ImprimirTexto3NSTAR80(e, Espacios, x, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Cliente: " & Row("Cliente"), x, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "RUC: " & Row("RUC"), x, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Dir: " & Row("Direccion"), x, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Tel: " & Row("Telefono"), x, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, Espacios, x, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' A "Pendiente" state is spelled out as pending collection; any other state is printed as
        ' stored, after the six-digit ticket number.
        If Row("Estado").ToString = "Pendiente" Then
            ImprimirTexto3NSTAR80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(Row("Numero")) & " - Pendiente de Cobro", x, 0, True, "Arial", 8, FontStyle.Regular, 17)
        Else
            ImprimirTexto3NSTAR80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(Row("Numero")) & " - " & Row("Estado"), x, 0, True, "Arial", 8, FontStyle.Regular, 17)
        End If

        ' Fixed legends naming who receives each printed copy; they do not change with the ticket
        ' data.
        ImprimirTexto3NSTAR80(e, "ORIGINAL: CLIENTE", x, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "DUPLICADO: ARCHIVO TRIBUTARIO", x, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, Espacios, x, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirCentrado3NSTAR80(e, "### GRACIAS POR SU PREFERENCIA ###", x, 0, True, "Arial", FontStyle.Regular, 8, 17)

        ImprimirTexto3NSTAR80(e, Espacios, x, 0, True, "Arial", 7, FontStyle.Regular, 17)

    End Sub

    ''' <summary>
    ''' Prints the non-fiscal ticket layout. A ticket row is required, since it is read through
    ''' Rows(0).
    ''' </summary>
    Private Sub TicketVentaEpsonTMU(ByVal e As PrintPageEventArgs)

        ' Unlike the stamped layout, only the ticket, its details and the grouped payments are
        ' queried; no sale, stamp or tax data is read.
        Dim dtTickets As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim x As Integer = 1
        Dim Espacios As String = "-------------------------------------------------------------------------------------------------"

        'Razon Social de la Empresa
        Dim L1 As String = vgLicenciaOtorgadoRazonSocial & "                - RUC: " & vgLicenciaOtorgadoRUC
        Dim Row As DataRow = dtTickets.Rows(0)
        'Para imprimir o no datos empresa
        If IsDBNull(vgConfiguracionesTPV("ImprimirDatoEmpresaTicket")) Then
            vgConfiguracionesTPV("ImprimirDatoEmpresaTicket") = True
        End If
        If vgConfiguracionesTPV("ImprimirDatoEmpresaTicket") = True Then
            ' When the entity id equals 135, three fixed centered heading lines are printed
            ' instead of the fantasy name.
            If vgIDEntidad = 135 Then

                ImprimirCentrado3NSTAR80(e, "LA ESQUINA", x, 0, True, "Arial", FontStyle.Regular, 11, 17)
                ImprimirCentrado3NSTAR80(e, "RESTAURANTE", x, 0, True, "Arial", FontStyle.Regular, 11, 17)
                ImprimirCentrado3NSTAR80(e, "FAMILIAR", x, 0, True, "Arial", FontStyle.Regular, 11, 17)


            Else
                ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoNombreFantasia, x, 0, True, "Arial", FontStyle.Regular, 8, 17)
            End If
            'Se hace esto para que en el ticket solo se tenga 2 lineas en vez de 4
            If L1.Length > 35 Then
                ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial, x, 0, True, "Arial", FontStyle.Regular, 8, 17)
                ImprimirCentrado3NSTAR80(e, "RUC: " & vgLicenciaOtorgadoRUC, x, 0, True, "Arial", FontStyle.Regular, 8, 17)
            Else
                ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial & " - RUC: " & vgLicenciaOtorgadoRUC, x, 0, True, "Arial", FontStyle.Regular, 7, 17)
            End If
        Else
            ' With company data turned off, the ticket number takes the heading's place in bold;
            ' it is still printed again in the body below.
            ImprimirCentrado3NSTAR80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(Row("Numero")), x, 0, True, "Arial", FontStyle.Bold, 9, 17)
        End If
        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoDireccion, x, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ' The phone comes from the TPV configuration, not from the licence phone used by the
        ' stamped layout.
        ImprimirCentrado3NSTAR80(e, "Tel: " & vgConfiguracionesTPV("TelefonoTicket"), x, 0, True, "Arial", FontStyle.Regular, 8, 17)

        ImprimirTexto3NSTAR80(e, Espacios, x, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(Row("Numero")), x, 0, True, "Arial", 8, FontStyle.Bold, 17)
        ImprimirTexto3NSTAR80(e, "Fecha: " & Row("Fecha") & "   -   Hora: " & Row("Hora"), x, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Cliente: " & Row("Cliente"), x, 0, True, "Arial", 8, FontStyle.Regular, 17)

        If Row("Estado").ToString = "Pendiente" Then
            ImprimirTexto3NSTAR80(e, "Estado: Pendiente de Cobro", x, 0, True, "Arial", 8, FontStyle.Regular, 17)
        Else
            ImprimirTexto3NSTAR80(e, "Estado: " & Row("Estado"), x, 0, True, "Arial", 8, FontStyle.Regular, 17)
        End If

        ImprimirTexto3NSTAR80(e, Espacios, x, 0, True, "Arial", 7, FontStyle.Regular, 17)

        Dim R As DataRow = If(dt.Rows.Count > 0, dt.Rows(0), Nothing)
        ImprimirTexto3NSTAR80(e, "Descripcion", x, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Cod. Barra    Cant.      Pr.Unit.    Desc.       Total", x, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, Espacios, x, 0, True, "Arial", 7, FontStyle.Regular, 17)

        Dim Codigo As String
        Dim Desc As String
        ' Each item prints its description row, then barcode, quantity, unit price, discount and
        ' total across one row.
        For Each d As DataRow In dt.Rows

            ImprimirTexto3NSTAR80(e, d("DescripcionTPV"), x, 0, True, "Arial", 8, FontStyle.Regular, 17)
            Codigo = d("CodigoBarra").ToString
            ' Long barcodes are shortened to "*" plus their last seven characters: "7791234567890"
            ' (13 characters) prints as "*4567890". A code of exactly 8 characters is kept whole.
            If Codigo.Length > 8 Then
                Codigo = "*" + Codigo.Substring(Codigo.Length - 7, 7)
            End If
            ' Uses the plain ImprimirTexto helper, which takes no font style argument, unlike the
            ' other calls.
            ImprimirTexto(e, Codigo, x, 0, False, "Arial", 8, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoNumero(d("Cantidad"), True, 2), x, 90, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(d("PrecioUnitario"), False), x, 150, False, "Arial", 8, FontStyle.Regular, 17)
            ' The discount percentage is formatted with two decimals and a "%" sign is appended,
            ' so a 10 percent discount shows as the formatted number followed by %.
            Desc = CSistema.FormatoNumero(d("PorcentajeDescuento"), True, 2)
            Desc = Desc & "%"
            ImprimirImporte3NSTAR80(e, Desc, x, 190, False, "Arial", 8, FontStyle.Regular, 17)
            ' This last column passes True, unlike the other columns of the row; this loop has no
            ' manual x increment, unlike the item loop of the stamped layout.
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(d("Total"), False), x, 245, True, "Arial", 8, FontStyle.Regular, 17)

        Next

        ImprimirTexto3NSTAR80(e, Espacios, x, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "TOTAL: ", x, 5, False, "Arial", 8, FontStyle.Bold, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(Row("Total"), False), x, 245, True, "Arial", 8, FontStyle.Bold, 17)
        'Condiciones de Pago
        Dim FP1 As String
        Dim FP2 As String
        ' Here x is advanced after each payment line instead of before, and no extra row is added
        ' ahead of the loop.
        For Each FP As DataRow In dtFormaPago.Rows

            FP1 = FP("FormaPago").ToString & ": "
            FP2 = CSistema.FormatoMoneda(FP("Importe"), False)

            ImprimirTexto3NSTAR80(e, FP1, x, 5, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, FP2, x, 245, False, "Arial", 8, FontStyle.Regular, 17)
            x = x + 1
        Next

        ImprimirTexto3NSTAR80(e, Espacios, x, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ' An empty observation prints nothing; a DBNull value also turns into an empty string
        ' through ToString and is skipped the same way.
        If Row("Observacion").ToString = "" Then
        Else
            ImprimirTexto3NSTAR80(e, "Observación: " & Row("Observacion"), x, 0, True, "Arial", 8, FontStyle.Regular, 17)
        End If

        ImprimirTexto3NSTAR80(e, Espacios, x, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ' Fixed legend on every non-fiscal ticket, whatever the configuration.
        ImprimirCentrado3NSTAR80(e, "Comprobante no valido para el IVA", x, 0, True, "Arial", FontStyle.Regular, 8, 17)

        ImprimirCentrado3NSTAR80(e, "### GRACIAS POR SU PREFERENCIA ###", x, 0, True, "Arial", FontStyle.Regular, 8, 17)

        ImprimirTexto3NSTAR80(e, Espacios, x, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' An empty final line after the closing separator.
        ImprimirTexto3NSTAR80(e, "", x, 0, True, "Arial", 7, FontStyle.Regular, 17)

    End Sub


End Class
