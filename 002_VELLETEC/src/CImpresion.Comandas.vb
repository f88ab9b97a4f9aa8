' Resolves which printer receives printed output, then answers PrintPage events by choosing a
' layout routine from vgImpresoraTicketFormato. The printer name is kept in the INI file under
' IMPRESORAS/FACTURA; when it matches no installed printer, a selection form is shown and its
' choice is written back. Sale tickets, fiscal (timbrado) tickets, stock movements and kitchen or
' bar order slips each have a handler that passes the same PrintPageEventArgs on to one format
' routine. The order-slip formats query the ticket's pending lines, header and table for the
' current IDTransaccion and vgIDEntidad, then draw every line through one shared PosY counter that
' starts at 1.
Imports System.Drawing.Printing

Partial Public Class CImpresion


    ''' <summary>
    ''' Returns the printer name to use, or an empty string when the stored name matches no
    ''' installed printer and the user leaves the selection form without confirming. Callers must
    ''' therefore treat an empty result as "no printer chosen".
    ''' </summary>
    Private Function SeleccionarImpresoraAutoImpresor() As String
        Dim Valor As String = ""

        ' The stored name is compared exactly against each installed printer name, so a printer
        ' that was renamed or removed no longer matches and forces the selection form.
        Dim img As String = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "FACTURA", "")

        Dim encontrado_impresora As Boolean
        encontrado_impresora = False
        Dim i As Integer

        ' The loop stops at the first printer whose name equals the stored one. Nothing is changed
        ' when a match is found.
        For i = 0 To PrinterSettings.InstalledPrinters.Count - 1
            If img = PrinterSettings.InstalledPrinters(i) Then
                encontrado_impresora = True
                Exit For
            End If
        Next
        If encontrado_impresora = False Then
            Dim frm As New frmSeleccionarImpresoras
            FGMostrarFormulario(FormPadre, frm, "SeleccionarImpresora", FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)
            ' Procesado false means the form closed without a choice. Nothing is written to the
            ' INI, so the form appears again on the next call.
            If frm.Procesado = False Then
                Return Valor
            Else
                img = frm.Impresora
                ' Saving the chosen name means later calls find it among the installed printers
                ' and skip the form.
                CArchivoInicio.IniWrite(VGArchivoINI, "IMPRESORAS", "FACTURA", frm.Impresora)
            End If
        End If
        Valor = img

        Return Valor

    End Function

#Region "IMPRIMIR TICKET"

    ''' <summary>
    ''' Maps the configured ticket format to a sale-ticket layout. Any value not listed here, such
    ''' as BEMATECH_MP1, falls to TicketFormato80.
    ''' </summary>
    Private Sub PrintTicketVenta_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintTicketVenta.PrintPage
        Select Case vgImpresoraTicketFormato
            Case ENUM_IMPRESORA_TICKET_FORMATO.EPSON_CONTINUO1
                TicketEpsonGeneric1(e)
            Case ENUM_IMPRESORA_TICKET_FORMATO.EPSON_CONTINUO2
                TicketEpsonGeneric2(e)
            Case ENUM_IMPRESORA_TICKET_FORMATO.BEMATECH_MP
                TicketFormato58(e)
            Case ENUM_IMPRESORA_TICKET_FORMATO.STAR_SP700
                TicketVentaFormatoSTARSP700(e)
            Case ENUM_IMPRESORA_TICKET_FORMATO.STAR_RPI007
                TicketFormatoPOS58(e)
            Case ENUM_IMPRESORA_TICKET_FORMATO.STAR_SJ_3n
                TicketFormatoFijo(e)
            Case ENUM_IMPRESORA_TICKET_FORMATO.EPSON_TMU
                TicketVentaEpsonTMU(e)
            Case ENUM_IMPRESORA_TICKET_FORMATO.EPSON_TMT
                TicketVentaEpsonTMT(e)
            Case ENUM_IMPRESORA_TICKET_FORMATO.SIN_RAZON_SOCIAL
                TicketSinRazonSocial(e)
            Case ENUM_IMPRESORA_TICKET_FORMATO.TICKET_REDUCIDO2
                TicketReducido2(e)
            Case Else
                TicketFormato80(e)
        End Select

    End Sub

    Private Sub PrintTicketVentaTimbrado_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintTicketVentaTimbrado.PrintPage
        ' Gets the ID of the product flagged FacturacionVarios for this entity. It is compared
        ' against the first detail line of the current transaction below.
        Dim IDProductoVarios As Integer = CSistema.ExecuteScalar("Select ID from VProducto where IDEntidad=" & vgIDEntidad & " And FacturacionVarios = 1", "", 10, True, True)

        ' When the first detail line returned is that catch-all product, the Varios layout is
        ' printed whatever printer format is configured. The format switch is used only otherwise.
        If CSistema.ExecuteScalar("Select Top(1) IDProducto from VDetalleVenta where IDEntidad=" & vgIDEntidad & " And  IDtransaccion = " & IDTransaccion, "", 10, True, True) = IDProductoVarios Then
            TicketTimbradoVariosFormato1(e)
        Else
            ' Formats with no Case of their own, such as STAR_SJ_3n or EPSON_TMT, use
            ' TicketTimbradoFormato1.
            Select Case vgImpresoraTicketFormato
                Case ENUM_IMPRESORA_TICKET_FORMATO.EPSON_CONTINUO1
                    TicketTimbradoFormato1(e)
                Case ENUM_IMPRESORA_TICKET_FORMATO.EPSON_CONTINUO2
                    TicketTimbradoFormato1(e)
                Case ENUM_IMPRESORA_TICKET_FORMATO.BEMATECH_MP
                    TicketTimbradoPos58(e)
                Case ENUM_IMPRESORA_TICKET_FORMATO.STAR_SP700
                    TickeTimbradoStarSP700R(e)
                Case ENUM_IMPRESORA_TICKET_FORMATO.STAR_RPI007
                    TicketTimbrado3nStarRPI007(e)
                Case ENUM_IMPRESORA_TICKET_FORMATO.EPSON_TMU
                    TicketTimbradoEpsonTMU(e)
                Case ENUM_IMPRESORA_TICKET_FORMATO.BEMATECH_MP1
                    TicketTimbradoBematechMP(e)
                Case Else
                    TicketTimbradoFormato1(e)
            End Select
        End If

    End Sub
#End Region


#Region "IMPRIMIR MOVIMIENTOS DE STOCK"

    ''' <summary>
    ''' Only EPSON_TMU gets its own stock-movement layout. EPSON_CONTINUO1 and every other format
    ''' print MovimientoStockFormato1.
    ''' </summary>
    Private Sub PrintMovimientoStock_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintMovimientoStock.PrintPage
        Select Case vgImpresoraTicketFormato
            Case ENUM_IMPRESORA_TICKET_FORMATO.EPSON_CONTINUO1
                MovimientoStockFormato1(sender, e)
            Case ENUM_IMPRESORA_TICKET_FORMATO.EPSON_TMU
                MovimientoStockFormatoEpsonTMU(sender, e)
            Case Else
                MovimientoStockFormato1(sender, e)
        End Select

    End Sub

#End Region


#Region "IMPRIMIR COMANDAS COCINA"

    ''' <summary>
    ''' Kitchen slips are drawn only for EPSON_TMU, EPSON_CONTINUO2 (both using the 80-column
    ''' layout) and BEMATECH_MP (58 layout). With any other format this handler draws nothing on the
    ''' page.
    ''' </summary>
    Private Sub PrintComanda_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintComanda.PrintPage

        Select Case vgImpresoraTicketFormato
            Case ENUM_IMPRESORA_TICKET_FORMATO.EPSON_TMU
                ComandaCocinaFormato1(e)

            Case ENUM_IMPRESORA_TICKET_FORMATO.EPSON_CONTINUO2
                ComandaCocinaFormato1(e)

            Case ENUM_IMPRESORA_TICKET_FORMATO.BEMATECH_MP
                ComandaCocinaFormato58(e)

        End Select

    End Sub

    ''' <summary>
    ''' Same format mapping as the kitchen handler, but using the bar layouts. Formats outside these
    ''' three leave the page empty.
    ''' </summary>
    Private Sub PrintComandaBar_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintComandaBar.PrintPage

        Select Case vgImpresoraTicketFormato
            Case ENUM_IMPRESORA_TICKET_FORMATO.EPSON_TMU
                ComandaBarFormato1(e)

            Case ENUM_IMPRESORA_TICKET_FORMATO.EPSON_CONTINUO2
                ComandaBarFormato1(e)

            Case ENUM_IMPRESORA_TICKET_FORMATO.BEMATECH_MP
                ComandaBarFormato58(e)

        End Select

    End Sub

