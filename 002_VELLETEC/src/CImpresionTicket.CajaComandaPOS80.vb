' Draws two receipt layouts onto a print page, each from rows queried for the current entity
' (vgIDEntidad) and transaction (IDTransaccion): a cash-register closing report and a kitchen
' order slip. Neither method draws directly; both pass text, x position, font and size to the
' shared helpers ImprimirTextoPOS80, ImprimirCentradoPOS80 and ImprimirImportePOS80, threading one
' Integer Y through every call as the vertical position. Within a method the Boolean argument is
' True on the last call for a printed line and False on the earlier pieces of that same line, so
' lines can be assembled from several calls at different x positions. Each method fetches its data
' first and then prints top to bottom in a fixed order.
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports DevExpress.XtraPrinting

Partial Public Class CImpresionTicket

    ''' <summary>
    ''' Prints the closing report: a header and cash-register details, a summary block, totals by
    ''' payment form, individual movements, an optional list of products sold, and a signature
    ''' footer. Every amount column uses LineaImporteTotal so the sections line up.
    ''' </summary>
    Private Sub CajaPOS80(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim Registro As DataRow
        ' The register row is read as Rows(0), so this view must return at least one row for the
        ' transaction. All four tables are fetched before anything is drawn, including the
        ' products table that is printed only if the user agrees below.
        Dim dtRegistro As DataTable = CSistema.ExecuteToDataTable("Select * From VCaja Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtFormasPago As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaFormaPago @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)
        Dim dtProductos As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaProducto @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)
        Dim dtMovimientos As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaMovimiento @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 500, True, True, True)

        Registro = dtRegistro.Rows(0)

        Dim Y As Integer = 1
        Dim Raya As String = "------------------------------------------------------"
        Dim LineaImporteTotal = 280
        ' Used only for its length. The 16 padding spaces plus " - RUC: " make the test stricter
        ' than the single line that is printed: a 3-character name with a 7-character RUC gives 33
        ' and fits on one line, while a 10-character name with an 8-character RUC gives 41 and is
        ' split into two lines.
        Dim RazonSocial As String = vgLicenciaOtorgadoRazonSocial & "                - RUC: " & vgLicenciaOtorgadoRUC

        If RazonSocial.Length > 35 Then
            ' The long-name branch prints the name in Arial and the RUC on its own line; the other
            ' branch joins them with " - RUC: " and no padding.
            ImprimirCentradoPOS80(e, vgLicenciaOtorgadoRazonSocial, Y, 0, True, "Arial", FontStyle.Regular, 11, 13)
            ImprimirCentradoPOS80(e, "RUC: " & vgLicenciaOtorgadoRUC, Y, 0, True, "Ticketing", FontStyle.Regular, 11, 13)
        Else
            ImprimirCentradoPOS80(e, vgLicenciaOtorgadoRazonSocial & " - RUC: " & vgLicenciaOtorgadoRUC, Y, 0, True, "Ticketing", FontStyle.Regular, 11, 13)
        End If

        ImprimirCentradoPOS80(e, vgLicenciaOtorgadoDireccion, Y, 0, True, "Ticketing", FontStyle.Regular, 8, 13)

        ImprimirCentradoPOS80(e, "CIERRE DE CAJA", Y, 0, True, "Ticketing", FontStyle.Bold, 8, 13)

        ImprimirTextoPOS80(e, "COMPROBANTE: " & Registro("Comprobante").ToString(), Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirTextoPOS80(e, "APERTURA: " & CDate(Registro("FechaApertura").ToString()).ToShortDateString() & "  " & Registro("HoraApertura").ToString(), Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirTextoPOS80(e, "USUARIO: " & Registro("Usuario").ToString(), Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirTextoPOS80(e, "LOCAL: " & Registro("CodigoSucursal").ToString() & "-" & Registro("Terminal").ToString(), Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ' When FechaCierre does not parse as a date, the register is treated as still open and
        ' "Pendiente" is printed instead of a closing date and time.
        If IsDate(Registro("FechaCierre").ToString()) = True Then
            ImprimirTextoPOS80(e, "CIERRE: " & CDate(Registro("FechaCierre").ToString()).ToShortDateString() & "  " & Registro("HoraCierre").ToString(), Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        Else
            ImprimirTextoPOS80(e, "CIERRE: Pendiente", Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        End If

        ImprimirTextoPOS80(e, Raya, Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirTextoPOS80(e, "RESUMEN", Y, 5, True, "Ticketing", 8, 13, FontStyle.Bold)
        ImprimirTextoPOS80(e, Raya, Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        'Resumen
        ImprimirTextoPOS80(e, "IMPORTE INICIAL", Y, 2, False, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirTextoPOS80(e, ":", Y, 140, False, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirImportePOS80(e, CSistema.FormatoMoneda(Registro("ImporteApertura").ToString, False), Y, LineaImporteTotal, True, "Ticketing", 8, FontStyle.Regular, 13)

        ImprimirTextoPOS80(e, "TOTAL ENTRADA", Y, 2, False, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirTextoPOS80(e, ":", Y, 140, False, "Ticketing", 8, 13, FontStyle.Regular)
        ' Entries are underlined, and the next call prints the opening amount combined with the
        ' entry total beneath them as a subtotal line.
        ImprimirImportePOS80(e, CSistema.FormatoMoneda(Registro("TotalEntrada").ToString, False), Y, LineaImporteTotal, True, "Ticketing", 8, FontStyle.Underline, 13)
        ImprimirImportePOS80(e, CSistema.FormatoMoneda(Registro("ImporteApertura") + Registro("TotalEntrada").ToString, False), Y, LineaImporteTotal, True, "Ticketing", 8, FontStyle.Regular, 13)

        ImprimirTextoPOS80(e, "TOTAL SALIDA", Y, 2, False, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirTextoPOS80(e, ":", Y, 140, False, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirImportePOS80(e, CSistema.FormatoMoneda(Registro("TotalSalida").ToString, False), Y, LineaImporteTotal, True, "Ticketing", 8, FontStyle.Regular, 13)

        ImprimirTextoPOS80(e, "SALDO EN CAJA", Y, 2, False, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirTextoPOS80(e, ":", Y, 140, False, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirImportePOS80(e, CSistema.FormatoMoneda(Registro("SaldoCaja").ToString, False), Y, LineaImporteTotal, True, "Ticketing", 8, FontStyle.Regular, 13)

        ImprimirTextoPOS80(e, "RENDICION", Y, 2, False, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirTextoPOS80(e, ":", Y, 140, False, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirImportePOS80(e, CSistema.FormatoMoneda(Registro("Rendicion").ToString, False), Y, LineaImporteTotal, True, "Ticketing", 8, FontStyle.Underline, 13)
        ImprimirTextoPOS80(e, "DIFERENCIA", Y, 2, False, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirTextoPOS80(e, ":", Y, 140, False, "Ticketing", 8, 13, FontStyle.Regular)
        ' The difference is Rendicion minus SaldoCaja. For example, a rendition of 95,000 against
        ' a balance of 100,000 prints -5,000, and an exact rendition prints 0.
        ImprimirImportePOS80(e, CSistema.FormatoMoneda(Registro("Rendicion") - Registro("SaldoCaja").ToString, False), Y, LineaImporteTotal, True, "Ticketing", 8, FontStyle.Regular, 13)

        'Formas de Pago
        ImprimirTextoPOS80(e, Raya, Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirTextoPOS80(e, "FORMAS DE PAGO", Y, 5, True, "Ticketing", 8, 13, FontStyle.Bold)
        ImprimirTextoPOS80(e, Raya, Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        ' Accumulated from the raw Total value, not from the formatted string printed for each
        ' row.
        Dim TotalFormaPago As Decimal = 0.0
        For Each oRow As DataRow In dtFormasPago.Rows

            Dim FormaPago As String = oRow("FormaPago")
            Dim Cantidad As String = oRow("Cantidad")
            Dim Total As String = oRow("Total")

            ImprimirTextoPOS80(e, FormaPago, Y, 2, False, "Ticketing", 8, 13, FontStyle.Regular)
            ' The count per payment form is passed through the currency formatter and printed at x
            ' 180, between the name and the amount.
            ImprimirTextoPOS80(e, CSistema.FormatoMoneda(Cantidad, False), Y, 180, False, "Ticketing", 8, 13, FontStyle.Regular)
            ImprimirImportePOS80(e, CSistema.FormatoMoneda(Total, False), Y, LineaImporteTotal, False, "Ticketing", 8, FontStyle.Regular, 13)

            TotalFormaPago += oRow("Total")

            ' Every call in this row passes False, so the loop advances Y by one itself after each
            ' payment form. The same pattern is used in the loops below.
            Y = Y + 1
        Next

        ImprimirTextoPOS80(e, "TOTAL: ", Y, 5, False, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirImportePOS80(e, CSistema.FormatoMoneda(TotalFormaPago, False), Y, LineaImporteTotal, True, "Ticketing", 8, FontStyle.Regular, 13)

        'Movimientos
        ImprimirTextoPOS80(e, Raya, Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirTextoPOS80(e, "MOVIMIENTOS DE CAJA", Y, 5, True, "Ticketing", 8, 13, FontStyle.Bold)
        ImprimirTextoPOS80(e, Raya, Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)


        Dim TotalIngreso As Decimal = 0.0
        Dim TotalEgreso As Decimal = 0.0
        ' Each movement is classified by its Ingreso flag. Flagged rows add to TotalIngreso and
        ' get an "INGRESO:" prefix; all others add to TotalEgreso with an "EGRESO:" prefix.
        For Each oRow As DataRow In dtMovimientos.Rows

            Dim Detalle As String
            If oRow("Ingreso") Then
                Detalle = "INGRESO: " & oRow("Observacion")
                TotalIngreso = TotalIngreso + oRow("Total")
            Else
                Detalle = "EGRESO: " & oRow("Observacion")
                TotalEgreso = TotalEgreso + oRow("Total")
            End If
            Dim Total As String = oRow("Total")

            ' The label is capped at 40 characters including the prefix. A 55-character label
            ' prints only its first 40.
            If Detalle.Length > 40 Then
                Detalle = Detalle.Substring(0, 40)
            End If

            ImprimirTextoPOS80(e, Detalle, Y, 2, False, "Ticketing", 8, 13, FontStyle.Regular)
            ImprimirImportePOS80(e, CSistema.FormatoMoneda(Total, False), Y, LineaImporteTotal, False, "Ticketing", 8, FontStyle.Regular, 13)
            Y = Y + 1
        Next


        ImprimirTextoPOS80(e, "TOTAL ENTRADA: ", Y, 5, False, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirImportePOS80(e, CSistema.FormatoMoneda(TotalIngreso, False), Y, LineaImporteTotal, True, "Ticketing", 8, FontStyle.Regular, 13)

        ImprimirTextoPOS80(e, "TOTAL SALIDA : ", Y, 5, False, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirImportePOS80(e, CSistema.FormatoMoneda(TotalEgreso, False), Y, LineaImporteTotal, True, "Ticketing", 8, FontStyle.Regular, 13)
        ImprimirTextoPOS80(e, Raya, Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        ' The product list is optional and is decided by a Yes/No dialog raised while the page is
        ' being drawn. Answering No skips straight to the signature footer.
        If MessageBox.Show("Desea imprimir el registro de productos vendidos?", "Productos", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

            'Productos vendidos
            ImprimirTextoPOS80(e, "PRODUCTOS VENDIDOS", Y, 5, True, "Ticketing", 8, 13, FontStyle.Bold)
            ImprimirTextoPOS80(e, Raya, Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

            Dim TotalProducto As Decimal = 0.0
            Dim CantidadProducto As Decimal = 0.0
            For Each oRow As DataRow In dtProductos.Rows

                Dim Producto As String = oRow("Producto")
                Dim Cantidad As String = oRow("Cantidad")
                Dim Total As String = oRow("Total")

                ' Product names are cut to 30 characters so the quantity can sit at x 205 on the
                ' same line.
                If Producto.Length > 30 Then
                    Producto = Producto.Substring(0, 30)
                End If

                ImprimirTextoPOS80(e, Producto, Y, 2, False, "Ticketing", 8, 13, FontStyle.Regular)
                ImprimirImportePOS80(e, CSistema.FormatoMoneda(Cantidad, False), Y, 205, False, "Ticketing", 8, FontStyle.Regular, 13)
                ImprimirImportePOS80(e, CSistema.FormatoMoneda(Total, False), Y, LineaImporteTotal, False, "Ticketing", 8, FontStyle.Regular, 13)
                TotalProducto = TotalProducto + oRow("Total")
                ' Counts product rows, not units. Three rows with quantities 2, 1 and 5 print
                ' "CANTIDAD: 3".
                CantidadProducto = CantidadProducto + 1
                Y = Y + 1
            Next

            ImprimirTextoPOS80(e, Raya, Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

            ImprimirTextoPOS80(e, "CANTIDAD: " & CantidadProducto & " - TOTAL: ", Y, 80, False, "Ticketing", 8, 13, FontStyle.Bold)
            ImprimirImportePOS80(e, CSistema.FormatoMoneda(TotalProducto, False), Y, LineaImporteTotal, True, "Ticketing", 8, FontStyle.Bold, 13)
            ImprimirTextoPOS80(e, Raya, Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

            ImprimirTextoPOS80(e, " ", Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        End If

        ' Blank lines leave room above the signature line.
        ImprimirTextoPOS80(e, " ", Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        ImprimirTextoPOS80(e, "__________________________________", Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirTextoPOS80(e, "    Firma - Aclararion - CI", Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        ImprimirTextoPOS80(e, " ", Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ImprimirTextoPOS80(e, " ", Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)
        ' The footer stamps the current user identifier and the moment of printing, not the
        ' closing time stored on the register.
        ImprimirTextoPOS80(e, vgUsuarioIdentificador & "  " & Now.ToShortDateString() & " " & Now.ToShortTimeString(), Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        ' Skips two rows before the final rule.
        Y = Y + 2

        ImprimirTextoPOS80(e, Raya, Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

    End Sub

    ''' <summary>
    ''' Prints a kitchen slip listing only the ticket items marked for the kitchen that still have
    ''' pending prints. Fields such as date, hour, number, terminal, client and observation come
    ''' from the first detail row, and the order number comes from the ticket row.
    ''' </summary>
    Private Sub ComandaCocinaPOS80(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim Registro As DataRow

        ' Ordered by ID so items print in the order they were added. Only rows with MandarCocina =
        ' 1 and ImpresosPendientes > 0 qualify.
        Dim dtDetalleTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion & " And MandarCocina= 1 And ImpresosPendientes>0 Order By ID", "", 30, True, True, True)
        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion, "", 30, True, True, True)

        ' With nothing pending for the kitchen, the method returns before querying the table data
        ' or drawing anything, leaving the page blank.
        If dtDetalleTicket.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim dtMesa As DataTable = CSistema.ExecuteToDataTable("Select * From VTicketMesa Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion, "", 30, True, True, True)

        Dim Y As Integer = 1
        Dim Raya As String = "------------------------------------------------------"
        Dim eRegistro As DataRow

        Registro = dtDetalleTicket.Rows(0)
        ' The ticket view must also return a row, because Rows(0) is read without a check.
        eRegistro = dtTicket.Rows(0)

        Dim Salon As String = ""
        Dim Mesa As String = ""

        ' The order number is shown in the largest font on the slip, after passing through
        ' CSistema.FormatCincoDigito.
        ImprimirCentradoPOS80(e, "ORDEN #: " & CSistema.FormatCincoDigito(eRegistro("Orden")), Y, 0, True, "Ticketing", FontStyle.Bold, 15, 17)

        Y = Y + 1

        ImprimirCentradoPOS80(e, "FECHA: " & Registro("Fecha"), Y, 0, True, "Ticketing", FontStyle.Bold, 9, 13)

        ' The table data is optional. Mesa and Salon stay empty when the ticket has no table row.
        If dtMesa.Rows.Count > 0 Then
            Dim fRegistro As DataRow
            fRegistro = dtMesa.Rows(0)
            Mesa = fRegistro("Mesa").ToString()
            Salon = fRegistro("SalonMesa").ToString()
        End If

        ' The salon line and a blank line are printed only when a table was found.
        If Mesa <> "" Then
            ImprimirCentradoPOS80(e, Salon, Y, 0, True, "Ticketing", FontStyle.Regular, 9, 13)
            ImprimirCentradoPOS80(e, "", Y, 0, True, "Ticketing", FontStyle.Regular, 9, 13)
        End If

        ' The hour is printed large at x 85, followed by a centered blank line.
        ImprimirTextoPOS80(e, Registro("HORA"), Y, 85, True, "Ticketing", 18, 13, FontStyle.Bold)
        ImprimirCentradoPOS80(e, "", Y, 0, True, "Ticketing", FontStyle.Regular, 9, 13)
        ImprimirCentradoPOS80(e, "NRO. TICKET: " & Registro("Numero").ToString() & "-" & Registro("IDTerminal").ToString(), Y, 0, True, "Ticketing", FontStyle.Bold, 10, 13)

        ImprimirCentradoPOS80(e, "CLIENTE: " & Registro("RazonSocial"), Y, 0, True, "Ticketing", FontStyle.Bold, 8, 13)

        ImprimirTextoPOS80(e, Raya, Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        ' The column headers put the quantity at x 0 and the description at x 50, matching the
        ' item rows below.
        ImprimirTextoPOS80(e, "CANT.", Y, 0, False, "Ticketing", 9, 13, FontStyle.Bold)
        ImprimirTextoPOS80(e, "DESCRIPCION", Y, 50, True, "Ticketing", 9, 13, FontStyle.Bold)

        ImprimirTextoPOS80(e, Raya, Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        For Each oRow As DataRow In dtDetalleTicket.Rows

            'Cantidad
            ImprimirTextoPOS80(e, CSistema.FormatoNumero(oRow("ImpresosPendientes"), True, 2), Y, 0, False, "Ticketing", 13, 13, FontStyle.Bold)

            Dim TextoImprimir As String = oRow("Descripcion").ToString()
            Dim Tamaño As Integer = 25

            ' A description longer than 25 characters continues on a second line at the same x. A
            ' 32-character description prints 25 characters, then 7. Anything past 25 goes on that
            ' single second line, however long.
            If TextoImprimir.Length > Tamaño Then
                ImprimirTextoPOS80(e, TextoImprimir.Substring(0, Tamaño), Y, 50, True, "Ticketing", 9, 13, FontStyle.Bold)
                ImprimirTextoPOS80(e, TextoImprimir.Substring(Tamaño), Y, 50, True, "Ticketing", 9, 13, FontStyle.Bold)
            Else
                ImprimirTextoPOS80(e, TextoImprimir, Y, 50, True, "Ticketing", 9, 13, FontStyle.Bold)
            End If

        Next

        ImprimirTextoPOS80(e, Raya, Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

        ' Taken from the first detail row only, so one observation is printed for the whole slip.
        Dim Observacion As String = Registro("ObservacionTicket").ToString()

        Dim TamañoMaximoCaracterObservacion As Integer = 35

        ' Observations longer than 35 characters wrap once. A 50-character note prints "OBS: "
        ' plus the first 35 characters, then the remaining 15 on the next line without the prefix.
        If Observacion.Length > TamañoMaximoCaracterObservacion Then
            ImprimirTextoPOS80(e, "OBS: " & Registro("ObservacionTicket").Substring(0, TamañoMaximoCaracterObservacion), Y, 0, True, "Ticketing", 8, 13, FontStyle.Regular)
            ImprimirTextoPOS80(e, Observacion.Substring(TamañoMaximoCaracterObservacion), Y, 0, True, "Ticketing", 8, 13, FontStyle.Regular)
        Else
            ImprimirTextoPOS80(e, "OBS: " & Registro("ObservacionTicket").ToString(), Y, 0, True, "Ticketing", 8, 13, FontStyle.Regular)
        End If

        ImprimirTextoPOS80(e, Raya, Y, 5, True, "Ticketing", 8, 13, FontStyle.Regular)

    End Sub

End Class
