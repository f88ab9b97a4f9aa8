' Prints sales tickets, fiscal (timbrado) tickets, stock movements, cash reports and kitchen
' orders on a ticket printer, using the printer name and layout format stored in the INI file.
' Each public Imprimir method first checks the ticket printer through SeleccionarImpresora, then
' reads the "TICKET FORMATO" value, configures one of the PrintDocument fields and calls Print.
' Print raises that document's PrintPage handler, which picks a layout routine from the format
' value read just before. Global values such as vgImpresoraTicket, vgImpresoraTicketFormato and
' vgIDEntidad carry state between the printer check, the setup and the handlers.
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Partial Public Class CImpresion2

    Private WithEvents PD As New System.Drawing.Printing.PrintDocument

    Dim longpaper As Integer

    ''' <summary>
    ''' Sets longpaper to paperheight times 15 plus 300; paperheight is a local Integer that is not
    ''' assigned here, so it keeps its default of 0 and the result is 300.
    ''' </summary>
    Public Sub changelongpaper()
        Dim paperheight As Integer
        longpaper = 0
        longpaper = paperheight * 15
        longpaper = longpaper + 300
    End Sub

    Private CSistema As New CSistema
    Private CArchivoInicio As New CArchivoInicio


    ''' <summary>
    ''' Each document has its own PrintPage handler below, so calling Print on one of them runs only
    ''' that handler's layout.
    ''' </summary>
    Private WithEvents PrintTicketVenta As New System.Drawing.Printing.PrintDocument
    Private WithEvents PrintMovimientoStock As New System.Drawing.Printing.PrintDocument
    Private WithEvents PrintCaja As New System.Drawing.Printing.PrintDocument
    Private WithEvents PrintTicketVentaTimbrado As New System.Drawing.Printing.PrintDocument
    Private WithEvents PrintComanda As New System.Drawing.Printing.PrintDocument


    Private WithEvents PrintDocument As System.Drawing.Printing.PrintDocument
    Private dtFormularioImpresion As DataTable
    Private dtDetalleFormularioImpresion As DataTable
    Private dtFormularioImpresionCopia As DataTable
    Private dtCabecera As DataTable
    Private dtDetalle As DataTable

    Public Property IDTransaccion As Integer
    Public Property FormPadre As XtraForm

    Public Property PPD As PrintPreviewDialog
    Public Property PrintPreviewControl1 As PrintPreviewControl
    Public Property Zoom As Decimal
    Public Property IDFormularioImpresion As Integer
    Public Property Test As Boolean
    Public Property DibujarCuadricula As Boolean
    Public Property PageSettings As PageSettings
    Public Property Impresora As String

    Public Property OrdenadoDetalle As String

    Sub New()
    End Sub

    ''' <summary>
    ''' Creates fresh preview dialog, document and page settings objects, then calls
    ''' EstablecerTablas; any earlier instances held in these properties are replaced.
    ''' </summary>
    Sub Inicializar()

        PPD = New PrintPreviewDialog
        PrintDocument = New System.Drawing.Printing.PrintDocument
        PageSettings = New System.Drawing.Printing.PageSettings

        EstablecerTablas()

    End Sub

    ''' <summary>
    ''' Sizes the page to the number of ticket lines so the receipt is cut to fit its items, then
    ''' prints it through the PrintTicketVenta_PrintPage handler.
    ''' </summary>
    Sub ImprimirTicketVenta()

        'Seleccionamos la impresora configurada en el archivo INI
        If SeleccionarImpresora() = False Then
            Exit Sub
        End If

        Try

            ' The format must be read before Print, because the PrintPage handler chooses its
            ' layout from this value; "1" is the default when the key is absent.
            vgImpresoraTicketFormato = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", "1")

            'Establecer impresora
            PrintTicketVenta.DefaultPageSettings.Margins.Left = 0
            PrintTicketVenta.DefaultPageSettings.Margins.Top = 0
            PrintTicketVenta.PrinterSettings.PrinterName = vgImpresoraTicket

            'Determinar el tamaño x segun los items
            Dim RowCount As Integer = CSistema.ExecuteScalar("Select Count(*) From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 10, True, True)

            Dim y As Integer
            y = 578

            Dim salto As Integer = 30

            'Establecer tamaño de papel
            Dim ps As New PageSettings
            ' PaperSize units are hundredths of an inch, so the width is 6.5 inches and the height
            ' grows 30 units per line, for example 10 lines give 578 + 10 * 30 = 878.
            ps.PaperSize = New System.Drawing.Printing.PaperSize("Ticket", 650, y + (RowCount * salto))
            ps.Margins = New Printing.Margins(0, 0, 0, 0)
            ps.Landscape = False
            PrintTicketVenta.DefaultPageSettings.PaperSize = ps.PaperSize
            PrintTicketVenta.DefaultPageSettings.Landscape = ps.Landscape
            ' These settings replace the zero margins set above with a new all-zero Margins
            ' object, so the page starts at the top-left corner.
            PrintTicketVenta.DefaultPageSettings.Margins = ps.Margins

            'Imprimir
            PrintTicketVenta.Print()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as ImprimirTicketVenta, except that each line adds 34 units instead of 30 to the
    ''' paper height.
    ''' </summary>
    Sub ImprimirTicketVentaTimbrado()

        'Seleccionamos la impresora configurada en el archivo INI
        If SeleccionarImpresora() = False Then
            Exit Sub
        End If

        Try

            vgImpresoraTicketFormato = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", "1")

            'Establecer impresora
            PrintTicketVentaTimbrado.DefaultPageSettings.Margins.Left = 0
            PrintTicketVentaTimbrado.DefaultPageSettings.Margins.Top = 0
            PrintTicketVentaTimbrado.PrinterSettings.PrinterName = vgImpresoraTicket

            'Determinar el tamaño x segun los items
            Dim RowCount As Integer = CSistema.ExecuteScalar("Select Count(*) From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 10, True, True)

            Dim y As Integer
            y = 578

            Dim salto As Integer = 34

            'Establecer tamaño de papel
            Dim ps As New PageSettings
            ' With 10 detail lines the height is 578 + 10 * 34 = 918 hundredths of an inch.
            ps.PaperSize = New System.Drawing.Printing.PaperSize("Ticket", 650, y + (RowCount * salto))
            ps.Margins = New Printing.Margins(0, 0, 0, 0)
            ps.Landscape = False
            PrintTicketVentaTimbrado.DefaultPageSettings.PaperSize = ps.PaperSize
            PrintTicketVentaTimbrado.DefaultPageSettings.Landscape = ps.Landscape
            PrintTicketVentaTimbrado.DefaultPageSettings.Margins = ps.Margins

            'Imprimir
            PrintTicketVentaTimbrado.Print()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


    ''' <summary>
    ''' No paper size is set here, so the page keeps the document's default size; the layout comes
    ''' from PrintMovimientoStock_PrintPage.
    ''' </summary>
    Sub ImprimirMovimientoStock()

        'Seleccionamos la impresora configurada en el archivo INI
        If SeleccionarImpresora() = False Then
            Exit Sub
        End If

        Try

            vgImpresoraTicketFormato = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", "1")

            'Establecer impresora
            PrintMovimientoStock.DefaultPageSettings.Margins.Left = 0
            PrintMovimientoStock.DefaultPageSettings.Margins.Top = 0
            PrintMovimientoStock.PrinterSettings.PrinterName = vgImpresoraTicket

            'Imprimir
            PrintMovimientoStock.Print()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Follows the same printer check, format read and zero-margin setup as ImprimirMovimientoStock
    ''' before printing PrintCaja.
    ''' </summary>
    Sub ImprimirCaja()

        'Seleccionamos la impresora configurada en el archivo INI
        If SeleccionarImpresora() = False Then
            Exit Sub
        End If

        Try

            vgImpresoraTicketFormato = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", "1")

            'Establecer impresora
            PrintCaja.DefaultPageSettings.Margins.Left = 0
            PrintCaja.DefaultPageSettings.Margins.Top = 0
            PrintCaja.PrinterSettings.PrinterName = vgImpresoraTicket

            'Imprimir
            PrintCaja.Print()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' SeleccionarImpresora verifies only the ticket printer, and the comanda printer may be a
    ''' different one chosen below.
    ''' </summary>
    Sub ImprimirComanda()

        If SeleccionarImpresora() = False Then
            Exit Sub
        End If

        Try
            vgImpresoraTicketFormato = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", "1")

            'Establecer impresora
            PrintComanda.DefaultPageSettings.Margins.Left = 0
            PrintComanda.DefaultPageSettings.Margins.Top = 0

            ' The INI value defaults to "True", so the comanda goes to the ticket printer unless
            ' the file says otherwise; the separate name under "COMANDA" is used as read.
            vgUtilizarMismaImpresoraParaComanda = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "MISMA IMPRESORA COMANDA", "True")
            If vgUtilizarMismaImpresoraParaComanda = True Then
                PrintComanda.PrinterSettings.PrinterName = vgImpresoraTicket
            Else
                vgImpresoraComanda = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "COMANDA", "")
                PrintComanda.PrinterSettings.PrinterName = vgImpresoraComanda
            End If

            'Imprimir
            PrintComanda.Print()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Returns True when a ticket printer is available. It first tries the name from the INI file
    ''' and otherwise asks the user to pick one. It returns False only when the selection form
    ''' closes without a choice, and every caller then stops without printing.
    ''' </summary>
    Private Function SeleccionarImpresora() As Boolean

        SeleccionarImpresora = False

        vgImpresoraTicket = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET", "")

        'Buscamos que la impresora este instalada en esta PC
        Dim Encontrado As Boolean = False
        ' The INI name must match an installed printer name exactly for it to be accepted without
        ' asking.
        For i As Integer = 0 To Printing.PrinterSettings.InstalledPrinters.Count - 1
            If vgImpresoraTicket = Printing.PrinterSettings.InstalledPrinters.Item(i) Then
                Encontrado = True
                Exit For
            End If
        Next

        If Encontrado = False Then
            Dim frm As New frmSeleccionarImpresoras
            ' The form is shown through FGMostrarFormulario, and its Procesado and Impresora
            ' values are read after it closes.
            FGMostrarFormulario(FormPadre, frm, "SeleccionarImpresora", Windows.Forms.FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)
            If frm.Procesado = False Then
                Exit Function
            Else

                vgImpresoraTicket = frm.Impresora

                ' Writing the choice back to the INI file means the next call finds this printer
                ' and does not show the form again.
                CArchivoInicio.IniWrite(VGArchivoINI, "IMPRESORAS", "TICKET", frm.Impresora)

            End If
        End If

        SeleccionarImpresora = True

    End Function

    ''' <summary>
    ''' Maps the format number to a sales ticket layout; 8 and any value not listed fall to
    ''' TicketFormato80.
    ''' </summary>
    Private Sub PrintTicketVenta_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintTicketVenta.PrintPage

        'Formato 0 = EPSON (default)
        Select Case vgImpresoraTicketFormato

            Case 0
                TicketEpsonGeneric1(e)

            Case 1

                TicketEpsonGeneric2(e)

            Case 2

                TicketFormato58(e)

            Case 3

                TicketVentaFormatoSTARSP700(e)

            Case 4
                TicketFormatoPOS58(e)

            Case 5
                TicketFormatoFijo(e)

            Case 6
                TicketVentaEpsonTMU(e)

            Case 7
                TicketVentaEpsonTMT(e)

            Case 9
                TicketSinRazonSocial(e)

            Case 10
                TicketReducido2(e)

            Case Else
                TicketFormato80(e)
        End Select
    End Sub

    Private Sub PrintTicketVentaTimbrado_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintTicketVentaTimbrado.PrintPage

        ' Looks up the product marked for miscellaneous billing, so a ticket whose first detail
        ' line is that product can use its own layout.
        Dim idProductoVarios As Integer = CSistema.ExecuteScalar("Select ID from Producto where IDEntidad=" & vgIDEntidad & " And FacturacionVarios = 1", "", 10, True, True)

        ' When the first detail line matches, the miscellaneous layout is used whatever the format
        ' value, and the Select below is skipped.
        If CSistema.ExecuteScalar("Select Top(1) IDProducto from DetalleVenta where IDEntidad=" & vgIDEntidad & " And  IDtransaccion = " & IDTransaccion, "", 10, True, True) = idProductoVarios Then
            TicketTimbradoVariosFormato1(e)
            Exit Sub
        End If

        'Formato
        '0 = EPSON (default)
        Select Case vgImpresoraTicketFormato
            Case 0
                TicketTimbradoFormato1(e)
            Case 1
                TicketTimbradoFormato1(e) 'Lo mismo que 0 para temer formato unico

            Case 2
                TicketTimbradoPos58(e)
            Case 3
                TickeTimbradoStarSP700R(e)
            Case 4
                TicketTimbrado3nStarRPI007(e)
            Case 6
                TicketTimbradoEpsonTMU(e)
            Case 8
                TicketTimbradoBematechMP(e)
            ' Formats 5 and 7, like any other unlisted value, use TicketTimbradoFormato1.
            Case Else
                TicketTimbradoFormato1(e)
        End Select

    End Sub

    ''' <summary>
    ''' Only format 6 has its own stock movement layout; every other value, 0 included, uses
    ''' MovimientoStockFormato1.
    ''' </summary>
    Private Sub PrintMovimientoStock_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintMovimientoStock.PrintPage

        'Formato
        '0 = EPSON (default)
        Select Case vgImpresoraTicketFormato
            Case 0
                MovimientoStockFormato1(sender, e)

            Case 6
                MovimientoStockFormatoEpsonTMU(sender, e)

            Case Else
                MovimientoStockFormato1(sender, e)

        End Select

    End Sub

    ''' <summary>
    ''' Only formats 1 and 6 draw anything, and both use ComandaFormato1; for any other value the
    ''' handler returns without drawing.
    ''' </summary>
    Private Sub PrintComanda_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintComanda.PrintPage

        Select Case vgImpresoraTicketFormato
            Case 6
                ComandaFormato1(e)
            Case 1
                ComandaFormato1(e)

        End Select

    End Sub

End Class
