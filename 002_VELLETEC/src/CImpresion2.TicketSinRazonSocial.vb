' Prints a sales ticket onto a PrintPageEventArgs page in two layouts: one with a discount column
' and one reduced layout without it. Each layout runs three queries keyed on the current entity
' and transaction: the ticket header, its item lines and its grouped payments. It then prints top
' to bottom through the ImprimirCentrado3NSTAR80, ImprimirTexto3NSTAR80, ImprimirImporte3NSTAR80
' and ImprimirTexto helpers. The sections are the business header, ticket data, items, total,
' payments, observation and footer. The counter quiebre is handed to every helper call, and the
' payment loop also advances it by one per payment.
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Windows.Forms
Imports Newtonsoft

Partial Public Class CImpresion2

#Region "MIEMBROS PRIVADOS"

    ''' <summary>
    ''' Builds the full ticket layout; it prints the business name and RUC on separate lines and
    ''' shows a per-item discount percentage column.
    ''' </summary>
    Private Sub TicketSinRazonSocial(ByVal e As PrintPageEventArgs)

        Dim Cabecera As String

        ' The filters are built by concatenating vgIDEntidad and IDTransaccion into the SQL, so
        ' both must hold numeric values for the statements to parse. The item lines are sorted by
        ' ID so they print in the order they were stored.
        Dim Ticket As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim Detalles As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)
        Dim FormaPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        ' Starts at 1 and is passed to every print call; its only change here is the increment
        ' after each payment line.
        Dim quiebre As Integer = 1
        Dim mGuion As String = "-------------------------------------------------------------------------------------------------"

        Cabecera = vgLicenciaOtorgadoRazonSocial & "                - RUC: " & vgLicenciaOtorgadoRUC

        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, quiebre, 0, True, "Arial", FontStyle.Bold, 11, 1)
        ImprimirCentrado3NSTAR80(e, "RUC: " & vgLicenciaOtorgadoRUC, quiebre, 0, True, "Arial", FontStyle.Regular, 8, 17)

        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoDireccion, quiebre, 0, True, "Arial", FontStyle.Regular, 8, 17)

        ImprimirCentrado3NSTAR80(e, "Tel: " & vgConfiguracionesTPV("TelefonoTicket"), quiebre, 0, True, "Arial", FontStyle.Regular, 8, 17)

        ImprimirTexto3NSTAR80(e, mGuion, quiebre, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' Only the first header row is used, and DataRowCollection throws if the ticket query
        ' returns no rows, so a ticket must exist before printing.
        Dim oRegistro As DataRow = Ticket.Rows(0)

        ImprimirTexto3NSTAR80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(oRegistro("Numero")), quiebre, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Fecha: " & oRegistro("Fecha") & "   -   Hora: " & oRegistro("Hora"), quiebre, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Cliente: " & oRegistro("Cliente"), quiebre, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "RUC: " & oRegistro("RUC"), quiebre, 0, True, "Arial", 8, FontStyle.Regular, 17)

        ' The stored state "Pendiente" is expanded to a longer label; any other state prints as it
        ' is.
        If oRegistro("Estado").ToString = "Pendiente" Then
            ImprimirTexto3NSTAR80(e, "Estado: Pendiente de Cobro", quiebre, 0, True, "Arial", 8, FontStyle.Regular, 17)
        Else
            ImprimirTexto3NSTAR80(e, "Estado: " & oRegistro("Estado"), quiebre, 0, True, "Arial", 8, FontStyle.Regular, 17)
        End If

        ImprimirTexto3NSTAR80(e, mGuion, quiebre, 0, True, "Arial", 7, FontStyle.Regular, 17)

        Dim oRegistroItem As DataRow = If(Detalles.Rows.Count > 0, Detalles.Rows(0), Nothing)

        ImprimirTexto3NSTAR80(e, "Descripcion", quiebre, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Cod. Barra    Cant.      Pr.Unit.    Desc.       Total", quiebre, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, mGuion, quiebre, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' Each item takes two printed rows: first the description, then the barcode, quantity,
        ' unit price, optional discount and line total. These columns sit at offsets 0, 90, 150,
        ' 190 and 245, and only the final total call passes True.
        For Each oRow As DataRow In Detalles.Rows
            ImprimirTexto3NSTAR80(e, oRow("DescripcionTPV"), quiebre, 0, True, "Arial", 8, FontStyle.Regular, 17)
            Dim CodigoBarre As String = oRow("CodigoBarra").ToString
            ' A barcode over 8 characters is cut to its last 7 characters behind an asterisk, so
            ' it never takes more than 8 characters. For example, 7791234567890 prints as
            ' *4567890, while an 8-character code prints unchanged.
            If CodigoBarre.Length > 8 Then
                CodigoBarre = "*" & CodigoBarre.Substring(CodigoBarre.Length - 7, 7)
            End If
            ImprimirTexto(e, CodigoBarre, quiebre, 0, False, "Arial", 8, 17)
            ' Quantity is formatted with 2 decimals and price as currency; both go through the
            ' amount helper at fixed offsets so they line up under the column heading above.
            ImprimirImporte3NSTAR80(e, CSistema.FormatoNumero(oRow("Cantidad"), True, 2), quiebre, 90, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRow("PrecioUnitario"), False), quiebre, 150, False, "Arial", 8, FontStyle.Regular, 17)

            'DESCUENTO
            Dim Porcentaje As String = CSistema.FormatoNumero(oRow("PorcentajeDescuento"), True, 2)
            Porcentaje = Porcentaje + "%"
            ' The percentage is printed only when the formatted value plus "%" differs from
            ' exactly "0%". A zero discount therefore leaves the Desc. column blank, but only if
            ' FormatoNumero renders zero as plain "0".
            If Porcentaje = "0%" Then
            Else
                ImprimirImporte3NSTAR80(e, Porcentaje, quiebre, 190, False, "Arial", 8, FontStyle.Regular, 17)
            End If
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRow("Total"), False), quiebre, 245, True, "Arial", 8, FontStyle.Regular, 17)

        Next

        ImprimirTexto3NSTAR80(e, mGuion, quiebre, 0, True, "Arial", 7, FontStyle.Regular, 17)

        '------------ TOTAL
        ImprimirTexto3NSTAR80(e, "TOTAL: ", quiebre, 5, False, "Arial", 8, FontStyle.Bold, 17)
        ' The total comes from the ticket header row and is not summed from the printed item
        ' totals, so the two can differ if the stored data disagree.
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRegistro("Total"), False), quiebre, 245, True, "Arial", 8, FontStyle.Bold, 17)

        '------------ Forma de Pago
        For Each oRow As DataRow In FormaPago.Rows
            ' Each grouped payment prints its method label at offset 5 and its amount
            ' right-aligned at offset 245, matching the TOTAL line above.
            Dim Concepto As String
            Dim importe As String

            Concepto = oRow("FormaPago").ToString & ": "
            importe = CSistema.FormatoMoneda(oRow("Importe"), False)

            ImprimirTexto3NSTAR80(e, Concepto, quiebre, 5, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, importe, quiebre, 245, False, "Arial", 8, FontStyle.Regular, 17)
            ' The counter is bumped after each payment, so a ticket with three payment rows
            ' advances quiebre by three before the closing separator.
            quiebre += 1
        Next

        ImprimirTexto3NSTAR80(e, mGuion, quiebre, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ' A DBNull observation converts to an empty string, so tickets without an observation skip
        ' this line entirely.
        If String.IsNullOrEmpty(oRegistro("Observacion").ToString) Then
        Else
            ImprimirTexto3NSTAR80(e, "Observación: " & oRegistro("Observacion"), quiebre, 0, True, "Arial", 8, FontStyle.Regular, 17)
        End If

        ImprimirTexto3NSTAR80(e, mGuion, quiebre, 0, True, "Arial", 7, FontStyle.Regular, 17)


        ' The two no-returns lines are printed only when the licensee business name equals this
        ' exact literal; any other name, or a difference in spelling or case, omits them.
        If vgLicenciaOtorgadoRazonSocial = "Marta Gimenez" Then
            ImprimirCentrado3NSTAR80(e, "PASADAS LAS 24 HRS", quiebre, 0, True, "Arial", FontStyle.Regular, 8, 17)
            ImprimirCentrado3NSTAR80(e, "NO SE ACEPTAN DEVOLUCIONES", quiebre, 0, True, "Arial", FontStyle.Regular, 8, 17)

        End If
        ' The footer always marks the ticket as not valid for VAT, whatever the ticket state or
        ' payments.
        ImprimirCentrado3NSTAR80(e, "Comprobante no valido para el IVA", quiebre, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ImprimirCentrado3NSTAR80(e, "### GRACIAS POR SU PREFERENCIA ###", quiebre, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ImprimirTexto3NSTAR80(e, mGuion, quiebre, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ' An empty text line is printed after the last separator, adding one more blank row at the
        ' end of the page.
        ImprimirTexto3NSTAR80(e, "", quiebre, 0, True, "Arial", 7, FontStyle.Regular, 17)

    End Sub

    ''' <summary>
    ''' Builds the reduced layout: the same queries, header and payment sections, but without the
    ''' discount column, the observation line's trailing footer or the closing messages.
    ''' </summary>
    Private Sub TicketReducido2(ByVal e As PrintPageEventArgs)

        Dim Cabecera As String

        Dim Ticket As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim Detalles As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)
        Dim FormaPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim quiebre As Integer = 1
        Dim mGuion As String = "-------------------------------------------------------------------------------------------------"

        Cabecera = vgLicenciaOtorgadoRazonSocial & "                - RUC: " & vgLicenciaOtorgadoRUC

        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, quiebre, 0, True, "Arial", FontStyle.Bold, 11, 1)

        ' The length test is applied to Cabecera, which includes long padding before "- RUC:". As
        ' a result the one-line form at size 7 is chosen only when the business name and RUC are
        ' both short; otherwise they print on two size-8 lines.
        If Cabecera.Length > 35 Then
            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial, quiebre, 0, True, "Arial", FontStyle.Regular, 8, 17)
            ImprimirCentrado3NSTAR80(e, "RUC: " & vgLicenciaOtorgadoRUC, quiebre, 0, True, "Arial", FontStyle.Regular, 8, 17)
        Else
            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial & " - RUC: " & vgLicenciaOtorgadoRUC, quiebre, 0, True, "Arial", FontStyle.Regular, 7, 17)
        End If


        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoDireccion, quiebre, 0, True, "Arial", FontStyle.Regular, 8, 17)


        ImprimirCentrado3NSTAR80(e, "Tel: " & vgConfiguracionesTPV("TelefonoTicket"), quiebre, 0, True, "Arial", FontStyle.Regular, 8, 17)

        ImprimirTexto3NSTAR80(e, mGuion, quiebre, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' As in the full layout, the first header row is required; an empty ticket result throws
        ' here before any item is printed.
        Dim oRegistro As DataRow = Ticket.Rows(0)

        ImprimirTexto3NSTAR80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(oRegistro("Numero")), quiebre, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Fecha: " & oRegistro("Fecha") & "   -   Hora: " & oRegistro("Hora"), quiebre, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Cliente: " & oRegistro("Cliente"), quiebre, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "RUC: " & oRegistro("RUC"), quiebre, 0, True, "Arial", 8, FontStyle.Regular, 17)

        If oRegistro("Estado").ToString = "Pendiente" Then
            ImprimirTexto3NSTAR80(e, "Estado: Pendiente de Cobro", quiebre, 0, True, "Arial", 8, FontStyle.Regular, 17)
        Else
            ImprimirTexto3NSTAR80(e, "Estado: " & oRegistro("Estado"), quiebre, 0, True, "Arial", 8, FontStyle.Regular, 17)
        End If

        ImprimirTexto3NSTAR80(e, mGuion, quiebre, 0, True, "Arial", 7, FontStyle.Regular, 17)

        Dim oRegistroItem As DataRow = If(Detalles.Rows.Count > 0, Detalles.Rows(0), Nothing)

        ImprimirTexto3NSTAR80(e, "Descripcion", quiebre, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ' The heading drops the Desc. label and keeps spacing in its place, so Total stays above
        ' the amount printed at offset 245.
        ImprimirTexto3NSTAR80(e, "Cod. Barra    Cant.      Pr.Unit.                Total", quiebre, 0, True, "Arial", 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, mGuion, quiebre, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' Each item prints the same two rows as the full layout, with the barcode shortened to an
        ' asterisk plus its last 7 characters when longer than 8. The discount column is left out,
        ' and the line total follows the unit price.
        For Each oRow As DataRow In Detalles.Rows
            ImprimirTexto3NSTAR80(e, oRow("DescripcionTPV"), quiebre, 0, True, "Arial", 8, FontStyle.Regular, 17)
            Dim CodigoBarre As String = oRow("CodigoBarra").ToString
            If CodigoBarre.Length > 8 Then
                CodigoBarre = "*" & CodigoBarre.Substring(CodigoBarre.Length - 7, 7)
            End If
            ImprimirTexto(e, CodigoBarre, quiebre, 0, False, "Arial", 8, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoNumero(oRow("Cantidad"), True, 2), quiebre, 90, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRow("PrecioUnitario"), False), quiebre, 150, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRow("Total"), False), quiebre, 245, True, "Arial", 8, FontStyle.Regular, 17)
        Next

        ImprimirTexto3NSTAR80(e, mGuion, quiebre, 0, True, "Arial", 7, FontStyle.Regular, 17)

        '------------ TOTAL
        ImprimirTexto3NSTAR80(e, "TOTAL: ", quiebre, 5, False, "Arial", 8, FontStyle.Bold, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRegistro("Total"), False), quiebre, 245, True, "Arial", 8, FontStyle.Bold, 17)

        '------------ Forma de Pago
        For Each oRow As DataRow In FormaPago.Rows
            ' Payments print as label and amount pairs at offsets 5 and 245, and quiebre grows by
            ' one per payment, as in the full layout.
            Dim Concepto As String
            Dim importe As String

            Concepto = oRow("FormaPago").ToString & ": "
            importe = CSistema.FormatoMoneda(oRow("Importe"), False)

            ImprimirTexto3NSTAR80(e, Concepto, quiebre, 5, False, "Arial", 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, importe, quiebre, 245, False, "Arial", 8, FontStyle.Regular, 17)
            quiebre += 1
        Next

        ImprimirTexto3NSTAR80(e, mGuion, quiebre, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ' An observation that is DBNull or empty is skipped, and the layout ends with a separator
        ' and no thank-you or VAT footer.
        If String.IsNullOrEmpty(oRegistro("Observacion").ToString) Then
        Else
            ImprimirTexto3NSTAR80(e, "Observación: " & oRegistro("Observacion"), quiebre, 0, True, "Arial", 8, FontStyle.Regular, 17)
        End If

        ImprimirTexto3NSTAR80(e, mGuion, quiebre, 0, True, "Arial", 7, FontStyle.Regular, 17)

    End Sub


#End Region

End Class