#Region "FORMATOS"

    ''' <summary>
    ''' Prints a kitchen order slip for the current IDTransaccion. It has a header (order, date,
    ''' hall, time, ticket number, client), then a quantity and description row per pending line,
    ''' then the first line's observation, with dash rules between sections.
    ''' </summary>
    Private Sub ComandaCocinaFormato1(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim rowDetalle As DataRow
        Dim rowTicket As DataRow
        Dim PosY As Integer
        Dim TextoFinal As String

        ' Only lines marked MandarCocina with ImpresosPendientes above zero are selected, ordered
        ' by ID. The quantity printed per line is that pending count, not the line's total
        ' quantity.
        Dim dtDetalle As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion & " And MandarCocina= 1 And ImpresosPendientes>0 Order By ID", "", 30, True, True, True)
        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion, "", 30, True, True, True)

        ' With no pending kitchen lines the routine returns before querying the table or drawing
        ' anything, so the page stays blank.
        If dtDetalle.Rows.Count = 0 Then
            Exit Sub
        End If

        ' The table query may return no rows. In that case Mesa stays empty and the hall line is
        ' skipped.
        Dim dtMesa As DataTable = CSistema.ExecuteToDataTable("Select * From VTicketMesa Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion, "", 30, True, True, True)


        PosY = 1
        TextoFinal = "--------------------------------------------------------------------------------------------------------------"

        rowDetalle = dtDetalle.Rows(0)
        ' The header values come from the first VTicket row, so the ticket must exist for this
        ' transaction.
        rowTicket = dtTicket.Rows(0)

        Dim Mesa As String = ""
        Dim Salon As String = ""

        Dim IDMesa As String = rowTicket("Orden").ToString

        'ENCABEZADO
        ImprimirCentrado3NSTAR80(e, "Orden #: " & rowTicket("Orden"), PosY, 0, True, "Arial", FontStyle.Bold, 15, 17)
        ' An extra step is added to PosY after the order line, which is drawn at font size 15,
        ' larger than the lines that follow.
        PosY += 1
        ImprimirCentrado3NSTAR80(e, "Fecha: " & rowDetalle("Fecha"), PosY, 0, True, "Arial", FontStyle.Bold, 9, 17)

        'MESA SI EXISTE
        If dtMesa.Rows.Count > 0 Then
            Dim rowMesa As DataRow = dtMesa.Rows(0)
            Mesa = rowMesa("Mesa").ToString
            Salon = rowMesa("SalonMesa").ToString
        End If

        ' The hall name (SalonMesa) is printed, followed by a blank line, only when a table name
        ' exists. The table name itself is not printed.
        If Mesa <> "" Then
            ImprimirCentrado3NSTAR80(e, Salon, PosY, 0, True, "Arial", FontStyle.Regular, 9, 17)
            ImprimirCentrado3NSTAR80(e, "", PosY, 0, True, "Arial", FontStyle.Regular, 9, 17)
        End If

        ' The first pending line's Hora value is printed at size 18, the largest text on the slip.
        ImprimirCentrado3NSTAR80(e, rowDetalle("Hora"), PosY, 0, True, "Arial", FontStyle.Bold, 18, 17)

        'NUMERO
        ImprimirCentrado3NSTAR80(e, "", PosY, 0, True, "Arial", FontStyle.Regular, 9, 17)
        ' The ticket number is shown as Numero-IDTerminal, both taken from the first pending line,
        ' for example 1534-2.
        ImprimirCentrado3NSTAR80(e, "NRO. TICKET: " & rowDetalle("Numero").ToString & "-" & rowDetalle("IDTerminal").ToString(), PosY, 0, True, "Arial", FontStyle.Bold, 10, 17)
        'CLIENTE
        ImprimirCentrado3NSTAR80(e, "CLIENTE: " & rowDetalle("RazonSocial"), PosY, 0, True, "Arial", FontStyle.Bold, 8, 17)
        ImprimirCentrado3NSTAR80(e, TextoFinal, PosY, 0, True, "Arial", FontStyle.Regular, 7, 17)


        'DETALLE
        rowDetalle = dtDetalle.Rows(0)
        ImprimirTexto3NSTAR80(e, "Cant.    Descripción ", PosY, 0, True, "Arial", 9, FontStyle.Bold, 17)

        For Each rowItem As DataRow In dtDetalle.Rows

            ' The quantity is drawn at x offset 0 with False in the flag that every other call
            ' here sets to True. The description follows at offset 30.
            ImprimirTexto3NSTAR80(e, CSistema.FormatoNumero(rowItem("ImpresosPendientes"), True, 2), PosY, 0, False, "Arial", 9, FontStyle.Bold, 17)
            Dim Descripcion As String = rowItem("Descripcion").ToString

            ' Descriptions longer than 19 characters are split once. A 25-character name prints as
            ' 19 characters plus a second line of 6, and a 45-character name as 19 plus a second
            ' line of 26, because the remainder is not split again.
            If Descripcion.Length > 19 Then

                ImprimirTexto3NSTAR80(e, Descripcion.Substring(0, 19), PosY, 30, True, "Arial", 9, FontStyle.Bold, 17)
                ImprimirTexto3NSTAR80(e, Descripcion.Substring(19), PosY, 30, True, "Arial", 9, FontStyle.Bold, 17)
            Else
                ImprimirTexto3NSTAR80(e, Descripcion, PosY, 30, True, "Arial", 9, FontStyle.Bold, 17)
            End If
        Next

        ImprimirCentrado3NSTAR80(e, TextoFinal, PosY, 0, True, "Arial", FontStyle.Regular, 7, 17)

        Dim AuxiliarTexto As String
        ' The observation is read from the first pending line only, since rowDetalle was reset to
        ' row 0. Observations on other lines are not printed.
        AuxiliarTexto = rowDetalle("ObservacionTicket").ToString

        If AuxiliarTexto.Length > 0 Then
            ' A 30-character observation prints as "OBS: " plus its first 19 characters, then a
            ' second line with the remaining 11 without the prefix.
            If AuxiliarTexto.Length > 19 Then
                ImprimirTexto3NSTAR80(e, "OBS: " & rowDetalle("ObservacionTicket").Substring(0, 19), PosY, 0, True, "Arial", 9, FontStyle.Bold, 17)
                ImprimirTexto3NSTAR80(e, AuxiliarTexto.Substring(19), PosY, 0, True, "Arial", 9, FontStyle.Bold, 17)
            Else
                ImprimirTexto3NSTAR80(e, "OBS: " & rowDetalle("ObservacionTicket").ToString, PosY, 0, True, "Arial", 9, FontStyle.Bold, 17)
            End If
        End If

        ImprimirCentrado3NSTAR80(e, TextoFinal, PosY, 0, True, "Arial", FontStyle.Regular, 7, 17)

    End Sub

    ''' <summary>
    ''' Prints the bar order slip. It follows the same layout and steps as the kitchen slip, but
    ''' selects lines marked MandarBar instead of MandarCocina.
    ''' </summary>
    Private Sub ComandaBarFormato1(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim rowDetalle As DataRow
        Dim rowTicket As DataRow
        Dim PosY As Integer
        Dim TextoFinal As String

        ' Lines are filtered on MandarBar with ImpresosPendientes above zero. A line flagged for
        ' both kitchen and bar therefore appears on both slips.
        Dim dtDetalle As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion & " And MandarBar= 1 And ImpresosPendientes>0 Order By ID", "", 30, True, True, True)
        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion, "", 30, True, True, True)

        ' With no pending bar lines nothing is drawn on the page.
        If dtDetalle.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim dtMesa As DataTable = CSistema.ExecuteToDataTable("Select * From VTicketMesa Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion, "", 30, True, True, True)


        PosY = 1
        TextoFinal = "--------------------------------------------------------------------------------------------------------------"

        rowDetalle = dtDetalle.Rows(0)
        rowTicket = dtTicket.Rows(0)

        Dim Mesa As String = ""
        Dim Salon As String = ""

        ' The header draws its fields from the first VTicket row and the first pending bar line,
        ' with an extra PosY step after the order line.
        Dim IDMesa As String = rowTicket("Orden").ToString

        'ENCABEZADO
        ImprimirCentrado3NSTAR80(e, "Orden #: " & rowTicket("Orden"), PosY, 0, True, "Arial", FontStyle.Bold, 15, 17)
        PosY += 1
        ImprimirCentrado3NSTAR80(e, "Fecha: " & rowDetalle("Fecha"), PosY, 0, True, "Arial", FontStyle.Bold, 9, 17)

        'MESA SI EXISTE
        If dtMesa.Rows.Count > 0 Then
            Dim rowMesa As DataRow = dtMesa.Rows(0)
            Mesa = rowMesa("Mesa").ToString
            Salon = rowMesa("SalonMesa").ToString
        End If

        ' The hall line and the blank line after it print only when VTicketMesa returned a
        ' non-empty table name.
        If Mesa <> "" Then
            ImprimirCentrado3NSTAR80(e, Salon, PosY, 0, True, "Arial", FontStyle.Regular, 9, 17)
            ImprimirCentrado3NSTAR80(e, "", PosY, 0, True, "Arial", FontStyle.Regular, 9, 17)
        End If

        ImprimirCentrado3NSTAR80(e, rowDetalle("Hora"), PosY, 0, True, "Arial", FontStyle.Bold, 18, 17)

        'NUMERO
        ImprimirCentrado3NSTAR80(e, "", PosY, 0, True, "Arial", FontStyle.Regular, 9, 17)
        ImprimirCentrado3NSTAR80(e, "NRO. TICKET: " & rowDetalle("Numero").ToString & "-" & rowDetalle("IDTerminal").ToString(), PosY, 0, True, "Arial", FontStyle.Bold, 10, 17)
        'CLIENTE
        ImprimirCentrado3NSTAR80(e, "CLIENTE: " & rowDetalle("RazonSocial"), PosY, 0, True, "Arial", FontStyle.Bold, 8, 17)
        ImprimirCentrado3NSTAR80(e, TextoFinal, PosY, 0, True, "Arial", FontStyle.Regular, 7, 17)


        'DETALLE
        rowDetalle = dtDetalle.Rows(0)
        ImprimirTexto3NSTAR80(e, "Cant.    Descripción ", PosY, 0, True, "Arial", 9, FontStyle.Bold, 17)

        For Each rowItem As DataRow In dtDetalle.Rows

            ImprimirTexto3NSTAR80(e, CSistema.FormatoNumero(rowItem("ImpresosPendientes"), True, 2), PosY, 0, False, "Arial", 9, FontStyle.Bold, 17)
            Dim Descripcion As String = rowItem("Descripcion").ToString

            ' Descriptions over 19 characters are split once at character 19, and both parts are
            ' printed at offset 30.
            If Descripcion.Length > 19 Then

                ImprimirTexto3NSTAR80(e, Descripcion.Substring(0, 19), PosY, 30, True, "Arial", 9, FontStyle.Bold, 17)
                ImprimirTexto3NSTAR80(e, Descripcion.Substring(19), PosY, 30, True, "Arial", 9, FontStyle.Bold, 17)
            Else
                ImprimirTexto3NSTAR80(e, Descripcion, PosY, 30, True, "Arial", 9, FontStyle.Bold, 17)
            End If
        Next

        ImprimirCentrado3NSTAR80(e, TextoFinal, PosY, 0, True, "Arial", FontStyle.Regular, 7, 17)

        Dim AuxiliarTexto As String
        ' Only the first pending bar line's observation is printed. It uses the same 19-character
        ' split as the description.
        AuxiliarTexto = rowDetalle("ObservacionTicket").ToString

        If AuxiliarTexto.Length > 0 Then
            If AuxiliarTexto.Length > 19 Then
                ImprimirTexto3NSTAR80(e, "OBS: " & rowDetalle("ObservacionTicket").Substring(0, 19), PosY, 0, True, "Arial", 9, FontStyle.Bold, 17)
                ImprimirTexto3NSTAR80(e, AuxiliarTexto.Substring(19), PosY, 0, True, "Arial", 9, FontStyle.Bold, 17)
            Else
                ImprimirTexto3NSTAR80(e, "OBS: " & rowDetalle("ObservacionTicket").ToString, PosY, 0, True, "Arial", 9, FontStyle.Bold, 17)
            End If
        End If

        ImprimirCentrado3NSTAR80(e, TextoFinal, PosY, 0, True, "Arial", FontStyle.Regular, 7, 17)

    End Sub

    ''' <summary>
    ''' Prints the kitchen slip for 58 mm printers using the ImprimirCentrado58 and ImprimirTexto58
    ''' helpers. These take no font-name or trailing size argument, and the separator rule is
    ''' shorter and drawn at size 6.5.
    ''' </summary>
    Private Sub ComandaCocinaFormato58(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim rowDetalle As DataRow
        Dim rowTicket As DataRow
        Dim PosY As Integer
        Dim TextoFinal As String


        ' Uses the same selection as the 80-column kitchen slip: MandarCocina lines with pending
        ' prints, ordered by ID, for the current transaction and entity.
        Dim dtDetalle As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion & " And MandarCocina= 1 And ImpresosPendientes>0 Order By ID", "", 30, True, True, True)
        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion, "", 30, True, True, True)

        ' Returns before the table query and before any drawing when there is nothing pending for
        ' the kitchen.
        If dtDetalle.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim dtMesa As DataTable = CSistema.ExecuteToDataTable("Select * From VTicketMesa Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion, "", 30, True, True, True)


        PosY = 1
        ' The rule string is shorter than the 80-column version. It is drawn at size 6.5 instead
        ' of 7 so it fits the narrower paper.
        TextoFinal = "---------------------------------------------------------------------------"

        rowDetalle = dtDetalle.Rows(0)
        rowTicket = dtTicket.Rows(0)

        Dim Mesa As String = ""
        Dim Salon As String = ""

        Dim IDMesa As String = rowTicket("Orden").ToString

        'ENCABEZADO
        ImprimirCentrado58(e, "Orden #: " & rowTicket("Orden"), PosY, 0, True, 15, FontStyle.Bold)
        PosY += 1
        ImprimirCentrado58(e, "Fecha: " & rowDetalle("Fecha"), PosY, 0, True, 9, FontStyle.Bold)

        'MESA SI EXISTE
        If dtMesa.Rows.Count > 0 Then
            Dim rowMesa As DataRow = dtMesa.Rows(0)
            Mesa = rowMesa("Mesa").ToString
            Salon = rowMesa("SalonMesa").ToString
        End If

        ' As in the wider layout, the hall is printed only when the table name is non-empty.
        If Mesa <> "" Then
            ImprimirCentrado58(e, Salon, PosY, 0, True, 9, FontStyle.Regular)
            ImprimirCentrado58(e, "", PosY, 0, True, 9, FontStyle.Regular)
        End If

        ImprimirCentrado58(e, rowDetalle("Hora"), PosY, 0, True, 18, FontStyle.Bold)

        'NUMERO
        ImprimirCentrado58(e, "", PosY, 0, True, 9, FontStyle.Regular)
        ImprimirCentrado58(e, "NRO. TICKET: " & rowDetalle("Numero").ToString & "-" & rowDetalle("IDTerminal").ToString(), PosY, 0, True, 10, FontStyle.Bold)
        'CLIENTE
        ImprimirCentrado58(e, "CLIENTE: " & rowDetalle("RazonSocial"), PosY, 0, True, 8, FontStyle.Bold)
        ImprimirCentrado58(e, TextoFinal, PosY, 0, True, 6.5D, FontStyle.Regular)


        'DETALLE
        rowDetalle = dtDetalle.Rows(0)
        ImprimirTexto58(e, "Cant.    Descripción ", PosY, 0, True, 9, FontStyle.Bold)

        ' Each pending line prints its pending count at offset 0 and its description at offset 30.
        ' Descriptions over 19 characters are split once into two lines.
        For Each rowItem As DataRow In dtDetalle.Rows

            ImprimirTexto58(e, CSistema.FormatoNumero(rowItem("ImpresosPendientes"), True, 2), PosY, 0, False, 9, FontStyle.Bold)
            Dim Descripcion As String = rowItem("Descripcion").ToString

            If Descripcion.Length > 19 Then

                ImprimirTexto58(e, Descripcion.Substring(0, 19), PosY, 30, True, 9, FontStyle.Bold)
                ImprimirTexto58(e, Descripcion.Substring(19), PosY, 30, True, 9, FontStyle.Bold)
            Else
                ImprimirTexto58(e, Descripcion, PosY, 30, True, 9, FontStyle.Bold)
            End If
        Next

        ImprimirCentrado58(e, TextoFinal, PosY, 0, True, 6.5D, FontStyle.Regular)

        Dim AuxiliarTexto As String
        ' The observation is taken from the first pending line and split at 19 characters. Only
        ' the first part carries the "OBS: " prefix.
        AuxiliarTexto = rowDetalle("ObservacionTicket").ToString

        If AuxiliarTexto.Length > 0 Then
            If AuxiliarTexto.Length > 19 Then
                ImprimirTexto58(e, "OBS: " & rowDetalle("ObservacionTicket").Substring(0, 19), PosY, 0, True, 9, FontStyle.Bold)
                ImprimirTexto58(e, AuxiliarTexto.Substring(19), PosY, 0, True, 9, FontStyle.Bold)
            Else
                ImprimirTexto58(e, "OBS: " & rowDetalle("ObservacionTicket").ToString, PosY, 0, True, 9, FontStyle.Bold)
            End If
        End If


        ImprimirCentrado58(e, TextoFinal, PosY, 0, True, 6.5D, FontStyle.Regular)

    End Sub


#End Region

#End Region

End Class
