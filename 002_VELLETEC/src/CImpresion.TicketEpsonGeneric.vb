' Draws one sales ticket onto a print page in three layouts that load the same data. Each method
' reads the ticket header, its item lines ordered by ID, and its grouped payment rows for the
' current vgIDEntidad and IDTransaccion. It then hands each piece of text, with a row number, an x
' offset and a font, to the Imprimir helpers for the page in e. TicketEpsonGeneric2 and
' TicketFormato80 print a store header and pass a running row counter, NumeroDeFilas, through
' their calls. TicketFormatoFijo prints at literal row numbers and pushes its lower block down by
' the number of items and payments.
Imports System.Drawing.Imaging
Imports System.Management

Partial Public Class CImpresion


    ''' <summary>
    ''' Generic layout with 40-dash separators, font size 8 throughout, and item columns at x 200,
    ''' 290 and 390.
    ''' </summary>
    Private Sub TicketEpsonGeneric2(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        'Cargamos la Transaccion
        Dim tableTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        'Detalle
        Dim tableDetalle As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)

        'Formas de Pago
        Dim tableFP As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        ' Running row counter shared by every call below. This method adds to it directly only
        ' after each item and each payment line.
        Dim NumeroDeFilas As Integer = 1

        Dim Punto As String = "----------------------------------------"

        ' Used only to measure the length of the combined company name and RUC line.
        Dim Tienda As String = vgLicenciaOtorgadoRazonSocial & " - RUC: " & vgLicenciaOtorgadoRUC

        'Cabecera
        ImprimirCentrado(e, vgLicenciaOtorgadoNombreFantasia, NumeroDeFilas, 5, True, "Arial", 8)
        ' Past 35 characters, the name and RUC go on two centered lines. For example, a
        ' 25-character name gives 25 + 8 for " - RUC: " + a 10-character RUC = 43, so it splits.
        If Tienda.Length > 35 Then
            ImprimirCentrado(e, vgLicenciaOtorgadoRazonSocial, NumeroDeFilas, 5, True, "Arial", 8)
            ImprimirCentrado(e, " RUC: " & vgLicenciaOtorgadoRUC, NumeroDeFilas, 5, True, "Arial", 8)
        Else
            ImprimirCentrado(e, vgLicenciaOtorgadoRazonSocial & " - RUC: " & vgLicenciaOtorgadoRUC, NumeroDeFilas, 5, True, "Arial", 8)
        End If
        ImprimirCentrado(e, vgLicenciaOtorgadoDireccion, NumeroDeFilas, 5, True, "Arial", 8)
        ImprimirCentrado(e, "Tel: " & vgConfiguracionesTPV("TelefonoTicket"), NumeroDeFilas, 5, True, "Arial", 8)
        ImprimirTexto(e, Punto, NumeroDeFilas, 5, True, "Arial", 8, 17)

        'Datos del Ticket
        Dim oRowTicket As DataRow = tableTicket.Rows(0)
        ImprimirTexto(e, "TICKET NRO: " & CSistema.FormatSeisDigito(oRowTicket("Numero")), NumeroDeFilas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Fecha: " & oRowTicket("Fecha") & "   -   Hora: " & oRowTicket("Hora"), NumeroDeFilas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Cliente: " & oRowTicket("Cliente"), NumeroDeFilas, 5, True, "Arial", 8, 17)

        ' Only the exact stored value "Pendiente" is spelled out as "Pendiente de Cobro"; any
        ' other state prints as stored.
        If oRowTicket("Estado").ToString = "Pendiente" Then
            ImprimirTexto(e, "Estado: Pendiente de Cobro", NumeroDeFilas, 5, True, "Arial", 8, 17)
        Else
            ImprimirTexto(e, "Estado: " & oRowTicket("Estado"), NumeroDeFilas, 5, True, "Arial", 8, 17)
        End If

        'Detalle
        ImprimirTexto(e, Punto, NumeroDeFilas, 5, True, "Arial", 8, 17)

        Dim oRow As DataRow = tableDetalle.Rows(0)

        ImprimirTexto(e, "Descripcion", NumeroDeFilas, 5, True, "Arial", 8, 17)
        ' The spacing in this heading is what lines the labels up over the x offsets used in the
        ' item loop.
        ImprimirTexto(e, "Cod. Bar.      Cant. Pr.Unit.   SubTotal", NumeroDeFilas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, Punto, NumeroDeFilas, 5, True, "Arial", 8, 17)

        For Each oRowDetalle As DataRow In tableDetalle.Rows

            ' Each item prints its description first, then a second line with the barcode at x 5,
            ' quantity at 200, unit price at 290 and line total at 390, matching the heading
            ' order.
            ImprimirTexto(e, oRowDetalle("DescripcionTPV"), NumeroDeFilas, 5, True, "Arial", 8, 17)
            ImprimirTexto(e, oRowDetalle("CodigoBarra"), NumeroDeFilas, 5, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoNumero(oRowDetalle("Cantidad"), True, 2), NumeroDeFilas, 200, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(oRowDetalle("Total"), False), NumeroDeFilas, 390, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(oRowDetalle("PrecioUnitario"), False), NumeroDeFilas, 290, False, "Arial", 8, 17)
            ' Advances the counter once per item after all five item calls.
            NumeroDeFilas = NumeroDeFilas + 1

        Next

        'Totales
        ImprimirTexto(e, Punto, NumeroDeFilas, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "TOTAL: ", NumeroDeFilas, 5, True, "Arial", 8, 17)
        ' The amount uses NumeroDeFilas - 1, one row before the counter's current value, in the
        ' same x 390 column as the item subtotals.
        ImprimirImporte(e, CSistema.FormatoMoneda(oRowTicket("Total"), False), NumeroDeFilas - 1, 390, True, "Arial", 8, 17)

        ImprimirTexto(e, Punto, NumeroDeFilas, 5, True, "Arial", 8, 17)

        'Formas de Pago
        For Each oRowFP As DataRow In tableFP.Rows

            ' Each grouped payment prints its name followed by ": " at x 200 and its amount at x
            ' 390 on the row before the counter's current value.
            Dim FormaPago, Importe As String
            FormaPago = oRowFP("FormaPago").ToString + ": "
            Importe = CSistema.FormatoMoneda(oRowFP("Importe"), False)

            ImprimirImporte(e, FormaPago, NumeroDeFilas, 200, True, "Arial", 8, 17)
            ImprimirImporte(e, Importe, NumeroDeFilas - 1, 390, False, "Arial", 8, 17)
            NumeroDeFilas = NumeroDeFilas + 1

        Next

        'Iva incluido
        ImprimirTexto(e, "Comprobante no valido para el IVA", NumeroDeFilas, 45, True, "Arial", 8, 17)
        ImprimirTexto(e, "### GRACIAS POR SU PREFERENCIA ###", NumeroDeFilas, 30, True, "Arial", 8, 17)

        'Pie de pagina
        ImprimirTexto(e, Punto, NumeroDeFilas, 5, True, "Arial", 8, 17)
        ' Prints an empty string after the final separator.
        ImprimirTexto(e, "", NumeroDeFilas, 5, True, "Arial", 8, 17)

    End Sub

    ''' <summary>
    ''' Fixed-position layout. The header uses literal row numbers; the totals and footer start at
    ''' row 20 and move down when items or payments need more rows.
    ''' </summary>
    Private Sub TicketFormatoFijo(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        'Cargamos la Transaccion
        Dim tableTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        'Detalle
        Dim tableDetalle As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)

        'Formas de Pago
        Dim tableFP As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        ' Counts item rows only. The ticket data above the items uses literal rows and the footer
        ' uses offsets from row 20.
        Dim NumeroDeFilas As Integer = 1

        Dim Punto As String = "--------------------------------------------------------------------------------"

        ' Header rows are literal: 0 for the centered number, 2 to 4 for date, client and state, 5
        ' and 8 for separators, and 6 to 7 for the column headings.
        Dim oRowTicket As DataRow = tableTicket.Rows(0)
        ImprimirCentrado(e, "TICKET NRO: " & CSistema.FormatSeisDigito(oRowTicket("Numero")), 0, 5, True, "Arial", 10)
        ImprimirTexto(e, "Fecha: " & oRowTicket("Fecha") & "   -   Hora: " & oRowTicket("Hora"), 2, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Cliente: " & oRowTicket("Cliente"), 3, 5, True, "Arial", 8, 17)

        If oRowTicket("Estado").ToString = "Pendiente" Then
            ImprimirTexto(e, "Estado: Pendiente de Cobro", 4, 5, True, "Arial", 8, 17)
        Else
            ImprimirTexto(e, "Estado: " & oRowTicket("Estado"), 4, 5, True, "Arial", 8, 17)
        End If

        ImprimirTexto(e, Punto, 5, 5, True, "Arial", 8, 17)

        ' Like the ticket row above, Rows(0) here throws if the query returned no item lines.
        Dim oRow As DataRow = tableDetalle.Rows(0)

        ImprimirTexto(e, "Descripcion", 6, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Cod. Bar.            Cant.              Pr.Unit.              SubTotal", 7, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, Punto, 8, 5, True, "Arial", 8, 17)

        For Each oRowDetalle As DataRow In tableDetalle.Rows

            ' Item k uses rows 7+2k and 8+2k: item 1 on rows 9–10, item 2 on rows 11–12. Five items
            ' fit above the separator at row 20; each further item moves the rows below down by two.
            ImprimirTexto(e, oRowDetalle("DescripcionTPV"), NumeroDeFilas + 8, 5, True, "Arial", 6, 17)
            ' Moves to the item's second row so the barcode and amounts sit under the description.
            NumeroDeFilas = NumeroDeFilas + 1
            ImprimirTexto(e, oRowDetalle("CodigoBarra"), NumeroDeFilas + 8, 5, False, "Arial", 6, 17)
            ImprimirImporte(e, CSistema.FormatoNumero(oRowDetalle("Cantidad"), True, 2), NumeroDeFilas + 8, 110, False, "Arial", 6, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(oRowDetalle("Total"), False), NumeroDeFilas + 8, 290, False, "Arial", 6, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(oRowDetalle("PrecioUnitario"), False), NumeroDeFilas + 8, 200, False, "Arial", 6, 17)
            ' After n items the counter equals 1 + 2n, which the shift below is measured against.
            NumeroDeFilas = NumeroDeFilas + 1

        Next

        ' Rows to push the total block down. Five items leave the counter at 11, giving 0. Seven
        ' items leave it at 15, giving 4, so the separator moves from row 20 to 24.
        Dim Desp As Integer = Math.Max(0, NumeroDeFilas - 11)
        ' Payments start at row 22 + Desp and the first one fits before the separator at 23. Each
        ' further payment adds one, so three payments give Desp + 2.
        Dim DespPago As Integer = Desp + Math.Max(0, tableFP.Rows.Count - 1)

        ImprimirTexto(e, Punto, 20 + Desp, 5, True, "Arial", 8, 17)
        ' The label is centered on the line while its amount is placed at x 290 on the same row.
        ImprimirCentrado(e, "TOTAL: ", 21 + Desp, 5, True, "Arial", 8)

        ImprimirImporte(e, CSistema.FormatoMoneda(oRowTicket("Total"), False), 21 + Desp, 290, True, "Arial", 8, 17)

        ' The closing separator is positioned before the payments are printed, using their count
        ' in DespPago. With no payments, row 22 + Desp stays blank.
        ImprimirTexto(e, Punto, 23 + DespPago, 5, True, "Arial", 8, 17)

        ' The counter is reused here as the payment row, starting just below the total.
        NumeroDeFilas = 22 + Desp

        For Each oRowFP As DataRow In tableFP.Rows

            Dim FormaPago, Importe As String
            FormaPago = oRowFP("FormaPago").ToString + ": "
            Importe = CSistema.FormatoMoneda(oRowFP("Importe"), False)

            ' The payment name is centered and its amount drawn at x 289, one short of the total's
            ' 290.
            ImprimirCentrado(e, FormaPago, NumeroDeFilas, 5, False, "Arial", 8)
            ImprimirImporte(e, Importe, NumeroDeFilas, 289, False, "Arial", 8, 17)
            NumeroDeFilas = NumeroDeFilas + 1

        Next

        'Iva incluido
        ImprimirTexto(e, "Comprobante no valido para el IVA", 24 + DespPago, 45, True, "Arial", 8, 17)
        ImprimirTexto(e, "### GRACIAS POR SU PREFERENCIA ###", 25 + DespPago, 30, True, "Arial", 8, 17)

        ImprimirTexto(e, Punto, 26 + DespPago, 5, True, "Arial", 8, 17)

    End Sub

    ''' <summary>
    ''' Layout for 80 mm paper using the 3NSTAR80 helpers, which take a FontStyle. It adds a
    ''' discount column and prints the observation when one is stored.
    ''' </summary>
    Private Sub TicketFormato80(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        'Cargamos la Transaccion
        Dim tableTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        'Detalle
        Dim tableDetalle As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)

        'Formas de Pago
        Dim tableFP As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim NumeroDeFilas As Integer = 1

        ' A longer separator than the other layouts, to span the wider paper.
        Dim Punto As String = "-------------------------------------------------------------------------------------------------"

        Dim Tienda As String = vgLicenciaOtorgadoRazonSocial & " - RUC: " & vgLicenciaOtorgadoRUC


        'Cabecera
        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoNombreFantasia.ToUpper(), NumeroDeFilas, 0, True, "Arial", FontStyle.Bold, 11, 1)
        ' Same 35-character split as the generic layout. The single-line form drops to font size
        ' 7, while the split lines keep size 8.
        If Tienda.Length > 35 Then
            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial, NumeroDeFilas, 0, True, "Arial", FontStyle.Regular, 8, 17)
            ImprimirCentrado3NSTAR80(e, "RUC: " & vgLicenciaOtorgadoRUC, NumeroDeFilas, 0, True, "Arial", FontStyle.Regular, 8, 17)
        Else
            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial & " - RUC: " & vgLicenciaOtorgadoRUC, NumeroDeFilas, 0, True, "Arial", FontStyle.Regular, 7, 17)
        End If

        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoDireccion, NumeroDeFilas, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ImprimirCentrado3NSTAR80(e, "Tel: " & vgConfiguracionesTPV("TelefonoTicket"), NumeroDeFilas, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ImprimirTexto3NSTAR80(e, Punto, NumeroDeFilas, 0, True, "Arial", 7, FontStyle.Regular, 17)

        'Datos del Ticket
        Dim oRowTicket As DataRow = tableTicket.Rows(0)
        ImprimirTexto3NSTAR80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(oRowTicket("Numero")), NumeroDeFilas, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Fecha: " & oRowTicket("Fecha") & "   -   Hora: " & oRowTicket("Hora"), NumeroDeFilas, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Cliente: " & oRowTicket("Cliente"), NumeroDeFilas, 0, True, "Arial", 8, FontStyle.Regular, 17)

        If oRowTicket("Estado").ToString = "Pendiente" Then
            ImprimirTexto3NSTAR80(e, "Estado: Pendiente de Cobro", NumeroDeFilas, 0, True, "Arial", 8, FontStyle.Regular, 17)
        Else
            ImprimirTexto3NSTAR80(e, "Estado: " & oRowTicket("Estado"), NumeroDeFilas, 0, True, "Arial", 8, FontStyle.Regular, 17)
        End If

        'Detalle
        ImprimirTexto3NSTAR80(e, Punto, NumeroDeFilas, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' As in the other layouts, Rows(0) here needs at least one item line or it throws.
        Dim oRow As DataRow = tableDetalle.Rows(0)

        ImprimirTexto3NSTAR80(e, "Descripcion", NumeroDeFilas, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Cod. Barra          Cant.      Pr.Unit.       Desc.     SubTotal", NumeroDeFilas, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, Punto, NumeroDeFilas, 0, True, "Arial", 7, FontStyle.Regular, 17)

        For Each oRowDetalle As DataRow In tableDetalle.Rows

            ' The item's second line places the barcode at x 0, quantity at 105, unit price at
            ' 165, discount at 215 and total at 280. The barcode goes through ImprimirTexto rather
            ' than the 3NSTAR80 variant.
            ImprimirTexto3NSTAR80(e, oRowDetalle("DescripcionTPV"), NumeroDeFilas, 0, True, "Arial", 7, FontStyle.Regular, 17)
            ImprimirTexto(e, oRowDetalle("CodigoBarra"), NumeroDeFilas, 0, False, "Arial", 7, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoNumero(oRowDetalle("Cantidad"), True, 2), NumeroDeFilas, 105, False, "Arial", 7, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRowDetalle("PrecioUnitario"), False), NumeroDeFilas, 165, False, "Arial", 7, FontStyle.Regular, 17)

            ' The discount is formatted as a number with two decimals, and then a "%" is appended.
            Dim Descuento As String = CSistema.FormatoNumero(oRowDetalle("PorcentajeDescuento"), True, 2)
            Descuento = Descuento & "%"
            ImprimirImporte3NSTAR80(e, Descuento, NumeroDeFilas, 215, False, "Arial", 7, FontStyle.Regular, 17)

            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRowDetalle("Total"), False), NumeroDeFilas, 280, True, "Arial", 7, FontStyle.Regular, 17)

        Next

        'Totales
        ImprimirTexto3NSTAR80(e, Punto, NumeroDeFilas, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ' Label and amount share the counter value, with the amount in the x 280 column used for
        ' item totals, both in bold.
        ImprimirTexto3NSTAR80(e, "TOTAL: ", NumeroDeFilas, 5, False, "Arial", 8, FontStyle.Bold, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRowTicket("Total"), False), NumeroDeFilas, 280, True, "Arial", 8, FontStyle.Bold, 17)

        'Formas de Pago
        For Each oRowFP As DataRow In tableFP.Rows

            Dim FormaPago, Importe As String
            FormaPago = oRowFP("FormaPago").ToString + ": "
            Importe = CSistema.FormatoMoneda(oRowFP("Importe"), False)

            ' Each payment prints its name at x 5 and its amount at x 240 on the current row, then
            ' advances the counter.
            ImprimirTexto3NSTAR80(e, FormaPago, NumeroDeFilas, 5, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, Importe, NumeroDeFilas, 240, False, "Arial", 8, FontStyle.Regular, 17)
            NumeroDeFilas = NumeroDeFilas + 1

        Next

        'Observaciones
        If oRowTicket("Observacion").ToString <> "" Then
            ' A separator is added before the observation only when no payment lines were printed;
            ' with payments, the observation follows them directly.
            If tableFP.Rows.Count = 0 Then
                ImprimirTexto3NSTAR80(e, Punto, NumeroDeFilas, 0, True, "Arial", 7, FontStyle.Regular, 17)
            End If
            ImprimirTexto3NSTAR80(e, "Observación: " & oRowTicket("Observacion"), NumeroDeFilas, 0, True, "Arial", 8, FontStyle.Regular, 17)
        End If

        'Iva incluido
        ImprimirTexto3NSTAR80(e, Punto, NumeroDeFilas, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirCentrado3NSTAR80(e, "Comprobante no valido para el IVA", NumeroDeFilas, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ImprimirCentrado3NSTAR80(e, "### GRACIAS POR SU PREFERENCIA ###", NumeroDeFilas, 0, True, "Arial", FontStyle.Regular, 8, 17)

        'Pie de pagina
        ImprimirTexto3NSTAR80(e, Punto, NumeroDeFilas, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ' Prints an empty string after the final separator.
        ImprimirTexto3NSTAR80(e, "", NumeroDeFilas, 0, True, "Arial", 7, FontStyle.Regular, 17)

    End Sub



End Class
