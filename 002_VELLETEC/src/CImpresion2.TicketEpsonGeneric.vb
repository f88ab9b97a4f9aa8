' Prints one sale ticket onto a PrintPageEventArgs page, using one of three layouts. Each routine
' reads the ticket header, its items and its payments from three views, filtered by the same
' vgIDEntidad and IDTransaccion. It then draws the header, item rows, total, payments and closing
' notes through the class's ImprimirTexto, ImprimirCentrado and ImprimirImporte helpers. The two
' generic layouts pass a running row counter to those helpers, while TicketFormatoFijo draws at
' literal row numbers and shifts its lower block by the item and payment counts. Every layout
' reads dt.Rows(0), so each needs a VTicket row for the transaction.
Imports System.Drawing.Printing

Partial Public Class CImpresion2

    Private Sub TicketEpsonGeneric1(ByVal e As PrintPageEventArgs)

        'Tabla
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        ' Items are ordered by ID, so they print in the order of that column.
        Dim dtDetalle As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)
        ' Each row of this table becomes one payment line, built from its FormaPago and Importe
        ' columns.
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        ' Each helper call receives fila and a Boolean. The layout relies on calls made with True
        ' moving fila to the next row, while calls made with False draw on the current row. That
        ' is why an item's barcode and its amounts end up on one row.
        Dim fila As Integer = 1
        ' This layout uses 38 dashes with its last amount column at 380, while TicketEpsonGeneric2
        ' uses 40 dashes with that column at 390.
        Dim line As String = "--------------------------------------"

        ' A null setting is written back into the shared vgConfiguracionesTPV as True. The company
        ' block therefore prints by default, and later reads see True instead of DBNull.
        If IsDBNull(vgConfiguracionesTPV("ImprimirDatoEmpresaTicket")) = True Then
            vgConfiguracionesTPV("ImprimirDatoEmpresaTicket") = True
        End If

        If vgConfiguracionesTPV("ImprimirDatoEmpresaTicket") = True Then
            ImprimirCentrado(e, vgLicenciaOtorgadoNombreFantasia, fila, 5, True, "Arial", 8)
            ImprimirCentrado(e, "RUC: " & vgLicenciaOtorgadoRUC, fila, 5, True, "Arial", 8)
            ImprimirCentrado(e, vgLicenciaOtorgadoDireccion, fila, 5, True, "Arial", 8)
            ImprimirCentrado(e, "Tel: " & vgConfiguracionesTPV("TelefonoTicket"), fila, 5, True, "Arial", 8)
            ImprimirTexto(e, line, fila, 5, True, "Arial", 8, 17)
        End If

        ' dt.Rows(0) throws if the transaction has no ticket row.
        Dim oRow As DataRow = dt.Rows(0)

        ImprimirTexto(e, "TICKET NRO: " & CSistema.FormatSeisDigito(oRow("Numero")), fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Fecha: " & oRow("Fecha") & " -   Hora: " & oRow("Hora"), fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Cliente: " & oRow("Cliente"), fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Telefono: " & oRow("Telefono"), fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Direccion: " & oRow("Direccion"), fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, line, fila, 5, True, "Arial", 8, 17)

        'DETALLE ANTERIOR
        Dim oRowDetalle As DataRow = If(dtDetalle.Rows.Count > 0, dtDetalle.Rows(0), Nothing)
        ImprimirTexto(e, "Descripcion", fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Cod. Bar.      Cant. Pr.Unit. SubTotal", fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, line, fila, 5, True, "Arial", 8, 17)

        ' The loop reassigns oRowDetalle on each pass. With no items the loop body never runs, and
        ' the column header is followed directly by the separator.
        For Each oRowDetalle In dtDetalle.Rows

            ImprimirTexto(e, oRowDetalle("DescripcionTPV"), fila, 5, True, "Arial", 8, 17)
            ImprimirTexto(e, oRowDetalle("CodigoBarra"), fila, 5, False, "Arial", 8, 17)
            ' Columns are placed by x, not by call order: Cant. at 200, Pr.Unit. at 290 and the
            ' item Total at 380, matching the header text above.
            ImprimirImporte(e, CSistema.FormatoNumero(oRowDetalle("Cantidad"), True, 2), fila, 200, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(oRowDetalle("Total"), False), fila, 380, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(oRowDetalle("PrecioUnitario"), False), fila, 290, False, "Arial", 8, 17)

            ' The explicit step moves past the amounts row. For example, a description on row 10
            ' puts the amounts on row 11, and the next item starts on row 12.
            fila = fila + 1

        Next

        ImprimirTexto(e, line, fila, 5, True, "Arial", 8, 17)

        ImprimirImporte(e, "TOTAL: ", fila, 200, True, "Arial", 8, 17)
        ' Drawing at fila - 1 puts the amount on the row the TOTAL label just used, because the
        ' label call was made with True.
        ImprimirImporte(e, CSistema.FormatoMoneda(oRow("Total"), False), fila - 1, 380, True, "Arial", 8, 17)

        ' This leaves one empty row before the separator.
        fila = fila + 1

        ImprimirTexto(e, line, fila, 5, True, "Arial", 8, 17)

        For Each oRowFormaPago As DataRow In dtFormaPago.Rows

            Dim Texto As String = oRowFormaPago("FormaPago").ToString & ": "
            Dim ValorFormaPago As String = CSistema.FormatoMoneda(oRowFormaPago("Importe"), False)

            ImprimirImporte(e, Texto, fila, 200, True, "Arial", 8, 17)
            ' The value sits at fila - 1, on the label's row. Payment amounts are aligned at 370,
            ' ten units left of the item totals.
            ImprimirImporte(e, ValorFormaPago, fila - 1, 370, False, "Arial", 8, 17)

            ' This step comes on top of the advance from the label call made with True, so each
            ' payment is followed by a spare row.
            fila = fila + 1

        Next

        ' Only the exact text "Pendiente" is expanded; any other state prints as stored.
        If oRow("Estado").ToString = "Pendiente" Then
            ImprimirTexto(e, "Pendiente de Cobro", fila, 5, True, "Arial", 8, 17)
        Else
            ImprimirTexto(e, oRow("Estado"), fila, 5, True, "Arial", 8, 17)
        End If

        ' Blank text lines with True advance fila and leave vertical space before the notes.
        ImprimirTexto(e, " ", fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", fila, 5, True, "Arial", 8, 17)

        ' These notes are indented by fixed x offsets (45 and 30) rather than centred.
        ImprimirTexto(e, "Comprobante no valido para el IVA", fila, 45, True, "Arial", 8, 17)

        ImprimirTexto(e, "### GRACIAS POR SU PREFERENCIA ###", fila, 30, True, "Arial", 8, 17)

        ImprimirTexto(e, " ", fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", fila, 5, True, "Arial", 8, 17)
        ' The extra step adds one more row on top of the blank lines before the closing separator.
        fila = fila + 1
        ImprimirTexto(e, line, fila, 5, True, "Arial", 8, 17)

    End Sub

    Private Sub TicketEpsonGeneric2(ByVal e As PrintPageEventArgs)

        'Tabla
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtDetalle As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim fila As Integer = 1
        ' Forty dashes to span the amount column at 390.
        Dim line As String = "----------------------------------------"
        ' Razon is built only to measure its length. The printed text is rebuilt in the branch
        ' below.
        Dim Razon As String = vgLicenciaOtorgadoRazonSocial & " - RUC: " & vgLicenciaOtorgadoRUC


        ImprimirCentrado(e, vgLicenciaOtorgadoNombreFantasia, fila, 5, True, "Arial", 8)

        ' The name and RUC stay on one line only while the joined text is at most 35 characters.
        ' For example, a 20-character name and a 10-character RUC give 20 + 8 + 10 = 38, so they
        ' print on two lines.
        If Razon.Length > 35 Then
            ImprimirCentrado(e, vgLicenciaOtorgadoRazonSocial, fila, 5, True, "Arial", 8)
            ImprimirCentrado(e, " RUC: " & vgLicenciaOtorgadoRUC, fila, 5, True, "Arial", 8)
        Else
            ImprimirCentrado(e, vgLicenciaOtorgadoRazonSocial & " - RUC: " & vgLicenciaOtorgadoRUC, fila, 5, True, "Arial", 8)

        End If

        ImprimirCentrado(e, vgLicenciaOtorgadoDireccion, fila, 5, True, "Arial", 8)
        ImprimirCentrado(e, "Tel: " & vgConfiguracionesTPV("TelefonoTicket"), fila, 5, True, "Arial", 8)
        ImprimirTexto(e, line, fila, 5, True, "Arial", 8, 17)

        ' Unlike TicketEpsonGeneric1, the company header here always prints, whatever
        ' ImprimirDatoEmpresaTicket holds.
        Dim oRow As DataRow = dt.Rows(0)

        ImprimirTexto(e, "TICKET NRO: " & CSistema.FormatSeisDigito(oRow("Numero")), fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Fecha: " & oRow("Fecha") & "   -   Hora: " & oRow("Hora"), fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Cliente: " & oRow("Cliente"), fila, 5, True, "Arial", 8, 17)

        ' Here the state is printed in the header block instead of after the payments.
        If oRow("Estado").ToString = "Pendiente" Then
            ImprimirTexto(e, "Estado: Pendiente de Cobro", fila, 5, True, "Arial", 8, 17)
        Else
            ImprimirTexto(e, "Estado: " & oRow("Estado"), fila, 5, True, "Arial", 8, 17)
        End If

        ImprimirTexto(e, line, fila, 5, True, "Arial", 8, 17)

        'DETALLE ANTERIOR
        Dim oRowDetalle As DataRow = If(dtDetalle.Rows.Count > 0, dtDetalle.Rows(0), Nothing)
        ImprimirTexto(e, "Descripcion", fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Cod. Bar.      Cant. Pr.Unit.   SubTotal", fila, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, line, fila, 5, True, "Arial", 8, 17)

        For Each oRowDetalle In dtDetalle.Rows

            ImprimirTexto(e, oRowDetalle("DescripcionTPV"), fila, 5, True, "Arial", 8, 17)
            ImprimirTexto(e, oRowDetalle("CodigoBarra"), fila, 5, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoNumero(oRowDetalle("Cantidad"), True, 2), fila, 200, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(oRowDetalle("Total"), False), fila, 390, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(oRowDetalle("PrecioUnitario"), False), fila, 290, False, "Arial", 8, 17)
            fila = fila + 1

        Next

        ImprimirTexto(e, line, fila, 5, True, "Arial", 8, 17)

        ImprimirTexto(e, "TOTAL: ", fila, 5, True, "Arial", 8, 17)
        ' The total shares the TOTAL label's row via fila - 1. No extra step follows, so the
        ' separator comes straight after.
        ImprimirImporte(e, CSistema.FormatoMoneda(oRow("Total"), False), fila - 1, 390, True, "Arial", 8, 17)

        ImprimirTexto(e, line, fila, 5, True, "Arial", 8, 17)

        ' oRow is reused as the loop variable, so after this loop it no longer holds the ticket
        ' row. Any ticket values must be read before this point.
        For Each oRow In dtFormaPago.Rows

            Dim Texto As String = oRow("FormaPago").ToString & ": "
            Dim ValorFormaPago As String = CSistema.FormatoMoneda(oRow("Importe"), False)

            ImprimirImporte(e, Texto, fila, 200, True, "Arial", 8, 17)
            ' Payment amounts share the 390 column with the item totals.
            ImprimirImporte(e, ValorFormaPago, fila - 1, 390, False, "Arial", 8, 17)

            fila = fila + 1

        Next

        ImprimirTexto(e, "Comprobante no valido para el IVA", fila, 45, True, "Arial", 8, 17)

        ImprimirTexto(e, "### GRACIAS POR SU PREFERENCIA ###", fila, 30, True, "Arial", 8, 17)

        ImprimirTexto(e, line, fila, 5, True, "Arial", 8, 17)

        ImprimirTexto(e, "", fila, 5, True, "Arial", 8, 17)

    End Sub

    ''' <summary>
    ''' Layout with fixed row numbers instead of a running row counter. Items start at row 9, and
    ''' the total, payments and notes start at row 20, moving down when items or payments need more rows.
    ''' </summary>
    Private Sub TicketFormatoFijo(ByVal e As PrintPageEventArgs)

        'Tabla
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtDetalle As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        ' Fila counts item rows only. All other rows in this layout are literal numbers.
        Dim Fila As Integer = 1
        Dim Line As String = "--------------------------------------------------------------------------------"

        Dim oRow As DataRow = dt.Rows(0)

        ' Ticket number on row 0 in a larger font (10), leaving row 1 empty before the date on row
        ' 2.
        ImprimirCentrado(e, "TICKET NRO: " & CSistema.FormatSeisDigito(oRow("Numero")), 0, 5, True, "Arial", 10)
        ImprimirTexto(e, "Fecha: " & oRow("Fecha") & "   -   Hora: " & oRow("Hora"), 2, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Cliente: " & oRow("Cliente"), 3, 5, True, "Arial", 8, 17)

        If oRow("Estado").ToString = "Pendiente" Then
            ImprimirTexto(e, "Estado: Pendiente de Cobro", 4, 5, True, "Arial", 8, 17)
        Else
            ImprimirTexto(e, "Estado: " & oRow("Estado"), 4, 5, True, "Arial", 8, 17)
        End If

        ImprimirTexto(e, Line, 5, 5, True, "Arial", 8, 17)

        'DETALLE ANTERIOR
        Dim oRowDetalle As DataRow = If(dtDetalle.Rows.Count > 0, dtDetalle.Rows(0), Nothing)
        ImprimirTexto(e, "Descripcion", 6, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Cod. Bar.            Cant.              Pr.Unit.              SubTotal", 7, 5, True, "Arial", 8, 17)

        ImprimirTexto(e, Line, 8, 5, True, "Arial", 8, 17)

        ' Each item takes two rows, with the description first and then code and amounts, starting
        ' at Fila + 8 = 9. Five items fill rows 9 to 18, and each further item moves the rows
        ' that follow down by two.
        For Each oRowDetalle In dtDetalle.Rows

            ImprimirTexto(e, oRowDetalle("DescripcionTPV"), Fila + 8, 5, True, "Arial", 6, 17)
            Fila = Fila + 1
            ImprimirTexto(e, oRowDetalle("CodigoBarra"), Fila + 8, 5, False, "Arial", 6, 17)
            ImprimirImporte(e, CSistema.FormatoNumero(oRowDetalle("Cantidad"), True, 2), Fila + 8, 110, False, "Arial", 6, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(oRowDetalle("Total"), False), Fila + 8, 290, False, "Arial", 6, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(oRowDetalle("PrecioUnitario"), False), Fila + 8, 200, False, "Arial", 6, 17)

            Fila = Fila + 1

        Next

        ' After n items Fila equals 1 + 2n, so Desp equals max(0, 2n - 10). For example, 5 items
        ' give Fila 11 and Desp 0, and 6 items give Fila 13 and Desp 2.
        Dim Desp As Integer = Math.Max(0, Fila - 11)
        ' The first payment fits on the reserved row, and each extra payment pushes the later rows
        ' down by one. For example, 3 payments with 5 items give DespPago = 0 + 2 = 2.
        Dim DespPago As Integer = Desp + Math.Max(0, dtFormaPago.Rows.Count - 1)

        ' With no shift the separator sits on row 20, one row below the last slot of the fifth
        ' item (row 18 holds its amounts). Each further item shifts it by two.
        ImprimirTexto(e, Line, 20 + Desp, 5, True, "Arial", 8, 17)
        ImprimirCentrado(e, "TOTAL: ", 21 + Desp, 5, True, "Arial", 8)
        ImprimirImporte(e, CSistema.FormatoMoneda(oRow("Total"), False), 21 + Desp, 290, True, "Arial", 8, 17)

        ' This line falls just after the last payment. For example, two payments with Desp 0 fill
        ' rows 22 and 23, and the line goes on row 24. With no payments it still goes on row 23 +
        ' Desp.
        ImprimirTexto(e, Line, 23 + DespPago, 5, True, "Arial", 8, 17)

        ' Payments start on the row below the total and advance one row each.
        Fila = 22 + Desp

        For Each oRow In dtFormaPago.Rows

            Dim Texto As String = oRow("FormaPago").ToString & ": "
            Dim ValorFormaPago As String = CSistema.FormatoMoneda(oRow("Importe"), False)


            ' The payment label is centred and its amount is set at 289, one unit left of the
            ' total's 290 column.
            ImprimirCentrado(e, Texto, Fila, 5, False, "Arial", 8)
            ImprimirImporte(e, ValorFormaPago, Fila, 289, False, "Arial", 8, 17)

            Fila = Fila + 1

        Next

        ' The notes and the closing line follow the payment separator at fixed offsets of 1 to 3
        ' rows, all moved by DespPago.
        ImprimirTexto(e, "Comprobante no valido para el IVA", 24 + DespPago, 45, True, "Arial", 8, 17)
        ImprimirTexto(e, "### GRACIAS POR SU PREFERENCIA ###", 25 + DespPago, 30, True, "Arial", 8, 17)

        ImprimirTexto(e, Line, 26 + DespPago, 5, True, "Arial", 8, 17)

    End Sub

End Class
