' Draws three printed documents onto a PrintPageEventArgs page: two layouts of a sales ticket and
' a stock movement slip. Each method loads header and detail rows from database views filtered by
' vgIDEntidad and the class's IDTransaccion, then writes text top to bottom through the class's
' printing helpers. The tickets also load one row per payment method. One integer row counter, i,
' is passed to every helper call, so the order of the calls is the vertical layout. Cells meant
' for one row share the same i, and that row is closed by an explicit increment. The header
' DataRow variable is later reused as a loop variable, so header fields must be read before that
' reuse.
Imports VELLETEC.CReporteVentasUnidadMedida
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraCharts
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports Newtonsoft.Json

Partial Public Class CImpresion2

    ''' <summary>
    ''' Lays the ticket out in this order: business heading, number and date, client, optional
    ''' observation, status, item table, total, one row per payment method, then the footer. Every
    ''' call draws on e and uses the shared counter i.
    ''' </summary>
    Private Sub TicketFormato58(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        ' All three queries use the same entity and transaction filter. The detail query is
        ' ordered by ID so items print in their stored order; payment rows print in whatever order
        ' the view returns them.
        Dim dtTransaccion As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtDetalle As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        ' Row counter handed to every helper. It starts at 1, and the explicit increments below
        ' close rows that are built from several cells.
        Dim i As Integer = 1
        Dim linea As String = "-----------------------------------------------------------------"

        Dim dRow As DataRow = Nothing
        ' The trade name replaces the legal name in the heading whenever it is non-empty.
        Dim cabecera As String = vgLicenciaOtorgadoRazonSocial
        If vgLicenciaOtorgadoNombreFantasia <> "" Then
            cabecera = vgLicenciaOtorgadoNombreFantasia
        End If
        Dim Telefono As String = vgConfiguracionesTPV("TelefonoTicket")
        If vgConfiguracionesTPV("TelefonoTicket") <> "" Then
            Telefono = vgConfiguracionesTPV("TelefonoTicket")
        End If

        'Cabecera
        Me.ImprimirCentradoTicketing58(e, cabecera, i, 0, True, 8, FontStyle.Bold)
        Me.ImprimirCentradoTicketing58(e, "RUC: " & vgLicenciaOtorgadoRUC, i, 0, True, 7, FontStyle.Bold)
        Me.ImprimirCentradoTicketing58(e, vgLicenciaOtorgadoDireccion, i, 0, True, 7, FontStyle.Bold)
        Me.ImprimirCentradoTicketing58(e, "TEL: " & vgConfiguracionesTPV("TelefonoTicket"), i, 0, True, 7, FontStyle.Bold)

        'Numero y Fecha
        Me.ImprimirCentradoTicketing58(e, linea, i, 0, True, 7, FontStyle.Regular)
        ' Precondition: the ticket view must return a row for this transaction, otherwise Rows(0)
        ' throws. dRow holds this header row until the payment loop reuses it.
        dRow = dtTransaccion.Rows(0)
        Me.ImprimirTextoTicketing58(e, "TICKET NRO: " & Me.CSistema.FormatSeisDigito(dRow("Numero")), i, 0, True, 7, FontStyle.Bold)
        Me.ImprimirTextoTicketing58(e, "FECHA: " & dRow("Fecha") & " -HORA: " & dRow("Hora"), i, 0, True, 7, FontStyle.Regular)

        'Cliente
        Dim clie As String = dRow("Cliente").ToString()
        Dim p1, p2 As String
        p1 = ""
        p2 = ""
        ' Names longer than 24 characters are wrapped onto two lines at spaces; shorter names
        ' print whole on one line.
        If clie.Length > 24 Then

            Dim TA() As String = clie.Split(" ")
            For x = 0 To TA.Length - 1
                If x = 0 Then
                    p1 = TA(x)
                Else
                    ' A word joins the first line only while the second line is still empty and
                    ' the two lengths, not counting the joining space, total at most 24. Once one
                    ' word spills, every later word goes to the second line. Example with words of
                    ' 10, 8, 5 and 9 characters: p1 grows to 19, then 25 (since 19+5=24), then
                    ' 25+9=34 sends the last word to p2. So the first line can reach 25
                    ' characters.
                    If p2 = "" AndAlso (p1.Length + TA(x).ToString.Length) <= 24 Then
                        p1 = p1 & " " & TA(x)
                    Else
                        p2 = p2 & " " & TA(x)
                    End If
                End If
            Next

            Me.ImprimirTextoTicketing58(e, "CLIENTE: " & p1, i, 0, True, 7, FontStyle.Regular)
            ' p2 was built with a space before each word, so Trim removes the one in front of its
            ' first word.
            Me.ImprimirTextoTicketing58(e, p2.Trim(), i, 0, True, 7, FontStyle.Regular)
        Else
            Me.ImprimirTextoTicketing58(e, "CLIENTE: " & dRow("Cliente"), i, 0, True, 7, FontStyle.Regular)
        End If


        'Observacion
        If dRow("Observacion").ToString() = "" Then

        Else
            ' The observation prints only when non-empty, and in a smaller size 6 font.
            Me.ImprimirTextoTicketing58(e, "OBS.: " & dRow("Observacion"), i, 0, True, 6, FontStyle.Regular)
        End If

        'Estado o Pendiente
        If dRow("Estado").ToString() = "Pendiente" Then
            ' The literal status Pendiente is expanded to a longer phrase; any other status prints
            ' as stored.
            Me.ImprimirTextoTicketing58(e, "Pendiente de Cobro", i, 0, True, 7, FontStyle.Regular)
        Else
            Me.ImprimirTextoTicketing58(e, dRow("Estado"), i, 0, True, 7, FontStyle.Regular)
        End If

        'Detalle
        Me.ImprimirTextoTicketing58(e, linea, i, 0, True, 7, FontStyle.Regular)
        ' Nothing on an empty detail table. The value itself is replaced by the loop.
        Dim dRowDetalle As DataRow = If(dtDetalle.Rows.Count > 0, dtDetalle.Rows(0), Nothing)
        ' Two heading rows: the description gets its own line, and the second line labels the
        ' columns that each item row fills at offsets 0, 75, 130 and 190.
        Me.ImprimirTextoTicketing58(e, "DESCRIPCION", i, 0, True, 7, FontStyle.Bold)
        Me.ImprimirTextoTicketing58(e, "COD. BAR.   CANT.   PR.UNIT.    SUBTOTAL", i, 0, True, 7, FontStyle.Bold)
        Me.ImprimirTextoTicketing58(e, linea, i, 0, True, 7, FontStyle.Regular)
        Dim CodigoBarraImprimir As String = ""
        ' Each item takes two rows. The description goes on its own line. Then barcode, quantity,
        ' unit price and subtotal share one i, and the increment at the end of the iteration
        ' closes that row.
        For Each dRowDetalle In dtDetalle.Rows

            Me.ImprimirTextoTicketing58(e, dRowDetalle("DescripcionTPV"), i, 0, True, 7, FontStyle.Regular)
            CodigoBarraImprimir = dRowDetalle("CodigoBarra").ToString()
            ' Barcodes longer than 8 characters keep only their last 7, behind an asterisk, so the
            ' printed code is at most 8 characters. For example, a 13-character code prints as *
            ' followed by its final 7 characters.
            If CodigoBarraImprimir.Length > 8 Then
                CodigoBarraImprimir = "*" & CodigoBarraImprimir.Substring(CodigoBarraImprimir.Length - 7, 7)
            End If
            Me.ImprimirTextoTicketing58(e, CodigoBarraImprimir, i, 0, False, 7, FontStyle.Regular)
            ' Quantity is formatted with two decimals; price and subtotal go through the currency
            ' formatter.
            Me.ImprimirImporteTicketing58(e, Me.CSistema.FormatoNumero(dRowDetalle("Cantidad"), True, 2), i, 75, False, 7, FontStyle.Regular)
            Me.ImprimirImporteTicketing58(e, Me.CSistema.FormatoMoneda(dRowDetalle("PrecioUnitario"), False), i, 130, False, 7, FontStyle.Regular)
            Me.ImprimirImporteTicketing58(e, Me.CSistema.FormatoMoneda(dRowDetalle("Total"), False), i, 190, False, 7, FontStyle.Regular)
            i = i + 1

        Next

        ' Closing rule of the item table, followed by a blank spacer row drawn at offset 5.
        Me.ImprimirTextoTicketing58(e, linea, i, 0, False, 7, FontStyle.Regular)
        Me.ImprimirTextoTicketing58(e, " ", i, 5, True, 7, FontStyle.Regular)
        ' Label and amount share one row. The amount comes from the header row, which dRow still
        ' holds because the payment loop that reuses it runs afterwards.
        Me.ImprimirTextoTicketing58(e, "TOTAL: ", i, 0, False, 8, FontStyle.Bold)
        Me.ImprimirImporteTicketing58(e, Me.CSistema.FormatoMoneda(dRow("Total"), False), i, 190, False, 8, FontStyle.Bold)
        i = i + 1

        'Forma de Pago
        Dim FormaPago As String
        Dim Importe As String
        ' dRow becomes the loop variable here, so the header row is no longer reachable from this
        ' point on.
        For Each dRow In dtFormaPago.Rows
            FormaPago = dRow("FormaPago").ToString().ToUpper & ": "
            Importe = Me.CSistema.FormatoMoneda(dRow("Importe"), False)
            Me.ImprimirTextoTicketing58(e, FormaPago, i, 0, True, 7, FontStyle.Regular)
            ' The amount is drawn at i - 1 so it lines up with the label written just before it;
            ' the increment then moves past that row.
            Me.ImprimirImporteTicketing58(e, Importe, i - 1, 190, False, 7, FontStyle.Regular)
            i = i + 1
        Next

        ' With no payment rows the separator goes at the current row. Otherwise it is drawn one
        ' row back, at i - 1, matching the offset used for the payment amounts.
        If dtFormaPago.Rows.Count = 0 Then
            Me.ImprimirTextoTicketing58(e, linea, i, 0, True, 7, FontStyle.Regular)
        Else
            Me.ImprimirTextoTicketing58(e, linea, i - 1, 0, True, 7, FontStyle.Regular)
        End If

        'Mensaje de Pie
        Me.ImprimirCentradoTicketing58(e, "Comprobante no valido para el IVA", i, 5, True, 7, FontStyle.Regular)
        Me.ImprimirCentradoTicketing58(e, "### GRACIAS POR SU PREFERENCIA ###", i, 0, True, 7, FontStyle.Regular)
        Me.ImprimirTextoTicketing58(e, linea, i, 5, True, 7, FontStyle.Regular)

    End Sub
    ''' <summary>
    ''' Prints the same ticket content as TicketFormato58 through the ImprimirCentrado58,
    ''' ImprimirTexto58 and ImprimirImporte58 helpers. It uses a shorter separator, mostly bold text
    ''' at sizes 6 to 7, no status line, an extra separator after the client and a spacer before the
    ''' footer.
    ''' </summary>
    Private Sub TicketFormatoPOS58(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim dtTransaccion As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtDetalle As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim i As Integer = 1
        Dim linea As String = "--------------------------------------"

        Dim dRow As DataRow = Nothing
        Dim Font As String = "Courier New"
        Dim Size As Integer = 6
        Dim cabecera As String = vgLicenciaOtorgadoRazonSocial
        If vgLicenciaOtorgadoNombreFantasia <> "" Then
            cabecera = vgLicenciaOtorgadoNombreFantasia
        End If

        'Cabecera
        Me.ImprimirCentrado58(e, cabecera, i, 0, True, 7, System.Drawing.FontStyle.Bold)
        Me.ImprimirCentrado58(e, "RUC: " & vgLicenciaOtorgadoRUC, i, 0, True, 7, System.Drawing.FontStyle.Bold)
        Me.ImprimirCentrado58(e, vgLicenciaOtorgadoDireccion, i, 0, True, 6.5, System.Drawing.FontStyle.Bold)
        Me.ImprimirCentrado58(e, "TEL: " & vgConfiguracionesTPV("TelefonoTicket"), i, 0, True, 6.5, System.Drawing.FontStyle.Bold)

        'Numero y Fecha
        Me.ImprimirTexto58(e, linea, i, 0, True, 6.5, System.Drawing.FontStyle.Bold)
        ' Same header precondition: without a transaction row, Rows(0) throws.
        dRow = dtTransaccion.Rows(0)
        Me.ImprimirTexto58(e, "TICKET NRO: " & Me.CSistema.FormatSeisDigito(dRow("Numero")), i, 0, True, 7, System.Drawing.FontStyle.Bold)
        Me.ImprimirTexto58(e, "FECHA: " & dRow("Fecha") & " -HORA: " & dRow("Hora"), i, 0, True, 6.5, System.Drawing.FontStyle.Bold)

        'Cliente
        Dim clie As String = dRow("Cliente").ToString()
        Dim p1, p2 As String
        p1 = ""
        p2 = ""
        ' Same 24-character two-line wrap as in TicketFormato58, including the rule that the
        ' joining space is not counted.
        If clie.Length > 24 Then

            Dim TA() As String = clie.Split(" ")
            For x = 0 To TA.Length - 1
                If x = 0 Then
                    p1 = TA(x)
                Else
                    If p2 = "" AndAlso (p1.Length + TA(x).ToString.Length) <= 24 Then
                        p1 = p1 & " " & TA(x)
                    Else
                        p2 = p2 & " " & TA(x)
                    End If
                End If
            Next

            Me.ImprimirTexto58(e, "CLIENTE: " & p1, i, 0, True, 6.5, System.Drawing.FontStyle.Bold)
            Me.ImprimirTexto58(e, p2.Trim(), i, 0, True, 6.5, System.Drawing.FontStyle.Bold)
        Else
            Me.ImprimirTexto58(e, "CLIENTE: " & dRow("Cliente"), i, 0, True, 6.5, System.Drawing.FontStyle.Bold)
        End If
        ' This layout closes the client block with a separator before the observation.
        Me.ImprimirTexto58(e, linea, i, 0, True, 6.5, System.Drawing.FontStyle.Bold)

        'Observacion
        If dRow("Observacion").ToString() = "" Then

        Else
            Me.ImprimirTexto58(e, "OBS.: " & dRow("Observacion"), i, 0, True, 6.5, System.Drawing.FontStyle.Bold)
        End If

        'Detalle
        Dim dRowDetalle As DataRow = If(dtDetalle.Rows.Count > 0, dtDetalle.Rows(0), Nothing)
        Me.ImprimirTexto58(e, "DESCRIPCION", i, 0, True, 6.5, System.Drawing.FontStyle.Bold)
        Me.ImprimirTexto58(e, "COD. BAR. CANT. PR.UNIT. SUBTOTAL", i, 0, True, 6.5, System.Drawing.FontStyle.Bold)
        Me.ImprimirTexto58(e, linea, i, 0, True, 6.5, System.Drawing.FontStyle.Bold)
        Dim CodigoBarraImprimir As String = ""
        For Each dRowDetalle In dtDetalle.Rows

            Me.ImprimirTexto58(e, dRowDetalle("DescripcionTPV"), i, 0, True, 6.5, System.Drawing.FontStyle.Bold)
            CodigoBarraImprimir = dRowDetalle("CodigoBarra").ToString()
            ' Same barcode shortening as the other ticket: an asterisk plus the last 7 characters
            ' for codes longer than 8.
            If CodigoBarraImprimir.Length > 8 Then
                CodigoBarraImprimir = "*" & CodigoBarraImprimir.Substring(CodigoBarraImprimir.Length - 7, 7)
            End If
            Me.ImprimirTexto58(e, CodigoBarraImprimir, i, 0, False, 6.5, System.Drawing.FontStyle.Bold)
            Me.ImprimirImporte58(e, Me.CSistema.FormatoNumero(dRowDetalle("Cantidad"), True, 2), i, 75, False, 6.5, System.Drawing.FontStyle.Bold)
            Me.ImprimirImporte58(e, Me.CSistema.FormatoMoneda(dRowDetalle("PrecioUnitario"), False), i, 130, False, 6.5, System.Drawing.FontStyle.Bold)
            Me.ImprimirImporte58(e, Me.CSistema.FormatoMoneda(dRowDetalle("Total"), False), i, 190, False, 6.5, System.Drawing.FontStyle.Bold)
            i = i + 1

        Next

        Me.ImprimirTexto58(e, linea, i, 0, True, 6.5, System.Drawing.FontStyle.Bold)
        Me.ImprimirTexto58(e, " ", i, 5, True, 6.5, System.Drawing.FontStyle.Regular)
        Me.ImprimirTexto58(e, "TOTAL: ", i, 0, False, 7, FontStyle.Bold)
        ' The total is still read from the header row here, before the payment loop reuses dRow.
        Me.ImprimirImporte58(e, Me.CSistema.FormatoMoneda(dRow("Total"), False), i, 190, False, 7, FontStyle.Bold)
        i = i + 1

        'Forma de Pago
        Dim FormaPago As String
        Dim Importe As String
        For Each dRow In dtFormaPago.Rows
            FormaPago = dRow("FormaPago").ToString().ToUpper & ": "
            Importe = Me.CSistema.FormatoMoneda(dRow("Importe"), False)
            Me.ImprimirTexto58(e, FormaPago, i, 0, True, 6.5, System.Drawing.FontStyle.Bold)
            ' The amount is aligned with its label row through i - 1, as in TicketFormato58.
            Me.ImprimirImporte58(e, Importe, i - 1, 190, False, 6.5, System.Drawing.FontStyle.Bold)
            i = i + 1
        Next

        ' Separator placement depends on whether any payment row was printed, as in the other
        ' layout.
        If dtFormaPago.Rows.Count = 0 Then
            Me.ImprimirTexto58(e, linea, i, 0, True, 6.5, System.Drawing.FontStyle.Bold)
        Else
            Me.ImprimirTexto58(e, linea, i - 1, 0, True, 6.5, System.Drawing.FontStyle.Bold)
        End If
        ' Spacer row before the footer; TicketFormato58 instead passes offset 5 to its first
        ' footer line.
        Me.ImprimirTexto58(e, " ", i, 5, True, 6.5, System.Drawing.FontStyle.Regular)
        'Mensaje de Pie
        Me.ImprimirCentrado58(e, "Comprobante no valido para el IVA", i, 0, True, 6, System.Drawing.FontStyle.Bold)
        Me.ImprimirCentrado58(e, "### GRACIAS POR SU PREFERENCIA ###", i, 0, True, 6, System.Drawing.FontStyle.Bold)
        Me.ImprimirTexto58(e, linea, i, 0, True, 6.5, System.Drawing.FontStyle.Bold)

    End Sub

    ''' <summary>
    ''' Prints a stock movement slip. The heading holds the movement number, date, operation, entry
    ''' and exit warehouses, voucher, user and operation timestamp. An item table of description,
    ''' barcode and quantity follows, then an item count and a signature area. It uses the
    ''' ImprimirCentrado, ImprimirTexto and ImprimirImporte helpers with Arial; the text and amount
    ''' calls pass 8 and 17 besides the font name.
    ''' </summary>
    Private Sub MovimientoStockFormato1(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)


        Dim dtTransaccion As DataTable = CSistema.ExecuteToDataTable("Select * From VMovimiento Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        ' Unlike the ticket queries, this detail query has no Order By, so items come in whatever
        ' order the view returns them.
        Dim dtDetalle As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleMovimiento Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim i As Integer = 1
        Dim linea As String = "--------------------------------------"

        'Encabezado
        Me.ImprimirCentrado(e, vgLicenciaOtorgadoRazonSocial, i, 5, True, "Arial", 8)


        'Numero y Fecha
        Dim dRow As DataRow = Nothing
        ' Precondition: the movement view must return a row, otherwise Rows(0) throws.
        dRow = dtTransaccion.Rows(0)
        Me.ImprimirCentrado(e, "MOVIMIENTO DE STOCK : " & Me.CSistema.FormatSeisDigito(dRow("Numero")), i, 5, True, "Arial", 8)
        Me.ImprimirTexto(e, linea, i, 5, True, "Arial", 8, 17)
        ' Only the first seven characters of the operation text are printed.
        Me.ImprimirTexto(e, "Fecha: " & dRow("Fecha") & " - Operacion: " & dRow("Operacion").ToString().Substring(0, 7), i, 5, True, "Arial", 8, 17)
        Me.ImprimirTexto(e, "Dep. Entrada: " & dRow("DepositoEntrada"), i, 5, True, "Arial", 8, 17)
        Me.ImprimirTexto(e, "Dep. Salida: " & dRow("DepositoSalida"), i, 5, True, "Arial", 8, 17)
        Me.ImprimirTexto(e, "Comprobante: " & dRow("Comprobante") & " - Usuario: " & dRow("Usuario"), i, 5, True, "Arial", 8, 17)
        Me.ImprimirTexto(e, "Fec. Ope: " & dRow("FechaTransaccion"), i, 5, True, "Arial", 8, 17)
        Me.ImprimirTexto(e, linea, i, 5, True, "Arial", 8, 17)

        'Cabecera del Detalle
        If dtDetalle.Rows.Count > 0 Then dRow = dtDetalle.Rows(0)
        ' Column headings sit at x offsets 5, 220 and 360, while item rows place the quantity
        ' amount at 400.
        Me.ImprimirTexto(e, "Descripcion", i, 5, False, "Arial", 8, 17)
        Me.ImprimirTexto(e, "Cod. Barra", i, 220, False, "Arial", 8, 17)
        Me.ImprimirTexto(e, "Cant.", i, 360, True, "Arial", 8, 17)
        Me.ImprimirTexto(e, linea, i, 5, True, "Arial", 8, 17)

        Dim Descripcion As String
        For Each dRow In dtDetalle.Rows
            Descripcion = dRow("DescripcionTPV")
            ' Descriptions are cut to their first 20 characters.
            If Descripcion.Length > 20 Then
                Descripcion = Descripcion.Substring(0, 20)
            End If
            Me.ImprimirTexto(e, Descripcion, i, 5, False, "Arial", 8, 17)
            Dim CodigoBarra As String = dRow("CodigoBarra")
            ' Barcodes keep their first 13 characters here, unlike the tickets, which keep the
            ' last 7.
            If CodigoBarra.Length > 13 Then
                CodigoBarra = CodigoBarra.Substring(0, 13)
            End If
            Me.ImprimirTexto(e, CodigoBarra, i, 220, False, "Arial", 8, 17)
            Me.ImprimirImporte(e, Me.CSistema.FormatoNumero(dRow("Cantidad"), True, 2), i, 400, True, "Arial", 8, 17)
            i = i + 1
        Next

        'Registro de Items
        Me.ImprimirTexto(e, linea, i, 5, True, "Arial", 8, 17)
        Me.ImprimirTexto(e, " ", i, 5, True, "Arial", 8, 17)
        Me.ImprimirTexto(e, "Registros: ", i, 5, False, "Arial", 8, 17)
        ' The number printed is the count of detail rows, not the sum of their quantities.
        Me.ImprimirImporte(e, dtDetalle.Rows.Count, i, 130, False, "Arial", 8, 17)


        'Espacio para la firma
        Me.ImprimirTexto(e, "_________________", i, 240, True, "Arial", 8, 17)
        Me.ImprimirTexto(e, "  Recepcion", i, 240, True, "Arial", 8, 17)
        Me.ImprimirTexto(e, " ", i, 5, True, "Arial", 8, 17)
        Me.ImprimirTexto(e, " ", i, 5, True, "Arial", 8, 17)
        Me.ImprimirTexto(e, " ", i, 5, True, "Arial", 8, 17)
        Me.ImprimirTexto(e, " ", i, 5, True, "Arial", 8, 17)
        Me.ImprimirTexto(e, " ", i, 5, True, "Arial", 8, 17)
        Me.ImprimirTexto(e, " ", i, 5, True, "Arial", 8, 17)
        i = i + 1
        Me.ImprimirTexto(e, linea, i, 5, True, "Arial", 8, 17)

    End Sub
End Class
