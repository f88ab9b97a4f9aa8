' Lays out thermal-printer receipts and kitchen/bar order slips with GDI+ and picks the printers
' they go to. VerificarSiHayProductos asks a stored procedure whether the transaction has kitchen
' or bar items. It prints the matching PrintDocument, then calls ActualizarProductosImpresos with
' the same procedure in update mode. The page builders share a line counter passed ByRef through
' the drawing helpers. Each helper draws at y = line spacing × line number and advances the
' counter itself. The printer-selection functions keep their choice in the INI file so the dialog
' only reappears when that printer is no longer installed.
Imports VELLETEC.CSistema
Imports VELLETEC.CImpresion
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports Newtonsoft
Imports Newtonsoft.Json
Imports System.Management
Imports System.Math
Imports System.Drawing.Printing
Imports System.Drawing

Partial Public Class CImpresionTicket


    ''' <summary>
    ''' Instance named like its type; every SQL call in this class goes through it.
    ''' </summary>
    Dim CSistema As New CSistema
    Dim CArchivoInicio As New CArchivoInicio

    ''' <summary>
    ''' Declared WithEvents so Handles clauses elsewhere in the class can attach PrintPage handlers;
    ''' calling Print raises those events synchronously on the calling thread.
    ''' </summary>
    Dim WithEvents PrintTicketVenta As New PrintDocument

    Dim WithEvents PrintTicketVentaTimbrado As New PrintDocument
    Dim WithEvents PrintCaja As New PrintDocument
    Dim WithEvents PrintMovimientoStock As New PrintDocument


    Dim WithEvents PrintComanda As New PrintDocument
    Dim WithEvents PrintComandaBar As New PrintDocument
    Dim WithEvents PrintDocumentCompraSugerida As New PrintDocument

#Region "IMPRESION BARRA"
    Private Sub ComandaBarPOS58(e As PrintPageEventArgs)

        ' Only detail rows flagged for the bar that still have pending copies are selected, so the
        ' slip lists just what has not yet been sent.
        Dim dtDetalle As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion & " And MandarBar= 1 And ImpresosPendientes>0 Order By ID", "", 30, True, True, True)
        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion, "", 30, True, True, True)

        ' Leaves before any row is read and before the table lookup, so an empty bar order
        ' produces a blank page rather than an error.
        If dtDetalle.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim dtTicketMesa As DataTable = CSistema.ExecuteToDataTable("Select * From VTicketMesa Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion, "", 30, True, True, True)

        Dim Linea As Integer = 1

        Dim SeparadorHorizontal As String = ("---------------------------------------------------------------------------")

        Dim drDetalle As DataRow
        Dim drTicket As DataRow
        Dim drTicketMesa As DataRow
        Dim Descripcion As String

        ' Header fields such as date, time, ticket number and customer are all taken from the
        ' first pending detail row.
        drDetalle = dtDetalle.Rows(0)
        drTicket = dtTicket.Rows(0)

        Dim Mesa As String = ""
        Dim SalonMesa As String = ""
        Dim Orden As String

        Orden = drTicket("Orden").ToString

        ImprimirCentradoPOS58(e, "Orden #: " & drTicket("Orden"), Linea, 0, True, 15, FontStyle.Bold)
        Linea = Linea + 1
        ImprimirCentradoPOS58(e, "Fecha: " & drDetalle("Fecha"), Linea, 0, True, 9, FontStyle.Bold)

        ' Table data is optional; when no row exists or the table name is empty, the salon line
        ' and its spacer are skipped.
        If dtTicketMesa.Rows.Count > 0 Then
            drTicketMesa = dtTicketMesa.Rows(0)
            Mesa = drTicketMesa("Mesa").ToString
            SalonMesa = drTicketMesa("SalonMesa").ToString
        End If
        If Mesa <> "" Then
            ImprimirCentradoPOS58(e, SalonMesa, Linea, 0, True, 9, FontStyle.Regular)
            ' An empty string is passed only to take up a line as a spacer.
            ImprimirCentradoPOS58(e, "", Linea, 0, True, 9, FontStyle.Regular)
        End If

        ImprimirCentradoPOS58(e, drDetalle("Hora"), Linea, 0, True, 18, FontStyle.Bold)
        ImprimirCentradoPOS58(e, "", Linea, 0, True, 9, FontStyle.Regular)

        ImprimirCentradoPOS58(e, "NRO. TICKET: " & drDetalle("Numero").ToString & "-" & drDetalle("IDTerminal").ToString, Linea, 0, True, 10, FontStyle.Bold)

        ImprimirCentradoPOS58(e, "CLIENTE: " & drDetalle("RazonSocial"), Linea, 0, True, 8, FontStyle.Bold)
        ImprimirCentradoPOS58(e, SeparadorHorizontal, Linea, 0, True, 7, FontStyle.Regular)

        Dim dr As DataRow = dtDetalle.Rows(0)

        ImprimirTextoPOS58(e, "Cant.    Descripción ", Linea, 0, True, 9, FontStyle.Bold)

        ImprimirCentradoPOS58(e, SeparadorHorizontal, Linea, 0, True, 7, FontStyle.Regular)

        ' Each row prints its pending quantity with NuevaLinea False, so the description is drawn
        ' on the same line at x = 30.
        For Each drFila As DataRow In dtDetalle.Rows

            ImprimirTextoPOS58(e, CSistema.FormatoNumero(drFila("ImpresosPendientes"), True, 2), Linea, 0, False, 9, FontStyle.Bold)

            Descripcion = drFila("Descripcion").ToString
            ' Long descriptions wrap once: a 45-character name prints 30 characters, then the
            ' remaining 15 on the next line. A remainder over 30 characters is not split again.
            If Descripcion.Length > 30 Then

                ImprimirTextoPOS58(e, Descripcion.Substring(0, 30), Linea, 30, True, 9, FontStyle.Bold)
                ImprimirTextoPOS58(e, Descripcion.Substring(30), Linea, 30, True, 9, FontStyle.Bold)

            Else
                ImprimirTextoPOS58(e, Descripcion, Linea, 30, True, 9, FontStyle.Bold)
            End If


        Next

        ImprimirCentradoPOS58(e, SeparadorHorizontal, Linea, 0, True, 7, FontStyle.Regular)


        Dim Observacion As String = drDetalle("ObservacionTicket").ToString

        ' The cut is at 27 rather than 30 because the first line also carries the "OBS: " prefix;
        ' the continuation line starts at x = 0 with no prefix.
        If Observacion.Length > 27 Then

            ImprimirTextoPOS58(e, "OBS: " & drDetalle("ObservacionTicket").Substring(0, 27), Linea, 0, True, 9, FontStyle.Bold)
            ImprimirTextoPOS58(e, Observacion.Substring(27), Linea, 0, True, 9, FontStyle.Bold)

        Else
            ImprimirTextoPOS58(e, "OBS: " & drDetalle("ObservacionTicket").ToString, Linea, 0, True, 9, FontStyle.Bold)

        End If
        ImprimirCentradoPOS58(e, SeparadorHorizontal, Linea, 0, True, 7, FontStyle.Regular)


    End Sub

    ''' <summary>
    ''' Calls the same procedure used by VerificarSiHayProductos, with operation UPD for the current
    ''' entity and transaction; nothing is returned to the caller either way.
    ''' </summary>
    Public Sub ActualizarProductosImpresos()

        Dim SQL As String = "Exec SPViewVerificarProductoDetalleTicket"

        CSistema.ConcatenarParametro(SQL, "@IDEntidad", vgIDEntidad, False)
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion, False)
        CSistema.ConcatenarParametro(SQL, "@Operacion", "UPD", False)

        Dim dr As DataRow = Nothing
        If CSistema.ExecuteToDataTable(dr, SQL, "", 30) = False Then
            Exit Sub
        End If

    End Sub

#End Region


#Region "FUNCIONES AUXILIARES"
    ''' <summary>
    ''' Returns False only when the saved ticket printer is not installed and the user cancels the
    ''' dialog. In that case vgImpresoraTicket keeps the stale INI value.
    ''' </summary>
    Private Function SeleccionarImpresora() As Boolean

        SeleccionarImpresora = False

        vgImpresoraTicket = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET", "")

        ' Verificar Impresora
        Dim val_existeImp As Boolean = False
        ' The comparison is exact and case-sensitive against each installed printer name; an empty
        ' INI value never matches and always opens the dialog.
        For i = 0 To PrinterSettings.InstalledPrinters.Count - 1
            If vgImpresoraTicket = PrinterSettings.InstalledPrinters.Item(i) Then
                val_existeImp = True
                Exit For
            End If
        Next

        ' Seleccionar una impresora para el ticket
        If val_existeImp = False Then
            Dim frm As New frmSeleccionarImpresoras
            FGMostrarFormulario(FormPadre, frm, "SeleccionarImpresora", Windows.Forms.FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

            If frm.Procesado = False Then Exit Function

            vgImpresoraTicket = frm.Impresora
            ' Written back to the INI file so the next call finds the printer installed and skips
            ' the dialog.
            CArchivoInicio.IniWrite(VGArchivoINI, "IMPRESORAS", "TICKET", frm.Impresora)

        End If
        SeleccionarImpresora = True

    End Function

    ''' <summary>
    ''' Same flow as SeleccionarImpresora but under the FACTURA key. It returns the printer name
    ''' instead of setting vgImpresoraTicket, and returns an empty string when the dialog is
    ''' cancelled.
    ''' </summary>
    Private Function SeleccionarImpresoraAutoImpresor() As String
        SeleccionarImpresoraAutoImpresor = ""

        Dim ImpresoraSeleccionada As String = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "FACTURA", "")

        ' Verificar Impresora
        Dim val_existeImp As Boolean = False
        For i = 0 To PrinterSettings.InstalledPrinters.Count - 1
            If ImpresoraSeleccionada = PrinterSettings.InstalledPrinters.Item(i) Then
                val_existeImp = True
                Exit For
            End If
        Next

        ' Seleccionar una impresora para la factura
        If val_existeImp = False Then

            Dim frm As New frmSeleccionarImpresoras
            FGMostrarFormulario(FormPadre, frm, "SeleccionarImpresora", Windows.Forms.FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

            If frm.Procesado = False Then Exit Function

            ImpresoraSeleccionada = frm.Impresora
            CArchivoInicio.IniWrite(VGArchivoINI, "IMPRESORAS", "FACTURA", frm.Impresora)

        End If


        SeleccionarImpresoraAutoImpresor = ImpresoraSeleccionada

    End Function

    Private Sub ImprimirTexto80(e As PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 5, Optional NuevaLinea As Boolean = True, Optional vFuente As String = "Arial", Optional vTamaño As Integer = 8, Optional vInterlineado As Integer = 17, Optional vEstilo As FontStyle = FontStyle.Regular)

        Dim vFont As New FontFamily(vFuente)
        Dim vInterlinea As Integer = vInterlineado
        Dim vEstil As FontStyle = FontStyle.Regular
        ' The size is in points, the default unit of this Font constructor.
        Dim vFont1 As New Font(vFont.Name, vTamaño, vEstilo)

        e.Graphics.DrawString(Valor, vFont1, Brushes.Black, X, vInterlinea * Linea)
        ' Fonts are created and disposed on every call, so callers can change face, size or style
        ' per line without leaking GDI handles.
        vFont1.Dispose()
        vFont.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' Text is cut to 35 characters and centered horizontally on x = 115 for the 80 mm layout.
    ''' </summary>
    Private Sub ImprimirCentrado80(e As PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 0, Optional NuevaLinea As Boolean = True, Optional vFuente As String = "Arial", Optional vEstilo As FontStyle = FontStyle.Regular, Optional vTamaño As Integer = 7, Optional vInterlineado As Integer = 17)

        Dim vFont As New FontFamily(vFuente)
        Dim vInterlinea As Integer = vInterlineado
        Dim vEstil As FontStyle = vEstilo
        Dim vFont1 As New Font(vFont.Name, vTamaño, vEstil)

        Dim drawFormat As New StringFormat
        drawFormat.Alignment = StringAlignment.Center
        drawFormat.Trimming = StringTrimming.EllipsisWord

        If Valor.Length > 35 Then
            Valor = Valor.Substring(0, 35)
        End If
        ' With Center alignment and a point origin, DrawString puts the middle of the string at x
        ' = 115.
        e.Graphics.DrawString(Valor, vFont1, Brushes.Black, 115, vInterlinea * Linea, drawFormat)
        drawFormat.Dispose()
        vFont1.Dispose()
        vFont.Dispose()
        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' The value is formatted as currency first, so callers pass the raw amount as a string.
    ''' </summary>
    Private Sub ImprimirImporte80(e As PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 0, Optional NuevaLinea As Boolean = True, Optional vFuente As String = "Arial", Optional vTamaño As Integer = 7, Optional vEstilo As FontStyle = FontStyle.Regular, Optional vInterlineado As Integer = 17)

        Valor = CSistema.FormatoMoneda(Valor, False)

        Dim vFont As New FontFamily(vFuente)
        Dim vInterlinea As Integer = vInterlineado
        Dim vEstil As FontStyle = vEstilo
        Dim vFont1 As New Font(vFont.Name, vTamaño, vEstil)

        Dim drawFormat As New StringFormat
        ' Far alignment with a point origin makes X the right edge of the text, which lines
        ' amounts of different widths up on their last digit.
        drawFormat.Alignment = StringAlignment.Far

        e.Graphics.DrawString(Valor, vFont1, Brushes.Black, X, vInterlinea * Linea, drawFormat)
        drawFormat.Dispose()
        vFont1.Dispose()
        vFont.Dispose()
        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub


    ''' <summary>
    ''' Same placement rule as ImprimirTexto80, but always in regular style with no style parameter.
    ''' </summary>
    Private Sub ImprimirTexto58(e As PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 5, Optional NuevaLinea As Boolean = True, Optional vFuente As String = "Arial", Optional vTamaño As Integer = 8, Optional vInterlineado As Integer = 17)

        Dim vFont As New FontFamily(vFuente)
        Dim vInterlinea As Integer = vInterlineado
        Dim vEstil As FontStyle = FontStyle.Regular
        Dim vFont1 As New Font(vFont.Name, vTamaño, vEstil)

        e.Graphics.DrawString(Valor, vFont1, Brushes.Black, X, vInterlinea * Linea)
        vFont1.Dispose()
        vFont.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' Reads one row from the procedure in CONSULTA mode; its Cocina and Bar columns are treated as
    ''' booleans, and each one that is set prints its own slip.
    ''' </summary>
    Private Sub VerificarSiHayProductos()

        Dim SQL As String = "Exec SPViewVerificarProductoDetalleTicket"

        CSistema.ConcatenarParametro(SQL, "@IDEntidad", vgIDEntidad, False)
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion, False)
        CSistema.ConcatenarParametro(SQL, "@Operacion", "CONSULTA", False)

        Dim dr As DataRow = Nothing
        ' If the query fails, nothing prints and the printed-products update is skipped.
        If CSistema.ExecuteToDataTable(dr, SQL, "", 30) = False Then
            Exit Sub
        End If

        If dr("Cocina") Then
            PrintComanda.Print()
        End If

        If dr("Bar") Then
            PrintComandaBar.Print()
        End If

        ' Runs only after both Print calls have returned, because Print completes the whole print
        ' job before control comes back here.
        ActualizarProductosImpresos()

    End Sub

#End Region


End Class
