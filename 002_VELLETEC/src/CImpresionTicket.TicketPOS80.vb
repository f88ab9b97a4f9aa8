' Draws a sales ticket for an 80 mm POS printer onto a PrintPageEventArgs page: a header with the
' licensee's business data, the ticket header, one block per detail row, the total, one line per
' payment method, the observation and closing notes. TicketPOS80 loads three views filtered by the
' global entity and the current IDTransaccion, then draws each line through the POS80 helpers. A
' single ByRef line counter (Mlinea) is shared with the helpers: a helper advances it only when
' its NuevaLinea argument is True. This lets several columns be drawn on the same line before the
' counter moves on.
Imports System.Drawing.Printing
Imports System.Math


Partial Public Class CImpresionTicket

#Region "POS 80"

    ''' <summary>
    ''' Draws an amount right-aligned so that its text ends at X. The vertical position is
    ''' vInterlineado × Linea, so Linea 5 with spacing 13 draws at y = 65. Linea is incremented only
    ''' when NuevaLinea is True, which lets callers put several columns on one row.
    ''' </summary>
    Private Sub ImprimirImportePOS80(ByVal e As PrintPageEventArgs, ByVal Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 0, Optional ByVal NuevaLinea As Boolean = True, Optional ByVal vFuente As String = "Ticketing", Optional ByVal vTamaño As Integer = 8, Optional ByVal vEstilo As FontStyle = FontStyle.Regular, Optional ByVal vInterlineado As Integer = 13)

        ' Formats the amount again, so values that callers have already passed through
        ' FormatoMoneda or FormatoNumero go through FormatoMoneda a second time.
        Valor = CSistema.FormatoMoneda(Valor, False)

        Dim MFuente = New FontFamily(vFuente)
        Dim MInterlineado = vInterlineado
        Dim MEstilo As FontStyle = vEstilo
        Dim MTamaño = vTamaño
        Dim MyFont = New Font(MFuente.Name, MTamaño, MEstilo)
        Dim MyStringFormat = New StringFormat()

        ' Far alignment makes X the right edge of the text, which lines up the digits of numbers
        ' of different widths.
        MyStringFormat.Alignment = StringAlignment.Far
        e.Graphics.DrawString(Valor, MyFont, Brushes.Black, X, MInterlineado * Linea, MyStringFormat)
        ' The format, font and family are created on every call and disposed right after drawing,
        ' so no GDI objects are kept between lines.
        MyStringFormat.Dispose()
        MyFont.Dispose()
        MFuente.Dispose()
        If NuevaLinea = True Then
            Linea = Linea + 1
        End If
    End Sub
    Private Sub TicketPOS80(ByVal e As PrintPageEventArgs)

        ' The ticket, detail and payment views are each filtered by the same vgIDEntidad and
        ' IDTransaccion. The rest of the method expects the ticket and detail views to return at
        ' least one row each.
        Dim MDTTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)


        Dim MDTDetalle As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)
        Dim MDTFormaPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        ' Line index used to place each print row; it starts at 1 so the first row is not drawn at
        ' y = 0.
        Dim Mlinea As Integer = 1
        Dim MSeparador As String = "------------------------------------------------------"
        Dim Mtitulos As String
        Mtitulos = vgLicenciaOtorgadoRazonSocial & "                - RUC: " & vgLicenciaOtorgadoRUC
        ImprimirCentradoPOS80(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, Mlinea, 0, True, "Ticketing", FontStyle.Bold, 11, 14)
        ' The combined title is the business name, 16 spaces and "- RUC: " (23 characters), plus
        ' the RUC. Any name and RUC longer than 12 characters together go over 35. For example, a
        ' 6-character name and an 8-character RUC give 37, so the name and RUC print on separate
        ' lines.
        If Mtitulos.Length > 35 Then
            ImprimirCentradoPOS80(e, vgLicenciaOtorgadoRazonSocial, Mlinea, 0, True, "Ticketing", FontStyle.Regular, 8, 13)
            ImprimirCentradoPOS80(e, "RUC: " & vgLicenciaOtorgadoRUC, Mlinea, 0, True, "Ticketing", FontStyle.Regular, 8, 13)
        Else
            ImprimirCentradoPOS80(e, vgLicenciaOtorgadoRazonSocial & " - RUC: " & vgLicenciaOtorgadoRUC, Mlinea, 0, True, "Ticketing", FontStyle.Regular, 8, 13)

        End If
        ImprimirCentradoPOS80(e, vgLicenciaOtorgadoDireccion, Mlinea, 0, True, "Ticketing", FontStyle.Regular, 8, 13)
        If vgConfiguracionesTPV("TelefonoTicket") <> "" Then
            ImprimirCentradoPOS80(e, "TEL: " & vgConfiguracionesTPV("TelefonoTicket"), Mlinea, 0, True, "Ticketing", FontStyle.Bold, 8, 13)
        End If
        ImprimirTextoPOS80(e, MSeparador, Mlinea, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ' Rows(0) throws if the ticket view returned no rows for this transaction.
        Dim DRTicket As DataRow = MDTTicket.Rows(0)


        ImprimirTextoPOS80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(CStr(DRTicket("Numero"))), Mlinea, 5, True, "Ticketing", 8, 13, FontStyle.Bold)
        ImprimirTextoPOS80(e, "FECHA: " & DRTicket("Fecha") & "   -   Hora: " & DRTicket("Hora"), Mlinea, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirTextoPOS80(e, "CLIENTE: " & DRTicket("Cliente"), Mlinea, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirTextoPOS80(e, "RUC: " & DRTicket("RUC"), Mlinea, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        If DRTicket("Estado").ToString = "Pendiente" Then
            ImprimirTextoPOS80(e, "ESTADO: PENDIENTE", Mlinea, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        Else
            ImprimirTextoPOS80(e, "ESTADO: " & DRTicket("Estado"), Mlinea, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        End If


        ImprimirTextoPOS80(e, MSeparador, Mlinea, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        Dim DR As DataRow
        DR = MDTDetalle.Rows(0)
        ImprimirTextoPOS80(e, "DESCRIPCION", Mlinea, 5, True, "Ticketing", 8, 13, FontStyle.Bold)
        ' Column headers share one line: NuevaLinea is False until the last header, TOTAL, which
        ' moves the counter on.
        ImprimirTextoPOS80(e, "COD. BAR.", Mlinea, 5, False, "Ticketing", 8, 13, FontStyle.Bold)
        ImprimirTextoPOS80(e, "CANT.", Mlinea, 68, False, "Ticketing", 8, 13, FontStyle.Bold)
        ImprimirTextoPOS80(e, "PR.UNI.", Mlinea, 110, False, "Ticketing", 8, 13, FontStyle.Bold)
        ImprimirTextoPOS80(e, "DESC.", Mlinea, 170, False, "Ticketing", 8, 13, FontStyle.Bold)
        ImprimirTextoPOS80(e, "TOTAL", Mlinea, 235, True, "Ticketing", 8, 13, FontStyle.Bold)

        ImprimirTextoPOS80(e, MSeparador, Mlinea, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        ' Each detail row takes two print lines: the description on its own line, then the code,
        ' quantity, price, discount and total on the next.
        For Each DR In MDTDetalle.Rows
            Dim CodigoBarra As String
            ImprimirTextoPOS80(e, DR("DescripcionTPV"), Mlinea, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

            CodigoBarra = DR("CodigoBarra").ToString
            ' If there is no barcode, the reference is shown in its place.
            If CodigoBarra = "" Then
                CodigoBarra = DR("Referencia").ToString
            End If

            ' Codes longer than 8 characters are shortened to "*" plus their last 7 characters, so
            ' the column never exceeds 8 characters. For example, a 13-digit code ending in
            ' 4567890 prints as "*4567890".
            If (CodigoBarra).ToString.Length > 8 Then
                CodigoBarra = "*" & CodigoBarra.Substring(CodigoBarra.Length - 7, 7)
            End If

            ImprimirTextoPOS80(e, CodigoBarra, Mlinea, 5, False, "Ticketing", 8, 13, FontStyle.Regular)
            ' Amount columns pass their right edge as X (98, 160, 270), while text columns pass
            ' their left edge, because ImprimirImportePOS80 right-aligns its text.
            ImprimirImportePOS80(e, CSistema.FormatoNumero(DR("Cantidad"), True, 2), Mlinea, 98, False, "Ticketing", 8, FontStyle.Regular, 13)
            ImprimirImportePOS80(e, CSistema.FormatoMoneda(DR("PrecioUnitario"), False), Mlinea, 160, False, "Ticketing", 8, FontStyle.Regular, 13)

            Dim DescEspeciales As String
            DescEspeciales = CSistema.FormatoNumero(DR("PorcentajeDescuento"), True, 2)
            DescEspeciales = DescEspeciales & "%"
            ImprimirTextoPOS80(e, DescEspeciales, Mlinea, 180, False, "Ticketing", 8, 13, FontStyle.Regular)
            ImprimirImportePOS80(e, CSistema.FormatoMoneda(DR("Total"), False), Mlinea, 270, True, "Ticketing", 8, FontStyle.Regular, 13)

        Next

        ImprimirTextoPOS80(e, MSeparador, Mlinea, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirTextoPOS80(e, "TOTAL: ", Mlinea, 5, False, "Ticketing", 8, 13, FontStyle.Bold)
        ImprimirImportePOS80(e, CSistema.FormatoMoneda(DRTicket("Total"), False), Mlinea, 270, True, "Ticketing", 8, FontStyle.Bold, 13)

        ' Each payment method prints its name and amount on the same line. The counter is then
        ' advanced by hand, because the amount call passes NuevaLinea False, and a separator
        ' follows each payment.
        For Each DR In MDTFormaPago.Rows

            Dim Descripcion As String
            Dim Valor As String

            Descripcion = DR("FormaPago").ToString & ": "

            Valor = CSistema.FormatoMoneda(DR("Importe"), False)
            ImprimirTextoPOS80(e, Descripcion, Mlinea, 5, False, "Ticketing", 8, 13, FontStyle.Regular)
            ImprimirImportePOS80(e, Valor, Mlinea, 270, False, "Ticketing", 8, FontStyle.Regular, 13)
            Mlinea = Mlinea + 1
            ImprimirTextoPOS80(e, MSeparador, Mlinea, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        Next

        If DRTicket("Observacion").ToString IsNot Nothing Then
            If DRTicket("Observacion").ToString.Length > 0 Then
                ImprimirTextoPOS80(e, "OBS: " & DRTicket("Observacion"), Mlinea, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
            Else
                ImprimirTextoPOS80(e, "OBS: ", Mlinea, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
            End If
        End If
        ImprimirTextoPOS80(e, MSeparador, Mlinea, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ' These return-policy lines print only when the licensee business name equals this one
        ' fixed value.
        If vgLicenciaOtorgadoRazonSocial = "Comercial Ejemplo" Then
            ImprimirCentradoPOS80(e, "PASADAS LAS 24 HRS", Mlinea, 0, True, "Ticketing", FontStyle.Regular, 8, 13)
            ImprimirCentradoPOS80(e, "NO SE ACEPTAN DEVOLUCIONES", Mlinea, 0, True, "Ticketing", FontStyle.Regular, 8, 13)

        End If
        ImprimirCentradoPOS80(e, "Comprobante no valido para el IVA", Mlinea, 0, True, "Ticketing", FontStyle.Regular, 8, 13)
        ImprimirCentradoPOS80(e, "### GRACIAS POR SU PREFERENCIA ###", Mlinea, 0, True, "Ticketing", FontStyle.Regular, 8, 13)

        ImprimirTextoPOS80(e, MSeparador, Mlinea, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        ' Prints an empty last line, which adds blank space to the bottom of the ticket.
        ImprimirTextoPOS80(e, "", Mlinea, 5, True, "Ticketing", 8, 13, FontStyle.Regular)


    End Sub

#End Region


End Class
