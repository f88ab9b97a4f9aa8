' Lays out a sales ticket on the page of a PrintPageEventArgs, in two variants that differ only in
' the header's length test and the column offsets. Each method runs three queries filtered by
' vgIDEntidad and IDTransaccion: the ticket header, its item lines and its grouped payments. It
' then draws from top to bottom: business header, ticket data, item table, total and payments, and
' closing legends. One local NroLinea counter, starting at 1, is passed to every print helper, so
' the order of the calls is the order of the lines on paper.
Imports System.Drawing.Printing

Partial Public Class CImpresion2


    ''' <summary>
    ''' Draws the whole ticket on one page, using three queries filtered by the current entity and
    ''' IDTransaccion. NroLinea is the line counter shared by every print call.
    ''' </summary>
    Private Sub TicketFormato80(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        'Listas de detalles
        Dim dtVenta As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        ' Items are ordered by their ID column, so they print in that order. All three queries run
        ' again each time the method is called for a page.
        Dim dtDetalleVenta As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim NroLinea As Integer

        Dim Linea As String

        ' Every helper call below receives this counter, and the text lines after it follow the
        ' order of the calls, so inserting or moving a call shifts everything beneath it.
        NroLinea = 1

        Linea = "-------------------------------------------------------------------------------------------------"

        'Cabecera
        Dim RazonSocial As String = vgLicenciaOtorgadoRazonSocial & " - RUC: " & vgLicenciaOtorgadoRUC
        ' The trade name is uppercased and is the only centred line that passes 1 rather than 17
        ' as the last argument.
        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, NroLinea, 0, True, "Arial", FontStyle.Bold, 11, 1)
        ' The combined name and RUC decide between one and two lines. For example, a name of 18
        ' characters, the 8-character separator and a 10-character RUC give 36, which is above 35,
        ' so name and RUC are centred on separate lines at size 8. A total of 35 or less prints on
        ' one line at size 7.
        If RazonSocial.Length > 35 Then
            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial, NroLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)
            ImprimirCentrado3NSTAR80(e, "RUC: " & vgLicenciaOtorgadoRUC, NroLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)
        Else
            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial & " - RUC: " & vgLicenciaOtorgadoRUC, NroLinea, 0, True, "Arial", FontStyle.Regular, 7, 17)
        End If

        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoDireccion, NroLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ImprimirCentrado3NSTAR80(e, "Tel: " & vgConfiguracionesTPV("TelefonoTicket"), NroLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)

        'Fecha Hora
        ImprimirTexto3NSTAR80(e, Linea, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' The ticket must have a header row. With an empty dtVenta, Rows(0) throws and nothing
        ' after this point is drawn.
        Dim row As DataRow = dtVenta.Rows(0)


        'Nro de Ticket
        ImprimirTexto3NSTAR80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(row("Numero")), NroLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Fecha: " & row("Fecha") & "   -   Hora: " & row("Hora"), NroLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)

        'Cliente
        ImprimirTexto3NSTAR80(e, "Cliente: " & row("Cliente"), NroLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)

        'Si es pendiente de cobro mostramos una leyenda
        If row("Estado").ToString = "Pendiente" Then
            ' Only the exact value "Pendiente" gets the longer legend. Any other status is printed
            ' as stored.
            ImprimirTexto3NSTAR80(e, "Estado: Pendiente de Cobro", NroLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)
        Else
            ImprimirTexto3NSTAR80(e, "Estado: " & row("Estado"), NroLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)
        End If

        ImprimirTexto3NSTAR80(e, Linea, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' On a ticket with no item lines this stays Nothing, and the rest is still drawn.
        Dim rowDetalleVenta As DataRow = If(dtDetalleVenta.Rows.Count > 0, dtDetalleVenta.Rows(0), Nothing)

        ImprimirTexto3NSTAR80(e, "Descripcion", NroLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ' The label spacing only lines up visually with the numeric cells. Changing an X offset
        ' below needs this text adjusted by hand.
        ImprimirTexto3NSTAR80(e, "Cod. Barra          Cant.      Pr.Unit.       Desc.     SubTotal", NroLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, Linea, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        'Detalles
        For Each rowDetalle As DataRow In dtDetalleVenta.Rows

            ' Each item takes a full line for its description, then one row built from several
            ' cells. Every cell but the last passes False, and only the Total cell passes True.
            ImprimirTexto3NSTAR80(e, rowDetalle("DescripcionTPV"), NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)
            ' The bar code goes through ImprimirTexto, whose argument list has no FontStyle,
            ' instead of the 3NSTAR80 helper.
            ImprimirTexto(e, rowDetalle("CodigoBarra"), NroLinea, 0, False, "Arial", 7, 17)
            ' The numeric cells sit at X offsets 105, 165, 215 and 280 in this layout.
            ImprimirImporte3NSTAR80(e, CSistema.FormatoNumero(rowDetalle("Cantidad"), True, 2), NroLinea, 105, False, "Arial", 7, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(rowDetalle("PrecioUnitario"), False), NroLinea, 165, False, "Arial", 7, FontStyle.Regular, 17)

            Dim PorcentajeDesc As String
            ' The discount is formatted as a number with 2 as the last argument, then suffixed
            ' with "%". For example, a stored value of 10 becomes the text returned for 10
            ' followed by "%".
            PorcentajeDesc = CSistema.FormatoNumero(rowDetalle("PorcentajeDescuento"), True, 2)
            PorcentajeDesc = PorcentajeDesc & "%"
            ImprimirImporte3NSTAR80(e, PorcentajeDesc, NroLinea, 215, False, "Arial", 7, FontStyle.Regular, 17)

            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(rowDetalle("Total"), False), NroLinea, 280, True, "Arial", 7, FontStyle.Regular, 17)
        Next

        ImprimirTexto3NSTAR80(e, Linea, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        'Total
        ImprimirTexto3NSTAR80(e, "TOTAL: ", NroLinea, 5, False, "Arial", 8, FontStyle.Bold, 17)
        ' The ticket total comes from the header row's Total, not from a sum of the item lines, so
        ' the two can differ if the data does.
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(row("Total"), False), NroLinea, 280, True, "Arial", 8, FontStyle.Bold, 17)

        ' Each grouped payment row gives one line: its FormaPago name followed by ": " at X 5, and
        ' its amount at X 240.
        For Each rowFP As DataRow In dtFormaPago.Rows

            Dim DescripcionFormaPago As String = rowFP("FormaPago").ToString & ": "
            Dim ImporteFormaPago As String = CSistema.FormatoMoneda(rowFP("Importe"), False)

            ImprimirTexto3NSTAR80(e, DescripcionFormaPago, NroLinea, 5, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, ImporteFormaPago, NroLinea, 240, False, "Arial", 8, FontStyle.Regular, 17)

            ' Both calls above pass False, unlike the True that closes an item row, and this loop
            ' moves NroLinea on itself after each payment. Removing this line would stack all
            ' payment rows on one line.
            NroLinea = NroLinea + 1

        Next

        ImprimirTexto3NSTAR80(e, Linea, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirCentrado3NSTAR80(e, "Comprobante no valido para el IVA", NroLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ImprimirCentrado3NSTAR80(e, "### GRACIAS POR SU PREFERENCIA ###", NroLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ImprimirTexto3NSTAR80(e, Linea, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' The empty-text call passes True like the other full-line calls and is the last thing
        ' drawn, after the closing rule.
        ImprimirTexto3NSTAR80(e, "", NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)


    End Sub



    ''' <summary>
    ''' Same flow as TicketFormato80, with a padded separator in the header length test and narrower
    ''' columns: item cells at 105, 150, 195 and 245, and the total at 245.
    ''' </summary>
    Private Sub TicketVentaFormatoSTARSP700(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        'Listas de detalles
        Dim dtVenta As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtDetalleVenta As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim NroLinea As Integer

        Dim Linea As String

        NroLinea = 1

        Linea = "-------------------------------------------------------------------------------------------------"

        'Cabecera
        Dim RazonSocial As String = vgLicenciaOtorgadoRazonSocial & "                - RUC: " & vgLicenciaOtorgadoRUC
        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, NroLinea, 0, True, "Arial", FontStyle.Bold, 11, 1)
        ' The padded separator makes the measured string longer than the one TicketFormato80
        ' measures, so the two-line header is chosen for shorter names and RUCs. The one-line
        ' branch still prints with the short " - RUC: " separator.
        If RazonSocial.Length > 35 Then
            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial, NroLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)
            ImprimirCentrado3NSTAR80(e, "RUC: " & vgLicenciaOtorgadoRUC, NroLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)
        Else
            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial & " - RUC: " & vgLicenciaOtorgadoRUC, NroLinea, 0, True, "Arial", FontStyle.Regular, 7, 17)
        End If

        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoDireccion, NroLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ImprimirCentrado3NSTAR80(e, "Tel: " & vgConfiguracionesTPV("TelefonoTicket"), NroLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)

        'Fecha Hora
        ImprimirTexto3NSTAR80(e, Linea, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        Dim row As DataRow = dtVenta.Rows(0)


        'Nro de Ticket
        ImprimirTexto3NSTAR80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(row("Numero")), NroLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Fecha: " & row("Fecha") & "   -   Hora: " & row("Hora"), NroLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)

        'Cliente
        ImprimirTexto3NSTAR80(e, "Cliente: " & row("Cliente"), NroLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)

        'Si es pendiente de cobro mostramos una leyenda
        If row("Estado").ToString = "Pendiente" Then
            ImprimirTexto3NSTAR80(e, "Estado: Pendiente de Cobro", NroLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)
        Else
            ImprimirTexto3NSTAR80(e, "Estado: " & row("Estado"), NroLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)
        End If

        ImprimirTexto3NSTAR80(e, Linea, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        Dim rowDetalleVenta As DataRow = If(dtDetalleVenta.Rows.Count > 0, dtDetalleVenta.Rows(0), Nothing)

        ImprimirTexto3NSTAR80(e, "Descripcion", NroLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ' The column labels are respaced to match the narrower offsets below, and the last column
        ' reads "Total" instead of "SubTotal".
        ImprimirTexto3NSTAR80(e, "Cod. Barra          Cant.   Pr.Unit.   Desc.      Total", NroLinea, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, Linea, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        'Detalles
        For Each rowDetalle As DataRow In dtDetalleVenta.Rows

            ImprimirTexto3NSTAR80(e, rowDetalle("DescripcionTPV"), NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)
            ImprimirTexto(e, rowDetalle("CodigoBarra"), NroLinea, 0, False, "Arial", 7, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoNumero(rowDetalle("Cantidad"), True, 2), NroLinea, 105, False, "Arial", 7, FontStyle.Regular, 17)
            ' Price and discount move to 150 and 195 here, 15 and 20 units left of
            ' TicketFormato80.
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(rowDetalle("PrecioUnitario"), False), NroLinea, 150, False, "Arial", 7, FontStyle.Regular, 17)

            Dim PorcentajeDesc As String
            PorcentajeDesc = CSistema.FormatoNumero(rowDetalle("PorcentajeDescuento"), True, 2)
            PorcentajeDesc = PorcentajeDesc & "%"
            ImprimirImporte3NSTAR80(e, PorcentajeDesc, NroLinea, 195, False, "Arial", 7, FontStyle.Regular, 17)

            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(rowDetalle("Total"), False), NroLinea, 245, True, "Arial", 7, FontStyle.Regular, 17)
        Next

        ImprimirTexto3NSTAR80(e, Linea, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        'Total
        ImprimirTexto3NSTAR80(e, "TOTAL: ", NroLinea, 5, False, "Arial", 8, FontStyle.Bold, 17)
        ' The total moves to 245 like the item totals, while payment amounts stay at 240 as in
        ' TicketFormato80.
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(row("Total"), False), NroLinea, 245, True, "Arial", 8, FontStyle.Bold, 17)

        For Each rowFP As DataRow In dtFormaPago.Rows

            Dim DescripcionFormaPago As String = rowFP("FormaPago").ToString & ": "
            Dim ImporteFormaPago As String = CSistema.FormatoMoneda(rowFP("Importe"), False)

            ImprimirTexto3NSTAR80(e, DescripcionFormaPago, NroLinea, 5, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, ImporteFormaPago, NroLinea, 240, False, "Arial", 8, FontStyle.Regular, 17)

            ' Same explicit advance as in TicketFormato80, needed because the payment cells both
            ' pass False.
            NroLinea = NroLinea + 1

        Next

        ImprimirTexto3NSTAR80(e, Linea, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirCentrado3NSTAR80(e, "Comprobante no valido para el IVA", NroLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ImprimirCentrado3NSTAR80(e, "### GRACIAS POR SU PREFERENCIA ###", NroLinea, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ImprimirTexto3NSTAR80(e, Linea, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "", NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)


    End Sub

End Class
