' Prints a sales ticket on a receipt printer in either a 58 mm or an 80 mm layout. The caller
' fills dt with the ticket header and dtDetalle with its item rows, then calls
' ImprimirTicketVenta, which sets zero margins, picks the printer from vgImpresoraTicket and
' starts the job. The PrintPage handler reads the layout width from the INI file and sends the
' page to TicketFormato58 or TicketFormato80. Both layouts draw through small primitives that
' share a ByRef row counter, Linea, and place text at y = line spacing × Linea, so the order of
' calls decides the vertical layout.
Imports System.Drawing.Printing
Public Class CImpresion

    ''' <summary>
    ''' Supplies the six-digit, number and currency formatting that both layouts use for their
    ''' printed values.
    ''' </summary>
    Dim CSistema As New CSistema
    ''' <summary>
    ''' Used through the no-file IniGet overload, so it reads the INI file named after the product
    ''' in the program folder.
    ''' </summary>
    Dim CArchivoInicio As New CArchivoInicio

    ''' <summary>
    ''' Ticket header. Only row 0 is read, and it must have Numero, Fecha and Hora columns.
    ''' </summary>
    Public Property dt As DataTable
    ''' <summary>
    ''' One row per item, with Producto, CodigoBarra, Cantidad, PrecioUnitario and Total columns.
    ''' Both layouts read Rows(0) before their loop, so an empty table raises an exception.
    ''' </summary>
    Public Property dtDetalle As DataTable
    ''' <summary>
    ''' Declared WithEvents so that PrintTicketVenta_PrintPage receives its PrintPage event.
    ''' </summary>
    Private WithEvents PrintTicketVenta As New PrintDocument
#Region "IMPRESION TICKET"

