' Draws printed receipts from page events: a bar order slip in the 58 layout for the current
' ticket's lines flagged for the bar that still have pending prints, and a cash closing report
' whose layout is picked from the configured ticket format. Every query is keyed on vgIDEntidad
' and the class's IDTransaccion, so IDTransaccion must already hold the ticket or cash session
' before printing starts. All drawing calls share a Salto row counter. Calls that pass False as
' the line flag are always followed by a call that passes True, or by an explicit Salto increment,
' which is how a label and its amount share one row. PrintCaja_PrintPage sends each PrintCaja page
' to one layout method, with CajaFormato1 as the fallback.
Partial Public Class CImpresion

    ''' <summary>
    ''' Builds the bar slip. When no detail line is flagged MandarBar with ImpresosPendientes above
    ''' zero, it returns before drawing anything, so the page stays blank.
    ''' </summary>
    Private Sub ComandaBarFormato58(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim rowDetalle As DataRow
        Dim dtDetalle, dtMesa, dtDatos As DataTable

        'Cargamos el primer detalle
        dtDetalle = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion & " And MandarBar= 1 And ImpresosPendientes>0 Order By ID", , 30)
        ' The ticket header is loaded before the empty check, and its Rows(0) is read
        ' unconditionally further down, so the ticket must exist in VTicket.
        dtDatos = (CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion, , 30))

        'Si no hay detalle, salimos
        If dtDetalle.Rows.Count = 0 Then
            Exit Sub
        End If

        ' Table data is optional: an empty result leaves Mesa blank, and the salon block below is
        ' skipped.
        dtMesa = CSistema.ExecuteToDataTable("Select * From VTicketMesa Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion, , 30)
        Dim Salto As Integer = 1
        Dim Linea As String = "---------------------------------------------------------------------------"
        Dim rowP, row As DataRow

        ' Date, hour, ticket number, client and the general remark are all read from the first
        ' detail row rather than from dtDatos. Only Orden comes from the ticket header.
        rowP = dtDetalle.Rows(0)
        row = dtDatos.Rows(0)
        Dim Mesa As String = ""
        Dim SalonMesa As String = ""
        Dim Orden As String = row("Orden").ToString

        'Título
        ImprimirCentrado58(e, "Orden #: " & row("Orden"), Salto, 0, , 15, FontStyle.Bold)
        Salto = Salto + 1

        ImprimirCentrado58(e, "Fecha: " & rowP("Fecha"), Salto, 0, , 9, FontStyle.Bold)

        'Datos de la mesa, si es que hay
        If dtMesa.Rows.Count > 0 Then
            Dim rowMesa As DataRow = dtMesa.Rows(0)
            Mesa = rowMesa("Mesa").ToString
            SalonMesa = rowMesa("SalonMesa").ToString
        End If

        'Mesa y SalonMesa
        If Mesa <> "" Then
            'SalonMesa
            ImprimirCentrado58(e, SalonMesa, Salto, 0, , 9, FontStyle.Regular)
            ' An empty centred string serves as a blank spacer row. The same device is used again
            ' after the hour.
            ImprimirCentrado58(e, "", Salto, 0, , 9, FontStyle.Regular)
        End If

        'Hora del Pedido

        ImprimirCentrado58(e, rowP("Hora"), Salto, 0, , 18, FontStyle.Bold)
        ImprimirCentrado58(e, "", Salto, 0, , 9, FontStyle.Regular)
        ' The number and the terminal are joined with a dash; for example, Numero 125 on terminal
        ' 3 prints "NRO. TICKET: 125-3".
        ImprimirCentrado58(e, "NRO. TICKET: " & rowP("Numero").ToString & "-" & rowP("IDTerminal").ToString, Salto, 0, , 10, FontStyle.Bold)
        ImprimirCentrado58(e, "CLIENTE: " & rowP("RazonSocial"), Salto, 0, , 8, FontStyle.Bold)

        ImprimirCentrado58(e, Linea, Salto, 0, , 6.5)

        rowDetalle = dtDetalle.Rows(0)

        ' This is the column header. Quantities are drawn at x=0 and descriptions at x=30 on the
        ' same row.
        ImprimirTexto58(e, "Cant.    Descripción ", Salto, 0, , 9, FontStyle.Bold)
        'Detalles 

        For Each rowDetalle In dtDetalle.Rows

            ' The quantity shown is ImpresosPendientes, not an ordered amount. Passing False keeps
            ' the row, so the description drawn next at x=30 lands beside it.
            ImprimirTexto58(e, CSistema.FormatoNumero(rowDetalle("ImpresosPendientes"), True, 2), Salto, 0, False, 9, FontStyle.Bold)


            'Descripcion
            Dim Descripcion As String = rowDetalle("Descripcion").ToString
            ' A description longer than 19 characters wraps once: 25 characters print 19 on the
            ' first row and the remaining 6 on the next. Anything beyond 38 characters stays on
            ' the second row without further wrapping.
            If Descripcion.Length > 19 Then
                ImprimirTexto58(e, Descripcion.Substring(0, 19), Salto, 30, True, 9, FontStyle.Bold)
                ImprimirTexto58(e, Descripcion.Substring(19), Salto, 30, True, 9, FontStyle.Bold)
            Else
                ImprimirTexto58(e, Descripcion, Salto, 30, , 9, FontStyle.Bold)
            End If


        Next

        ImprimirCentrado58(e, Linea, Salto, 0, , 6.5)

        'Observaciones Generales
        Dim ObsTicket As String = rowP("ObservacionTicket").ToString
        ' An empty remark prints nothing, and the closing separator still follows.
        If ObsTicket.Length > 0 Then

            ' This uses the same 19-character split as the detail lines, but only the first row
            ' carries the "OBS: " prefix. For example, a 30-character remark prints "OBS: " plus
            ' 19 characters, then 11 characters on the next row.
            If ObsTicket.Length > 19 Then
                ImprimirTexto58(e, "OBS: " & rowP("ObservacionTicket").Substring(0, 19), Salto, 0, True, 9, FontStyle.Bold)
                ImprimirTexto58(e, ObsTicket.Substring(19), Salto, 0, True, 9, FontStyle.Bold)
            Else
                ImprimirTexto58(e, "OBS: " & rowP("ObservacionTicket").ToString, Salto, 0, , 9, FontStyle.Bold)
            End If

        End If

        ImprimirCentrado58(e, Linea, Salto, 0, , 6.5)

    End Sub

    ''' <summary>
    ''' The page layout depends only on the global vgImpresoraTicketFormato, so every page of
    ''' PrintCaja uses the same format.
    ''' </summary>
    Private Sub PrintCaja_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintCaja.PrintPage

        Select Case vgImpresoraTicketFormato
            Case TipoImpresionTicket.VariosItems
                CajaFormato1(e)
            Case TipoImpresionTicket.FormularioContinuo
                CajaFormato2(e)
            Case TipoImpresionTicket.Formato58
                CajaFormato58(e)
            Case TipoImpresionTicket.EpsonTMU
                CajaFormatoEpsonTMU(e)
            Case TipoImpresionTicket.Termica
                CajaFormatoEpsonTermica(e)
            Case TipoImpresionTicket.TermicaBematech
                CajaFormatoBematech(e)
            Case TipoImpresionTicket.SinRazonSocial
                CajaSinRazonSocial(e)
            ' Any value not listed falls back to CajaFormato1, the same layout VariosItems uses.
            Case Else
                CajaFormato1(e)
        End Select


    End Sub

    ''' <summary>
    ''' Builds the cash closing report in Arial 8. It has a header, a summary, totals by payment
    ''' form, cash movements, an optional list of products sold, and a signature block. All data is
    ''' loaded up front from the VCaja view and three stored procedures.
    ''' </summary>
    Private Sub CajaFormato1(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim dt, dtFormaPago As DataTable
        Dim dtMovimiento, dtProducto As DataTable
        dt = CSistema.ExecuteToDataTable("Select * From VCaja Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion)
        dtFormaPago = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaFormaPago @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion)
        dtProducto = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaProducto @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion)
        dtMovimiento = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaMovimiento @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, , 500)

        'Cargamos los datos de la caja
        Dim row As DataRow


        ' VCaja must return a row for this session, because Rows(0) on an empty table throws.
        row = dt.Rows(0)
        Dim Salto As Integer = 1
        Dim Linea As String = "_____________________________________"
        ImprimirTexto(e, " ", Salto, 5, True, "Arial", 8, 17)
        ImprimirCentrado(e, vgLicenciaOtorgadoRazonSocial, Salto, 5, True, "Arial", 8)
        ImprimirTexto(e, Linea, Salto, 5, True, "Arial", 8, 17)
        ImprimirCentrado(e, "CIERRE DE CAJA", Salto, 5, True, "Arial", 8)
        ImprimirTexto(e, "Comprobante: " & row("Comprobante").ToString, Salto, 5, True, "Arial", 8, 17)
        ' FechaApertura is converted with CDate without any check, so it must parse as a date.
        ' Only the closing date is tested with IsDate below.
        ImprimirTexto(e, "Apertura: " & CDate(row("FechaApertura").ToString).ToShortDateString & "  " & row("HoraApertura").ToString, Salto, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Usuario: " & row("Usuario").ToString & " - Local: " & row("CodigoSucursal").ToString & "-" & row("Terminal").ToString, Salto, 5, True, "Arial", 8, 17)
        If IsDate(row("FechaCierre").ToString) = True Then
            ImprimirTexto(e, "Cierre: " & CDate(row("FechaCierre").ToString).ToShortDateString & "  " & row("HoraCierre").ToString, Salto, 5, True, "Arial", 8, 17)
        Else
            ' An empty or unparsable FechaCierre is shown as a pending closing instead of
            ' throwing.
            ImprimirTexto(e, "Cierre: Pendiente", Salto, 5, True, "Arial", 8, 17)
        End If


        'Resumen
        ImprimirTexto(e, Linea, Salto, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "RESUMEN", Salto, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, Linea, Salto, 5, True, "Arial", 8, 17)

        ' Each summary label is drawn with False and its amount at x=350 with True, so the pair
        ' shares one row before Salto moves on.
        ImprimirTexto(e, "Importe inicial:       ", Salto, 5, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(row("ImporteApertura").ToString, False), Salto, 350, True, "Arial", 8, 17)

        ImprimirTexto(e, "Total Entrada  :         ", Salto, 5, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(row("TotalEntrada").ToString, False), Salto, 350, True, "Arial", 8, 17)

        ' This unlabelled line is the opening-plus-entries subtotal. VB's late-bound + with a
        ' numeric operand converts the text back to a number and adds it, so 100000 opening and
        ' 250000 entries print 350000.
        ImprimirImporte(e, CSistema.FormatoMoneda(row("ImporteApertura") + row("TotalEntrada").ToString, False), Salto, 350, True, "Arial", 8, 17)

        ImprimirTexto(e, "Total Salida   :           ", Salto, 5, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(row("TotalSalida").ToString, False), Salto, 350, True, "Arial", 8, 17)

        ImprimirTexto(e, "Saldo Caja     :          ", Salto, 5, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(row("SaldoCaja").ToString, False), Salto, 350, True, "Arial", 8, 17)

        ImprimirTexto(e, "Rendicion      : ", Salto, 5, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(row("Rendicion").ToString, False), Salto, 350, True, "Arial", 8, 17)

        ImprimirTexto(e, "Diferencia     : ", Salto, 5, False, "Arial", 8, 17)
        ' Diferencia is Rendicion minus SaldoCaja: handing in 480000 against a balance of 500000
        ' prints -20000.
        ImprimirImporte(e, CSistema.FormatoMoneda(row("Rendicion") - row("SaldoCaja").ToString, False), Salto, 350, True, "Arial", 8, 17)

        'Forma de Pago

        ImprimirTexto(e, Linea, Salto, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Salto, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "FORMAS DE PAGO", Salto, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, Linea, Salto, 5, True, "Arial", 8, 17)

        Dim rowdfp As DataRow
        Dim FormaPago, Cantidad, Total As String

        Dim TotalFP As Decimal = 0

        ' Each payment form fills one row (name at 5, count at 200, total at 350), all drawn with
        ' False, so Salto is advanced by hand at the end of the loop.
        For Each rowdfp In dtFormaPago.Rows

            'Iniciamos todos los valores
            FormaPago = rowdfp("FormaPago")
            Cantidad = rowdfp("Cantidad")
            Total = rowdfp("Total")

            ImprimirTexto(e, FormaPago, Salto, 5, False, "Arial", 8, 17)
            ImprimirTexto(e, CSistema.FormatoMoneda(Cantidad, False), Salto, 200, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(Total, False), Salto, 350, False, "Arial", 8, 17)

            ' TotalFP is summed here from the rows rather than read from VCaja. With no payment
            ' rows it prints zero.
            TotalFP += rowdfp("Total")

            Salto = Salto + 1

        Next

        'Totales
        ImprimirTexto(e, "Total: ", Salto, 150, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(TotalFP, False), Salto, 350, True, "Arial", 8, 17)

        'Movimientos
        ImprimirTexto(e, Linea, Salto, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Salto, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "MOVIMIENTOS DE CAJA", Salto, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, Linea, Salto, 5, True, "Arial", 8, 17)

        Dim rowdm As DataRow
        Dim MovimientoEntrada, MovimientoSalida As Decimal
        Dim Descripcion, Total2 As String
        MovimientoEntrada = 0
        MovimientoSalida = 0

        ' Ingreso decides which running total receives the row's Total. The amount itself is
        ' printed as stored, with no sign added for expenses.
        For Each rowdm In dtMovimiento.Rows

            'Iniciamos todos los valores
            If rowdm("Ingreso") Then
                Descripcion = "Ingreso: " & rowdm("Observacion")
                MovimientoEntrada = MovimientoEntrada + rowdm("Total")
            Else
                Descripcion = "Egreso: " & rowdm("Observacion")
                MovimientoSalida = MovimientoSalida + rowdm("Total")
            End If
            Total2 = rowdm("Total")
            ' The text is cut to 40 characters, including its "Ingreso: " or "Egreso: " prefix, so
            ' it stays left of the amount column.
            If Descripcion.Length > 40 Then
                Descripcion = Descripcion.Substring(0, 40)
            End If

            ImprimirTexto(e, Descripcion, Salto, 5, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(Total2, False), Salto, 350, False, "Arial", 8, 17)
            Salto = Salto + 1

        Next

        ImprimirTexto(e, "Total Movimientos de Entrada: ", Salto, 80, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(MovimientoEntrada, False), Salto, 350, True, "Arial", 8, 17)

        ImprimirTexto(e, "Total Movimientos de Salida: ", Salto, 80, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(MovimientoSalida, False), Salto, 350, True, "Arial", 8, 17)

        ImprimirTexto(e, Linea, Salto, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Salto, 5, True, "Arial", 8, 17)

        ' The question is asked while the page is being drawn, so rendering waits for the answer.
        ' Choosing No skips the whole product section, although dtProducto has already been
        ' loaded.
        If MessageBox.Show("Desea imprimir el registro de productos vendidos?", "Productos", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

            'Productos
            ImprimirTexto(e, "PRODUCTOS VENDIDOS", Salto, 5, True, "Arial", 8, 17)
            ImprimirTexto(e, Linea, Salto, 5, True, "Arial", 8, 17)

            Dim rowdP As DataRow
            Dim TotalProducto As Decimal = 0
            Dim CantidadProducto As Decimal = 0
            ' Each product row joins the barcode and the name, cut to 30 characters. It puts the
            ' quantity at x=260 and the total at x=350, then advances Salto by hand.
            For Each rowdP In dtProducto.Rows

                'Iniciamos todos los valores
                Descripcion = rowdP("CodigoBarra") & " " & rowdP("Producto")
                Cantidad = rowdP("Cantidad")
                Total2 = rowdP("Total")
                If Descripcion.Length > 30 Then
                    Descripcion = Descripcion.Substring(0, 30)
                End If
                ImprimirTexto(e, Descripcion, Salto, 5, False, "Arial", 8, 17)
                ImprimirTexto(e, CSistema.FormatoMoneda(Cantidad, False), Salto, 260, False, "Arial", 8, 17)
                ImprimirImporte(e, CSistema.FormatoMoneda(Total2, False), Salto, 350, False, "Arial", 8, 17)
                TotalProducto += rowdP("Total")
                ' CantidadProducto counts rows, not units: three products sold 2, 5 and 1 times
                ' print "Cantidad: 3".
                CantidadProducto = CantidadProducto + 1

                Salto = Salto + 1

            Next

            ImprimirTexto(e, "Cantidad: " & CantidadProducto & " - Total: ", Salto, 80, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(TotalProducto, False), Salto, 350, True, "Arial", 8, 17)

            ImprimirTexto(e, Linea, Salto, 5, True, "Arial", 8, 17)
            ImprimirTexto(e, " ", Salto, 5, True, "Arial", 8, 17)

        End If
        ImprimirTexto(e, " ", Salto, 5, True, "Arial", 8, 17)


        'Agregar firma de Supervisor 
        ImprimirTexto(e, "__________________________________", Salto, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "    Firma - Aclararion - CI", Salto, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Salto, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Salto, 5, True, "Arial", 8, 17)
        ' The signer identifier and timestamp come from the current user and the local clock at
        ' print time, not from the cash record.
        ImprimirTexto(e, vgUsuarioIdentificador & "  " & Now.ToShortDateString & " " & Now.ToShortTimeString, Salto, 5, True, "Arial", 8, 17)

        ' Five blank rows come before the final rule, so the report ends with empty space after
        ' the signature block.
        ImprimirTexto(e, " ", Salto, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Salto, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Salto, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Salto, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Salto, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, Linea, Salto, 5, True, "Arial", 8, 17)
    End Sub

End Class
