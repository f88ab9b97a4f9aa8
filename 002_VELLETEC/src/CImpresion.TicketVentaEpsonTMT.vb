' Renders one sales ticket onto a print page for an 80 mm Epson TM-T printer, using three views
' filtered by the global entity and the class's IDTransaccion: the ticket header, its item lines
' and its grouped payment forms. The output runs from a business header, through ticket data, an
' item table and the total, to the payments and a fixed footer. Every print helper receives the
' same Fila counter, so the call order sets the vertical order on the page. The header view must
' return at least one row, because row 0 is read without a check.
Imports System.Drawing.Printing

Partial Public Class CImpresion

#Region "TICKETS 2014"

    Private Sub TicketVentaEpsonTMT(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim Fila As Integer
        Dim Dts As DataTable
        Dim Dt As DataTable
        Dim Dr As DataRow
        Dim Dr1 As DataRow

        Dts = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        ' Ordering by ID prints the items in the order they were stored on the ticket.
        Dt = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)

        Dim ListadoCobranzas As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        ' A is never printed; it is built only to measure how long the combined business name and
        ' RUC would be.
        Dim A As String = ""
        Dim CodigoBarra As String = ""

        Fila = 1
        Dim Lineas As String = "-------------------------------------------------------------------------------------------------"

        'Cabecera

        A = vgLicenciaOtorgadoRazonSocial & "                - RUC: " & vgLicenciaOtorgadoRUC
        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, Fila, 0, True, "Arial", FontStyle.Bold, 11, 1)

        ' The padding and " - RUC: " add 23 characters to A, so a business name of 10 characters
        ' with an 8-character RUC gives 41 > 35 and prints on two lines. Short pairs fit on one
        ' line in a smaller 7-point font.
        If A.Length > 35 Then
            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial, Fila, 0, True, "Arial", FontStyle.Regular, 8, 17)
            ImprimirCentrado3NSTAR80(e, "RUC: " & vgLicenciaOtorgadoRUC, Fila, 0, True, "Arial", FontStyle.Regular, 8, 17)
        Else
            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial & " - RUC: " & vgLicenciaOtorgadoRUC, Fila, 0, True, "Arial", FontStyle.Regular, 7, 17)
        End If

        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoDireccion, Fila, 0, True, "Arial", FontStyle.Regular, 8, 17)

        ' The phone line comes from the TPV settings and is skipped when that setting is empty; it
        ' uses the 58 mm centring helper with its own argument order.
        If vgConfiguracionesTPV("TelefonoTicket") <> "" Then
            ImprimirCentradoTicketing58(e, "TEL: " & vgConfiguracionesTPV("TelefonoTicket"), Fila, 0, True, 7, FontStyle.Bold)
        Else
        End If

        ImprimirTexto3NSTAR80(e, Lineas, Fila, 0, True, "Arial", 7, FontStyle.Regular, 17)

        Dr = Dts.Rows(0)

        ImprimirTexto3NSTAR80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(Dr("Numero")), Fila, 0, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Fecha: " & Dr("Fecha") & "   -   Hora: " & Dr("Hora"), Fila, 0, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Cliente: " & Dr("Cliente"), Fila, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "RUC: " & Dr("RUC"), Fila, 0, True, "Arial", 8, FontStyle.Regular, 17)

        ' The stored "Pendiente" state is expanded into a longer label, and any other state prints
        ' as stored.
        If Dr("Estado").ToString = "Pendiente" Then
            ImprimirTexto3NSTAR80(e, "Estado: Pendiente de Cobro", Fila, 0, True, "Arial", 8, FontStyle.Regular, 17)
        Else
            ImprimirTexto3NSTAR80(e, "Estado: " & Dr("Estado"), Fila, 0, True, "Arial", 8, FontStyle.Regular, 17)
        End If
        ImprimirTexto3NSTAR80(e, Lineas, Fila, 0, True, "Arial", 7, FontStyle.Regular, 17)

        Dr1 = Dt.Rows(0)

        'Columnas
        ImprimirTexto3NSTAR80(e, "Descripcion", Fila, 0, True, "Arial", 8, FontStyle.Regular, 17)

        ' The column titles are spaced to sit over the x offsets used in the item loop: 90 for
        ' quantity, 150 for unit price, 190 for discount and 245 for total.
        ImprimirTexto3NSTAR80(e, "Cod. Barra    Cant.      Pr.Unit.    Desc.       Total", Fila, 0, True, "Arial", 8, FontStyle.Regular, 17)

        'Detalle
        ImprimirTexto3NSTAR80(e, Lineas, Fila, 0, True, "Arial", 7, FontStyle.Regular, 17)


        For Each o As DataRow In Dt.Rows

            Dim Descuento As String = ""

            ImprimirTexto3NSTAR80(e, o("DescripcionTPV"), Fila, 0, True, "Arial", 8, FontStyle.Regular, 17)

            CodigoBarra = o("CodigoBarra").ToString
            ' Long barcodes keep only their last 7 digits behind an asterisk, so "7891234567890"
            ' prints as "*4567890". A code of exactly 8 characters prints unchanged.
            If CodigoBarra.Length > 8 Then
                CodigoBarra = "*" & CodigoBarra.Substring(CodigoBarra.Length - 7, 7)
            End If
            ImprimirTexto(e, CodigoBarra, Fila, 0, False, "Arial", 8, 17)


            ImprimirImporte3NSTAR80(e, CSistema.FormatoNumero(o("Cantidad"), True, 2), Fila, 90, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(o("PrecioUnitario"), False), Fila, 150, False, "Arial", 8, FontStyle.Regular, 17)

            Descuento = CSistema.FormatoNumero(o("PorcentajeDescuento"), True, 2)
            Descuento += "%"
            ' The discount cell stays blank when the formatted percentage is exactly "0%", so
            ' undiscounted items show no discount figure.
            If Descuento = "0%" Then

            Else
                ImprimirImporte3NSTAR80(e, Descuento, Fila, 190, False, "Arial", 8, FontStyle.Regular, 17)
            End If


            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(o("Total"), False), Fila, 245, True, "Arial", 8, FontStyle.Regular, 17)

        Next

        ' LINEA SIMPLE 
        ImprimirTexto3NSTAR80(e, Lineas, Fila, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "TOTAL: ", Fila, 5, False, "Arial", 8, FontStyle.Bold, 17)

        ' The grand total comes from the header row, not from a sum of the item rows.
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(Dr("Total"), False), Fila, 245, True, "Arial", 8, FontStyle.Bold, 17)

        ' Each payment form prints its name at x 5 and its amount at 245. Fila is then moved on
        ' explicitly and a separator follows each payment.
        For Each oRow As DataRow In ListadoCobranzas.Rows
            Dim ImporteMoneda As String = oRow("FormaPago").ToString & ": "
            Dim ImporteCobrado As String = CSistema.FormatoMoneda(oRow("Importe"), False)

            ImprimirTexto3NSTAR80(e, ImporteMoneda, Fila, 5, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, ImporteCobrado, Fila, 245, False, "Arial", 8, FontStyle.Regular, 17)
            Fila += 1

            ImprimirTexto3NSTAR80(e, Lineas, Fila, 0, True, "Arial", 7, FontStyle.Regular, 17)
        Next


        If (Dr("Observacion").ToString Is Nothing) = False Then
            If Dr("Observacion").ToString.Length > 0 Then
                ' The payment loop already ends with a separator, so an extra one is printed only
                ' when there were no payments. This keeps the observation apart from the total
                ' line.
                If ListadoCobranzas.Rows.Count = 0 Then
                    ImprimirTexto3NSTAR80(e, Lineas, Fila, 0, True, "Arial", 7, FontStyle.Regular, 17)
                End If

                ImprimirTexto3NSTAR80(e, "Observación: " & Dr("Observacion"), Fila, 0, True, "Arial", 8, FontStyle.Regular, 17)
            End If
        End If

        ImprimirTexto3NSTAR80(e, Lineas, Fila, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' These two return-policy lines print only when the licensed business name equals this
        ' exact text.
        If vgLicenciaOtorgadoRazonSocial = "ZaldaVex" Then

            ImprimirCentrado3NSTAR80(e, "PASADAS LAS 24 HRS", Fila, 0, True, "Arial", FontStyle.Regular, 8, 17)
            ImprimirCentrado3NSTAR80(e, "NO SE ACEPTAN DEVOLUCIONES", Fila, 0, True, "Arial", FontStyle.Regular, 8, 17)

        End If

        ImprimirCentrado3NSTAR80(e, "Comprobante no valido para el IVA", Fila, 0, True, "Arial", FontStyle.Regular, 8, 17)

        ImprimirCentrado3NSTAR80(e, "### GRACIAS POR SU PREFERENCIA ###", Fila, 0, True, "Arial", FontStyle.Regular, 8, 17)

        ImprimirTexto3NSTAR80(e, Lineas, Fila, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ' The ticket closes with a separator followed by an empty line.
        ImprimirTexto3NSTAR80(e, "", Fila, 0, True, "Arial", 7, FontStyle.Regular, 17)

    End Sub

#End Region

End Class