#Region "TICKET FORMATO"

    ''' <summary>
    ''' Any exception raised by Print, including one thrown while a layout draws, is shown in a
    ''' message box and not passed on to the caller.
    ''' </summary>
    Sub ImprimirTicketVenta()
        Try
            PrintTicketVenta.DefaultPageSettings.Margins.Left = 0
            PrintTicketVenta.DefaultPageSettings.Margins.Top = 0
            PrintTicketVenta.PrinterSettings.PrinterName = vgImpresoraTicket
            PrintTicketVenta.Print()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#Region "PRIMITIVAS TICKET 58mm"

    ''' <summary>
    ''' Draws left-aligned text at X and y = 12 × Linea, so Linea 3 lands at y = 36. Linea only
    ''' advances when NuevaLinea is True, which lets several calls with False place columns on the
    ''' same row.
    ''' </summary>
    Private Sub ImprimirTextoTicketing58(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 0, Optional ByVal NuevaLinea As Boolean = True, Optional ByVal vTamaño As Decimal = 7, Optional ByVal vEstilo As System.Drawing.FontStyle = FontStyle.Regular)

        ' The Ticketing font family must be installed, because the FontFamily constructor throws
        ' when the name is not found.
        Dim fuente As New System.Drawing.FontFamily("Ticketing")
        Dim Interlineado As Integer = 12
        Dim estilo As System.Drawing.FontStyle = vEstilo
        Dim TLetra As New System.Drawing.Font(fuente.Name, Convert.ToSingle(vTamaño), estilo)
        e.Graphics.DrawString(Valor, TLetra, Brushes.Black, X, Interlineado * Linea)
        TLetra.Dispose()
        fuente.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If
    End Sub

    ''' <summary>
    ''' With StringAlignment.Far and a point origin, the text ends at X, so X is the right edge of
    ''' the column. For example, X = 190 right-aligns the subtotal at 190.
    ''' </summary>
    Private Sub ImprimirImporteTicketing58(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 0, Optional ByVal NuevaLinea As Boolean = True, Optional ByVal vTamaño As Decimal = 7, Optional ByVal vEstilo As System.Drawing.FontStyle = FontStyle.Regular)

        Dim fuente As New System.Drawing.FontFamily("Ticketing")
        Dim Interlineado As Integer = 12
        Dim estilo As System.Drawing.FontStyle = vEstilo
        Dim TLetra As New System.Drawing.Font(fuente.Name, Convert.ToSingle(vTamaño), estilo)
        Dim Sf As New System.Drawing.StringFormat()
        Sf.Alignment = StringAlignment.Far
        e.Graphics.DrawString(Valor, TLetra, Brushes.Black, X, Interlineado * Linea, Sf)
        Sf.Dispose()
        TLetra.Dispose()
        fuente.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If
    End Sub

    ''' <summary>
    ''' The X argument is not used. Text is always centred on x = 90, and Valor is cut to 35
    ''' characters before drawing.
    ''' </summary>
    Private Sub ImprimirCentradoTicketing58(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 0, Optional ByVal NuevaLinea As Boolean = True, Optional ByVal vTamaño As Decimal = 7, Optional ByVal vEstilo As System.Drawing.FontStyle = FontStyle.Regular)

        Dim fuente As New System.Drawing.FontFamily("Ticketing")
        Dim Interlineado As Integer = 12
        Dim estilo As System.Drawing.FontStyle = vEstilo
        Dim TLetra As New System.Drawing.Font(fuente.Name, Convert.ToSingle(vTamaño), estilo)
        Dim Sf As New System.Drawing.StringFormat()
        Sf.Alignment = StringAlignment.Center
        Sf.Trimming = StringTrimming.EllipsisWord

        If Valor.Length > 35 Then
            Valor = Valor.Substring(0, 35)
        End If

        e.Graphics.DrawString(Valor, TLetra, Brushes.Black, 90, Interlineado * Linea, Sf)
        Sf.Dispose()
        TLetra.Dispose()
        fuente.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If
    End Sub

#End Region

#Region "PRIMITIVAS TICKET 80mm"

    ''' <summary>
    ''' An 80 mm version of the left-aligned primitive, with the font family, size and line spacing
    ''' passed in. Each row is vInterlineado pixels apart, 17 by default, so Linea 4 lands at y =
    ''' 68.
    ''' </summary>
    Private Sub ImprimirTexto80(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 0, Optional ByVal NuevaLinea As Boolean = True, Optional ByVal vFuente As String = "Arial", Optional ByVal vTamaño As Integer = 7, Optional ByVal vEstilo As System.Drawing.FontStyle = FontStyle.Regular, Optional ByVal vInterlineado As Integer = 17)

        Dim fuente As New System.Drawing.FontFamily(vFuente)
        Dim Interlineado As Integer = vInterlineado
        Dim estilo As System.Drawing.FontStyle = vEstilo
        Dim TLetra As New System.Drawing.Font(fuente.Name, Convert.ToSingle(vTamaño), estilo)
        e.Graphics.DrawString(Valor, TLetra, Brushes.Black, X, Interlineado * Linea)
        TLetra.Dispose()
        fuente.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If
    End Sub

    ''' <summary>
    ''' Right-aligned like ImprimirImporteTicketing58, so X marks the right edge of the column.
    ''' </summary>
    Private Sub ImprimirImporte80(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 0, Optional ByVal NuevaLinea As Boolean = True, Optional ByVal vFuente As String = "Arial", Optional ByVal vTamaño As Integer = 7, Optional ByVal vEstilo As System.Drawing.FontStyle = FontStyle.Regular, Optional ByVal vInterlineado As Integer = 17)

        Dim fuente As New System.Drawing.FontFamily(vFuente)
        Dim Interlineado As Integer = vInterlineado
        Dim estilo As System.Drawing.FontStyle = vEstilo
        Dim TLetra As New System.Drawing.Font(fuente.Name, Convert.ToSingle(vTamaño), estilo)
        Dim Sf As New System.Drawing.StringFormat()
        Sf.Alignment = StringAlignment.Far
        e.Graphics.DrawString(Valor, TLetra, Brushes.Black, X, Interlineado * Linea, Sf)
        Sf.Dispose()
        TLetra.Dispose()
        fuente.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If
    End Sub

    ''' <summary>
    ''' The parameter order differs from the other 80 mm primitives: vEstilo comes before vTamaño,
    ''' so callers pass the style and then the size. The X argument is not used, and text is centred
    ''' on x = 115.
    ''' </summary>
    Private Sub ImprimirCentrado80(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 0, Optional ByVal NuevaLinea As Boolean = True, Optional ByVal vFuente As String = "Arial", Optional ByVal vEstilo As System.Drawing.FontStyle = FontStyle.Regular, Optional ByVal vTamaño As Integer = 7, Optional ByVal vInterlineado As Integer = 17)

        Dim fuente As New System.Drawing.FontFamily(vFuente)
        Dim Interlineado As Integer = vInterlineado
        Dim estilo As System.Drawing.FontStyle = vEstilo
        Dim TLetra As New System.Drawing.Font(fuente.Name, Convert.ToSingle(vTamaño), estilo)
        Dim Sf As New System.Drawing.StringFormat()
        Sf.Alignment = StringAlignment.Center
        Sf.Trimming = StringTrimming.EllipsisWord

        If Valor.Length > 35 Then
            Valor = Valor.Substring(0, 35)
        End If

        e.Graphics.DrawString(Valor, TLetra, Brushes.Black, 115, Interlineado * Linea, Sf)
        Sf.Dispose()
        TLetra.Dispose()
        fuente.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Starts at row 1 with the header and column titles. Each item then takes two rows: the
    ''' description, then a row that holds the barcode, quantity, unit price and subtotal. The total
    ''' is summed while the rows are drawn.
    ''' </summary>
    Private Sub TicketFormato58(ByVal e As PrintPageEventArgs)

        Dim Linea As Integer = 1
        Dim lineas As String = "-----------------------------------------------------------------"
        ' An empty dt raises an exception here, before anything is drawn.
        Dim DR As DataRow = dt.Rows(0)
        ImprimirTextoTicketing58(e, "TICKET NRO: " & CSistema.FormatSeisDigito(DR("Numero")), Linea, 0, True, 7, FontStyle.Bold)
        ImprimirTextoTicketing58(e, "FECHA: " & DR("Fecha") & " -HORA: " & DR("Hora"), Linea)
        ImprimirTextoTicketing58(e, lineas, Linea)

        ' Indexing Rows(0) makes an empty detail table throw here. The variable is then reused as
        ' the loop variable.
        Dim DrD As DataRow = dtDetalle.Rows(0)
        Dim TotalImporte As Decimal = 0

        '------------------------------------------------------------------------------------------------------------------------------
        'DETALLE
        '------------------------------------------------------------------------------------------------------------------------------
        ImprimirTextoTicketing58(e, "DESCRIPCION", Linea, 0, True, 7, FontStyle.Bold)
        ImprimirTextoTicketing58(e, "COD. BAR.   CANT.   PR.UNIT.    SUBTOTAL", Linea, 0, True, 7, FontStyle.Bold)

        ImprimirTextoTicketing58(e, lineas, Linea)

        Dim CodigoBarra As String = ""

        For Each DrD In dtDetalle.Rows
            'DESCRIP.
            ImprimirTextoTicketing58(e, DrD("Producto"), Linea)
            CodigoBarra = DrD("CodigoBarra").ToString
            ' A barcode longer than 8 characters becomes "*" plus its last 7, so 7791234567890
            ' prints as *4567890. Codes of 8 or fewer characters print unchanged.
            If CodigoBarra.Length > 8 Then CodigoBarra = "*" & CodigoBarra.Substring(CodigoBarra.Length - 7, 7)
            'CODIGO BARRA
            ImprimirTextoTicketing58(e, CodigoBarra, Linea, 0, False)
            'CANTIDAD
            ImprimirImporteTicketing58(e, CSistema.FormatoNumero(DrD("Cantidad"), True), Linea, 75, False)
            'IMPORTE
            ImprimirImporteTicketing58(e, CSistema.FormatoMoneda(DrD("PrecioUnitario"), False), Linea, 130, False)
            'SUBTOTAL
            ImprimirImporteTicketing58(e, CSistema.FormatoMoneda(DrD("Total"), False), Linea, 190, False)
            ' DrD("Total") is an Object and is converted to Decimal at run time during the
            ' addition.
            TotalImporte = TotalImporte + DrD("Total")
            ' Every column call above passes False, so the item row is ended here by hand.
            Linea = Linea + 1
        Next

        ' The separator does not advance. The blank text drawn next at x = 5 shares its row and
        ' moves Linea on, so TOTAL starts on the following row.
        ImprimirTextoTicketing58(e, lineas, Linea, 0, False)
        ImprimirTextoTicketing58(e, " ", Linea, 5)
        ImprimirTextoTicketing58(e, "TOTAL: ", Linea, 0, False, 8, FontStyle.Bold)
        ' Right-aligned at 190, the same edge as the item subtotals, in 8-point bold.
        ImprimirImporteTicketing58(e, CSistema.FormatoMoneda(TotalImporte, False), Linea, 190, False, 8, FontStyle.Bold)
        Linea = Linea + 1

        'PIE
        ImprimirCentradoTicketing58(e, "Comprobante no valido para el IVA", Linea, 5, True, 7)
        ImprimirCentradoTicketing58(e, "### GRACIAS POR SU PREFERENCIA ###", Linea, 0, True, 7)
        ImprimirTextoTicketing58(e, lineas, Linea, 5, True, 7)

    End Sub

    ''' <summary>
    ''' Follows the 58 mm flow, but the barcode is printed in full and a discount column is added.
    ''' The subtotal call passes True, so it ends each item row itself.
    ''' </summary>
    Private Sub TicketFormato80(ByVal e As PrintPageEventArgs)
        Dim Linea As Integer = 1
        Dim lineas As String = "-------------------------------------------------------------------------------------------------"
        Dim DR As DataRow = dt.Rows(0)
        ImprimirTexto80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(DR("Numero")), Linea, 0, True, "Arial", 8)
        ImprimirTexto80(e, "Fecha: " & DR("Fecha") & "   -   Hora: " & DR("Hora"), Linea, 0, True, "Arial", 8)
        ImprimirTexto80(e, lineas, Linea, 0, True, "Arial", 7)

        Dim TotalImporte As Decimal = 0
        Dim DrD As DataRow = dtDetalle.Rows(0)

        '------------------------------------------------------------------------------------------------------------------------------
        'DETALLE
        '------------------------------------------------------------------------------------------------------------------------------
        ImprimirTexto80(e, "Descripcion", Linea, 0, True, "Arial", 8)
        ImprimirTexto80(e, "Cod. Barra          Cant.      Pr.Unit.       Desc.     SubTotal", Linea, 0, True, "Arial", 8)
        ImprimirTexto80(e, lineas, Linea, 0, True, "Arial", 7)
        For Each DrD In dtDetalle.Rows
            'DESCRIP.
            ImprimirTexto80(e, DrD("Producto"), Linea, 0, True, "Arial", 7)
            'CODIGO BARRA
            ImprimirTexto80(e, DrD("CodigoBarra"), Linea, 0, False, "Arial", 7)
            'CANTIDAD
            ImprimirImporte80(e, CSistema.FormatoNumero(DrD("Cantidad"), True), Linea, 105, False, "Arial", 7)
            'IMPORTE
            ImprimirImporte80(e, CSistema.FormatoMoneda(DrD("PrecioUnitario"), False), Linea, 165, False, "Arial", 7)
            'DESCUENTO
            Dim Desc As String
            ' The discount is always printed as 0%, whatever the row contains.
            Desc = "0" & "%"
            ImprimirImporte80(e, Desc, Linea, 215, False, "Arial", 7)
            'SUBTOTAL
            ImprimirImporte80(e, CSistema.FormatoMoneda(DrD("Total"), False), Linea, 280, True, "Arial", 7)
            TotalImporte = TotalImporte + DrD("Total")
        Next

        ImprimirTexto80(e, lineas, Linea, 0, True, "Arial", 7)
        ' The TOTAL label does not advance, so the amount drawn next shares its row, right-aligned
        ' at 280.
        ImprimirTexto80(e, "TOTAL: ", Linea, 5, False, "Arial", 8, FontStyle.Bold)
        ImprimirImporte80(e, CSistema.FormatoMoneda(TotalImporte, False), Linea, 280, True, "Arial", 8, FontStyle.Bold)

        ImprimirTexto80(e, lineas, Linea, 0, True, "Arial", 7)

        'PIE
        ImprimirCentrado80(e, "Comprobante no valido para el IVA", Linea, 0, True, "Arial", FontStyle.Regular, 8)
        ImprimirCentrado80(e, "### GRACIAS POR SU PREFERENCIA ###", Linea, 0, True, "Arial", FontStyle.Regular, 8)
        ' Uses the defaults: Arial, size 7, 17-pixel spacing.
        ImprimirTexto80(e, lineas, Linea)
        ' Empty text still advances Linea, which leaves one blank row at the end of the ticket.
        ImprimirTexto80(e, "", Linea)

    End Sub

    ''' <summary>
    ''' The width is read again on every page. A missing or empty FORMATO key gives "80", and any
    ''' value other than "58" or "80" leaves the page blank. HasMorePages is never set, so the job
    ''' is a single page.
    ''' </summary>
    Private Sub PrintTicketVenta_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintTicketVenta.PrintPage

        ' The value is stored in the global vgImpresoraFormato, so other code sees the last format
        ' used.
        vgImpresoraFormato = CArchivoInicio.IniGet("IMPRESORAS", "FORMATO", "80")

        Select Case vgImpresoraFormato

            Case "58"
                TicketFormato58(e)
            Case "80"
                TicketFormato80(e)
        End Select
    End Sub

#End Region

#End Region

End Class
