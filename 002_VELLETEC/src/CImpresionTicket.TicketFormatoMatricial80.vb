' Draws an 80-column matrix-printer ticket onto the graphics surface of a PrintPageEventArgs.
' TicketFormatoMatricial80 loads the ticket header, its detail rows and its grouped payment
' methods for the current vgIDEntidad and IDTransaccion. It then prints the header, the item
' table, the totals, the payments, any observation and the footer. Every row is placed by one
' Linea counter passed ByRef to the two helpers here, with y equal to the line spacing times
' Linea, so calls must run in print order. Several values share a line by passing NuevaLinea False
' to every column except the last.
Imports System.Drawing.Printing
Imports System.Drawing

Partial Public Class CImpresionTicket

    ''' <summary>
    ''' Draws Valor centred on x=115, so the X argument is never read, at y = vInterlineado * Linea,
    ''' after cutting Valor to its first 35 characters. With the default spacing of 17 and Linea 4,
    ''' the text lands at y=68. The font, font family and format objects are disposed on each call,
    ''' and Linea advances by one unless NuevaLinea is False.
    ''' </summary>
    Private Sub ImprimirCentradoMatricial80(ByVal e As PrintPageEventArgs,
                              ByVal Valor As String,
                              ByRef Linea As Integer,
                              Optional X As Integer = 0,
                              Optional NuevaLinea As Boolean = True,
                              Optional vFuente As String = "Arial",
                              Optional vEstilo As FontStyle = FontStyle.Regular,
                              Optional vTamaño As Integer = 7,
                              Optional vInterlineado As Integer = 17)
        Dim vEstilos As FontStyle
        Dim fuente_letra As New FontFamily(vFuente)
        Dim Interlineado As Integer = vInterlineado
        vEstilos = vEstilo
        Dim font As New Font(fuente_letra.Name, vTamaño, vEstilos)
        Dim sFormat As New StringFormat()
        sFormat.Alignment = StringAlignment.Center
        sFormat.Trimming = StringTrimming.EllipsisWord
        If Valor.Length > 35 Then
            Valor = Valor.Substring(0, 35)
        End If
        e.Graphics.DrawString(Valor, font, Brushes.Black, 115, Interlineado * Linea, sFormat)
        sFormat.Dispose()
        font.Dispose()
        fuente_letra.Dispose()
        If NuevaLinea = True Then
            Linea = Linea + 1
        End If
    End Sub

    ''' <summary>
    ''' Draws a value right-aligned so that its right edge sits at X, which lets the detail columns
    ''' end on fixed edges at 90, 150, 190 and 245. Unlike the centred helper, this one takes size
    ''' before style, so positional arguments must follow this order.
    ''' </summary>
    Private Sub ImprimirImporteMatricial80(ByVal e As PrintPageEventArgs,
                              ByVal Valor As String,
                              ByRef Linea As Integer,
                              Optional X As Integer = 0,
                              Optional NuevaLinea As Boolean = True,
                              Optional vFuente As String = "Arial",
                              Optional vTamaño As Integer = 7,
                              Optional vEstilo As FontStyle = FontStyle.Regular,
                              Optional vInterlineado As Integer = 17)
        Dim vEstilos As FontStyle

        ' Every value is passed through CSistema.FormatoMoneda here, including strings that
        ' callers already formatted with FormatoMoneda or FormatoNumero, and the percentage with
        ' its trailing %.
        Valor = CSistema.FormatoMoneda(Valor, False)

        Dim fuente_letra As New FontFamily(vFuente)
        Dim Interlineado As Integer = vInterlineado
        vEstilos = vEstilo
        Dim font As New Font(fuente_letra.Name, vTamaño, vEstilos)
        Dim sFormat As New StringFormat()
        sFormat.Alignment = StringAlignment.Far
        e.Graphics.DrawString(Valor, font, Brushes.Black, X, Interlineado * Linea, sFormat)
        sFormat.Dispose()
        font.Dispose()
        fuente_letra.Dispose()
        If NuevaLinea = True Then
            Linea = Linea + 1
        End If
    End Sub

    Private Sub TicketFormatoMatricial80(ByVal e As PrintPageEventArgs)

        Dim dtTicket As DataTable
        ' All three queries filter by entity and transaction. The detail query orders by ID, so
        ' items print in stored order.
        dtTicket = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim dtDetalle As DataTable
        dtDetalle = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)

        Dim dtFormasPago As DataTable
        dtFormasPago = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim LineEnd As String = "-------------------------------------------------------------------------------------------------"

        ' Empresa is only used for its length: its 16 padding spaces make it longer than the
        ' single-line name and RUC text printed below, and that length decides between one line
        ' and two.
        Dim Empresa As String = vgLicenciaOtorgadoRazonSocial & "                - RUC: " & vgLicenciaOtorgadoRUC


        Dim Linea As Integer = 1


        ' Nothing is printed when the ticket has no detail rows. Otherwise the first ticket row is
        ' assumed to exist.
        If dtDetalle.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim Ticket As DataRow
        Ticket = dtTicket.Rows(0)

        'ENCABEZADO
        If IsDBNull(vgConfiguracionesTPV("ImprimirDatoEmpresaTicket")) = True Then
            ' A DBNull setting is treated as True and written back into the shared
            ' vgConfiguracionesTPV row, so later reads also see True.
            vgConfiguracionesTPV("ImprimirDatoEmpresaTicket") = True
        End If

        ' When the company block is turned off, the header shows the ticket number in bold instead
        ' of the name and tax data.
        If vgConfiguracionesTPV("ImprimirDatoEmpresaTicket") = True Then
            ' Entity 135 gets a fixed name block: one left-aligned line at size 8, then two
            ' centred lines at size 11. Other entities print the licensee trade name.
            If vgIDEntidad = 135 Then
                ImprimirTextoMatricial80(e, "LA BOTTEGA", Linea, 5, True, "Arial", 8, 11, FontStyle.Regular)
                ImprimirCentradoMatricial80(e, "CUCINA", Linea, , True, "Arial", , 11, 17)
                ImprimirCentradoMatricial80(e, "ROMANA", Linea, , True, "Arial", , 11, 17)
            Else
                ImprimirCentradoMatricial80(e, vgLicenciaOtorgadoNombreFantasia, Linea, , True, "Arial", , 8, 17)
            End If

            ' Above 35 characters the centred helper would truncate the text, so the name and RUC
            ' go on separate size-8 lines. Otherwise they share one size-7 line.
            If Empresa.Length > 35 Then
                ImprimirCentradoMatricial80(e, vgLicenciaOtorgadoRazonSocial, Linea, , True, "Arial", , 8, 17)
                ImprimirCentradoMatricial80(e, "RUC: " & vgLicenciaOtorgadoRUC, Linea, , True, "Arial", , 8, 17)
            Else
                ImprimirCentradoMatricial80(e, vgLicenciaOtorgadoRazonSocial & " - RUC: " & vgLicenciaOtorgadoRUC, Linea, , True, "Arial", , 7, 17)
            End If

        Else
            ImprimirCentradoMatricial80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(Ticket("Numero")), Linea, , True, "Arial", FontStyle.Bold, 9, 17)
        End If

        ' Entity 150 prints a fixed two-line address, while other entities print the licensee
        ' address.
        If vgIDEntidad = 150 Then
            ImprimirCentradoMatricial80(e, "Avda. Ejemplo 123 esq.", Linea, , True, "Arial", , 8, 17)
            ImprimirCentradoMatricial80(e, "Calle Modelo (Centro Comercial)", Linea, , True, "Arial", , 8, 17)
        Else
            ImprimirCentradoMatricial80(e, vgLicenciaOtorgadoDireccion, Linea, , True, "Arial", , 8, 17)
        End If

        ImprimirCentradoMatricial80(e, "Tel: " & vgConfiguracionesTPV("TelefonoTicket"), Linea, , True, "Arial", , 8, 17)

        'DATOS EMPRESA        
        ImprimirTextoMatricial80(e, LineEnd, Linea, 5, True, "Arial", 8, 17, FontStyle.Regular)

        'DATOS TICKET
        ImprimirTextoMatricial80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(Ticket("Numero")), Linea, 5, True, "Arial", 8, 17, FontStyle.Bold)
        ImprimirTextoMatricial80(e, "Fecha: " & Ticket("Fecha") & "   -   Hora: " & Ticket("Hora"), Linea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, "Cliente: " & Ticket("Cliente"), Linea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ' The stored state Pendiente is printed as a longer wording, and any other state prints as
        ' stored.
        If Ticket("Estado").ToString = "Pendiente" Then
            ImprimirTextoMatricial80(e, "Estado: Pendiente de Cobro", Linea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        Else
            ImprimirTextoMatricial80(e, "Estado: " & Ticket("Estado"), Linea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        End If
        ImprimirTextoMatricial80(e, LineEnd, Linea, 5, True, "Arial", 8, 17, FontStyle.Regular)

        '------------------------------------------------------------------------
        ''DETALLE
        '------------------------------------------------------------------------

        Dim dr, rowFormasPago As DataRow
        Dim CodigoBarra As String
        Dim Porcentaje As String

        dr = dtDetalle.Rows(0)

        ImprimirTextoMatricial80(e, "Descripcion", Linea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ' The two heading rows mirror the two printed rows per item: the description on its own
        ' line, then the code and the numeric columns.
        ImprimirTextoMatricial80(e, "Cod. Barra    Cant.      Pr.Unit.    Desc.       Total", Linea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, LineEnd, Linea, 5, True, "Arial", 8, 17, FontStyle.Regular)

        For Each dr In dtDetalle.Rows
            ImprimirTextoMatricial80(e, dr("Descripcion"), Linea, 5, True, "Arial", 8, 17, FontStyle.Regular)

            CodigoBarra = dr("CodigoBarra").ToString
            ' Codes longer than 8 characters keep only their last 7 after an asterisk, so a
            ' 13-character code 7791234567890 prints as *4567890.
            If CodigoBarra.Length > 8 Then
                CodigoBarra = "*" & CodigoBarra.Substring(CodigoBarra.Length - 7, 7)
            End If

            ' Only the Total column advances Linea, so the code, quantity, unit price, discount
            ' and total all share one row.
            ImprimirTextoMatricial80(e, CodigoBarra, Linea, 0, False, "Arial", 8, 17, FontStyle.Regular)
            ImprimirImporteMatricial80(e, CSistema.FormatoNumero(dr("Cantidad"), True, 2), Linea, 90, False, "Arial", 8, , 17)
            ImprimirImporteMatricial80(e, CSistema.FormatoMoneda(dr("PrecioUnitario"), False), Linea, 150, False, "Arial", 8, , 17)

            Porcentaje = CSistema.FormatoNumero(dr("PorcentajeDescuento"), True, 2)
            Porcentaje = Porcentaje & "%"

            ImprimirImporteMatricial80(e, Porcentaje, Linea, 190, False, "Arial", 8, , 17)
            ImprimirImporteMatricial80(e, CSistema.FormatoMoneda(dr("Total"), False), Linea, 245, True, "Arial", 8, , 17)
        Next

        'Formas de Pago
        ImprimirTextoMatricial80(e, LineEnd, Linea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ' The TOTAL label keeps the row so the bold amount prints beside it, and the amount call
        ' then advances Linea.
        ImprimirTextoMatricial80(e, "TOTAL: ", Linea, 5, False, "Arial", 8, 17, FontStyle.Regular)
        ImprimirImporteMatricial80(e, CSistema.FormatoMoneda(Ticket("Total"), False), Linea, 245, True, "Arial", 8, FontStyle.Bold, 17)

        For Each rowFormasPago In dtFormasPago.Rows
            Dim FormaPagoNombre, Cifra As String
            FormaPagoNombre = rowFormasPago("FormaPago").ToString & ": "
            Cifra = CSistema.FormatoMoneda(rowFormasPago("Importe"), False)
            ' Both the label and the amount keep the row, so Linea is advanced by hand before each
            ' payment's separator.
            ImprimirTextoMatricial80(e, FormaPagoNombre, Linea, 5, False, "Arial", 8, 17, FontStyle.Regular)
            ImprimirImporteMatricial80(e, Cifra, Linea, 245, False, "Arial", 8, , 17)
            Linea = Linea + 1
            ImprimirTextoMatricial80(e, LineEnd, Linea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        Next


        If Ticket("Observacion").ToString IsNot Nothing Then
            If Ticket("Observacion").ToString.Length > 0 Then
                ' Each payment row ends with a separator. With no payments, one is added here so
                ' the observation does not sit directly under the TOTAL row.
                If dtFormasPago.Rows.Count = 0 Then
                    ImprimirTextoMatricial80(e, LineEnd, Linea, 5, True, "Arial", 8, 17, FontStyle.Regular)
                End If
                ImprimirTextoMatricial80(e, "Observación: " & Ticket("Observacion"), Linea, 5, True, "Arial", 8, 17, FontStyle.Regular)
            End If
        End If

        ImprimirTextoMatricial80(e, LineEnd, Linea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ImprimirCentradoMatricial80(e, "Comprobante no valido para el IVA", Linea, , True, "Arial", , 8, 17)
        ImprimirCentradoMatricial80(e, "### GRACIAS POR SU PREFERENCIA ###", Linea, , True, "Arial", , 8, 17)
        ' Same DBNull-to-True default as the company setting, written back into the shared
        ' configuration.
        If IsDBNull(vgConfiguracionesTPV("ImprimirSistema")) = True Then
            vgConfiguracionesTPV("ImprimirSistema") = True
        End If

        ' The two promotional footer lines print only while this setting is True.
        If vgConfiguracionesTPV("ImprimirSistema") = True Then
            ImprimirCentradoMatricial80(e, "### Usamos TELMEDOR TPV ###", Linea, , True, "Arial", , 8, 17)
            ImprimirCentradoMatricial80(e, "www.sistema-ventas.example", Linea, , True, "Arial", , 8, 17)
        Else

        End If

        ImprimirTextoMatricial80(e, LineEnd, Linea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ' An empty row is drawn after the closing separator, advancing Linea once more.
        ImprimirTextoMatricial80(e, "", Linea, 5, True, "Arial", 8, 17, FontStyle.Regular)

    End Sub

End Class
