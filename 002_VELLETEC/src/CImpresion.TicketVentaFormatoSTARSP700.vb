' Draws a sales ticket during a PrintPage event in two layouts: one built with the STAR80 print
' helpers and one with the Ticketing58 helpers. Each method runs three queries filtered by
' vgIDEntidad and IDTransaccion: the ticket header, its detail lines in ID order, and the grouped
' payment forms. It then draws, in this order, the company header, ticket data, item lines, total,
' payments, observation and footer. A local Fila row counter is handed to every helper, so the
' order of the calls fixes the order of the rows on paper.
Imports System.Drawing.Printing

Partial Public Class CImpresion

    ''' <summary>
    ''' Wide layout. dtTicket.Rows(0) and dtDetalle.Rows(0) are read before the item loop, so the
    ''' ticket must return at least one header row and at least one detail row, or the method throws
    ''' partway through the page.
    ''' </summary>
    Private Sub TicketVentaFormatoSTARSP700(e As System.Drawing.Printing.PrintPageEventArgs)
        Dim Estado As String
        Dim RazonSocial As String
        Dim DatosSucursal As String
        Dim RUC As String

        Dim Texto As String
        Dim Texto2 As String
        Dim ImporteFormateado As String
        Dim PorcentajeFormateado As String

        Dim Linea As String

        'Traer el Cabecero del Ticket
        Dim dtTicket As DataTable
        ' The SQL text is built by concatenating vgIDEntidad and IDTransaccion, and the same
        ' trailing arguments are passed to all three queries.
        dtTicket = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim dtDetalle As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)

        'Traer las Formas de Pagos
        Dim dtFP As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        ' Fila starts at 1 and is the only vertical position shared by the helper calls that
        ' follow.
        Dim Fila As Integer = 1
        ' This separator string is longer than the one in TicketFormato58 and is always drawn at
        ' font size 7.
        Linea = "-------------------------------------------------------------------------------------------------"
        'Cabecera
        RazonSocial = vgLicenciaOtorgadoRazonSocial & "                - RUC: " & vgLicenciaOtorgadoRUC

        'Nombre de Fantasia
        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, Fila, 0, True, "Arial", FontStyle.Bold, 11, 1)

        'RazonSocial & RUC
        If RazonSocial.Length > 35 Then
            ' The length test uses the padded string built above, which adds 23 characters around
            ' the name and RUC. The split therefore happens as soon as the name and RUC together
            ' exceed 12 characters. Example: a 10-character name with a 10-character RUC gives 43,
            ' so each is printed on its own size-8 line.
            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial, Fila, 0, True, "Arial", FontStyle.Regular, 8, 17)
            ImprimirCentrado3NSTAR80(e, "RUC: " & vgLicenciaOtorgadoRUC, Fila, 0, True, "Arial", FontStyle.Regular, 8, 17)
        Else
            ' The single-line form drops the padding and uses size 7 so that it fits on one row.
            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial & " - RUC: " & vgLicenciaOtorgadoRUC, Fila, 0, True, "Arial", FontStyle.Regular, 7, 17)
        End If

        'Sucursal Datos
        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoDireccion, Fila, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ' The phone line is printed even when TelefonoTicket is empty, which differs from
        ' TicketFormato58.
        ImprimirCentrado3NSTAR80(e, "Tel: " & vgConfiguracionesTPV("TelefonoTicket"), Fila, 0, True, "Arial", FontStyle.Regular, 8, 17)


        ImprimirTexto3NSTAR80(e, Linea, Fila, 0, True, "Arial", 7, FontStyle.Regular, 17)

        'Cabeceras del Ticket
        Dim drTicket As DataRow = dtTicket.Rows(0)

        ImprimirTexto3NSTAR80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(drTicket("Numero")), Fila, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Fecha: " & drTicket("Fecha") & "   -   Hora: " & drTicket("Hora"), Fila, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Cliente: " & drTicket("Cliente"), Fila, 0, True, "Arial", 8, FontStyle.Regular, 17)

        'Estado del Ticket
        If drTicket("Estado").ToString = "Pendiente" Then
            ' Only the stored value "Pendiente" is replaced with longer wording; any other state
            ' is printed exactly as stored.
            ImprimirTexto3NSTAR80(e, "Estado: Pendiente de Cobro", Fila, 0, True, "Arial", 8, FontStyle.Regular, 17)
        Else
            ImprimirTexto3NSTAR80(e, "Estado: " & drTicket("Estado"), Fila, 0, True, "Arial", 8, FontStyle.Regular, 17)
        End If

        'Cabeceras del Detalle
        ImprimirTexto3NSTAR80(e, Linea, Fila, 0, True, "Arial", 7, FontStyle.Regular, 17)
        Dim drDetalle As DataRow = dtDetalle.Rows(0)
        ImprimirTexto3NSTAR80(e, "Descripcion", Fila, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ' The spacing of this header row roughly follows the x columns 105, 150, 195 and 245 used
        ' by the amounts below.
        ImprimirTexto3NSTAR80(e, "Cod. Barra          Cant.   Pr.Unit.   Desc.      Total", Fila, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, Linea, Fila, 0, True, "Arial", 7, FontStyle.Regular, 17)

        'Detalles
        For Each oRow As DataRow In dtDetalle.Rows
            ' Each item takes two rows: the description first, then the barcode and amounts. Every
            ' row ends with a call that passes True, or with Fila being incremented by hand, as in
            ' the payment loop.
            ImprimirTexto3NSTAR80(e, oRow("DescripcionTPV"), Fila, 0, True, "Arial", 7, FontStyle.Regular, 17)
            ' The barcode uses plain ImprimirTexto rather than the STAR80 variant and passes
            ' False, so the amounts that follow share its row.
            ImprimirTexto(e, oRow("CodigoBarra"), Fila, 0, False, "Arial", 7, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoNumero(oRow("Cantidad"), True, 2), Fila, 105, False, "Arial", 7, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRow("PrecioUnitario"), False), Fila, 150, False, "Arial", 7, FontStyle.Regular, 17)
            ' The percent sign is appended after formatting, so FormatoNumero only ever receives
            ' the numeric discount.
            PorcentajeFormateado = CSistema.FormatoNumero(oRow("PorcentajeDescuento"), True, 2)
            PorcentajeFormateado = PorcentajeFormateado & "%"
            ImprimirImporte3NSTAR80(e, PorcentajeFormateado, Fila, 195, False, "Arial", 7, FontStyle.Regular, 17)
            ' Total is the only call on this row that passes True, and it closes the item's second
            ' row.
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRow("Total"), False), Fila, 245, True, "Arial", 7, FontStyle.Regular, 17)
        Next

        'Total con Descuento
        ImprimirTexto3NSTAR80(e, Linea, Fila, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ' The label passes False and the amount at column 245 passes True, so both sit on the same
        ' row.
        ImprimirTexto3NSTAR80(e, "TOTAL: ", Fila, 5, False, "Arial", 8, FontStyle.Bold, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(drTicket("Total"), False), Fila, 245, True, "Arial", 8, FontStyle.Bold, 17)

        'Formas de Pagos
        For Each oRow As DataRow In dtFP.Rows

            Texto = oRow("FormaPago").ToString & ": "
            ImporteFormateado = CSistema.FormatoMoneda(oRow("Importe"), False)

            ImprimirTexto3NSTAR80(e, Texto, Fila, 5, False, "Arial", 8, FontStyle.Regular, 17)
            ' The payment amount sits at x 240, not 245 like the totals, and both calls pass
            ' False.
            ImprimirImporte3NSTAR80(e, ImporteFormateado, Fila, 240, False, "Arial", 8, FontStyle.Regular, 17)

            ' Both payment calls pass False, so Fila is advanced by hand to give each payment its
            ' own row.
            Fila = Fila + 1

        Next


        ' ToString on a DBNull field returns an empty string, not Nothing, so a null observation
        ' is actually filtered by the length test below.
        If drTicket("Observacion").ToString Is Nothing = False Then
            If drTicket("Observacion").ToString.Length > 0 Then
                ' A separator is drawn before the observation only when no payment rows were
                ' printed.
                If dtFP.Rows.Count = 0 Then
                    ImprimirTexto3NSTAR80(e, Linea, Fila, 0, True, "Arial", 7, FontStyle.Regular, 17)
                End If
                ImprimirTexto3NSTAR80(e, "Observación: " & drTicket("Observacion"), Fila, 0, True, "Arial", 8, FontStyle.Regular, 17)
            End If
        End If

        ImprimirTexto3NSTAR80(e, Linea, Fila, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirCentrado3NSTAR80(e, "Comprobante no valido para el IVA", Fila, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ImprimirCentrado3NSTAR80(e, "### GRACIAS POR SU PREFERENCIA ###", Fila, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ImprimirTexto3NSTAR80(e, Linea, Fila, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ' The empty text passed with True leaves one blank row after the closing separator.
        ImprimirTexto3NSTAR80(e, "", Fila, 0, True, "Arial", 7, FontStyle.Regular, 17)

    End Sub

    ''' <summary>
    ''' Narrow layout using the same three queries. It prints the fantasy name instead of the legal
    ''' name when one is set, wraps long client names, shortens long barcodes and drops the discount
    ''' column. It reads Rows(0) from the header and detail tables, so both must have at least one
    ''' row.
    ''' </summary>
    Private Sub TicketFormato58(e As System.Drawing.Printing.PrintPageEventArgs)
        Dim Estado As String
        Dim RazonSocial As String
        Dim DatosSucursal As String
        Dim RUC As String

        Dim Texto As String
        Dim Texto2 As String
        Dim Texto3 As String
        Dim Texto4 As String
        Dim ImporteFormateado As String
        Dim PorcentajeFormateado As String

        Dim Linea As String

        'Traer el Cabecero del Ticket
        Dim dtTicket As DataTable
        dtTicket = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim dtDetalle As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)

        'Traer las Formas de Pagos
        Dim dtFP As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim Fila As Integer = 1
        Linea = "-----------------------------------------------------------------"
        'Cabecera
        RazonSocial = vgLicenciaOtorgadoRazonSocial
        ' An empty fantasy name keeps the legal name; the RUC always goes on its own line below.
        If vgLicenciaOtorgadoNombreFantasia <> "" Then
            RazonSocial = vgLicenciaOtorgadoNombreFantasia
        End If

        'Nombre de Fantasia
        ImprimirCentradoTicketing58(e, RazonSocial, Fila, 0, True, 8, FontStyle.Bold)
        ImprimirCentradoTicketing58(e, "RUC: " & vgLicenciaOtorgadoRUC, Fila, 0, True, 7, FontStyle.Bold)
        ImprimirCentradoTicketing58(e, vgLicenciaOtorgadoDireccion, Fila, 0, True, 7, FontStyle.Bold)
        ' Unlike the wide layout, the phone row is skipped when TelefonoTicket is empty.
        If vgConfiguracionesTPV("TelefonoTicket") <> "" Then
            ImprimirCentradoTicketing58(e, "TEL: " & vgConfiguracionesTPV("TelefonoTicket"), Fila, 0, True, 7, FontStyle.Bold)
        End If

        ImprimirCentradoTicketing58(e, Linea, Fila, 0, True, 7, FontStyle.Regular)

        'Cabeceras del Ticket
        Dim drTicket As DataRow = dtTicket.Rows(0)

        ImprimirTextoTicketing58(e, "TICKET NRO: " & CSistema.FormatSeisDigito(drTicket("Numero")), Fila, 0, True, 7, FontStyle.Bold)
        ImprimirTextoTicketing58(e, "FECHA: " & drTicket("Fecha") & " -HORA: " & drTicket("Hora"), Fila, 0, True, 7, FontStyle.Regular)

        Texto = drTicket("Cliente").ToString
        Texto2 = ""
        Texto3 = ""
        Texto4 = ""

        ' Names over 24 characters are split on spaces. The first word always stays on the first
        ' line. A later word is appended there while the current length plus the word is at most
        ' 24; the joining space isn't counted, so the line can reach 25. From the first word that
        ' doesn't fit on, words go to the second line, which is not wrapped again.
        If Texto.Length > 24 Then
            ' Worked example: "AAAA BBBBBB CCCCC DDDDDDDD" has 26 characters. The first line grows
            ' to "AAAA BBBBBB CCCCC", checking 4+6 and then 11+5. "DDDDDDDD" gives 17+8=25, so it
            ' moves to the second line.
            Dim clientes As String() = Texto.Split(New [Char]() {" "c})
            For I As Integer = 0 To clientes.Length - 1

                If I = 0 Then
                    Texto2 = clientes(I)
                Else
                    If Texto3 = "" AndAlso (Texto2.Length + clientes(I).ToString.Length) <= 24 Then
                        Texto2 = Texto2 & " " & clientes(I)
                    Else
                        ' Texto3 gains a leading space on every append; Trim removes it when the
                        ' line is printed.
                        Texto3 = Texto3 & " " & clientes(I)
                    End If
                End If
            Next
            ImprimirTextoTicketing58(e, "CLIENTE: " & Texto2, Fila, 0, True, 7, FontStyle.Regular)
            ' This second row is printed even when Texto3 is empty. That happens, for example,
            ' with a single word longer than 24 characters, which leaves a blank row.
            ImprimirTextoTicketing58(e, Texto3.Trim, Fila, 0, True, 7, FontStyle.Regular)

        Else

            ImprimirTextoTicketing58(e, "CLIENTE: " & drTicket("Cliente"), Fila, 0, True, 7, FontStyle.Regular)
        End If

        If String.IsNullOrEmpty(drTicket("Observacion").ToString) = True Then
        Else
            ' The observation is printed at size 6, one size smaller than the surrounding rows.
            ImprimirTextoTicketing58(e, "OBS.: " & drTicket("Observacion"), Fila, 0, True, 6, FontStyle.Regular)
        End If

        'Estado del Ticket
        If drTicket("Estado").ToString = "Pendiente" Then
            ' Only the state row is printed here, without an "Estado:" label, unlike the wide
            ' layout.
            ImprimirTextoTicketing58(e, "Pendiente de Cobro", Fila, 0, True, 7, FontStyle.Regular)
        Else
            ImprimirTextoTicketing58(e, drTicket("Estado"), Fila, 0, True, 7, FontStyle.Regular)
        End If

        'Cabeceras del Detalle
        ImprimirTextoTicketing58(e, Linea, Fila, 0, True, 7, FontStyle.Regular)
        Dim drDetalle As DataRow = dtDetalle.Rows(0)
        ImprimirTextoTicketing58(e, "DESCRIPCION", Fila, 0, True, 7, FontStyle.Bold)
        ImprimirTextoTicketing58(e, "COD. BAR.   CANT.   PR.UNIT.    SUBTOTAL", Fila, 0, True, 7, FontStyle.Bold)
        ImprimirTextoTicketing58(e, Linea, Fila, 0, True, 7, FontStyle.Regular)

        'Detalles
        Dim CodigoBarra As String = ""

        For Each oRow As DataRow In dtDetalle.Rows
            ImprimirTextoTicketing58(e, oRow("DescripcionTPV"), Fila, 0, True, 7, FontStyle.Regular)

            CodigoBarra = oRow("CodigoBarra").ToString


            If CodigoBarra.Length > 8 Then
                ' Barcodes longer than 8 characters are cut to "*" plus their last 7 characters,
                ' so they never exceed 8. Example: "1234567890123" becomes "*7890123".
                CodigoBarra = "*" + CodigoBarra.Substring(CodigoBarra.Length - 7, 7)
            End If

            ' The barcode and the three amounts at x 75, 130 and 190 all pass False, so Fila is
            ' advanced by hand after each item.
            ImprimirTextoTicketing58(e, CodigoBarra, Fila, 0, False, 7, FontStyle.Regular)

            ImprimirImporteTicketing58(e, CSistema.FormatoNumero(oRow("Cantidad"), True, 2), Fila, 75, False, 7, FontStyle.Regular)
            ImprimirImporteTicketing58(e, CSistema.FormatoMoneda(oRow("PrecioUnitario"), False), Fila, 130, False, 7, FontStyle.Regular)
            ImprimirImporteTicketing58(e, CSistema.FormatoMoneda(oRow("Total"), False), Fila, 190, False, 7, FontStyle.Regular)
            Fila = Fila + 1
        Next

        'Total con Descuento
        ImprimirTextoTicketing58(e, Linea, Fila, 0, False, 7, FontStyle.Regular)

        ' The separator above passes False; this blank call at column 5 with True closes that row
        ' before the total is drawn.
        ImprimirTextoTicketing58(e, " ", Fila, 5, True, 7, FontStyle.Regular)
        ImprimirTextoTicketing58(e, "TOTAL: ", Fila, 0, False, 8, FontStyle.Bold)
        ImprimirImporteTicketing58(e, CSistema.FormatoMoneda(drTicket("Total"), False), Fila, 190, False, 8, FontStyle.Bold)

        ' The total label and amount both pass False, so Fila is advanced by hand afterwards.
        Fila = Fila + 1

        'Formas de Pagos
        For Each oRow As DataRow In dtFP.Rows

            Texto = oRow("FormaPago").ToString.ToUpper & ": "
            ImporteFormateado = CSistema.FormatoMoneda(oRow("Importe"), False)

            ImprimirTextoTicketing58(e, Texto, Fila, 0, True, 7, FontStyle.Regular)
            ' The label call passes True while the amount uses Fila - 1. The separator below
            ' applies the same -1 offset, but only when at least one payment row was printed.
            ImprimirImporteTicketing58(e, ImporteFormateado, Fila - 1, 190, False, 7, FontStyle.Regular)
            Fila = Fila + 1

        Next

        If dtFP.Rows.Count = 0 Then
            ImprimirTextoTicketing58(e, Linea, Fila, 0, True, 7, FontStyle.Regular)
        Else
            ImprimirTextoTicketing58(e, Linea, Fila - 1, 0, True, 7, FontStyle.Regular)
        End If

        ' The footer keeps the x offsets of 5 and 0 used in this layout; the final separator
        ' closes the ticket with no trailing blank row.
        ImprimirCentradoTicketing58(e, "Comprobante no valido para el IVA", Fila, 5, True, 7, FontStyle.Regular)
        ImprimirCentradoTicketing58(e, "### GRACIAS POR SU PREFERENCIA ###", Fila, 0, True, 7, FontStyle.Regular)
        ImprimirTextoTicketing58(e, Linea, Fila, 5, True, 7, FontStyle.Regular)

    End Sub

End Class
