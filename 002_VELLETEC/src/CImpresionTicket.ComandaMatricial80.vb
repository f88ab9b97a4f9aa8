' Draws 80 mm matrix-printer pages onto a PrintPageEventArgs surface: kitchen and bar order slips
' built from the ticket views for the current vgIDEntidad and IDTransaccion, and a restock report
' built from the dtDetalle table. Each slip method runs its queries, then prints a header, a
' quantity/description grid and the ticket observation. The vertical position is a running line
' counter that each print call receives. The Generic helpers turn that counter into a y coordinate
' by multiplying it by a spacing value, and they advance it by reference when NuevaLinea is True,
' so callers keep one counter across calls.
Imports System.Drawing.Printing
Partial Public Class CImpresionTicket

#Region "Formato Matricial 80mm"

    ''' <summary>
    ''' Prints the kitchen slip using only detail rows flagged MandarCocina that still have pending
    ''' prints, in ID order. The header fields (date, time, ticket number, client, observation) come
    ''' from the first detail row. The order number comes from VTicket.
    ''' </summary>
    Private Sub ComandaCocinaMatricial80(ByVal e As PrintPageEventArgs)
        With CSistema
            Dim dtItem As DataTable = .ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion & " And MandarCocina= 1 And ImpresosPendientes>0 Order By ID")
            Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion)

            ' When nothing is pending for the kitchen, the method returns before any drawing, so
            ' the page stays blank.
            If dtItem.Rows.Count = 0 Then Exit Sub

            Dim dtMesa As DataTable = CSistema.ExecuteToDataTable("Select * From VTicketMesa Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion)
            ' The line counter starts at 1, so the first text sits one line-height below the top
            ' edge rather than at y = 0.
            Dim vLineas As Integer = 1
            Dim vSeparador As String = "--------------------------------------------------------------------------------------------------------------"
            Dim vRowItem As DataRow = dtItem.Rows(0)
            Dim vRowTicket As DataRow = dtTicket.Rows(0)
            Dim vMesa As String = ""
            Dim vSalon As String = ""
            Dim vOrden As String = vRowTicket!Orden.ToString
            ImprimirCentradoMatricial80(e, "ORDEN #: " & CSistema.FormatCincoDigito(vRowTicket!Orden), vLineas,, True,, FontStyle.Bold, 15)
            ' This extra increment adds one more line after the order number.
            vLineas = vLineas + 1
            ImprimirCentradoMatricial80(e, "FECHA: " & vRowItem!Fecha, vLineas,, True,, FontStyle.Bold, 9)
            ' Only the first VTicketMesa row is read; a ticket with no table row keeps vMesa empty
            ' and skips the salon block below.
            If dtMesa.Rows.Count > 0 Then
                Dim vRowMesa As DataRow = dtMesa.Rows(0)
                vMesa = vRowMesa!Mesa.ToString
                vSalon = vRowMesa!SalonMesa.ToString
            End If

            ' The table value is used only as this test; the salon name is what gets printed,
            ' followed by an empty centred string.
            If vMesa <> "" Then
                ImprimirCentradoMatricial80(e, vSalon,
                                                  vLineas,,
                                                  True)

                ImprimirCentradoMatricial80(e, "",
                                                  vLineas,,
                                                  True)
            End If
            ImprimirCentradoMatricial80(e, vRowItem!HORA, vLineas,,
                                      True,,
                                      FontStyle.Bold,
                                      18)
            ImprimirCentradoMatricial80(e, "", vLineas,, True)

            ImprimirCentradoMatricial80(e, "NRO. TICKET: " & vRowItem!Numero.ToString & "-" & vRowItem!IDTerminal.ToString, vLineas,,
                                      True,,
                                      FontStyle.Bold,
                                      10)
            ImprimirCentradoMatricial80(e, "CLIENTE: " & vRowItem!RazonSocial,
                                      vLineas,,
                                      True,,
                                      FontStyle.Bold,
                                      8)
            ImprimirTextoMatricial80(e, vSeparador, vLineas, 5, True)
            Dim vRow As DataRow = dtItem.Rows(0)
            ' The quantity header is printed with False so the description header that follows
            ' lands on the same line, at x = 50.
            ImprimirTextoMatricial80(e, "CANT.", vLineas, 0, False,, 9, , FontStyle.Bold)
            ImprimirTextoMatricial80(e, "DESCRIPCION", vLineas, 50, True,, 9, , FontStyle.Bold)
            ImprimirTextoMatricial80(e, vSeparador, vLineas, 5, True)
            For Each vItem As DataRow In dtItem.Rows
                ' The quantity column shows ImpresosPendientes, the units still to be sent, not
                ' the line's full quantity. It is printed with False so the description shares its
                ' line.
                ImprimirTextoMatricial80(e, CSistema.FormatoNumero(vItem!ImpresosPendientes.ToString, True, 2), vLineas, 0, False, , 9, , FontStyle.Bold)
                Dim vDescripcion As String = vItem!Descripcion.ToString
                ' Descriptions longer than 25 characters are split once. For a 40-character name,
                ' characters 1–25 print on one line and the remaining 15 on the next. The
                ' remainder is not split again, and a name of exactly 25 characters stays on one
                ' line.
                Dim vSeparar As Integer = 25
                If vDescripcion.Length > vSeparar Then
                    ImprimirTextoMatricial80(e, vDescripcion.Substring(0, vSeparar), vLineas, 50,
                                          True, , 9, , FontStyle.Bold)
                    ImprimirTextoMatricial80(e, vDescripcion.Substring(vSeparar), vLineas, 50,
                                          True, , 9, , FontStyle.Bold)
                Else
                    ImprimirTextoMatricial80(e, vDescripcion, vLineas, 50,
                                          True, , 9, , FontStyle.Bold)
                End If

            Next

            ImprimirTextoMatricial80(e, vSeparador, vLineas, 5, True)

            ' The observation is read from the first detail row, so it is printed once per slip
            ' rather than once per item.
            Dim vObservacion As String = vRowItem!ObservacionTicket.ToString
            Dim vSeparo As Integer = 35
            ' Observations over 35 characters are split once. For a 50-character text, "OBS: "
            ' plus the first 35 characters go on one line and the last 15 on the next, without the
            ' prefix.
            If vObservacion.Length > vSeparo Then
                ImprimirTextoMatricial80(e, "OBS: " & vRowItem!ObservacionTicket.Substring(0, vSeparo), vLineas, 0, True)
                ImprimirTextoMatricial80(e, vObservacion.Substring(vSeparo), vLineas, 0, True)

            Else
                ImprimirTextoMatricial80(e, "OBS: " & vRowItem!ObservacionTicket.ToString, vLineas, 0, True)

            End If
            ImprimirTextoMatricial80(e, vSeparador, vLineas, 5, True)
        End With

    End Sub
    ''' <summary>
    ''' Builds the bar slip with the same layout and steps as the kitchen slip. The only difference
    ''' is that items are selected by MandarBar, so a ticket can produce both slips, and each skips
    ''' printing when it has no pending rows.
    ''' </summary>
    Private Sub ComandaBarMatricial80(ByVal e As PrintPageEventArgs)
        With CSistema
            Dim dtItem As DataTable = .ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion & " And MandarBar= 1 And ImpresosPendientes>0 Order By ID")
            Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion)

            ' Returns without drawing when no bar items are pending.
            If dtItem.Rows.Count = 0 Then Exit Sub

            Dim dtMesa As DataTable = CSistema.ExecuteToDataTable("Select * From VTicketMesa Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion)
            Dim vLineas As Integer = 1
            Dim vSeparador As String = "--------------------------------------------------------------------------------------------------------------"
            Dim vRowItem As DataRow = dtItem.Rows(0)
            Dim vRowTicket As DataRow = dtTicket.Rows(0)
            Dim vMesa As String = ""
            Dim vSalon As String = ""
            Dim vOrden As String = vRowTicket!Orden.ToString
            ImprimirCentradoMatricial80(e, "ORDEN #: " & CSistema.FormatCincoDigito(vRowTicket!Orden), vLineas,, True,, FontStyle.Bold, 15)
            ' Adds one line of space under the order number, as the kitchen slip does.
            vLineas = vLineas + 1
            ImprimirCentradoMatricial80(e, "FECHA: " & vRowItem!Fecha, vLineas,, True,, FontStyle.Bold, 9)
            If dtMesa.Rows.Count > 0 Then
                Dim vRowMesa As DataRow = dtMesa.Rows(0)
                vMesa = vRowMesa!Mesa.ToString
                vSalon = vRowMesa!SalonMesa.ToString
            End If

            ' As on the kitchen slip, the salon name and a blank centred line print only when the
            ' first table row has a non-empty Mesa value.
            If vMesa <> "" Then
                ImprimirCentradoMatricial80(e, vSalon,
                                                  vLineas,,
                                                  True)

                ImprimirCentradoMatricial80(e, "",
                                                  vLineas,,
                                                  True)
            End If
            ImprimirCentradoMatricial80(e, vRowItem!HORA, vLineas,,
                                      True,,
                                      FontStyle.Bold,
                                      18)
            ImprimirCentradoMatricial80(e, "", vLineas,, True)

            ImprimirCentradoMatricial80(e, "NRO. TICKET: " & vRowItem!Numero.ToString & "-" & vRowItem!IDTerminal.ToString, vLineas,,
                                      True,,
                                      FontStyle.Bold,
                                      10)
            ImprimirCentradoMatricial80(e, "CLIENTE: " & vRowItem!RazonSocial,
                                      vLineas,,
                                      True,,
                                      FontStyle.Bold,
                                      8)
            ImprimirTextoMatricial80(e, vSeparador, vLineas, 5, True)
            Dim vRow As DataRow = dtItem.Rows(0)
            ImprimirTextoMatricial80(e, "CANT.", vLineas, 0, False,, 9, , FontStyle.Bold)
            ImprimirTextoMatricial80(e, "DESCRIPCION", vLineas, 50, True,, 9, , FontStyle.Bold)
            ImprimirTextoMatricial80(e, vSeparador, vLineas, 5, True)
            For Each vItem As DataRow In dtItem.Rows
                ' Pending units are printed on the same line as the description that follows.
                ImprimirTextoMatricial80(e, CSistema.FormatoNumero(vItem!ImpresosPendientes.ToString, True, 2), vLineas, 0, False, , 9, , FontStyle.Bold)
                Dim vDescripcion As String = vItem!Descripcion.ToString
                Dim vSeparar As Integer = 25
                ' Applies the same single split at 25 characters as the kitchen slip.
                If vDescripcion.Length > vSeparar Then
                    ImprimirTextoMatricial80(e, vDescripcion.Substring(0, vSeparar), vLineas, 50,
                                          True, , 9, , FontStyle.Bold)
                    ImprimirTextoMatricial80(e, vDescripcion.Substring(vSeparar), vLineas, 50,
                                          True, , 9, , FontStyle.Bold)
                Else
                    ImprimirTextoMatricial80(e, vDescripcion, vLineas, 50,
                                          True, , 9, , FontStyle.Bold)
                End If

            Next

            ImprimirTextoMatricial80(e, vSeparador, vLineas, 5, True)

            Dim vObservacion As String = vRowItem!ObservacionTicket.ToString
            Dim vSeparo As Integer = 35
            ' Applies the same 35-character split as the kitchen slip, with "OBS: " only on the
            ' first line.
            If vObservacion.Length > vSeparo Then
                ImprimirTextoMatricial80(e, "OBS: " & vRowItem!ObservacionTicket.Substring(0, vSeparo), vLineas, 0, True)
                ImprimirTextoMatricial80(e, vObservacion.Substring(vSeparo), vLineas, 0, True)

            Else
                ImprimirTextoMatricial80(e, "OBS: " & vRowItem!ObservacionTicket.ToString, vLineas, 0, True)

            End If
            ImprimirTextoMatricial80(e, vSeparador, vLineas, 5, True)
        End With

    End Sub

    ''' <summary>
    ''' Prints the "REPOSICION" report from dtDetalle with one row per article: suggested quantity,
    ''' shortened barcode, description and unit cost, followed by totals. Direct DrawString calls
    ''' place text at pixel heights held in Alto. The Matricial80 helpers place rows by the line
    ''' index in vLinea, so the two counters are converted from one to the other at two points.
    ''' </summary>
    Private Sub CompraSugeridaMatricial80(ByVal e As PrintPageEventArgs)
        Dim Fuente8 = New Font("Consolas", 10, FontStyle.Regular)
        Dim Fuente7 = New Font("Consolas", 7, FontStyle.Regular)
        Dim Fuente10 = New Font("Consolas", 10, FontStyle.Bold)
        Dim brush = New SolidBrush(System.Drawing.Color.Black)
        Dim Alto As Integer = 0
        ' Separator lines are 37 repeated characters wide.
        Dim Ancho As Integer = 37
        Dim Nombre As String = vgLicenciaOtorgadoNombreFantasia
        Dim Titulo As String = "REPOSICION"
        Dim Fecha As String = Now.ToShortDateString
        Dim Hora As String = Now.ToShortTimeString
        Dim Operador As String = vgUsuario
        ' Each header line advances Alto by 20 pixels. After the name, title, date, user,
        ' separator, column headings and a second separator, plus one extra step, Alto is 160.
        e.Graphics.DrawString(Nombre, Fuente10, brush, 5, Alto)
        Alto += 20
        e.Graphics.DrawString(Titulo, Fuente8, brush, 0, Alto)
        Alto += 20
        e.Graphics.DrawString("FECHA: " & Fecha & " HORA: " & Hora, Fuente7, brush, 0, Alto)
        Alto += 20
        e.Graphics.DrawString("USUARIO: " & Operador, Fuente7, brush, 0, Alto)
        Alto += 20
        e.Graphics.DrawString(New String("-"c, Ancho), Fuente8, brush, 0, Alto)
        Alto += 20
        e.Graphics.DrawString("CANT.", Fuente7, brush, 0, Alto)
        ' Column headings are placed by pixel x, in the order quantity, code, description and unit
        ' cost.
        e.Graphics.DrawString("COD.", Fuente7, brush, 38, Alto)
        e.Graphics.DrawString("DESC.", Fuente7, brush, 80, Alto)
        e.Graphics.DrawString("COSTO UNI.", Fuente7, brush, 230, Alto)
        Dim Cantidad As Integer
        Dim Items As Integer
        Alto += 20
        e.Graphics.DrawString(New String("-"c, Ancho), Fuente8, brush, 0, Alto)
        Alto += 20
        Cantidad = 0
        Items = 0
        Alto += 20
        Dim vLinea As Integer = CInt(Alto / 20)
        Dim vType As Integer = 7

        For Each row As DataRow In dtDetalle.Rows
            ' The printed quantity goes through CInt before formatting with no decimals, so a
            ' fractional suggestion is rounded to a whole number on the slip.
            Dim cant As String = CInt(row("Sugerido")).ToString("N0")
            Dim Codigo As String = row("CodigoBarra").ToString
            ' Codes longer than 6 characters keep only their last 6, marked with an asterisk; for
            ' example, a 13-digit barcode ending in 567890 prints as "*567890".
            If Codigo.Length > 6 Then
                Codigo = "*" & Codigo.Substring(Codigo.Length - 6)
            End If
            Dim Producto As String = row("Producto").ToString
            ' Names over 27 characters are cut to 27 and end in "-" to show the cut, so the
            ' description column never exceeds 28 characters.
            If Producto.Length > 27 Then
                Producto = Producto.Substring(0, 27) & "-"
            End If
            Dim Unitario As Double = CDbl(row("Costo Uni."))
            Dim Precio As String = Unitario.ToString("N0")
            ' Quantity and cost go through the Importe helper, and code and name through the Texto
            ' helper. Every call passes False, so all four share vLinea, which is advanced by hand
            ' below.
            ImprimirImporteMatricial80(e, cant, vLinea, 20, False, , vType, , 17)
            ImprimirTextoMatricial80(e, Codigo, vLinea, 25, False, , 7, 17)
            ImprimirTextoMatricial80(e, Producto, vLinea, 70, False, , 7, 17)
            ImprimirImporteMatricial80(e, Precio, vLinea, 290, False, , vType, , 17)
            ' Alto advances 17 per row so that the closing separator drawn by pixel lands below
            ' the last row. With 3 rows, it ends at 160 + 51 = 211.
            Alto += 17
            vLinea = vLinea + 1
            ' Cantidad adds the same rounded whole quantities that were printed. Items counts
            ' rows, which the footer shows as distinct articles.
            Cantidad += CInt(row("Sugerido"))
            Items += 1
        Next

        e.Graphics.DrawString(New String("-"c, Ancho), Fuente8, brush, 0, Alto)
        Alto += 20
        ' After the rows, the line index is recalculated from pixels using 17 per line. With 3
        ' rows, Alto is 231 here and CInt(231 / 17) rounds 13.59 to 14.
        vLinea = CInt(Alto / 17)
        ' The total adds each row's unit cost times its suggested quantity, converting the
        ' "Costo Uni." column as the row loop above does rather than reading it as stored.
        Dim VentaTotal As Decimal = dtDetalle.AsEnumerable().Sum(Function(row2) CDec(row2("Sugerido")) * CDec(row2("Costo Uni.")))
        e.Graphics.DrawString("TOTAL: ", Fuente10, brush, 0, Alto)
        ' Each total pairs a pixel-placed label with a value placed by line index. The two are
        ' advanced together, 20 pixels and one line at a time.
        ImprimirImporteMatricial80(e, VentaTotal.ToString("N0"), vLinea, 290, False, , 8, FontStyle.Bold, 17)
        Alto += 20
        vLinea = vLinea + 1
        e.Graphics.DrawString("TOTAL ARTÍCULOS DIF: ", Fuente7, brush, 0, Alto)
        ImprimirImporteMatricial80(e, Items.ToString, vLinea, 290, False, , 8, FontStyle.Bold, 17)
        Alto += 20
        vLinea = vLinea + 1
        e.Graphics.DrawString("TOTAL CANTIDAD: ", Fuente7, brush, 0, Alto)
        ImprimirImporteMatricial80(e, Cantidad.ToString("N0"), vLinea, 290, False, , 8, FontStyle.Bold, 17)
        Alto += 20
        vLinea = vLinea + 1
        e.Graphics.DrawString(New String("="c, Ancho), Fuente8, brush, 0, Alto)
        Alto += 20
        ' The fonts and brush created at the top are released once the page is drawn.
        Fuente8.Dispose()
        Fuente7.Dispose()
        Fuente10.Dispose()
        brush.Dispose()
    End Sub

    ''' <summary>
    ''' Draws left-aligned text with its top-left corner at (X, vInterlineado × Linea). With Linea 3
    ''' and the default 17, the text starts at y = 51. A True NuevaLinea moves the caller's counter
    ''' to the next line.
    ''' </summary>
    Private Sub ImprimirTextoGeneric(ByVal e As PrintPageEventArgs,
                                     ByVal Valor As String,
                                     ByRef Linea As Integer,
                                     Optional X As Integer = 5,
                                     Optional NuevaLinea As Boolean = True,
                                     Optional vFuente As String = "Arial",
                                     Optional vTamaño As Integer = 8,
                                     Optional vInterlineado As Integer = 17)

        Dim miFuenteFamilia As New FontFamily(vFuente)
        Dim miMedidaVertical As Integer = vInterlineado
        Dim miFuenteEstilo As New FontStyle()
        miFuenteEstilo = FontStyle.Regular
        ' The font is built from the family's resolved name in regular style. Both the font and
        ' the family are disposed after drawing.
        Dim miFuente As New Font(miFuenteFamilia.Name, vTamaño, miFuenteEstilo)
        e.Graphics.DrawString(Valor, miFuente, Brushes.Black, X, miMedidaVertical * Linea)
        miFuente.Dispose()
        miFuenteFamilia.Dispose()
        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' Works like ImprimirTextoGeneric, but right-aligns the value so that it ends at X. This makes
    ''' amounts of different lengths line up on their last digit.
    ''' </summary>
    Private Sub ImprimirImporteGeneric(ByVal e As PrintPageEventArgs,
                                       ByVal Valor As String,
                                       ByRef Linea As Integer,
                                       Optional X As Integer = 5,
                                       Optional NuevaLinea As Boolean = True,
                                       Optional vFuente As String = "Arial",
                                       Optional vTamaño As Integer = 8,
                                       Optional vInterlineado As Integer = 17)

        Dim miFuenteFamilia As New FontFamily(vFuente)
        Dim miMedidaVertical As Integer = vInterlineado
        Dim miFuenteEstilo As New FontStyle()
        miFuenteEstilo = FontStyle.Regular
        Dim miFuente As New Font(miFuenteFamilia.Name, vTamaño, miFuenteEstilo)
        Dim format As New System.Drawing.StringFormat
        ' With a point origin, Far alignment makes X the right edge of the text instead of its
        ' left edge.
        format.Alignment = System.Drawing.StringAlignment.Far
        e.Graphics.DrawString(Valor, miFuente, Brushes.Black, X, miMedidaVertical * Linea, format)
        format.Dispose()
        miFuente.Dispose()
        miFuenteFamilia.Dispose()
        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' Draws centred text at a fixed line spacing of 17, with no spacing parameter. The text is
    ''' centred on x = 115, whatever X is passed.
    ''' </summary>
    Private Sub ImprimirCentradoGeneric(ByVal e As PrintPageEventArgs,
                               ByVal Valor As String,
                               ByRef Linea As Integer,
                               Optional X As Integer = 5,
                               Optional NuevaLinea As Boolean = True,
                               Optional vFuente As String = "Arial",
                               Optional vTamaño As Integer = 8)

        Dim miFuenteFamilia As New FontFamily(vFuente)
        Dim miMedidaVertical As Integer = 17
        Dim miFuenteEstilo As New FontStyle()
        miFuenteEstilo = FontStyle.Regular
        Dim miFuente As New Font(miFuenteFamilia.Name, vTamaño, miFuenteEstilo)
        Dim _format As New StringFormat
        _format.Alignment = StringAlignment.Center
        _format.Trimming = StringTrimming.EllipsisWord
        ' Text longer than 35 characters is cut to its first 35 before drawing; for example, a
        ' 40-character value loses its last 5.
        If Valor.Length > 35 Then
            Valor = Valor.Substring(0, 35)
        End If

        e.Graphics.DrawString(Valor, miFuente, Brushes.Black, 115, miMedidaVertical * Linea, _format)
        _format.Dispose()
        miFuente.Dispose()
        miFuenteFamilia.Dispose()
        ' As in the other Generic helpers, the caller's line counter advances only when NuevaLinea
        ' is True.
        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub


#End Region

End Class
