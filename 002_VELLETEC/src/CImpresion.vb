' Prints several ticket-style documents, each through its own PrintDocument. Each Imprimir method
' except ImprimirCompraSugerida first calls SeleccionarImpresora, which takes the ticket printer
' from the INI file and may ask the user for one. The method then sets margins and printer name,
' and for tickets a paper height worked out from the number of detail rows, before calling Print.
' Orders go through VerificarSiHayProductos, which asks a stored procedure whether kitchen or bar
' items exist, prints the matching documents, then runs the procedure again in update mode. Shared
' state lives in the MVariablesGlobales values (INI path, printer names, entity) and in
' IDTransaccion, so these must be set before printing.
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports System.Data.SqlClient


Partial Public Class CImpresion

    ''' <summary>
    ''' CSistema runs the SQL count and stored procedure calls below, and CArchivoInicio reads and
    ''' writes the INI file that holds the printer names and flags.
    ''' </summary>
    Dim CSistema As New CSistema
    Dim CArchivoInicio As New CArchivoInicio
    Dim dtFormularioImpresion As DataTable
    Dim dtDetalleFormularioImpresion As DataTable
    Dim dtFormularioImpresionCopia As DataTable
    Dim dtCabecera As DataTable
    Dim dtDetalle As DataTable
    ''' <summary>
    ''' Each document kind has its own PrintDocument field, so its printer name and page settings
    ''' stay separate from the others between calls; Print() raises that document's page events to
    ''' draw it.
    ''' </summary>
    Private WithEvents PrintTicketVenta As New Printing.PrintDocument
    Private WithEvents PrintMovimientoStock As New Printing.PrintDocument
    Private WithEvents PrintCaja As New Printing.PrintDocument
    Private WithEvents PrintTicketVentaTimbrado As New Printing.PrintDocument
    Private WithEvents PrintComanda As New Printing.PrintDocument
    Private WithEvents PrintComandaBar As New Printing.PrintDocument
    Private WithEvents printDocumentCompraSugerida As New Printing.PrintDocument
    ''' <summary>
    ''' Declared without New, so it stays Nothing until Inicializar creates it.
    ''' </summary>
    Private WithEvents PrintDocument As Printing.PrintDocument
    Public Property FormPadre As XtraForm
    Public Property PPD As PrintPreviewDialog
    Public Property PrintPreviewControl1 As PrintPreviewControl
    Public Property Zoom As Decimal
    Public Property IDFormularioImpresion As Integer
    Public Property Test As Boolean
    Public Property DibujarCuadricula As Boolean
    Public Property PageSettings As Printing.PageSettings
    Public Property Impresora As String
    Public Property OrdenadoDetalle As String

#Region "Procedimientos"

    ''' <summary>
    ''' PPD, PrintDocument and PageSettings are Nothing until this runs, so any code using them
    ''' depends on calling it first.
    ''' </summary>
    Sub Inicializar()

        PPD = New PrintPreviewDialog()
        PrintDocument = New Printing.PrintDocument()
        PageSettings = New Printing.PageSettings()
        EstablecerTablas()

    End Sub

#End Region

