' Prints one sale ticket as a timbrado invoice onto a PrintPageEventArgs page, reading every value
' from database views and drawing it line by line. The ticket row is keyed by the class's
' IDTransaccion and the global vgIDEntidad, and it gives the sale transaction that leads to the
' sale row and its point of issue. Details and payments are read by the ticket transaction, and
' taxes by the sale transaction. All drawing goes through ImprimirCentrado3NSTAR80,
' ImprimirTexto3NSTAR80 and ImprimirImporte3NSTAR80, which share the local counter
' CantLinesImpresas to place each row. Sections print in a fixed order: business header, timbrado
' data, items, total, tax breakdown, payments, customer, ticket state and closing message.
Option Explicit On

Imports System.Drawing.Printing

Partial Public Class CImpresion2

#Region "Tickets Epson"
    'Imprimir: Non-Fiscal (cualquier Impresora que NO sea tickera Termica, Ej: Epson TMU 230, TodoKasa TK-350i) 
    Private Sub TicketTimbradoEpsonTMU(e As PrintPageEventArgs)

        'Datos
        Dim where As String = "Select T.* From VTicket T Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion
        ' The ticket must exist, because every later step reads dtTicket.Rows(0), and the indexer
        ' throws when the view returns no row for this entity and transaction.
        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable(where, "", 30, True, True, True)

        ' The sale is found through the ticket's IDTransaccionVenta, not through IDTransaccion, so
        ' the ticket and its sale are distinct transactions.
        where = "Select * From VVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dtTicket.Rows(0)("IDTransaccionVenta") & " "
        Dim dtVenta As DataTable = CSistema.ExecuteToDataTable(where, "", 30, True, True, True)

        ' The point of issue is taken from the sale row and supplies the timbrado number and the
        ' validity dates printed further down.
        where = "Select * From VPuntoExpedicion Where IDEntidad=" & vgIDEntidad & " And ID = " & dtVenta.Rows(0)("IDPuntoExpedicion")
        Dim dtPuntoExpedicion As DataTable = CSistema.ExecuteToDataTable(where, "", 30, True, True, True)


        ' Order By ID keeps the items on paper in the order they were stored.
        where = "Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID"
        Dim dtDetalle As DataTable = CSistema.ExecuteToDataTable(where, "", 30, True, True, True)

        where = "Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & ""
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable(where, "", 30, True, True, True)

        ' Taxes are read by the sale transaction, like VVenta, while the detail and payment
        ' queries above use the ticket transaction.
        where = "select * From VDetalleImpuesto Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dtTicket.Rows(0)("IDTransaccionVenta")
        Dim dtDetalleImpuesto As DataTable = CSistema.ExecuteToDataTable(where, "", 30, True, True, True)

        ' Starts at 1 and is handed to every print call. Calls passing True are never followed by
        ' an explicit increment here, while rows built from several False calls advance it by
        ' hand.
        Dim CantLinesImpresas As Integer = 1  'nro de linea para controlar el salto de pagina
        Dim LineasDivisoria As String = "-----------------------------------------------------------------------------------------------------"


        ' Entity 135 gets a fixed three-line header instead of the licence's fantasy name.
        If vgIDEntidad = 135 Then
            'HEADER
            ImprimirCentrado3NSTAR80(e, "LA FORNACE", CantLinesImpresas, 0, True, "Arial", FontStyle.Regular, 11, 17)
            ImprimirCentrado3NSTAR80(e, "PIZZERIA", CantLinesImpresas, 0, True, "Arial", FontStyle.Regular, 11, 17)
            ImprimirCentrado3NSTAR80(e, "ARTESANAL", CantLinesImpresas, 0, True, "Arial", FontStyle.Regular, 11, 17)

        Else

            If vgLicenciaOtorgadoNombreFantasia <> "" Then
                ' Longer names drop to size 12 so they fit the width. For example, a 20-character
                ' name prints at 12 and a 10-character name at 14. An empty name prints no title
                ' line at all.
                If vgLicenciaOtorgadoNombreFantasia.Length > 16 Then
                    ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, CantLinesImpresas, 0, True, "Arial", FontStyle.Bold, 12, 1)
                Else
                    ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, CantLinesImpresas, 0, True, "Arial", FontStyle.Bold, 14, 1)
                End If
            End If

        End If

        'HEADER
        'Razon social del cliente.
        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial, CantLinesImpresas, 0, True, "Arial", FontStyle.Regular, 8, 17)

        'Direccion del pueblo donde esta el establecimiento y RUC.
        ImprimirCentrado3NSTAR80(e, "RUC: " & vgLicenciaOtorgadoRUC, CantLinesImpresas, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoDireccion, CantLinesImpresas, 0, True, "Arial", FontStyle.Regular, 8, 17)

        'Telefono del establecimiento
        ImprimirCentrado3NSTAR80(e, "Tel: " & vgLicenciaOtorgadoTelefono, CantLinesImpresas, 0, True, "Arial", FontStyle.Regular, 8, 17)
        'Linea Divisoria
        ImprimirTexto3NSTAR80(e, LineasDivisoria, CantLinesImpresas, 0, True, "Arial", 7, FontStyle.Regular, 17)

        'Timbrado Numero 
        Dim RowPuntoExpedicion As DataRow = dtPuntoExpedicion.Rows(0)
        ' Timbrado number and dates are concatenated as they come from the view, so their text
        ' form follows the stored value's default conversion.
        ImprimirTexto3NSTAR80(e, "TIMBRADO Nro " & RowPuntoExpedicion("Timbrado"), CantLinesImpresas, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "INICIO:" & RowPuntoExpedicion("InicioVigencia") & " - VTO:" & RowPuntoExpedicion("Vencimiento"), CantLinesImpresas, 0, True, "Arial", 8, FontStyle.Regular, 17)
        'FACTURA CONTADO   NRO:
        'TICKER&FACTURA
        'se cambio de DOCUMENTO DE VENTA NRO: a FACTURA
        ImprimirTexto3NSTAR80(e, "FACTURA " & dtVenta.Rows(0)("CreditoContado") & " NRO: " & dtVenta.Rows(0)("Comprobante"), CantLinesImpresas, 0, True, "Arial", 8, FontStyle.Regular, 17)
        'Fecha y hora de impresion
        Dim RowTicket As DataRow = dtTicket.Rows(0)
        ' Date and time come from the ticket row, not from the moment of printing.
        ImprimirTexto3NSTAR80(e, "Fecha: " & RowTicket("Fecha") & " -   Hora: " & RowTicket("Hora"), CantLinesImpresas, 0, True, "Arial", 8, FontStyle.Regular, 17)
        'Linea Divisoria
        ImprimirTexto3NSTAR80(e, LineasDivisoria, CantLinesImpresas, 0, True, "Arial", 7, FontStyle.Regular, 17)

        'Nombre del Producto
        'Codiguito de Barra
        'Aca le puse codigo de barra, para ver que onda, se debe imprimir el ultimo del codigo de barra SOLO para su visualizacion. Por ahora el codigo de barra del producto debe tener solo 7 digitos.

        Dim Row As DataRow = dtDetalle.Rows(0)
        ' Reading dtDetalle.Rows(0) just above requires at least one item, or the indexer throws
        ' before any column header is drawn. The same variable is then reused as the loop
        ' variable.
        ImprimirTexto3NSTAR80(e, "Descripcion", CantLinesImpresas, 0, True, "Arial", 9, FontStyle.Regular, 17)
        ' The spacing of these labels matches the x offsets used for each item: quantity at 90,
        ' unit price at 145, discount at 190 and total at 245.
        ImprimirTexto3NSTAR80(e, "Cod. Barra  Cant.   Pr.Unit.   Desc.      Total", CantLinesImpresas, 0, True, "Arial", 9, FontStyle.Regular, 17)

        'Linea Divisoria
        ImprimirTexto3NSTAR80(e, LineasDivisoria, CantLinesImpresas, 0, True, "Arial", 7, FontStyle.Regular, 17)

        'Detalle
        For Each Row In dtDetalle.Rows

            ' The description takes a line of its own, and the barcode and amounts share the next
            ' line.
            ImprimirTexto3NSTAR80(e, CStr(Row("DescripcionTPV")), CantLinesImpresas, 0, True, "Arial", 8, FontStyle.Regular, 17)
            Dim codigoDeBarra As String = Row("CodigoBarra").ToString
            ' Barcodes longer than 8 characters are shortened to an asterisk plus their last 7.
            ' For example, "7840001234567" prints as "*1234567", while an 8-character code prints
            ' whole.
            If codigoDeBarra.Length > 8 Then
                codigoDeBarra = "*" & codigoDeBarra.Substring(codigoDeBarra.Length - 7, 7)
            End If
            ImprimirTexto3NSTAR80(e, codigoDeBarra, CantLinesImpresas, 0, False, "Arial", 8, FontStyle.Regular, 17)

            Dim porcentajeDescuento As String = CSistema.FormatoNumero(CStr(Row("PorcentajeDescuento")), True, 2) & "%"
            ' Each amount goes to an absolute x offset, so the order of these calls does not need
            ' to follow the column order on paper.
            ImprimirImporte3NSTAR80(e, porcentajeDescuento, CantLinesImpresas, 190, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoNumero(CStr(Row("Cantidad")), True, 2), CantLinesImpresas, 90, False, "Arial", 8, FontStyle.Regular, 17)

            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(CStr(Row("Total")), False), CantLinesImpresas, 245, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(CStr(Row("PrecioUnitario")), False), CantLinesImpresas, 145, False, "Arial", 8, FontStyle.Regular, 17)


            ' All columns of the item were drawn with False, so the line is advanced here once for
            ' the whole row.
            CantLinesImpresas += 1
        Next

        'Linea Divisoria
        ImprimirTexto3NSTAR80(e, LineasDivisoria, CantLinesImpresas, 0, True, "Arial", 7, FontStyle.Regular, 17)


        'TOTAL A PAGAR
        ImprimirTexto3NSTAR80(e, "TOTAL: ", CantLinesImpresas, 5, False, "Arial", 8, FontStyle.Regular, 17)
        ' The total is taken from the ticket row, not summed from the item lines.
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(CStr(RowTicket("Total")), False), CantLinesImpresas, 245, True, "Arial", 8, FontStyle.Regular, 17)

        'Linea Divisoria
        ImprimirTexto3NSTAR80(e, LineasDivisoria, CantLinesImpresas, 0, True, "Arial", 7, FontStyle.Regular, 17)

        'IVA
        Dim GravadoIVA10 As Decimal
        ' These Decimal totals start at zero and accumulate over every tax row, so several rows of
        ' the same rate add together.
        Dim GravadoIVA5 As Decimal
        Dim IVA10 As Decimal
        Dim IVA5 As Decimal
        Dim Exentas As Decimal

        For Each RowImpuesto As DataRow In dtDetalleImpuesto.Rows

            Dim Impuesto As String = RowImpuesto("Impuesto").ToString
            Dim TotalImpuesto As String = CSistema.FormatoMoneda(CStr(RowImpuesto("TotalImpuesto")), False)

            ' Any Impuesto text not matched here is skipped and adds to no total.
            Select Case Impuesto
                Case "IVA 10%"
                    GravadoIVA10 += RowImpuesto("TotalSinImpuestoRedondeado")
                    IVA10 += RowImpuesto("TotalImpuestoRedondeado")

                Case "IVA 5%"
                    GravadoIVA5 += RowImpuesto("TotalSinImpuestoRedondeado")
                    IVA5 += RowImpuesto("TotalImpuestoRedondeado")

                Case "EXENTO"
                    Exentas += RowImpuesto("TotalSinImpuestoRedondeado")

                ' A mixed row is split evenly, with half of TotalDiscriminado counted as 10% taxed
                ' and half as exempt, while the whole rounded tax goes to IVA 10%. For example, a
                ' TotalDiscriminado of 22000 gives 11000 taxed and 11000 exempt.
                Case "10% + EXE" '28/02/2024
                    GravadoIVA10 += RowImpuesto("TotalDiscriminado") / 2
                    IVA10 += RowImpuesto("TotalImpuestoRedondeado")
                    Exentas += RowImpuesto("TotalDiscriminado") / 2
            End Select

        Next


        ' Every tax line is printed even when its amount is zero, so the block always has five
        ' rows.
        ImprimirTexto3NSTAR80(e, "IVA 10%: ", CantLinesImpresas, 5, False, "Arial", 8, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(CStr(IVA10), False), CantLinesImpresas, 245, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "IVA 5%: ", CantLinesImpresas, 5, False, "Arial", 8, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(CStr(IVA5), False), CantLinesImpresas, 245, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Gravado 10%: ", CantLinesImpresas, 5, False, "Arial", 8, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(CStr(GravadoIVA10), False), CantLinesImpresas, 245, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Gravado 5%: ", CantLinesImpresas, 5, False, "Arial", 8, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(CStr(GravadoIVA5), False), CantLinesImpresas, 245, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Exento: ", CantLinesImpresas, 5, False, "Arial", 8, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(CStr(Exentas), False), CantLinesImpresas, 245, True, "Arial", 8, FontStyle.Regular, 17)

        'Forma de Pago
        CantLinesImpresas += 1
        ' Each payment method gets one line, with its name at x 5 and its amount at 245. When
        ' there are no payment rows, only the extra line advances around this loop are left.
        For Each RowFormaPago As DataRow In dtFormaPago.Rows
            Dim FormaPago As String = RowFormaPago("FormaPago").ToString & ": "
            Dim Importe As String = CSistema.FormatoMoneda(CStr(RowFormaPago("Importe")), False)
            ' Advanced before drawing because both calls for the payment pass False and would
            ' otherwise overwrite the previous line.
            CantLinesImpresas = CantLinesImpresas + 1
            ImprimirTexto3NSTAR80(e, FormaPago, CantLinesImpresas, 5, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, Importe, CantLinesImpresas, 245, False, "Arial", 8, FontStyle.Regular, 17)
        Next


        ' Moves past the last payment line before the divider is drawn.
        CantLinesImpresas += 1

        'Linea Divisoria
        ImprimirTexto3NSTAR80(e, LineasDivisoria, CantLinesImpresas, 0, True, "Arial", 7, FontStyle.Regular, 17)

        'Cliente
        ImprimirTexto3NSTAR80(e, "Cliente: " & RowTicket("Cliente"), CantLinesImpresas, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ' Customer fields print as stored, so an empty value leaves only its label.
        ImprimirTexto3NSTAR80(e, "RUC: " & RowTicket("RUC"), CantLinesImpresas, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Dir: " & RowTicket("Direccion"), CantLinesImpresas, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Tel: " & RowTicket("Telefono"), CantLinesImpresas, 0, True, "Arial", 8, FontStyle.Regular, 17)

        'Linea Divisoria
        ImprimirTexto3NSTAR80(e, LineasDivisoria, CantLinesImpresas, 0, True, "Arial", 7, FontStyle.Regular, 17)


        ' A pending ticket is flagged as awaiting payment, and any other state is printed in
        ' parentheses after the ticket number and terminal.
        If RowTicket("Estado").ToString = "Pendiente" Then
            ImprimirTexto3NSTAR80(e, "TICKET NRO: " & RowTicket("Numero") & "-" & RowTicket("IDTerminal").ToString & "  (Pendiente de Cobro)", CantLinesImpresas, 0, True, "Arial", 8, FontStyle.Regular, 17)
        Else
            ImprimirTexto3NSTAR80(e, "TICKET NRO: " & RowTicket("Numero") & "-" & RowTicket("IDTerminal").ToString & " (" & RowTicket("Estado") & ")", CantLinesImpresas, 0, True, "Arial", 8, FontStyle.Regular, 17)
        End If

        'SE QUITO LEYENDA DE AUTO IMPRESION IVA INCLUIDO
        ImprimirTexto3NSTAR80(e, "ORIGINAL: CLIENTE", CantLinesImpresas, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ' Both copy labels are printed on this same page.
        ImprimirTexto3NSTAR80(e, "DUPLICADO: ARCHIVO TRIBUTARIO", CantLinesImpresas, 0, True, "Arial", 8, FontStyle.Regular, 17)

        'Observacion 06/04/2021
        If RowTicket("Observacion").ToString = "" Then
        Else
            ' Printed only when the observation is not empty. A DBNull value also converts to an
            ' empty string, so it is skipped too.
            ImprimirTexto3NSTAR80(e, "OBS.: " & RowTicket("Observacion"), CantLinesImpresas, 0, True, "Arial", 8, FontStyle.Regular, 17)
        End If

        'Line Divisoria
        ImprimirTexto3NSTAR80(e, LineasDivisoria, CantLinesImpresas, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' Closing message, centred between two dividers so the ticket ends with a framed line.
        ImprimirCentrado3NSTAR80(e, "### GRACIAS POR SU PREFERENCIA ###", CantLinesImpresas, 0, True, "Arial", FontStyle.Regular, 8, 17)

        'Line Divisoria
        ImprimirTexto3NSTAR80(e, LineasDivisoria, CantLinesImpresas, 0, True, "Arial", 7, FontStyle.Regular, 17)

    End Sub
#End Region

End Class
