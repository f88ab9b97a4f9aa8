' Turns a stored print-form layout and one transaction's data into a printed page. Form, field and
' copy definitions come from views keyed by vgIDEntidad and IDFormularioImpresion, and the
' transaction's data from the views the form row names. Imprimir takes paper size, margins,
' orientation and printer from the form row and calls Print. The PrintPage handler draws each
' non-detail field once and the detail fields once per detail row, moving each row down by an
' offset that grows when a wrapped field takes several lines. The handler reads
' dtDetalleFormularioImpresion and Escala, so the tables must be filled before printing. The
' ticket helpers draw one string per call at a fixed line height and advance a line counter they
' receive ByRef.
Imports System.Drawing.Printing

#Region "Clase Impresion"
Partial Public Class CImpresion

#Region "Tablas de Impresion"

    ''' <summary>
    ''' With IDFormularioImpresion = 0 no table is touched. When Test is True only the form
    ''' definition is loaded, and dtCabecera and dtDetalle keep whatever they held before.
    ''' </summary>
    Private Sub EstablecerTablas()

        If IDFormularioImpresion = 0 Then
            Exit Sub
        End If

        'Cargamos formulario de impresion y luego SQL.
        dtFormularioImpresion = CSistema.ExecuteToDataTable("Select * From VFormularioImpresion Where IDEntidad=" & vgIDEntidad & " And IDFormularioImpresion=" & IDFormularioImpresion)
        ' Each field row carries a Detalle flag, and the PrintPage handler uses it to choose
        ' between printing the field once or once per detail row.
        dtDetalleFormularioImpresion = CSistema.ExecuteToDataTable("Select * From VDetalleFormularioImpresion Where IDEntidad=" & vgIDEntidad & " And IDFormularioImpresion=" & IDFormularioImpresion)
        ' Each row here is an offset at which Imprimir draws every field a second time.
        dtFormularioImpresionCopia = CSistema.ExecuteToDataTable("Select * From FormularioImpresionCopia Where IDEntidad=" & vgIDEntidad & " And IDFormularioImpresion=" & IDFormularioImpresion)

        If Test = False Then

            ' Requires the form row to exist. With an empty table, Rows(0) throws before any
            ' transaction data is read.
            Dim SQL As String = dtFormularioImpresion.Rows(0)("Vista").ToString

            ' The Vista column names the header view. Top(1) keeps the header to a single row for
            ' the transaction.
            dtCabecera = CSistema.ExecuteToDataTable("Select Top(1) * From " & SQL & " Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion & " ")


            '#### Detalle
            If CSistema.RetornarValorBoolean(dtFormularioImpresion.Rows(0)("Detalle").ToString) = True Then
                ' dtDetalle is only loaded when the form's Detalle flag is set. While dtDetalle is
                ' Nothing, PrintPage draws the detail fields once, at their stored positions.
                Dim SQLDetalle = dtFormularioImpresion.Rows(0)("VistaDetalle").ToString
                Dim Orden As String = ""
                ' An empty OrdenadoDetalle adds no Order By, so rows come back in whatever order
                ' the view returns them.
                If OrdenadoDetalle <> "" Then
                    Orden = " Order By " & OrdenadoDetalle
                End If
                dtDetalle = CSistema.ExecuteToDataTable("Select  * From " & SQLDetalle & " Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion & " " & Orden)
            End If

        End If

    End Sub

#End Region

#Region "Declaracion"

    ' The layout's hundredths of an inch in the page's units: 0.72 points on the printer.
    Dim Escala As Single = 1

#End Region

#Region "Sub y Funciones Generales"

    ''' <summary>
    ''' Centres the text on the fixed x of 115 at y = vInterlineado × Linea. For example, the
    ''' default 17 with Linea 3 gives y = 51. Unlike Imprimir, the coordinates are not multiplied by
    ''' Escala.
    ''' </summary>
    Private Sub ImprimirCentradoTicketing80(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 0, Optional ByVal NuevaLinea As Boolean = True, Optional vFuente As String = "Ticketing", Optional vEstilo As FontStyle = System.Drawing.FontStyle.Bold, Optional vTamaño As Integer = 9, Optional vInterlineado As Integer = 17)
        Dim myfont As Font
        Dim myfontfamily As New FontFamily(vFuente)
        Dim myinterlineado As Integer = vInterlineado
        Dim myEstilo As Drawing.FontStyle = vEstilo
        myfont = New Font(myfontfamily.Name, vTamaño, myEstilo)

        Dim sf As StringFormat
        sf = New StringFormat()
        sf.Alignment = StringAlignment.Center
        sf.Trimming = StringTrimming.EllipsisWord

        ' The value is cut before drawing, so a 40-character value prints only its first 35
        ' characters.
        If Valor.Length > 35 Then
            Valor = Valor.Substring(0, 35)
        End If

        e.Graphics.DrawString(Valor, myfont, Brushes.Black, 115, myinterlineado * Linea, sf)
        sf.Dispose()
        myfont.Dispose()
        myfontfamily.Dispose()

        ' Passing NuevaLinea = False leaves Linea unchanged, so the next call draws on the same
        ' row.
        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' Same placement as the Ticketing 80 helper, but with a regular Arial 7 default font.
    ''' </summary>
    Private Sub ImprimirCentrado3NSTAR80(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 0, Optional ByVal NuevaLinea As Boolean = True, Optional vFuente As String = "Arial", Optional vEstilo As FontStyle = System.Drawing.FontStyle.Regular, Optional vTamaño As Integer = 7, Optional vInterlineado As Integer = 17)
        Dim myfont As Font
        Dim myfontfamily As New FontFamily(vFuente)
        Dim myinterlineado As Integer = vInterlineado
        Dim myEstilo As Drawing.FontStyle = vEstilo
        myfont = New Font(myfontfamily.Name, vTamaño, myEstilo)

        Dim sf As StringFormat
        sf = New StringFormat()
        sf.Alignment = StringAlignment.Center
        sf.Trimming = StringTrimming.EllipsisWord

        If Valor.Length > 35 Then
            Valor = Valor.Substring(0, 35)
        End If

        e.Graphics.DrawString(Valor, myfont, Brushes.Black, 115, myinterlineado * Linea, sf)
        sf.Dispose()
        myfont.Dispose()
        myfontfamily.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' With Far alignment, X is the right edge of the text, so amounts line up on their last digit.
    ''' Rows are 12 units apart, so Linea 4 gives y = 48.
    ''' </summary>
    Private Sub ImprimirImporteTicketing58(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 0, Optional ByVal NuevaLinea As Boolean = True, Optional ByVal vTamaño As Decimal = 7, Optional vEstilo As FontStyle = System.Drawing.FontStyle.Regular)
        Dim myfont As Font
        Dim myfontfamily As New FontFamily("Ticketing")
        Dim myinterlineado As Integer = 12
        Dim myEstilo As Drawing.FontStyle = vEstilo
        myfont = New Font(myfontfamily.Name, vTamaño, myEstilo)
        Dim sf As StringFormat
        sf = New StringFormat()
        sf.Alignment = StringAlignment.Far

        e.Graphics.DrawString(Valor, myfont, Brushes.Black, X, myinterlineado * Linea, sf)
        sf.Dispose()
        myfont.Dispose()
        myfontfamily.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' Centres the text on x = 90, the middle used by the 58 helpers, with 12-unit rows and values
    ''' cut to 35 characters.
    ''' </summary>
    Private Sub ImprimirCentradoTicketing58(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 0, Optional ByVal NuevaLinea As Boolean = True, Optional ByVal vTamaño As Decimal = 7, Optional vEstilo As FontStyle = System.Drawing.FontStyle.Regular)
        Dim myfont As Font
        Dim myfontfamily As New FontFamily("Ticketing")
        Dim myinterlineado As Integer = 12
        Dim myEstilo As Drawing.FontStyle = vEstilo
        myfont = New Font(myfontfamily.Name, vTamaño, myEstilo)

        Dim sf As StringFormat
        sf = New StringFormat()
        sf.Alignment = StringAlignment.Center
        sf.Trimming = StringTrimming.EllipsisWord

        If Valor.Length > 35 Then
            Valor = Valor.Substring(0, 35)
        End If

        e.Graphics.DrawString(Valor, myfont, Brushes.Black, 90, myinterlineado * Linea, sf)
        sf.Dispose()
        myfont.Dispose()
        myfontfamily.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' Left-aligned text starting at X, using the same 12-unit row spacing as the other 58 helpers.
    ''' </summary>
    Private Sub ImprimirTextoTicketing58(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 0, Optional ByVal NuevaLinea As Boolean = True, Optional ByVal vTamaño As Decimal = 7, Optional vEstilo As FontStyle = System.Drawing.FontStyle.Regular)
        Dim myfont As Font
        Dim myfontfamily As New FontFamily("Ticketing")
        Dim myinterlineado As Integer = 12
        Dim myEstilo As Drawing.FontStyle = vEstilo
        myfont = New Font(myfontfamily.Name, vTamaño, myEstilo)

        e.Graphics.DrawString(Valor, myfont, Brushes.Black, X, myinterlineado * Linea)
        myfont.Dispose()
        myfontfamily.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' Right-aligned at X in Courier New 6.5, so that in this fixed-width font amounts padded with
    ''' RellenarEspacios line up column by column.
    ''' </summary>
    Private Sub ImprimirImporte58(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 0, Optional ByVal NuevaLinea As Boolean = True, Optional ByVal vTamaño As Decimal = 6.5D, Optional vEstilo As FontStyle = System.Drawing.FontStyle.Regular)
        Dim myfont As Font
        Dim myfontfamily As New FontFamily("Courier New")
        Dim myinterlineado As Integer = 12
        Dim myEstilo As Drawing.FontStyle = vEstilo
        myfont = New Font(myfontfamily.Name, vTamaño, myEstilo)
        Dim sf As StringFormat
        sf = New StringFormat()
        sf.Alignment = StringAlignment.Far

        e.Graphics.DrawString(Valor, myfont, Brushes.Black, X, myinterlineado * Linea, sf)
        sf.Dispose()
        myfont.Dispose()
        myfontfamily.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' The Courier New counterpart of ImprimirCentradoTicketing58, centred on x = 90.
    ''' </summary>
    Private Sub ImprimirCentrado58(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 0, Optional ByVal NuevaLinea As Boolean = True, Optional ByVal vTamaño As Decimal = 6.5D, Optional vEstilo As FontStyle = System.Drawing.FontStyle.Regular)
        Dim myfont As Font
        Dim myfontfamily As New FontFamily("Courier New")
        Dim myinterlineado As Integer = 12
        Dim myEstilo As Drawing.FontStyle = vEstilo
        myfont = New Font(myfontfamily.Name, vTamaño, myEstilo)

        Dim sf As StringFormat
        sf = New StringFormat()
        sf.Alignment = StringAlignment.Center
        sf.Trimming = StringTrimming.EllipsisWord

        If Valor.Length > 35 Then
            Valor = Valor.Substring(0, 35)
        End If

        e.Graphics.DrawString(Valor, myfont, Brushes.Black, 90, myinterlineado * Linea, sf)
        sf.Dispose()
        myfont.Dispose()
        myfontfamily.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' Bold Arial 9 at X, which defaults to 5. Rows are 17 units apart.
    ''' </summary>
    Private Sub ImprimirTextoTitulo(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 5, Optional ByVal NuevaLinea As Boolean = True)
        Dim myfont As Font
        Dim myfontfamily As New FontFamily("Arial")
        Dim myinterlineado As Integer = 17
        Dim myEstilo As Drawing.FontStyle = FontStyle.Bold
        myfont = New Font(myfontfamily.Name, 9, myEstilo)
        e.Graphics.DrawString(Valor, myfont, Brushes.Black, X, myinterlineado * Linea)
        myfont.Dispose()
        myfontfamily.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' X is the right edge of the amount. Font, size and row spacing can be set, while the style is
    ''' always regular.
    ''' </summary>
    Private Sub ImprimirImporte(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 5, Optional ByVal NuevaLinea As Boolean = True, Optional vFuente As String = "Arial", Optional vTamaño As Integer = 8, Optional vInterlineado As Integer = 17)
        Dim myfont As Font
        Dim myfontfamily As New FontFamily(vFuente)
        Dim myinterlineado As Integer = vInterlineado
        Dim myEstilo As Drawing.FontStyle = System.Drawing.FontStyle.Regular
        myfont = New Font(myfontfamily.Name, vTamaño, myEstilo)
        Dim sf As StringFormat
        sf = New StringFormat()
        sf.Alignment = StringAlignment.Far

        e.Graphics.DrawString(Valor, myfont, Brushes.Black, X, myinterlineado * Linea, sf)
        sf.Dispose()
        myfont.Dispose()
        myfontfamily.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' Centred on x = 115 with a fixed 17-unit row height. Values longer than 35 characters are
    ''' cut.
    ''' </summary>
    Private Sub ImprimirCentrado(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 5, Optional ByVal NuevaLinea As Boolean = True, Optional vFuente As String = "Arial", Optional vTamaño As Integer = 8)
        Dim myfont As Font
        Dim myfontfamily As New FontFamily(vFuente)
        Dim myinterlineado As Integer = 17
        Dim myEstilo As Drawing.FontStyle = FontStyle.Regular
        myfont = New Font(myfontfamily.Name, vTamaño, myEstilo)

        Dim sf As StringFormat
        sf = New StringFormat()
        sf.Alignment = StringAlignment.Center
        sf.Trimming = StringTrimming.EllipsisWord

        If Valor.Length > 35 Then
            Valor = Valor.Substring(0, 35)
        End If

        e.Graphics.DrawString(Valor, myfont, Brushes.Black, 115, myinterlineado * Linea, sf)
        sf.Dispose()
        myfont.Dispose()
        myfontfamily.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' Pads with spaces up to Cantidad characters, on the left or the right. For example, ("12", 5,
    ''' True) gives "   12" and ("12", 5, False) gives "12   ". A longer value comes back whole, not
    ''' cut.
    ''' </summary>
    Private Function RellenarEspacios(ByVal valor As String, ByVal Cantidad As Integer, ByVal RellenarIzquierda As Boolean) As String

        RellenarEspacios = valor

        If valor.Length > Cantidad Then
            RellenarEspacios = valor
            Exit Function
        End If

        ' At most Cantidad passes are needed, since each pass adds one character and the loop
        ' leaves as soon as the length reaches Cantidad.
        For j As Integer = 0 To Cantidad - 1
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

    End Function

#End Region

#Region "Sub y Funciones"

    ''' <summary>
    ''' Copies PageSettings and Impresora into PrintDocument and shows it in PrintPreviewControl1 at
    ''' Zoom. InvalidatePreview makes the control render the pages again through PrintPage, where
    ''' the preview keeps Escala at 1.
    ''' </summary>
    Public Sub ImprimirTest()

        PrintDocument.DefaultPageSettings.PaperSize = PageSettings.PaperSize
        PrintDocument.DefaultPageSettings.Landscape = PageSettings.Landscape
        PrintDocument.DefaultPageSettings.Margins = PageSettings.Margins

        PrintDocument.PrinterSettings.PrinterName = Impresora

        PPD.Document = PrintDocument
        PrintPreviewControl1.Document = PPD.Document

        PrintPreviewControl1.InvalidatePreview()
        PrintPreviewControl1.Zoom = Me.Zoom

        PrintPreviewControl1.Show()
    End Sub

    ''' <summary>
    ''' Prints directly, with no preview. It does nothing when the form table is missing or empty.
    ''' </summary>
    Public Sub Imprimir()

        'Tablas.
        If dtFormularioImpresion Is Nothing Then
            Exit Sub
        End If

        If dtFormularioImpresion.Rows.Count = 0 Then
            Exit Sub
        End If
        '##################################

        Dim vPageSettings As New PageSettings
        Dim CData As New CData

        Dim FilaTabla As DataRow
        FilaTabla = dtFormularioImpresion.Rows(0)
        ' PaperSize and Margins take hundredths of an inch. CInt throws if any of these columns is
        ' empty or not numeric.
        vPageSettings.PaperSize = New PaperSize(FilaTabla("TamañoPapel").ToString, CInt(FilaTabla("TamañoPapelX").ToString), CInt(FilaTabla("TamañoPapelY").ToString))
        vPageSettings.Margins = New Margins(CInt(FilaTabla("MargenIzquierdo").ToString), CInt(FilaTabla("MargenDerecho").ToString), CInt(FilaTabla("MargenArriba").ToString), CInt(FilaTabla("MargenAbajo").ToString))
        ' CBool accepts the text "True" or "False" from the Horizontal column.
        vPageSettings.Landscape = CBool(FilaTabla("Horizontal").ToString)

        Me.PrintDocument.DefaultPageSettings.PaperSize = vPageSettings.PaperSize
        Me.PrintDocument.DefaultPageSettings.Landscape = vPageSettings.Landscape
        Me.PrintDocument.DefaultPageSettings.Margins = vPageSettings.Margins

        ' A printer already set on the object is kept. Otherwise the printer assigned to this
        ' terminal and form is looked up.
        If Impresora Is Nothing Then
            Impresora = CData.GetRow("IDTerminal=" & vgIDTerminal & " And IDFormularioImpresion=" & IDFormularioImpresion, "VFormularioImpresionTerminal")("Impresora")
        End If

        If Impresora = "" Then
            Impresora = CData.GetRow("IDTerminal=" & vgIDTerminal & " And IDFormularioImpresion=" & IDFormularioImpresion, "VFormularioImpresionTerminal")("Impresora")
        End If

        ' If no printer is found, the user is warned and nothing is sent to print.
        If Impresora = "" Then
            MessageBox.Show("No se selecciono ninguna impresora para este tipo de documento!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Me.PrintDocument.PrinterSettings.PrinterName = Impresora

        ' Print raises PrintPage. The handler never sets HasMorePages, so exactly one page is
        ' produced.
        Me.PrintDocument.Print()

    End Sub

    ''' <summary>
    ''' Draws a gauge to help place fields. There are 51 dotted rows 30 units apart, each labelled
    ''' with its y, and 51 dotted columns labelled with their x. Each has 801 dots 2 units apart.
    ''' For example, the row at y = 60 has dots from x = 12 to x = 1612. Everything is multiplied by
    ''' Escala, and any exception is swallowed so the fields still print.
    ''' </summary>
    Public Sub Cuadricula(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Try

            Dim X As Integer = 0
            Dim Y As Integer = 0

            Dim Xg As Integer = 0
            Dim Yg As Integer = 0

            Dim myfontFamily As New FontFamily("Arial")

            Dim myfont As New Font("Arial", 8, FontStyle.Regular)
            Dim myfontGrande As New Font("Arial", 8, FontStyle.Regular)

            Dim myEstilo As Drawing.FontStyle = FontStyle.Regular
            ' These pixel-sized fonts replace the two fonts created above, so the grid text stays
            ' small at either Escala.
            myfont = New Font(myfontFamily.Name, 5, myEstilo, GraphicsUnit.Pixel)
            myfontGrande = New Font(myfontFamily.Name, 6, myEstilo, GraphicsUnit.Pixel)

            '############ VERTICALES
            For Xg = 0 To 50

                X = 10

                e.Graphics.DrawString(Y.ToString, myfontGrande, Brushes.Gray, X * Escala, Y * Escala)

                For Yg = 0 To 800
                    X = X + 2
                    e.Graphics.DrawString(".", myfont, Brushes.Gray, X * Escala, Y * Escala)
                Next

                Y = Y + 30

            Next

            '############ HORIZONTALES
            X = 0
            Y = 0
            Xg = 0
            Yg = 0

            For Xg = 0 To 50

                Y = 10

                ' For each column, the label is the column's x before scaling, which matches
                ' PosicionX values in the layout.
                e.Graphics.DrawString(X.ToString, myfontGrande, Brushes.Gray, X * Escala, Y * Escala)

                For Yg = 0 To 800
                    Y = Y + 2
                    e.Graphics.DrawString(".", myfont, Brushes.Gray, X * Escala, Y * Escala)

                Next

                X = X + 30

            Next

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Returns valor × 10, so 2.5 gives 25.
    ''' </summary>
    Public Function ConvInchToMm(ByVal valor As Decimal) As Decimal
        ConvInchToMm = valor * 10
    End Function

    ''' <summary>
    ''' Divides by 3.8888 and rounds to a whole number through Convert.ToInt32. For example, 100
    ''' gives 25.71, which becomes 26.
    ''' </summary>
    Public Function ConvToMmInch(ByVal valor As Decimal) As Decimal
        valor = valor / 3.8888
        ConvToMmInch = Convert.ToInt32(valor)
    End Function

#End Region

#Region "Imprimir"

    Private Sub PrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument.PrintPage

        ' Drawn in hundredths of an inch on the preview and in points on the printer, where Mono's
        ' printing places text by points, as CDE.DibujarPagina does.
        Escala = 1
        If CType(sender, PrintDocument).PrintController.IsPreview = False Then
            e.Graphics.PageUnit = GraphicsUnit.Point
            Escala = 0.72F
        End If

        'Cuadricula.
        If DibujarCuadricula = True Then
            ' The grid is drawn first, so fields print over it.
            Cuadricula(e)
        End If

        'Campos del Formulario sin Detalle.
        For Each CampoRow As DataRow In dtDetalleFormularioImpresion.Select(" Detalle = 'False' ")

            ' Fields whose Detalle value matches neither 'False' nor 'True' are not printed at
            ' all.
            ImprimirCampo(e, CampoRow, False)

        Next

        'Detalle.
        If dtDetalle Is Nothing Then
            ' With no detail rows loaded, Indice stays 0, so every detail field is drawn once at
            ' its template position.
            For Each CampoRow As DataRow In dtDetalleFormularioImpresion.Select(" Detalle = 'True' ")

                ImprimirCampo(e, CampoRow, True)

            Next
        Else
            'Cuerpo.
            Dim Fila As Integer = 0
            ' Interlineado is how far the current detail row sits below the first one.
            ' LineasImpresas receives, ByRef, the number of lines ImprimirCampo drew for one
            ' field.
            Dim InterlineadoFila As Integer = 0
            Dim Interlineado As Integer = 0
            Dim LineasImpresas As Integer = 0

            For Each DetalleRow As DataRow In dtDetalle.Rows

                'Reiniciamos el Cursor del Interlineado
                InterlineadoFila = 0

                Debug.Print("")

                For Each CampoRow As DataRow In dtDetalleFormularioImpresion.Select(" Detalle = 'True' ")

                    ' Fila is passed as Indice. ImprimirCampo adds Interlineado to the y position
                    ' only when Indice is above 0.
                    ImprimirCampo(e, CampoRow, True, Interlineado, Fila, LineasImpresas)

                    Debug.Print("[Coord X, Y]: " & CampoRow("PosicionX").ToString & ", " & CampoRow("PosicionY").ToString)
                    Debug.Print("[Interlineado Origen]: " & Interlineado)
                    Debug.Print("[Interlineado]: " & InterlineadoFila)

                    ' Only fields that wrapped onto more than one line widen the row, by 15 for
                    ' each extra line, and the field with the most lines sets the value. For
                    ' example, a field printed on 3 lines gives InterlineadoFila = 30, so the next
                    ' row starts 30 + 15 = 45 below this one.
                    If LineasImpresas > 1 Then
                        InterlineadoFila = Math.Max(InterlineadoFila, 15 * (LineasImpresas - 1))
                    End If

                    ' Reset so that each field reports only its own line count, because
                    ' ImprimirCampo adds to this value rather than setting it.
                    LineasImpresas = 0

                Next

                ' With no wrapped fields, rows start at 0, 15, 30 and so on below the first,
                ' because InterlineadoFila stays 0.
                Interlineado = Interlineado + InterlineadoFila + 15

                Fila = Fila + 1

            Next
        End If

    End Sub

    ''' <summary>
    ''' Position and alignment come from the field row. An Alineacion value not listed keeps the
    ''' StringFormat's default near alignment. Fixed fields are drawn as one string. Fields with
    ''' PuedeCrecer set are split into word blocks at most Largo wide and drawn one below another.
    ''' </summary>
    Private Sub ImprimirCampo(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Camporow As DataRow, ByVal Detalle As Boolean, Optional ByRef Interlineado As Integer = 0, Optional ByVal Indice As Integer = 0, Optional ByRef LineasImpresas As Integer = 0)

        Dim PosicionX As Integer
        Dim PosicionY As Integer
        Dim Formato As New StringFormat

        Dim Alineacion As String = Camporow("Alineacion").ToString
        If Alineacion = "Izquierda" Then
            Formato.Alignment = StringAlignment.Near
        ElseIf Alineacion = "Derecha" Then
            Formato.Alignment = StringAlignment.Far
        ElseIf Alineacion = "Centrada" Then
            Formato.Alignment = StringAlignment.Center
        End If

        PosicionX = CInt(Camporow("PosicionX"))
        PosicionY = CInt(Camporow("PosicionY"))

        If Detalle = True Then
            'Aumentamos POSICIONY de acuerdo al interlineado del detalle.
            If Indice > 0 Then
                PosicionY = PosicionY + Interlineado
            End If
        End If

        ' EstablecerFormato always returns a new font, and Using disposes it after every block is
        ' drawn.
        Using FuenteCampo As Font = EstablecerFormato(Camporow)
        If Camporow("PuedeCrecer") = False Then
            Imprimir(e, EstablecerValor(Camporow, Detalle, Indice), FuenteCampo, Brushes.Black, PosicionX, PosicionY, Formato, Camporow)
        Else
            Dim Valor As String = EstablecerValor(Camporow, Detalle, Indice)
            ' The value is split on single spaces, so two spaces in a row give an empty token.
            Dim Tokens As String() = Valor.Split(" "c)
            Dim Lineas As Integer
            Dim Bloques As String()

            Lineas = CInt(Camporow("Lineas").ToString)

            'Redimensionamos.
            ReDim Bloques(0 To Lineas - 1)

            Dim BloqueActual As Integer = 0

            For i As Integer = 0 To Bloques.Length - 1
                Bloques(i) = ""
            Next

            'Unimos los bloques por espacio.
            For i As Integer = 0 To Tokens.Length - 1
                ' A token joins the current block when token length + block length + 1 is less
                ' than Largo. Each joined token is prefixed with a space. With Largo 10 and tokens
                ' "ab", "cde", "fghij": " ab" (3 < 10), then " ab cde" (7 < 10), then "fghij"
                ' needs 13, so it starts a new block.
                If Tokens(i).Length + Bloques(BloqueActual).Length + 1 < Camporow("Largo") Then
                    Bloques(BloqueActual) = Bloques(BloqueActual) & " " & Tokens(i)
                Else
                    'Cambiamos de bloque.
                    BloqueActual = BloqueActual + 1
                    'Ampliamos.
                    ReDim Preserve Bloques(0 To BloqueActual)
                    ' Blocks can grow past Lineas, so long text takes more lines than configured.
                    ' A first token too long for the empty block leaves Bloques(0) empty.
                    Bloques(BloqueActual) = Tokens(i)
                End If
            Next

            For i As Integer = 0 To (Bloques.Length - 1)
                ' Empty blocks are skipped without moving y, so they do not count in
                ' LineasImpresas.
                If Bloques(i).Length > 0 Then
                    ' MargenPrimeraLinea indents only block 0. If that block is empty, no line
                    ' gets the indent.
                    If (i = 0 And Camporow("MargenPrimeraLinea") > 0) Then
                        Imprimir(e, Bloques(i), FuenteCampo, Brushes.Black, PosicionX + Camporow("MargenPrimeraLinea"), PosicionY, Formato, Camporow)
                    Else
                        Imprimir(e, Bloques(i), FuenteCampo, Brushes.Black, PosicionX, PosicionY, Formato, Camporow)
                    End If

                    ' Wrapped lines are spaced by the field's own Interlineado, while PrintPage
                    ' widens the row by a fixed 15 per extra line.
                    PosicionY = PosicionY + Camporow("Interlineado")
                    LineasImpresas = LineasImpresas + 1
                End If

            Next

        End If
        End Using

    End Sub

    ''' <summary>
    ''' Draws at the scaled position, then once more for each copy row, offset from the unscaled
    ''' position. For example, a field at (100, 200) with a copy offset of (0, 550) is drawn again
    ''' at (100, 750), which becomes (72, 540) on the printer.
    ''' </summary>
    Private Sub Imprimir(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal valor As String, ByVal Estilo As Font, ByVal Tipo As Brush, ByVal PosicionX As Integer, ByVal PosicionY As Integer, ByVal Formato As StringFormat, ByVal CampoRow As DataRow)

        'Imprimimos.
        e.Graphics.DrawString(valor, Estilo, Tipo, PosicionX * Escala, PosicionY * Escala, Formato)

        'Agregamos debug
        Debug.Print("[Campo, valor:] " & CampoRow("Campo") & ", " & valor)
        '#######################################################################

        'Imprimimos el campo si tiene una copia.
        If dtFormularioImpresionCopia Is Nothing Then
            Exit Sub
        End If


        ' Each copy offset is measured from the original position, not added on top of the
        ' previous copy's position.
        Dim BackupPosicionX As Integer = PosicionX
        Dim BackupPosicionY As Integer = PosicionY

        'Si tiene una copia entonces se imprime.
        For Each CopiaRow As DataRow In dtFormularioImpresionCopia.Rows

            PosicionX = BackupPosicionX + CopiaRow("PosicionX")
            PosicionY = BackupPosicionY + CopiaRow("PosicionY")

            'Imprimimos.
            e.Graphics.DrawString(valor, Estilo, Tipo, PosicionX * Escala, PosicionY * Escala, Formato)

        Next

    End Sub

    ''' <summary>
    ''' Builds the font from TipoLetra and TamañoLetra, with Negrita mapped to bold, Cursiva to
    ''' italic and anything else to regular. If building it throws, the error is swallowed and the
    ''' Arial 8 default is returned.
    ''' </summary>
    Private Function EstablecerFormato(ByVal CampoRow As DataRow) As Font

        EstablecerFormato = New Font("Arial", 8, FontStyle.Regular)

        Try

            Dim Estilo As FontStyle = FontStyle.Regular
            Dim NombreFormato As String = CampoRow("Formato").ToString

            If NombreFormato = "Normal" Then
                Estilo = FontStyle.Regular
            ElseIf NombreFormato = "Negrita" Then
                Estilo = FontStyle.Bold
            ElseIf NombreFormato = "Cursiva" Then
                Estilo = FontStyle.Italic
            End If

            Dim Fuente As New Font(CampoRow("TipoLetra").ToString, CSng(CampoRow("TamañoLetra")), Estilo)
            ' The default font is disposed only once the configured font exists, so the caller
            ' always receives exactly one live font.
            EstablecerFormato.Dispose()
            Return Fuente

        Catch ex As Exception

        End Try

    End Function

#End Region

End Class
#End Region