#Region "Procedimientos Heredados"
    Sub ImprimirTicketVenta()

        'Impresora
        If SeleccionarImpresora() = False Then

            Exit Sub

        End If

        Try
            MVariablesGlobales.vgImpresoraTicketFormato = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", "1")
            PrintTicketVenta.DefaultPageSettings.Margins.Left = 0
            PrintTicketVenta.DefaultPageSettings.Margins.Top = 0
            PrintTicketVenta.PrinterSettings.PrinterName = vgImpresoraTicket

            ' Counts the VDetalleTicket rows for the current entity and transaction; the count
            ' sets the paper height below.
            Dim cont As Integer = CSistema.ExecuteScalar("Select Count(*) From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 10, True, True)

            Dim AlturaFila As Integer = 30
            Dim AlturaEncabezado As Integer = 578
            ' With no detail rows the method returns silently, without printing or showing a
            ' message.
            If cont = 0 Then
                Exit Sub
            End If

            Dim _PageSettings As New Printing.PageSettings
            ' PaperSize is in hundredths of an inch, so the width is 6.5 in; with 5 rows the
            ' height is 578 + 5 × 30 = 728, so the page grows with the ticket lines.
            _PageSettings.PaperSize = New Printing.PaperSize("Ticket", 650, AlturaEncabezado + (cont * AlturaFila))
            _PageSettings.Margins = New Printing.Margins(0, 0, 0, 0)
            _PageSettings.Landscape = False

            PrintTicketVenta.DefaultPageSettings.PaperSize = _PageSettings.PaperSize
            PrintTicketVenta.DefaultPageSettings.Landscape = _PageSettings.Landscape
            PrintTicketVenta.DefaultPageSettings.Margins = _PageSettings.Margins

            ' When the global flag is set, the user confirms in a print dialog and may pick
            ' another printer there; cancelling skips printing.
            If vgCuadroDialogoAlImprimir = True Then
                Using PrintDialog As New System.Windows.Forms.PrintDialog
                    PrintDialog.Document = PrintTicketVenta
                    If PrintDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                        PrintTicketVenta.Print()
                    End If
                End Using
            Else
                PrintTicketVenta.Print()
            End If


        Catch ex As Exception
            ' Errors from the INI read, the count query or printing are shown here and not
            ' rethrown.
            MessageBox.Show(ex.Message, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    Sub ImprimirTicketVentaTimbrado()

        'Impresora
        If SeleccionarImpresora() = False Then

            Exit Sub

        End If

        Try

            MVariablesGlobales.vgImpresoraTicketFormato = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", "1")
            PrintTicketVentaTimbrado.DefaultPageSettings.Margins.Left = 0
            PrintTicketVentaTimbrado.DefaultPageSettings.Margins.Top = 0
            PrintTicketVentaTimbrado.PrinterSettings.PrinterName = vgImpresoraTicket

            Dim cont As Integer = CSistema.ExecuteScalar("Select Count(*) From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 10, True, True)

            ' Rows here are 34 high and an extra 135 is added: with 5 rows the height is 578 + 170
            ' + 135 = 883. A count of zero is not rejected, so the page is 713 high and still
            ' prints.
            Dim AlturaFila As Integer = 34
            Dim AlturaEncabezado As Integer = 578
            Dim Altura As Integer = 135


            Dim _PageSettings As New Printing.PageSettings
            _PageSettings.PaperSize = New Printing.PaperSize("Ticket", 650, AlturaEncabezado + (cont * AlturaFila) + Altura)
            _PageSettings.Margins = New Printing.Margins(0, 0, 0, 0)
            _PageSettings.Landscape = False

            PrintTicketVentaTimbrado.DefaultPageSettings.PaperSize = _PageSettings.PaperSize
            PrintTicketVentaTimbrado.DefaultPageSettings.Landscape = _PageSettings.Landscape
            PrintTicketVentaTimbrado.DefaultPageSettings.Margins = _PageSettings.Margins


            If vgCuadroDialogoAlImprimir = True Then
                Using PrintDialog As New System.Windows.Forms.PrintDialog
                    PrintDialog.Document = PrintTicketVentaTimbrado
                    If PrintDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                        PrintTicketVentaTimbrado.Print()
                    End If
                End Using
            Else
                PrintTicketVentaTimbrado.Print()
            End If



        Catch ex As Exception
            MessageBox.Show(ex.Message, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' No paper size is worked out here; the document prints with its current paper size and zero
    ''' left and top margins on the ticket printer.
    ''' </summary>
    Sub ImprimirMovimientoStock()

        'Impresora
        If SeleccionarImpresora() = False Then

            Exit Sub

        End If

        Try
            MVariablesGlobales.vgImpresoraTicketFormato = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", "1")
            PrintMovimientoStock.DefaultPageSettings.Margins.Left = 0
            PrintMovimientoStock.DefaultPageSettings.Margins.Top = 0
            PrintMovimientoStock.PrinterSettings.PrinterName = vgImpresoraTicket
            PrintMovimientoStock.Print()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Follows the same pattern as ImprimirMovimientoStock, using the PrintCaja document.
    ''' </summary>
    Sub ImprimirCaja()

        'Impresora
        If SeleccionarImpresora() = False Then

            Exit Sub

        End If

        Try
            MVariablesGlobales.vgImpresoraTicketFormato = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", "1")
            PrintCaja.DefaultPageSettings.Margins.Left = 0
            PrintCaja.DefaultPageSettings.Margins.Top = 0
            PrintCaja.PrinterSettings.PrinterName = vgImpresoraTicket
            PrintCaja.Print()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Sub ImprimirComanda()

        If SeleccionarImpresora() = False Then

            Exit Sub

        End If

        Try
            MVariablesGlobales.vgImpresoraTicketFormato = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", "1")
            PrintComanda.DefaultPageSettings.Margins.Left = 0
            PrintComanda.DefaultPageSettings.Margins.Top = 0

            ' Both flags are read again from the INI file on every call. They decide whether
            ' kitchen and bar orders use the ticket printer or the printers named under COMANDA
            ' and BAR.
            MVariablesGlobales.vgUtilizarMismaImpresoraParaComanda = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "MISMA IMPRESORA COMANDA", "True")
            MVariablesGlobales.vgUtilizarMismaImpresoraParaBar = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "MISMA IMPRESORA BAR", "True")


            If vgUtilizarMismaImpresoraParaComanda = True Then
                PrintComanda.PrinterSettings.PrinterName = vgImpresoraTicket
            Else
                ' The separate printer name is only read when the flag says not to reuse the
                ' ticket printer.
                MVariablesGlobales.vgImpresoraComanda = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "COMANDA", "")
                PrintComanda.PrinterSettings.PrinterName = vgImpresoraComanda
            End If

            If vgUtilizarMismaImpresoraParaBar = True Then
                PrintComandaBar.PrinterSettings.PrinterName = vgImpresoraTicket
            Else
                MVariablesGlobales.vgImpresoraBar = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "BAR", "")
                PrintComandaBar.PrinterSettings.PrinterName = vgImpresoraBar
            End If
            ' Whether anything prints at all is decided from the database, not here.
            VerificarSiHayProductos()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Has no Try block and does not call SeleccionarImpresora; it uses the ticket printer name
    ''' already held in the global, and keeps the document's current printer when that name is
    ''' empty.
    ''' </summary>
    Sub ImprimirCompraSugerida(vdtDetalle As DataTable, Agrupado As Boolean)

        ' Replaces any table held by the dtDetalle field.
        dtDetalle = vdtDetalle

        If Not String.IsNullOrEmpty(MVariablesGlobales.vgImpresoraTicket) Then
            printDocumentCompraSugerida.PrinterSettings.PrinterName = MVariablesGlobales.vgImpresoraTicket
        End If
        ' ********************************
        ' Obtenemos el nombre de la impresora a la que se le va a mandar
        ' el ticket para imprimir
        ' ********************************
        If Me.printDocumentCompraSugerida.PrinterSettings.IsValid Then
            ' The height comes from the table's own rows: 12 rows give 578 + 12 × 30 = 938. An
            ' empty table prints nothing.
            Dim cont As Integer = dtDetalle.Rows.Count
            Dim AlturaFila As Integer = 30
            Dim AlturaEncabezado As Integer = 578
            If cont = 0 Then
                Exit Sub
            End If

            Dim _PageSettings As New Printing.PageSettings
            _PageSettings.PaperSize = New Printing.PaperSize("Ticket", 650, AlturaEncabezado + (cont * AlturaFila))
            _PageSettings.Margins = New Printing.Margins(0, 0, 0, 0)
            _PageSettings.Landscape = False

            printDocumentCompraSugerida.DefaultPageSettings.PaperSize = _PageSettings.PaperSize
            printDocumentCompraSugerida.DefaultPageSettings.Margins.Left = 0
            printDocumentCompraSugerida.DefaultPageSettings.Margins.Top = 0
            printDocumentCompraSugerida.DefaultPageSettings.Margins = _PageSettings.Margins

            printDocumentCompraSugerida.Print()
        Else
            ' Shown when the resolved printer is not valid, and nothing is printed.
            MessageBox.Show("La impresora especificada no está disponible: " & MVariablesGlobales.vgImpresoraTicket, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub


    ''' <summary>
    ''' Calls the procedure in CONSULTA mode for the current entity and transaction; the Cocina and
    ''' Bar columns of the returned row choose which order documents print.
    ''' </summary>
    Sub VerificarSiHayProductos()

        Dim sp As String = "Exec SPViewVerificarProductoDetalleTicket"

        CSistema.ConcatenarParametro(sp, "@IDEntidad", vgIDEntidad, False)
        CSistema.ConcatenarParametro(sp, "@IDTransaccion", IDTransaccion, False)
        CSistema.ConcatenarParametro(sp, "@Operacion", "CONSULTA", False)


        Dim dRow As DataRow = Nothing

        ' If the query fails, the method returns without printing anything or running the update.
        If CSistema.ExecuteToDataTable(dRow, sp, "", 30) = False Then
            Exit Sub
        End If

        If CBool(dRow("Cocina")) Then
            PrintComanda.Print()
        End If

        If CBool(dRow("Bar")) Then
            PrintComandaBar.Print()
        End If

        ' Runs after both Print calls return, whether or not either document was printed.
        ActualizarProductosImpresos()


    End Sub

    ''' <summary>
    ''' Same procedure in UPD mode for the same entity and transaction. The returned row is not
    ''' read, and success and failure both simply return.
    ''' </summary>
    Sub ActualizarProductosImpresos()

        Dim sp As String = "Exec SPViewVerificarProductoDetalleTicket"

        CSistema.ConcatenarParametro(sp, "@IDEntidad", vgIDEntidad, False)
        CSistema.ConcatenarParametro(sp, "@IDTransaccion", IDTransaccion, False)
        CSistema.ConcatenarParametro(sp, "@Operacion", "UPD", False)


        Dim dRow As DataRow = Nothing

        If CSistema.ExecuteToDataTable(dRow, sp, "", 30) = False Then
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Returns True once vgImpresoraTicket names an installed printer, either from the INI file or
    ''' chosen by the user. Returns False only when the selection form ends unprocessed.
    ''' </summary>
    Private Function SeleccionarImpresora() As Boolean
        SeleccionarImpresora = False

        ' Reloads the global from the INI file on every call, so a printer name edited in the file
        ' takes effect on the next print.
        MVariablesGlobales.vgImpresoraTicket = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET", "")

        Dim bEstaElegidaImpresora = False
        ' Looks for an installed printer whose name equals the configured one; only an exact match
        ' counts.
        For item As Integer = 0 To Printing.PrinterSettings.InstalledPrinters.Count - 1
            If VGImpresoraTicket = Printing.PrinterSettings.InstalledPrinters.Item(item) Then
                bEstaElegidaImpresora = True
                Exit For
            End If
        Next

        ' Si el archivo de configuracion de impresora esta vacio pedimos que se seleccione la impresora,
        If bEstaElegidaImpresora = False Then

            Dim frm As New frmSeleccionarImpresoras

            ' Shows frmSeleccionarImpresoras; afterward its Procesado flag tells whether a printer
            ' was chosen.
            FGMostrarFormulario(Me.FormPadre, frm, "SeleccionarImpresora", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

            If frm.Procesado = False Then

                Exit Function

            Else
                MVariablesGlobales.vgImpresoraTicket = frm.Impresora
                ' Saves the choice to the INI file, so later calls find it installed and skip the
                ' form.
                CArchivoInicio.IniWrite(MVariablesGlobales.VGArchivoINI, "IMPRESORAS", "TICKET", frm.Impresora)
            End If

        End If

        SeleccionarImpresora = True


    End Function

#End Region


End Class
