' Draws receipt-style print pages with GDI+ and sends documents to a printer or a preview. Every
' drawing helper takes the current page's PrintPageEventArgs and a Linea counter passed by
' reference. Each one draws at y = line spacing × Linea and adds 1 to Linea when NuevaLinea is
' True, so a caller fills several columns of one row by passing False until the last column. The
' helpers differ only in font, alignment (left, right-aligned at X, or centred on a fixed x) and
' spacing (17 or 12 units). MovimientoStockFormatoEpsonTMU builds a stock-movement slip from these
' helpers, and Imprimir sets up the PrintDocument from the first form row and starts printing.
Imports System.Drawing.Printing

Partial Public Class CImpresion2

    'Movimiento de Stock
    Private Sub MovimientoStockFormatoEpsonTMU(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)

        'cargamos los datos
        Dim dtMovimiento As DataTable = CSistema.ExecuteToDataTable("Select * From VMovimiento Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        ' Both queries filter on the same entity and transaction, so the header and detail rows
        ' refer to the same movement; the values are concatenated straight into the SQL text.
        Dim dtDescripcion As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleMovimiento Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        ' Each call computes its y as its own interlineado × Linea, so rows with different spacing
        ' do not add up heights: the title at spacing 10 lands at y = 10, and the next row (Linea
        ' 2, spacing 17) lands at y = 34.
        Dim Linea As Integer = 1
        Dim Separador As String = "____________________________________________________________________________"

        ImprimirTexto3NSTAR80(e, vgLicenciaOtorgadoRazonSocial, Linea, 45, True, "Arial", 12, FontStyle.Bold, 10)
        ' Rows(0) needs the header query to return at least one row; with none, an exception is
        ' thrown after only the title has been drawn.
        Dim dRowMovimiento As DataRow = dtMovimiento.Rows(0)

        ImprimirTexto3NSTAR80(e, "MOVIMIENTO DE STOCK : " & CSistema.FormatSeisDigito(dRowMovimiento("Numero")), Linea, 45, True, "Arial", 8, FontStyle.Bold, 17)
        ImprimirTexto3NSTAR80(e, Separador, Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Fecha: " & dRowMovimiento("Fecha") & " - Operacion: " & dRowMovimiento("Operacion"), Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Motivo: " & dRowMovimiento("Observacion"), Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Dep. Entrada: " & dRowMovimiento("DepositoEntrada"), Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Dep. Salida: " & dRowMovimiento("DepositoSalida"), Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Comprobante: " & dRowMovimiento("Comprobante") & " - Usuario: " & dRowMovimiento("Usuario"), Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Fec. Ope: " & dRowMovimiento("FechaTransaccion"), Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, Separador, Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)


        ' This is Nothing when the movement has no detail rows.
        Dim dRowMovimientoDetalle As DataRow = If(dtDescripcion.Rows.Count > 0, dtDescripcion.Rows(0), Nothing)

        ' The column headers share one row because every call except the last passes NuevaLinea
        ' False, so Linea advances only after "Total". "Descripcion" is drawn at x = 90, while
        ' "Cod. Barra" starts at x = 0.
        ImprimirTexto3NSTAR80(e, "Descripcion", Linea, 90, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Cod. Barra", Linea, 0, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Cant.", Linea, 180, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Total", Linea, 250, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, Separador, Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        Dim Descripcion As String

        Dim Codigobarra As String

        For Each oRow As DataRow In dtDescripcion.Rows

            ' Descriptions are cut to their first 20 characters; in the detail rows they start at
            ' x = 60, after the barcode at x = 0.
            Descripcion = oRow("DescripcionTPV")
            If Descripcion.Length > 20 Then
                Descripcion = Descripcion.Substring(0, 20)

            End If
            ImprimirTexto3NSTAR80(e, Descripcion, Linea, 60, False, "Arial", 7, FontStyle.Regular, 17)
            Codigobarra = oRow("CodigoBarra").ToString
            ' Barcodes longer than 8 characters keep only their last 7 behind an asterisk, e.g.
            ' "1234567890123" becomes "*7890123" (8 characters). Codes of 8 or fewer characters
            ' print unchanged.
            If Codigobarra.Length > 8 Then
                Codigobarra = "*" & Codigobarra.Substring(Codigobarra.Length - 7, 7)
            End If
            ImprimirTexto3NSTAR80(e, Codigobarra, Linea, 0, False, "Arial", 7, FontStyle.Regular, 17)
            ' Quantity and total are right-aligned, so their last digit ends at x = 195 and x =
            ' 280; the total call is the one that ends the row.
            ImprimirImporte3NSTAR80(e, CSistema.FormatoNumero(oRow("Cantidad"), True, 2), Linea, 195, False, "Arial", 7, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRow("Total"), True), Linea, 280, True, "Arial", 7, FontStyle.Regular, 17)
            ' Together with the increment made by the total column, this advances Linea by 2 for
            ' each detail row, leaving a blank row between items (34 units apart at spacing 17).
            Linea = Linea + 1

        Next
        ImprimirTexto3NSTAR80(e, Separador, Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Registros: ", Linea, 5, False, "Arial", 7, FontStyle.Regular, 17)
        ' The row count is an Integer passed into a String parameter and converted implicitly. It
        ' is right-aligned to end at x = 60, on the same row as its label.
        ImprimirImporte3NSTAR80(e, dtDescripcion.Rows.Count, Linea, 60, True, "Arial", 7, FontStyle.Regular, 17)

        ' Three blank rows come before the signature line, and the "Recepcion" caption goes on the
        ' row below it.
        Linea = Linea + 3
        ImprimirTexto3NSTAR80(e, "_________________", Linea, 140, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "  Recepcion", Linea, 150, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, " ", Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        Linea = Linea + 3
        ' The closing separator uses ImprimirTexto (Arial 8 at x = 5) with its default spacing of
        ' 17.
        ImprimirTexto(e, Separador, Linea, 5, True, "Arial", 8)

    End Sub

    ''' <summary>
    ''' Draws plain left-aligned Regular text at (X, vInterlineado × Linea); e.g. Linea 4 with
    ''' spacing 17 is drawn at y = 68. The font and family are created on each call and disposed
    ''' after drawing.
    ''' </summary>
    Private Sub ImprimirTexto(e As System.Drawing.Printing.PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional X As Integer = 5, Optional NuevaLinea As Boolean = True, Optional vFuente As String = "Arial", Optional vTamaño As Integer = 8, Optional vInterlineado As Integer = 17)

        Dim FontFamily As New FontFamily(vFuente)
        Dim vAltoLinea As Integer = vInterlineado
        Dim FontStyle As FontStyle = FontStyle.Regular
        Dim Font As New Font(FontFamily.Name, vTamaño, FontStyle)

        e.Graphics.DrawString(Valor, Font, Brushes.Black, X, vAltoLinea * Linea)
        Font.Dispose()
        FontFamily.Dispose()
        ' Linea changes only here; callers rely on this ByRef update to move to the next row.
        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' Esta imprimela fuente TPV para mas claridad en impresoras de 58 mm.
    ''' </summary>
    Private Sub ImprimirTexto58(e As System.Drawing.Printing.PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional X As Integer = 0, Optional NuevaLinea As Boolean = True, Optional vTamaño As Decimal = 6.5, Optional vEstilo As FontStyle = FontStyle.Regular)

        ' Uses the same row logic as ImprimirTexto but with Courier New and a fixed spacing of 12,
        ' so Linea 5 lands at y = 60. vTamaño is a Decimal and is converted to the Single that the
        ' Font constructor takes.
        Dim FontFamily As New FontFamily("Courier New")
        Dim vInterLineado As Integer = 12
        Dim FontStyle As FontStyle = vEstilo
        Dim Font As New Font(FontFamily.Name, vTamaño, FontStyle)

        e.Graphics.DrawString(Valor, Font, Brushes.Black, X, vInterLineado * Linea)
        Font.Dispose()
        FontFamily.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub


    ''' <summary>
    ''' This is the helper the stock-movement slip uses throughout. Besides font, size and spacing
    ''' it also takes a style, which lets the title lines be bold.
    ''' </summary>
    Private Sub ImprimirTexto3NSTAR80(e As System.Drawing.Printing.PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional X As Integer = 0, Optional NuevaLinea As Boolean = True, Optional vFuente As String = "Arial", Optional vTamaño As Integer = 7, Optional vEstilo As FontStyle = FontStyle.Regular, Optional ByVal vInterlineado As Integer = 17)

        ' The Using blocks release the family and font even if DrawString throws, unlike the
        ' helpers that call Dispose after drawing.
        Using FontFamily As New FontFamily(vFuente)
            Dim vAltoLinea As Integer = vInterlineado
            Dim FontStyle As FontStyle = vEstilo
            Using Font As New Font(FontFamily.Name, vTamaño, FontStyle)

                e.Graphics.DrawString(Valor, Font, Brushes.Black, X, vAltoLinea * Linea)
            End Using
        End Using

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub


    ''' <summary>
    ''' Draws a right-aligned amount: with StringAlignment.Far and a point origin, X is where the
    ''' text ends, so callers pass the right edge of the column.
    ''' </summary>
    Private Sub ImprimirImporte3NSTAR80(e As System.Drawing.Printing.PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional X As Integer = 0, Optional NuevaLinea As Boolean = True, Optional vFuente As String = "Arial", Optional vTamaño As Integer = 7, Optional vEstilo As FontStyle = FontStyle.Regular, Optional ByVal vInterlineado As Integer = 17)

        Dim FontFamily As New FontFamily(vFuente)
        Dim vAltoLinea As Integer = vInterlineado
        Dim FontStyle As FontStyle = vEstilo
        Dim Font As New Font(FontFamily.Name, vTamaño, FontStyle)

        Dim StringFormat As New StringFormat
        StringFormat.Alignment = StringAlignment.Far

        e.Graphics.DrawString(Valor, Font, Brushes.Black, X, vAltoLinea * Linea, StringFormat)
        StringFormat.Dispose()
        Font.Dispose()
        FontFamily.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' Works like ImprimirTexto3NSTAR80 but defaults to the "Ticketing" family at size 9. If that
    ''' family is not installed, building the FontFamily throws an ArgumentException.
    ''' </summary>
    Private Sub ImprimirTextoTicketing80(e As System.Drawing.Printing.PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional X As Integer = 0, Optional NuevaLinea As Boolean = True, Optional vFuente As String = "Ticketing", Optional vTamaño As Integer = 9, Optional vEstilo As FontStyle = FontStyle.Regular, Optional ByVal vInterlineado As Integer = 17)

        Dim FontFamily As New FontFamily(vFuente)
        Dim vAltoLinea As Integer = vInterlineado
        Dim FontStyle As FontStyle = vEstilo
        Dim Font As New Font(FontFamily.Name, vTamaño, FontStyle)

        e.Graphics.DrawString(Valor, Font, Brushes.Black, X, vAltoLinea * Linea)
        Font.Dispose()
        FontFamily.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' Right-aligned counterpart of ImprimirTextoTicketing80, where X marks the point at which the
    ''' text ends.
    ''' </summary>
    Private Sub ImprimirImporteTicketing80(e As System.Drawing.Printing.PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional X As Integer = 0, Optional NuevaLinea As Boolean = True, Optional vFuente As String = "Ticketing", Optional vTamaño As Integer = 9, Optional vEstilo As FontStyle = FontStyle.Regular, Optional ByVal vInterlineado As Integer = 17)

        Dim FontFamily As New FontFamily(vFuente)
        Dim vAltoLinea As Integer = vInterlineado
        Dim FontStyle As FontStyle = vEstilo
        Dim Font As New Font(FontFamily.Name, vTamaño, FontStyle)

        Dim StringFormat As New StringFormat
        StringFormat.Alignment = StringAlignment.Far

        e.Graphics.DrawString(Valor, Font, Brushes.Black, X, vAltoLinea * Linea, StringFormat)
        StringFormat.Dispose()
        Font.Dispose()
        FontFamily.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' Centres the text horizontally on the x = 115 given in the DrawString call, so the X argument
    ''' does not move it. The parameter order puts vEstilo before vTamaño, the reverse of the text
    ''' and amount helpers, so positional calls must follow this order.
    ''' </summary>
    Private Sub ImprimirCentradoTicketing80(e As System.Drawing.Printing.PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional X As Integer = 0, Optional NuevaLinea As Boolean = True, Optional vFuente As String = "Ticketing", Optional vEstilo As FontStyle = FontStyle.Bold, Optional vTamaño As Integer = 9, Optional ByVal vInterlineado As Integer = 17)

        'Negrita
        Dim FontFamily As New FontFamily(vFuente)
        Dim vAltoLinea As Integer = vInterlineado
        Dim FontStyle As FontStyle = vEstilo
        Dim Font As New Font(FontFamily.Name, vTamaño, FontStyle)

        Dim StringFormat As New StringFormat
        StringFormat.Alignment = StringAlignment.Center
        StringFormat.Trimming = StringTrimming.EllipsisWord

        ' Strings longer than 35 characters are cut to their first 35 before centring; shorter
        ' ones are centred whole.
        If Valor.Length > 35 Then
            Valor = Valor.Substring(0, 35)
        End If

        e.Graphics.DrawString(Valor, Font, Brushes.Black, 115, vAltoLinea * Linea, StringFormat)
        StringFormat.Dispose()
        Font.Dispose()
        FontFamily.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' Arial counterpart of ImprimirCentradoTicketing80, Regular by default. It centres on x = 115
    ''' with the same 35-character cut and the same style-before-size parameter order.
    ''' </summary>
    Private Sub ImprimirCentrado3NSTAR80(e As System.Drawing.Printing.PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional X As Integer = 0, Optional NuevaLinea As Boolean = True, Optional vFuente As String = "Arial", Optional vEstilo As FontStyle = FontStyle.Regular, Optional vTamaño As Integer = 7, Optional ByVal vInterlineado As Integer = 17)

        Dim FontFamily As New FontFamily(vFuente)
        Dim vAltoLinea As Integer = vInterlineado
        Dim FontStyle As FontStyle = vEstilo
        Dim Font As New Font(FontFamily.Name, vTamaño, FontStyle)

        Dim StringFormat As New StringFormat
        StringFormat.Alignment = StringAlignment.Center
        StringFormat.Trimming = StringTrimming.EllipsisWord

        If Valor.Length > 35 Then
            Valor = Valor.Substring(0, 35)
        End If

        e.Graphics.DrawString(Valor, Font, Brushes.Black, 115, vAltoLinea * Linea, StringFormat)
        StringFormat.Dispose()
        Font.Dispose()
        FontFamily.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub


    ''' <summary>
    ''' Esta imprimela fuente TPV para mas claridad en impresoras de 58 mm.
    ''' </summary>
    Private Sub ImprimirImporteTicketing58(e As System.Drawing.Printing.PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional X As Integer = 0, Optional NuevaLinea As Boolean = True, Optional vTamaño As Decimal = 7, Optional vEstilo As FontStyle = FontStyle.Regular)

        ' Draws right-aligned Ticketing text on the 12-unit grid, with X as the right edge; e.g.
        ' Linea 3 ends up at y = 36.
        Dim FontFamily As New FontFamily("Ticketing")
        Dim vInterLineado As Integer = 12
        Dim FontStyle As FontStyle = vEstilo
        Dim Font As New Font(FontFamily.Name, vTamaño, FontStyle)

        Dim StringFormat As New StringFormat
        StringFormat.Alignment = StringAlignment.Far

        e.Graphics.DrawString(Valor, Font, Brushes.Black, X, vInterLineado * Linea, StringFormat)
        StringFormat.Dispose()
        Font.Dispose()
        FontFamily.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub


    ''' <summary>
    ''' Esto no funciona bien, por ahora no lo utilizamos
    ''' </summary>
    Private Sub ImprimirCentradoTicketing58(e As System.Drawing.Printing.PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional X As Integer = 0, Optional NuevaLinea As Boolean = True, Optional vTamaño As Decimal = 7, Optional vEstilo As FontStyle = FontStyle.Regular)


        ' Centres on x = 90 rather than 115, using 12-unit spacing and the 35-character cut.
        Dim FontFamily As New FontFamily("Ticketing")
        Dim vInterLineado As Integer = 12
        Dim FontStyle As FontStyle = vEstilo
        Dim Font As New Font(FontFamily.Name, vTamaño, FontStyle)

        Dim StringFormat As New StringFormat
        StringFormat.Alignment = StringAlignment.Center
        StringFormat.Trimming = StringTrimming.EllipsisWord

        If Valor.Length > 35 Then
            Valor = Valor.Substring(0, 35)
        End If

        e.Graphics.DrawString(Valor, Font, Brushes.Black, 90, vInterLineado * Linea, StringFormat)
        StringFormat.Dispose()
        Font.Dispose()
        FontFamily.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub


    ''' <summary>
    ''' Draws left-aligned Ticketing text on the 12-unit grid at the given X.
    ''' </summary>
    Private Sub ImprimirTextoTicketing58(e As System.Drawing.Printing.PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional X As Integer = 0, Optional NuevaLinea As Boolean = True, Optional vTamaño As Decimal = 7, Optional vEstilo As FontStyle = FontStyle.Regular)

        Dim FontFamily As New FontFamily("Ticketing")
        Dim vInterLineado As Integer = 12
        Dim FontStyle As FontStyle = vEstilo
        Dim Font As New Font(FontFamily.Name, vTamaño, FontStyle)

        e.Graphics.DrawString(Valor, Font, Brushes.Black, X, vInterLineado * Linea)
        Font.Dispose()
        FontFamily.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub


    ''' <summary>
    ''' Esta imprimela fuente TPV para mas claridad en impresoras de 58 mm.
    ''' </summary>
    Private Sub ImprimirImporte58(e As System.Drawing.Printing.PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional X As Integer = 0, Optional NuevaLinea As Boolean = True, Optional vTamaño As Decimal = 6.5, Optional vEstilo As FontStyle = FontStyle.Regular)

        ' Draws right-aligned Courier New text on the 12-unit grid at a default size of 6.5, with
        ' X as the right edge.
        Dim FontFamily As New FontFamily("Courier New")
        Dim vInterLineado As Integer = 12
        Dim FontStyle As FontStyle = vEstilo
        Dim Font As New Font(FontFamily.Name, vTamaño, FontStyle)

        Dim StringFormat As New StringFormat
        StringFormat.Alignment = StringAlignment.Far

        e.Graphics.DrawString(Valor, Font, Brushes.Black, X, vInterLineado * Linea, StringFormat)
        StringFormat.Dispose()
        Font.Dispose()
        FontFamily.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub


    ''' <summary>
    ''' Esta imprimela fuente TPV para mas claridad en impresoras de 58 mm.
    ''' </summary>
    Private Sub ImprimirCentrado58(e As System.Drawing.Printing.PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional X As Integer = 0, Optional NuevaLinea As Boolean = True, Optional vTamaño As Decimal = 6.5, Optional vEstilo As FontStyle = FontStyle.Regular)


        ' Centres Courier New text on x = 90 with 12-unit spacing, drawing at most the first 35
        ' characters.
        Dim FontFamily As New FontFamily("Courier New")
        Dim vInterLineado As Integer = 12
        Dim FontStyle As FontStyle = vEstilo
        Dim Font As New Font(FontFamily.Name, vTamaño, FontStyle)

        Dim StringFormat As New StringFormat
        StringFormat.Alignment = StringAlignment.Center
        StringFormat.Trimming = StringTrimming.EllipsisWord

        If Valor.Length > 35 Then
            Valor = Valor.Substring(0, 35)
        End If

        e.Graphics.DrawString(Valor, Font, Brushes.Black, 90, vInterLineado * Linea, StringFormat)
        StringFormat.Dispose()
        Font.Dispose()
        FontFamily.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub


    ''' <summary>
    ''' Uses a fixed title style: Arial 9 bold, 17-unit spacing, left-aligned at X.
    ''' </summary>
    Private Sub ImprimirTextoTitulo(e As System.Drawing.Printing.PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional X As Integer = 5, Optional NuevaLinea As Boolean = True)

        'Negrita
        Dim vAriaL As New FontFamily("Arial")
        Dim vInterLineado As Integer = 17
        Dim FontStyle As FontStyle = FontStyle.Bold
        Dim Font As New Font(vAriaL.Name, 9, FontStyle)

        e.Graphics.DrawString(Valor, Font, Brushes.Black, X, vInterLineado * Linea)
        Font.Dispose()
        vAriaL.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' Draws an Arial amount right-aligned with configurable spacing; X is the right edge and the
    ''' style is always Regular.
    ''' </summary>
    Private Sub ImprimirImporte(e As System.Drawing.Printing.PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional X As Integer = 5, Optional NuevaLinea As Boolean = True, Optional vFuente As String = "Arial", Optional vTamaño As Integer = 8, Optional vInterlineado As Integer = 17)
        Dim FontFamily As New FontFamily(vFuente)
        Dim vAltoLinea As Integer = vInterlineado
        Dim FontStyle As FontStyle = FontStyle.Regular
        Dim Font As New Font(FontFamily.Name, vTamaño, FontStyle)

        Dim StringFormat As New StringFormat
        StringFormat.Alignment = StringAlignment.Far

        e.Graphics.DrawString(Valor, Font, Brushes.Black, X, vAltoLinea * Linea, StringFormat)
        StringFormat.Dispose()
        Font.Dispose()
        FontFamily.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub


    ''' <summary>
    ''' Centres on x = 115 with a fixed 17-unit spacing and the 35-character cut; the X argument
    ''' does not affect placement.
    ''' </summary>
    Private Sub ImprimirCentrado(e As System.Drawing.Printing.PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional X As Integer = 5, Optional NuevaLinea As Boolean = True, Optional vFuente As String = "Arial", Optional vTamaño As Integer = 8)

        Dim FontFamily As New FontFamily(vFuente)
        Dim vInterLineado As Integer = 17
        Dim FontStyle As FontStyle = FontStyle.Regular
        Dim Font As New Font(FontFamily.Name, vTamaño, FontStyle)


        Dim StringFormat As New StringFormat
        StringFormat.Alignment = StringAlignment.Center
        StringFormat.Trimming = StringTrimming.EllipsisWord

        If Valor.Length > 35 Then
            Valor = Valor.Substring(0, 35)
        End If

        e.Graphics.DrawString(Valor, Font, Brushes.Black, 115, vInterLineado * Linea, StringFormat)
        StringFormat.Dispose()
        Font.Dispose()
        FontFamily.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' Pads valor with spaces to Cantidad characters: on the left when RellenarIzquierda is True,
    ''' otherwise on the right. E.g. ("42", 5, True) gives "   42" and ("42", 5, False) gives "42
    ''' ". A string longer than Cantidad comes back unchanged, and so does one exactly Cantidad
    ''' long, because the loop exits on its first pass.
    ''' </summary>
    Private Function RellenarEspacios(valor As String, Cantidad As Integer, RellenarIzquierda As Boolean) As String

        RellenarEspacios = valor

        If valor.Length > Cantidad Then
            RellenarEspacios = valor
        Else
            ' Each pass adds one space, and the loop stops as soon as the length reaches Cantidad,
            ' so Cantidad passes are always enough. With Cantidad 0 the body never runs.
            For i As Integer = 0 To Cantidad - 1
                If valor.Length = Cantidad Then
                    Exit For
                End If

                If RellenarIzquierda = True Then
                    valor = " " & valor
                Else
                    valor = valor & " "
                End If

            Next

            RellenarEspacios = valor

        End If

    End Function

    ''' <summary>
    ''' Sets up a preview instead of printing. It copies PageSettings into the document defaults,
    ''' selects Impresora, and hands the document to the preview dialog and the preview control.
    ''' </summary>
    Public Sub ImprimirTest()

        PrintDocument.DefaultPageSettings.PaperSize = PageSettings.PaperSize
        PrintDocument.DefaultPageSettings.Landscape = PageSettings.Landscape
        PrintDocument.DefaultPageSettings.Margins = PageSettings.Margins
        PrintDocument.PrinterSettings.PrinterName = Impresora
        ' The control takes its document from PPD, so both show the same PrintDocument;
        ' InvalidatePreview, called after the assignment, makes the control regenerate its pages.
        PPD.Document = PrintDocument
        PrintPreviewControl1.Document = PPD.Document
        PrintPreviewControl1.InvalidatePreview()
        PrintPreviewControl1.Zoom = Zoom
        PrintPreviewControl1.Show()

    End Sub

    ''' <summary>
    ''' Prints using the layout in the first row of dtFormularioImpresion, and does nothing when
    ''' that table is Nothing or has no rows.
    ''' </summary>
    Public Sub Imprimir()

        If dtFormularioImpresion Is Nothing Then
            Exit Sub
        End If

        If dtFormularioImpresion.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim vPageSettings As New Printing.PageSettings

        Dim CData As New CData

        Dim oRow As DataRow = dtFormularioImpresion.Rows(0)

        ' The paper name, width and height are read as strings and implicitly converted to the
        ' Integer sizes PaperSize expects, in hundredths of an inch. Margins follow the order
        ' left, right, top, bottom.
        vPageSettings.PaperSize = New Printing.PaperSize(oRow("TamañoPapel").ToString, oRow("TamañoPapelX").ToString, oRow("TamañoPapelY").ToString)

        vPageSettings.Margins = New Printing.Margins(oRow("MargenIzquierdo").ToString, oRow("MargenDerecho").ToString, oRow("MargenArriba").ToString, oRow("MargenAbajo").ToString)
        ' The "Horizontal" text is converted to Boolean, so it must read as True/False or as a
        ' number for the conversion to succeed.
        vPageSettings.Landscape = oRow("Horizontal").ToString
        ' Only paper size, orientation and margins are copied into the document defaults.
        PrintDocument.DefaultPageSettings.PaperSize = vPageSettings.PaperSize
        PrintDocument.DefaultPageSettings.Landscape = vPageSettings.Landscape
        PrintDocument.DefaultPageSettings.Margins = vPageSettings.Margins

        'Cargamos las Propiedades de Impresion
        If Impresora Is Nothing Then
            ' When no printer is set, the name is read from VFormularioImpresionTerminal for the
            ' current terminal and this form.
            Impresora = CData.GetRow("IDTerminal=" & vgIDTerminal & " And IDFormularioImpresion=" & IDFormularioImpresion, "VFormularioImpresionTerminal")("Impresora")
        End If

        ' An empty name triggers the same lookup. In VB a Nothing string also equals "", so a
        ' first lookup that yields Nothing is repeated here.
        If Impresora = "" Then
            Impresora = CData.GetRow("IDTerminal=" & vgIDTerminal & " And IDFormularioImpresion=" & IDFormularioImpresion, "VFormularioImpresionTerminal")("Impresora")
        End If

        ' If both lookups leave the name empty, the user is warned and nothing is sent to the
        ' printer.
        If Impresora = "" Then
            MessageBox.Show("No se selecciono ninguna impresora para este tipo de documento!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Print goes straight to this printer with no dialog, raising PrintPage once for each
        ' page.
        PrintDocument.PrinterSettings.PrinterName = Impresora

        ' ¡Imprimir!
        PrintDocument.Print()

    End Sub

    ''' <summary>
    ''' Draws a gray dot grid over the page. It makes 51 dotted rows 30 units apart, each labelled
    ''' with its y at x = 10, then 51 dotted columns 30 units apart, each labelled with its x at y =
    ''' 10. Any exception stops the drawing and is absorbed by the empty Catch.
    ''' </summary>
    Public Sub Cuadricula(e As System.Drawing.Printing.PrintPageEventArgs)
        ' Create font and brush.
        Dim fontStyle_Renamed As FontStyle
        Dim drawFontAxisY As Font
        Dim drawFontAxisX As Font
        Dim fontFamily__1 As FontFamily
        Dim posX As Integer
        Dim posY As Integer
        Dim cont As Integer
        Dim indFor As Integer
        Try
            posX = 0
            posY = 0
            cont = 0
            indFor = 0
            fontFamily__1 = New FontFamily("Arial")
            drawFontAxisY = New Font("Arial", 8, FontStyle.Regular)
            drawFontAxisX = New Font("Arial", 8, FontStyle.Regular)
            fontStyle_Renamed = FontStyle.Regular
            ' These assignments replace the Arial 8 fonts created just above with pixel-sized
            ' fonts of 5 and 6 pixels for the dots and the labels.
            drawFontAxisY = New Font(fontFamily__1.Name, 5, fontStyle_Renamed, GraphicsUnit.Pixel)
            drawFontAxisX = New Font(fontFamily__1.Name, 6, fontStyle_Renamed, GraphicsUnit.Pixel)

            'Eje X
            '*************************************************************************
            For cont = 0 To 50
                ' Row cont is labelled at (10, 30 × cont), followed by 801 dots every 2 units from
                ' x = 12 to x = 1612; the last row sits at y = 1500.
                posX = 10
                e.Graphics.DrawString(posY.ToString(), drawFontAxisX, System.Drawing.Brushes.Gray, posX, posY)

                For indFor = 0 To 800
                    posX = posX + 2
                    e.Graphics.DrawString(".", drawFontAxisY, System.Drawing.Brushes.Gray, posX, posY)
                Next

                posY = posY + 30
            Next
            '*************************************************************************
            posX = 0
            posY = 0
            cont = 0
            indFor = 0
            'Eje Y
            '*************************************************************************
            For cont = 0 To 50
                ' Mirrors the row pass: column cont is labelled at (30 × cont, 10), and its dots
                ' run from y = 12 to y = 1612.
                posY = 10
                e.Graphics.DrawString(posX.ToString(), drawFontAxisX, System.Drawing.Brushes.Gray, posX, posY)

                For indFor = 0 To 800
                    posY = posY + 2
                    e.Graphics.DrawString(".", drawFontAxisY, System.Drawing.Brushes.Gray, posX, posY)
                Next

                posX = posX + 30
            Next
            '*************************************************************************
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Returns valor × 10, e.g. 2.5 gives 25.
    ''' </summary>
    Public Function ConvInchToMm(ByVal valor As Decimal) As Decimal
        Return valor * 10
    End Function

    ''' <summary>
    ''' Divides by 3.8888 and rounds with CInt, which sends exact halves to the nearest even
    ''' integer; e.g. 38.888 gives 10, and 9.722 (exactly 2.5 after division) gives 2. The Integer
    ''' result is widened back to Decimal on return.
    ''' </summary>
    Public Function ConvToMmInch(ByVal valor As Decimal) As Decimal
        valor = valor / 3.8888
        Return CInt(valor)
    End Function

End Class
