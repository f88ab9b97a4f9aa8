' Prints a transaction's ticket, stamped ticket, cash report, stock movement, kitchen and bar
' orders and suggested purchase list, and can hand a report to an external tool. Each public
' Imprimir method first calls SeleccionarImpresora, then reads the ticket format from the INI file
' into the shared vgImpresoraTicketFormato. It then sets the printer, margins and sometimes a
' paper height on one PrintDocument, and calls Print. That document's PrintPage handler reads the
' same shared format value to pick a layout routine, so the format must be loaded before Print is
' called. Autoimpresor instead starts an external executable with quoted command-line arguments.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports System.Drawing.Drawing2D

Partial Public Class CImpresionTicket


    '--------------------------------------
    'Impresoras Instanciadas en Memoria RAM
    '--------------------------------------
    ''' <summary>
    ''' This holds the suggested purchase rows between ImprimirCompraSugerida and its PrintPage
    ''' handler.
    ''' </summary>
    Private dtDetalle As DataTable
    ''' <summary>
    ''' Used with vgIDEntidad to filter VDetalleTicket when counting or loading detail rows, so it
    ''' must be set before calling the print methods. Autoimpresor takes its own parameter of the
    ''' same name instead.
    ''' </summary>
    Public Property IDTransaccion As Integer
    Public Property FormPadre As XtraForm

    ''' <summary>
    ''' Sends the current transaction's ticket to vgImpresoraTicket, optionally through a print
    ''' dialog.
    ''' </summary>
    Public Sub ImprimirTicketVenta()

        ' A False result from printer selection ends the method before any settings or printing.
        If SeleccionarImpresora() = False Then
            Exit Sub
        End If

        Try

            ' The default "2" applies when the key is missing. The value stays in the shared
            ' variable so PrintTicketVenta_PrintPage can choose its layout from it.
            vgImpresoraTicketFormato = Me.CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", "2")

            ' Format 1 keeps the document's existing paper size. Every other format gets a custom
            ' page whose height grows with the number of detail rows.
            If vgImpresoraTicketFormato <> 1 Then
                PrintTicketVenta.DefaultPageSettings.Margins.Left = 0
                PrintTicketVenta.DefaultPageSettings.Margins.Top = 0
                PrintTicketVenta.PrinterSettings.PrinterName = vgImpresoraTicket

                'ARMAR PRINTDOCUMENT EN CASO DE SER EL TICKET CON FORMATO
                Dim FilasDetalle As Integer = Me.CSistema.ExecuteScalar("Select Count(*) From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & Me.IDTransaccion, "", 10, True, True)
                Dim AlturaFila As Integer = 30
                Dim AlturaEncabezado As Integer = 578

                ' A transaction with no detail rows prints nothing and shows no message.
                If FilasDetalle = 0 Then
                    Exit Sub
                End If

                Dim printpagesetting As New System.Drawing.Printing.PageSettings
                ' PaperSize is in hundredths of an inch: 5 rows give 578 + 5 * 30 = 728, about 7.3
                ' inches tall by 6.5 wide.
                printpagesetting.PaperSize = New System.Drawing.Printing.PaperSize("Ticket", 650, AlturaEncabezado + (FilasDetalle * AlturaFila))
                printpagesetting.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
                printpagesetting.Landscape = False

                ' Only these three values are copied, so the temporary PageSettings object is used
                ' just to build them.
                Me.PrintTicketVenta.DefaultPageSettings.PaperSize = printpagesetting.PaperSize
                Me.PrintTicketVenta.DefaultPageSettings.Landscape = printpagesetting.Landscape
                Me.PrintTicketVenta.DefaultPageSettings.Margins = printpagesetting.Margins

            Else

                PrintTicketVenta.DefaultPageSettings.Margins.Left = 0
                PrintTicketVenta.DefaultPageSettings.Margins.Top = 0
                PrintTicketVenta.PrinterSettings.PrinterName = vgImpresoraTicket

            End If

            ' With the dialog on, printing happens only if the user confirms. The dialog may
            ' change the printer chosen above.
            If vgCuadroDialogoAlImprimir = True Then
                Using Dialog As New Windows.Forms.PrintDialog
                    Dialog.Document = Me.PrintTicketVenta
                    If Dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                        Me.PrintTicketVenta.Print()
                    End If
                End Using
            Else
                PrintTicketVenta.Print()
            End If

        Catch ex As Exception
            ' Any failure while configuring or printing is shown to the user and not rethrown.
            MessageBox.Show(ex.Message, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Same flow as ImprimirTicketVenta but for the stamped document. It uses a 670-wide page,
    ''' shows no print dialog, and has no zero-row exit, so an empty transaction still prints a
    ''' 578-high page.
    ''' </summary>
    Public Sub ImprimirTicketVentaTimbrado()

        If SeleccionarImpresora() = False Then
            Exit Sub
        End If

        Try

            vgImpresoraTicketFormato = Me.CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", "2")

            PrintTicketVentaTimbrado.DefaultPageSettings.Margins.Left = 0
            PrintTicketVentaTimbrado.DefaultPageSettings.Margins.Top = 0
            PrintTicketVentaTimbrado.PrinterSettings.PrinterName = vgImpresoraTicket

            ' Format 1 keeps the document's existing paper size. Printer and margins were already
            ' set above for all formats.
            If vgImpresoraTicketFormato <> 1 Then
                'ARMAR PRINTDOCUMENT EN CASO DE SER EL TICKET CON FORMATO
                Dim FilasDetalle As Integer = Me.CSistema.ExecuteScalar("Select Count(*) From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & Me.IDTransaccion, "", 10, True, True)
                Dim AlturaFila As Integer = 30
                Dim AlturaEncabezado As Integer = 578

                Dim printpagesetting As New System.Drawing.Printing.PageSettings
                printpagesetting.PaperSize = New System.Drawing.Printing.PaperSize("Ticket", 670, AlturaEncabezado + (FilasDetalle * AlturaFila))
                printpagesetting.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
                printpagesetting.Landscape = False

                Me.PrintTicketVentaTimbrado.DefaultPageSettings.PaperSize = printpagesetting.PaperSize
                Me.PrintTicketVentaTimbrado.DefaultPageSettings.Landscape = printpagesetting.Landscape
                Me.PrintTicketVentaTimbrado.DefaultPageSettings.Margins = printpagesetting.Margins

            End If

            PrintTicketVentaTimbrado.Print()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Prints with the document's current page size. The format is read only so PrintCaja_PrintPage
    ''' can choose its layout.
    ''' </summary>
    Public Sub ImprimirCaja()

        If SeleccionarImpresora() = False Then
            Exit Sub
        End If

        Try
            vgImpresoraTicketFormato = Me.CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", "2")
            PrintCaja.DefaultPageSettings.Margins.Left = 0
            PrintCaja.DefaultPageSettings.Margins.Top = 0
            PrintCaja.PrinterSettings.PrinterName = vgImpresoraTicket
            PrintCaja.Print()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Same pattern as ImprimirCaja. The loaded format decides in PrintMovimientoStock_PrintPage
    ''' whether anything is drawn.
    ''' </summary>
    Public Sub ImprimirMovimientoStock()

        If SeleccionarImpresora() = False Then
            Exit Sub
        End If

        Try
            vgImpresoraTicketFormato = Me.CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", "2")
            PrintMovimientoStock.DefaultPageSettings.Margins.Left = 0
            PrintMovimientoStock.DefaultPageSettings.Margins.Top = 0
            PrintMovimientoStock.PrinterSettings.PrinterName = vgImpresoraTicket
            PrintMovimientoStock.Print()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Prepares both the kitchen and the bar order documents. Each can go to the ticket printer or
    ''' to its own printer named in the INI file.
    ''' </summary>
    Public Sub ImprimirComanda()

        If SeleccionarImpresora() = False Then
            Exit Sub
        End If

        Try

            vgImpresoraTicketFormato = Me.CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", "2")
            PrintComanda.DefaultPageSettings.Margins.Left = 0
            PrintComanda.DefaultPageSettings.Margins.Top = 0

            ' CBool of the INI strings, with "True" when the key is absent. A value that cannot be
            ' converted throws and ends in the message box below.
            vgUtilizarMismaImpresoraParaComanda = CBool(Me.CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "MISMA IMPRESORA COMANDA", "True"))
            vgUtilizarMismaImpresoraParaBar = CBool(Me.CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "MISMA IMPRESORA BAR", "True"))

            'ARMAR PRINTDOCUMENT EN CASO DE SER EL TICKET CON FORMATO
            If vgImpresoraTicketFormato = 0 Then
                Dim dtDetalleCocina As DataTable = Me.CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & Me.IDTransaccion & " And MandarCocina= 1 And ImpresosPendientes>0 Order By ID", "", 30, True, True, True)
                Dim dtDetalleBar As DataTable = Me.CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & Me.IDTransaccion & " And MandarBar= 1 And ImpresosPendientes>0 Order By ID", "", 30, True, True, True)
                ' Both pages get one height from the combined count: 2 kitchen rows and 3 bar rows
                ' give 578 + 5 * 37 = 763.
                Dim FilasDetalle As Integer = dtDetalleCocina.Rows.Count + dtDetalleBar.Rows.Count
                Dim AlturaFila As Integer = 37
                Dim AlturaEncabezado As Integer = 578

                ' With nothing pending this exits inside the Try, so the printer names below are
                ' not set and VerificarSiHayProductos is not reached.
                If FilasDetalle = 0 Then
                    Exit Sub
                End If

                Dim printpagesetting As New System.Drawing.Printing.PageSettings
                printpagesetting.PaperSize = New System.Drawing.Printing.PaperSize("Ticket", 650, AlturaEncabezado + (FilasDetalle * AlturaFila))
                printpagesetting.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
                printpagesetting.Landscape = False

                Me.PrintComanda.DefaultPageSettings.PaperSize = printpagesetting.PaperSize
                Me.PrintComanda.DefaultPageSettings.Landscape = printpagesetting.Landscape
                Me.PrintComanda.DefaultPageSettings.Margins = printpagesetting.Margins

                'ARMAR PRINTDOCUMENT EN CASO DE SER EL TICKET CON FORMATO
                Me.PrintComandaBar.DefaultPageSettings.PaperSize = printpagesetting.PaperSize
                Me.PrintComandaBar.DefaultPageSettings.Landscape = printpagesetting.Landscape
                Me.PrintComandaBar.DefaultPageSettings.Margins = printpagesetting.Margins

            End If

            If vgUtilizarMismaImpresoraParaComanda = True Then
                PrintComanda.PrinterSettings.PrinterName = vgImpresoraTicket
            Else
                ' An empty default means a missing COMANDA key leaves an empty printer name on the
                ' document.
                vgImpresoraComanda = Me.CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "COMANDA", "")
                PrintComanda.PrinterSettings.PrinterName = vgImpresoraComanda
            End If

            If vgUtilizarMismaImpresoraParaBar = True Then
                PrintComandaBar.PrinterSettings.PrinterName = vgImpresoraTicket
            Else
                vgImpresoraBar = Me.CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "BAR", "")
                PrintComandaBar.PrinterSettings.PrinterName = vgImpresoraBar
            End If

            ' Neither order document is printed directly in this method; control passes to
            ' VerificarSiHayProductos after both printers are set.
            VerificarSiHayProductos()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Keeps the given rows in dtDetalle for the PrintPage handler. This method has no Try block,
    ''' so exceptions from Print reach the caller.
    ''' </summary>
    Public Sub ImprimirCompraSugerida(ByVal vdtDetalle As DataTable, ByVal Agrupado As Boolean)

        If SeleccionarImpresora() = False Then
            Exit Sub
        End If
        dtDetalle = vdtDetalle
        'Imprimir ticket con la opcion de bobina de papel!
        If Not String.IsNullOrEmpty(vgImpresoraTicket) Then
            PrintDocumentCompraSugerida.PrinterSettings.PrinterName = vgImpresoraTicket
        End If

        vgImpresoraTicketFormato = Me.CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", "2")

        ' IsValid checks that the named printer exists, so a wrong name gives the message below
        ' and not a print attempt.
        If PrintDocumentCompraSugerida.PrinterSettings.IsValid Then

            'ARMAR PRINTDOCUMENT EN CASO DE SER EL TICKET CON FORMATO
            Dim FilasDetalle As Integer = dtDetalle.Rows.Count
            Dim AlturaFila As Integer = 30
            Dim AlturaEncabezado As Integer = 578

            ' An empty table ends the method silently, after dtDetalle has already been replaced.
            If FilasDetalle = 0 Then
                Exit Sub
            End If

            Dim printpagesetting As New System.Drawing.Printing.PageSettings
            printpagesetting.PaperSize = New System.Drawing.Printing.PaperSize("Ticket", 650, AlturaEncabezado + (FilasDetalle * AlturaFila))
            printpagesetting.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
            printpagesetting.Landscape = False

            Me.PrintDocumentCompraSugerida.DefaultPageSettings.PaperSize = printpagesetting.PaperSize
            Me.PrintDocumentCompraSugerida.DefaultPageSettings.Margins.Left = 0
            Me.PrintDocumentCompraSugerida.DefaultPageSettings.Margins.Top = 0

            Me.PrintDocumentCompraSugerida.DefaultPageSettings.Margins = printpagesetting.Margins
            'impresion del ticket
            Me.PrintDocumentCompraSugerida.Print()

        Else
            MessageBox.Show("La impresora especificada no está disponible: " & vgImpresoraTicket, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub


    ''' <summary>
    ''' Starts the external tools executable to print report FormatoRPT for the given transaction.
    ''' </summary>
    Public Sub Autoimpresor(ByVal IDTransaccion As Integer, ByVal FormatoRPT As String)

        ' Replace removes every ".rpt" in the name, not only a trailing one.
        If FormatoRPT.Contains(".rpt") = True Then
            FormatoRPT = FormatoRPT.Replace(".rpt", "")
        End If

        Dim Retorno As String = ""
        ' Quotes are stripped from each value so none can close the surrounding quotes early. The
        ' result looks like "Data Source=S;Initial Catalog=B;<login>;Connection Timeout=10" "E"
        ' "T" "Report" "Printer" "1".
        Retorno = Retorno & """Data Source=" & Replace(vgNombreServidor, """", "") & ";Initial Catalog=" & Replace(vgNombreBaseDatos, """", "") & ";" & My.Settings.AutoImpresorLogin & ";Connection Timeout=10" & """"
        Retorno = Retorno & " " & """" & vgIDEntidad
        Retorno = Retorno & """ " & """" & IDTransaccion
        Retorno = Retorno & """ " & """" & Replace(FormatoRPT, """", "")
        Retorno = Retorno & """ " & """" & Replace(SeleccionarImpresoraAutoImpresor(), """", "")

        ' The last argument passes the dialog setting to the external tool as "1" or "0".
        If vgCuadroDialogoAlImprimir = True Then
            Retorno = Retorno & """ """ & "1" & """"
        Else
            Retorno = Retorno & """ """ & "0" & """"
        End If

        Dim Ejecutable As String = System.IO.Path.Combine(vgCarpetaAplicacion, "VELLETECTools.exe") & " " & Retorno

        ' With the dialog on, all open forms are minimized and Shell waits for the tool to exit,
        ' then every form is maximized, including ones that were not maximized before.
        If vgCuadroDialogoAlImprimir = True Then

            For Each MiForma As Form In Application.OpenForms
                MiForma.WindowState = FormWindowState.Minimized
            Next

            Shell(Ejecutable, AppWinStyle.NormalFocus, True)
            For Each MiForma As Form In Application.OpenForms
                MiForma.WindowState = FormWindowState.Maximized
            Next
        Else
            ' Without the dialog, Shell returns at once and the tool prints in the background.
            Shell(Ejecutable, AppWinStyle.NormalFocus, False)
        End If

    End Sub


    ''' <summary>
    ''' This and the handlers below choose a layout from the shared format value. A value outside
    ''' the listed cases draws nothing. HasMorePages is never set here, so each job is one page.
    ''' </summary>
    Private Sub PrintTicketVenta_PrintPage(sender As Object, e As Drawing.Printing.PrintPageEventArgs) Handles PrintTicketVenta.PrintPage

        Select Case vgImpresoraTicketFormato
            Case 0
                TicketGeneric(e)
            Case 1
                TicketPOS58(e)
            Case 2
                TicketPOS80(e)
            Case 3
                TicketFormatoMatricial80(e)
        End Select

    End Sub

    Private Sub PrintTicketVentaTimbrado_PrintPage(sender As Object, e As Drawing.Printing.PrintPageEventArgs) Handles PrintTicketVentaTimbrado.PrintPage

        Select Case vgImpresoraTicketFormato
            Case 0
                TicketTimbradoGeneric(e)
            Case 1
                TicketTimbradoPOS58(e)
            Case 2
                TicketTimbradoPOS80(e)
            Case 3
                TicketTimbradoMatricial80(e)
        End Select

    End Sub

    Private Sub PrintCaja_PrintPage(sender As Object, e As Drawing.Printing.PrintPageEventArgs) Handles PrintCaja.PrintPage

        Select Case vgImpresoraTicketFormato
            Case 0
                CajaGeneric(e)
            Case 1
                CajaPOS58(e)
            Case 2
                CajaPOS80(e)
            Case 3
                CajaMatricial80(e)
        End Select

    End Sub

    ''' <summary>
    ''' Format 3 is the only case here that calls a layout, and it also receives sender.
    ''' </summary>
    Private Sub PrintMovimientoStock_PrintPage(sender As Object, e As Drawing.Printing.PrintPageEventArgs) Handles PrintMovimientoStock.PrintPage

        Select Case vgImpresoraTicketFormato
            Case 0
            Case 1
            Case 2
            Case 3
                MovimientoStockMatricial80(sender, e)
        End Select

    End Sub

    Private Sub PrintComanda_PrintPage(sender As Object, e As Drawing.Printing.PrintPageEventArgs) Handles PrintComanda.PrintPage

        Select Case vgImpresoraTicketFormato
            Case 0
                ComandaCocinaGeneric(e)
            Case 1
                ComandaCocinaPOS58(e)
            Case 2
                ComandaCocinaPOS80(e)
            Case 3
                ComandaCocinaMatricial80(e)
        End Select

    End Sub

    Private Sub PrintComandaBar_PrintPage(sender As Object, e As Drawing.Printing.PrintPageEventArgs) Handles PrintComandaBar.PrintPage

        Select Case vgImpresoraTicketFormato
            Case 0
                ComandaBarGeneric(e)
            Case 1
                ComandaBarPOS58(e)
            Case 2
                ComandaBarPOS80(e)
            Case 3
                ComandaBarMatricial80(e)
        End Select

    End Sub

    ''' <summary>
    ''' Only formats 2 and 3 call a layout routine for the suggested purchase list.
    ''' </summary>
    Private Sub PrintDocumentCompraSugerida_PrintPage(sender As Object, e As Drawing.Printing.PrintPageEventArgs) Handles PrintDocumentCompraSugerida.PrintPage

        Select Case vgImpresoraTicketFormato
            Case 0
            Case 1
            Case 2
                CompraSugeridaPOS80(e)
            Case 3
                CompraSugeridaMatricial80(e)
        End Select

    End Sub

    ''' <summary>
    ''' Draws one string at X and at a y of vInterlineado * Linea, so Linea counts rows and not
    ''' pixels: Linea 4 with spacing 17 gives y = 68. Linea is ByRef and goes up by one after each
    ''' call. Passing NuevaLinea False keeps the next call on the same row, for example to write a
    ''' second column.
    ''' </summary>
    Private Sub ImprimirTextoMatricial80(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 5, Optional ByVal NuevaLinea As Boolean = True, Optional ByVal vFuente As String = "Arial", Optional ByVal vTamaño As Integer = 8, Optional ByVal vInterlineado As Integer = 17, Optional ByVal vEstilo As Drawing.FontStyle = FontStyle.Regular)

        Dim fama As New System.Drawing.FontFamily(vFuente)
        Dim Dimension As Integer = vInterlineado
        Dim Estilo As New System.Drawing.FontStyle
        ' A new font is built on each call and disposed right after drawing, together with its
        ' family.
        Dim MiFont As New Font(fama.Name, vTamaño, vEstilo)
        e.Graphics.DrawString(Valor, MiFont, Brushes.Black, X, Dimension * Linea)
        MiFont.Dispose()
        fama.Dispose()
        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

End Class
