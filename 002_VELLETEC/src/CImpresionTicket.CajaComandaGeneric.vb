' Prints three kinds of ticket into a PrintPageEventArgs: a cash-register closing report, and
' kitchen and bar orders for one ticket. Each routine reads its rows with
' CSistema.ExecuteToDataTable, filtered by the shared vgIDEntidad and IDTransaccion, so both must
' hold the target record before the page is printed. Each routine then lays out text through print
' helpers that take a running line counter, Linea, by reference. Callers either let a helper
' advance Linea or, for rows printed in columns, bump it themselves. The POS80 helpers turn Linea
' into a vertical position of interlineado × Linea and add one to it when a line is finished.
Imports System.Drawing.Printing
Imports System.Drawing

Partial Public Class CImpresionTicket


    'Properties
    '
    Private Sub CajaGeneric(ByVal e As PrintPageEventArgs)

        ' All four queries run before anything is drawn. The movements query passes 500 in the
        ' third argument, where the other three pass 30.
        Dim dtCaja As DataTable = CSistema.ExecuteToDataTable("Select * From VCaja Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtFormasPago As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaFormaPago @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)
        Dim dtProductos As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaProducto @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)
        Dim dtMovimientos As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaMovimiento @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 500, True, True, True)

        ' The report needs exactly one VCaja row for the transaction; with none, Rows(0) throws
        ' before anything is printed.
        Dim row As DataRow = dtCaja.Rows(0)

        Dim Linea As Integer = 1
        Dim separador As String = "----------------------------------------"

        ' Every amount in this report starts at the same x position, so the figures line up in one
        ' column.
        Dim ValorX As Integer = 370

        '
        'TITULO
        ImprimirTextoGeneric(e, " ", Linea, 5, True, "Arial", 8, 17)
        ImprimirCentradoGeneric(e, vgLicenciaOtorgadoRazonSocial, Linea, 5, True, "Arial", 8)
        ImprimirTextoGeneric(e, separador, Linea, 5, True, "Arial", 8, 17)
        ImprimirCentradoGeneric(e, "CIERRE DE CAJA", Linea, 5, True, "Arial", 8)
        '
        'IMPRESION DE ENCABEZADO
        ImprimirTextoGeneric(e, "Comprobante: " & row("Comprobante").ToString, Linea, 5, True, "Arial", 8, 17)
        ' FechaApertura goes through its string form and CDate, so only the date part is printed;
        ' the time comes from the separate HoraApertura column.
        ImprimirTextoGeneric(e, "Apertura: " & CDate(row("FechaApertura").ToString).ToShortDateString & "  " & row("HoraApertura").ToString, Linea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "Usuario: " & row("Usuario").ToString & " - Local: " & row("CodigoSucursal").ToString & "-" & row("Terminal").ToString, Linea, 5, True, "Arial", 8, 17)

        ' A box that has not been closed has no valid closing date, and the ticket then shows
        ' "Pendiente" instead of a date and time.
        If IsDate(row("FechaCierre").ToString) = True Then
            ImprimirTextoGeneric(e, "Cierre: " & CDate(row("FechaCierre").ToString).ToShortDateString & "  " & row("HoraCierre").ToString, Linea, 5, True, "Arial", 8, 17)
        Else
            ImprimirTextoGeneric(e, "Cierre: Pendiente", Linea, 5, True, "Arial", 8, 17)
        End If

        ImprimirTextoGeneric(e, separador, Linea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "RESUMEN", Linea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, separador, Linea, 5, True, "Arial", 8, 17)
        ' Each label passes False and its amount passes True, which keeps the label and the figure
        ' on one line before moving down.
        ImprimirTextoGeneric(e, "IMPORTE INICIAL:       ", Linea, 5, False, "Arial", 8, 17)
        ImprimirImporteGeneric(e, CSistema.FormatoMoneda(row("ImporteApertura").ToString, False), Linea, ValorX, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "TOTAL ENTRADA  :         ", Linea, 5, False, "Arial", 8, 17)
        ImprimirImporteGeneric(e, CSistema.FormatoMoneda(row("TotalEntrada").ToString, False), Linea, ValorX, True, "Arial", 8, 17)
        ' This prints, with no label, the opening amount plus total entries; for example, 100000
        ' and 250000 give 350000 under the TOTAL ENTRADA figure.
        ImprimirImporteGeneric(e, CSistema.FormatoMoneda(row("ImporteApertura") + row("TotalEntrada").ToString, False), Linea, ValorX, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "TOTAL SALIDA   :           ", Linea, 5, False, "Arial", 8, 17)
        ImprimirImporteGeneric(e, CSistema.FormatoMoneda(row("TotalSalida").ToString, False), Linea, ValorX, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "SALDO EN CAJA  :          ", Linea, 5, False, "Arial", 8, 17)
        ImprimirImporteGeneric(e, CSistema.FormatoMoneda(row("SaldoCaja").ToString, False), Linea, ValorX, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "RENDICION      : ", Linea, 5, False, "Arial", 8, 17)
        ImprimirImporteGeneric(e, CSistema.FormatoMoneda(row("Rendicion").ToString, False), Linea, ValorX, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "DIFERENCIA     : ", Linea, 5, False, "Arial", 8, 17)
        ' DIFERENCIA is the amount handed in minus the expected balance; a Rendicion of 480000
        ' against a SaldoCaja of 500000 prints -20000.
        ImprimirImporteGeneric(e, CSistema.FormatoMoneda(row("Rendicion") - row("SaldoCaja").ToString, False), Linea, ValorX, True, "Arial", 8, 17)

        ImprimirTextoGeneric(e, separador, Linea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "FORMAS DE PAGO", Linea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, separador, Linea, 5, True, "Arial", 8, 17)

        Dim FormaPago As String
        Dim Cantidad As String
        Dim Total As String

        Dim vgTotal0 As Decimal = 0

        ' One line is printed per payment method, with name, count and total in three columns.
        ' vgTotal0 adds up the Total column for the TOTAL line.
        For Each row0 As DataRow In dtFormasPago.Rows

            FormaPago = row0("FormaPago")
            Cantidad = row0("Cantidad")
            Total = row0("Total")

            ImprimirTextoGeneric(e, FormaPago, Linea, 5, False, "Arial", 8, 17)
            ' The count column is formatted with the same money formatter as the amounts and drawn
            ' at x 200, between the name and the amount column.
            ImprimirTextoGeneric(e, CSistema.FormatoMoneda(Cantidad, False), Linea, 200, False, "Arial", 8, 17)
            ImprimirImporteGeneric(e, CSistema.FormatoMoneda(Total, False), Linea, ValorX, False, "Arial", 8, 17)

            ' Linea is advanced by hand after each row, because every call in the row passes False
            ' and none of them moves to the next line.
            vgTotal0 += row0("Total")

            Linea = Linea + 1

        Next

        ' The grand total reuses the current Linea, which the loop left one past the last payment
        ' row, and the label starts at x 0.
        ImprimirTextoGeneric(e, "TOTAL: ", Linea, 0, False, "Arial", 8, 17)
        ImprimirImporteGeneric(e, CSistema.FormatoMoneda(vgTotal0, False), Linea, ValorX, True, "Arial", 8, 17)

        '
        'MOVIMIENTOS DE CAJA
        ImprimirTextoGeneric(e, separador, Linea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "MOVIMIENTOS DE CAJA", Linea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, separador, Linea, 5, True, "Arial", 8, 17)

        Dim vgTotali As Decimal = 0
        Dim vgTotale As Decimal = 0

        ' Each movement is an entry or an exit according to its Ingreso flag, and its Total goes
        ' into vgTotali or vgTotale to match. These two sums are printed after the loop.
        For Each row1 As DataRow In dtMovimientos.Rows

            Dim Movimiento As String

            If row1("Ingreso") Then
                Movimiento = "Ingreso: " & row1("Observacion")
                vgTotali += row1("Total")
            Else
                Movimiento = "Egreso: " & row1("Observacion")
                vgTotale += row1("Total")
            End If

            Dim Total1 As String = row1("Total")

            ' The "Ingreso: " or "Egreso: " prefix counts toward the 40-character limit. That
            ' limit matches the width of the dashed separator, so a long Observacion loses its
            ' tail.
            If Movimiento.Length > 40 Then
                Movimiento = Movimiento.Substring(0, 40)
            End If

            ImprimirTextoGeneric(e, Movimiento, Linea, 5, False, "Arial", 8, 17)
            ImprimirImporteGeneric(e, CSistema.FormatoMoneda(Total1, False), Linea, ValorX, False, "Arial", 8, 17)

            Linea = Linea + 1

        Next

        ImprimirTextoGeneric(e, "TOTAL ENTRADA:", Linea, 0, False, "Arial", 8, 17)
        ImprimirImporteGeneric(e, CSistema.FormatoMoneda(vgTotali, False), Linea, ValorX, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "TOTAL SALIDA:", Linea, 0, False, "Arial", 8, 17)
        ImprimirImporteGeneric(e, CSistema.FormatoMoneda(vgTotale, False), Linea, ValorX, True, "Arial", 8, 17)

        ' After this separator a Yes/No dialog opens while the page is being rendered. The product
        ' section prints only on Yes, and the signature footer prints either way.
        ImprimirTextoGeneric(e, separador, Linea, 5, True, "Arial", 8, 17)

        '
        If MessageBox.Show("Desea imprimir el registro de productos vendidos?", "Productos", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

            'PRODUCTOS VENDIDOS
            ImprimirTextoGeneric(e, "PRODUCTOS VENDIDOS", Linea, 5, True, "Arial", 8, 17)
            ImprimirTextoGeneric(e, separador, Linea, 5, True, "Arial", 8, 17)

            ' Cantidad2 and the two totals exist only inside the product section. dtProductos was
            ' loaded earlier whatever the answer.
            Dim Cantidad2 As String
            Dim vgTotal As Decimal = 0
            Dim vgCantidadTotal As Decimal = 0

            For Each row2 As DataRow In dtProductos.Rows

                Dim Producto As String
                Dim Total2 As String

                Producto = row2("Producto")
                Cantidad2 = row2("Cantidad")
                Total2 = row2("Total")

                ' Product names are cut to 20 characters so they stay clear of the quantity column
                ' at x 240.
                If Producto.Length > 20 Then
                    Producto = Producto.Substring(0, 20)
                End If

                ImprimirTextoGeneric(e, Producto, Linea, 0, False, "Arial", 8, 17)
                ImprimirTextoGeneric(e, CSistema.FormatoMoneda(Cantidad2, False), Linea, 240, False, "Arial", 8, 17)
                ImprimirImporteGeneric(e, CSistema.FormatoMoneda(Total2, False), Linea, ValorX, False, "Arial", 8, 17)

                vgTotal += row2("Total")
                ' vgCantidadTotal counts product rows, not units. Three rows with quantities 2, 1
                ' and 5 print "Cantidad: 3".
                vgCantidadTotal += 1

                Linea = Linea + 1

            Next

            ImprimirTextoGeneric(e, separador, Linea, 5, True, "Arial", 8, 17)
            ' The summary line starts at x 80 and shares its line with the money total, which then
            ' advances Linea.
            ImprimirTextoGeneric(e, "Cantidad: " & vgCantidadTotal & " - Total: ", Linea, 80, False, "Arial", 8, 17)
            ImprimirImporteGeneric(e, CSistema.FormatoMoneda(vgTotal, False), Linea, ValorX, True, "Arial", 8, 17)

            ImprimirTextoGeneric(e, separador, Linea, 5, True, "Arial", 8, 17)
            ImprimirTextoGeneric(e, " ", Linea, 5, True, "Arial", 8, 17)

        End If

        ImprimirTextoGeneric(e, " ", Linea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "__________________________________", Linea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, "    Firma - Aclararion - CI", Linea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, " ", Linea, 5, True, "Arial", 8, 17)
        ImprimirTextoGeneric(e, " ", Linea, 5, True, "Arial", 8, 17)
        ' The footer stamps the signing user's identifier with the current date and time, so it
        ' shows when the ticket was printed, not when the box was closed.
        ImprimirTextoGeneric(e, vgUsuarioIdentificador & "  " & Now.ToShortDateString & " " & Now.ToShortTimeString, Linea, 5, True, "Arial", 8, 17)


        ImprimirTextoGeneric(e, separador, Linea, 5, True, "Arial", 8, 17)

    End Sub

    ''' <summary>
    ''' Kitchen order for one ticket. It covers only detail lines flagged for the kitchen that still
    ''' have copies pending, ordered by ID. It prints the order number, date, optional salon, time,
    ''' ticket number and customer, then the lines and the observation.
    ''' </summary>
    Private Sub ComandaCocinaGeneric(ByVal e As PrintPageEventArgs)

        ' The filter ImpresosPendientes>0 means lines already sent do not reappear. The quantity
        ' printed for each line is that pending count, not the quantity ordered.
        Dim dtDetalle As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion & " And MandarCocina= 1 And ImpresosPendientes>0 Order By ID", "", 30, True, True, True)
        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion, "", 30, True, True, True)

        ' With no pending kitchen lines the page is left blank. VTicket is still read first, but
        ' VTicketMesa is not.
        If dtDetalle.Rows.Count = 0 Then
            Exit Sub
        End If

        ' VTicketMesa may have no row; the table and salon texts then stay empty and the salon
        ' line is skipped.
        Dim dtTicketMesa As DataTable = CSistema.ExecuteToDataTable("Select * From VTicketMesa Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion, "", 30, True, True, True)

        Dim Linea As Integer = 1
        Dim separador As String = "----------------------------------------"

        Dim row As DataRow
        Dim Detalle As DataRow
        Dim TextoMedio As String = ""
        Dim TextoSalon As String = ""
        Dim Orden As String

        ' Date, time, ticket number, customer and observation come from the first detail row,
        ' while the order number comes from the VTicket row, which must exist.
        row = dtDetalle.Rows(0)
        Detalle = dtTicket.Rows(0)

        Orden = Detalle("Orden").ToString

        '
        ImprimirCentradoGeneric(e, "ORDEN #: " & CSistema.FormatCincoDigito(Detalle("Orden").ToString), Linea, 5, True, "Arial", 15)
        ' This extra step leaves one blank line below the large order number, since it is drawn at
        ' size 15 on the same 17-unit spacing.
        Linea = Linea + 1
        ImprimirTextoGeneric(e, "FECHA: " & row("Fecha"), Linea, 5, True, "Arial", 9, 17)

        If dtTicketMesa.Rows.Count > 0 Then
            Dim rowMesa As DataRow = dtTicketMesa.Rows(0)
            TextoMedio = rowMesa("Mesa").ToString
            TextoSalon = rowMesa("SalonMesa").ToString
        End If

        ' The table value only decides whether to print. What is printed is the salon name,
        ' followed by an empty line.
        If TextoMedio <> "" Then

            ImprimirTextoGeneric(e, TextoSalon, Linea, 5, True, "Arial", 9, 17)
            ImprimirTextoGeneric(e, "", Linea, 5, True, "Arial", 9, 17)

        End If

        ImprimirTextoGeneric(e, "HORA: " & row("Hora"), Linea, 5, True, "Arial", 18, 17)
        ImprimirTextoGeneric(e, "", Linea, 0, True, "Arial", 9, 17)
        ImprimirTextoGeneric(e, "NRO. TICKET: " & row("Numero").ToString & "-" & row("IDTerminal").ToString, Linea, 5, True, "Arial", 10, 17)
        ImprimirTextoGeneric(e, "CLIENTE: " & row("RazonSocial"), Linea, 5, True, "Arial", 8, 17)

        ImprimirTextoGeneric(e, separador, Linea, 5, True, "Arial", 8, 17)

        Dim row0 As DataRow = dtDetalle.Rows(0)

        ImprimirTextoGeneric(e, "Cant.  Descripción ", Linea, 0, True, "Arial", 9, 17)

        For Each row1 As DataRow In dtDetalle.Rows

            ' Quantity is drawn at x 0 without advancing, so the description at x 75 lands on the
            ' same line and then moves Linea down.
            ImprimirTextoGeneric(e, CSistema.FormatoNumero(row1("ImpresosPendientes"), True, 2), Linea, 0, False, "Arial", 9, 17)

            ' sin saltos de linea
            Dim Producto As String = row1("Descripcion").ToString
            Dim LargoDefault As Integer = 30

            ' Descriptions longer than 30 characters are split once. A 70-character name prints 30
            ' characters, then the remaining 40 on the next line, with no further wrapping.
            If Producto.Length > LargoDefault Then
                ImprimirTextoGeneric(e, Producto.Substring(0, LargoDefault), Linea, 75, True, "Arial", 9, 17)
                ImprimirTextoGeneric(e, Producto.Substring(LargoDefault), Linea, 75, True, "Arial", 9, 17)
            Else
                ImprimirTextoGeneric(e, Producto, Linea, 75, True, "Arial", 9, 17)
            End If

        Next

        ImprimirTextoGeneric(e, separador, Linea, 5, True, "Arial", 8, 17)

        ' Observation text is taken from the first detail row and split at 30 characters the same
        ' way. The "OBS: " prefix goes only on the first part.
        Dim Observacion As String = row("ObservacionTicket").ToString
        Dim Largo As Integer = 30

        If Observacion.Length > Largo Then

            ImprimirTextoGeneric(e, "OBS: " & row("ObservacionTicket").ToString.Substring(0, Largo), Linea, 0, True, "Arial", 9, 17)
            ImprimirTextoGeneric(e, Observacion.Substring(Largo), Linea, 0, True, "Arial", 9, 17)

        Else

            ' This branch also runs for an empty observation, so the kitchen order always prints
            ' an "OBS: " line.
            ImprimirTextoGeneric(e, "OBS: " & row("ObservacionTicket").ToString, Linea, 0, True, "Arial", 9, 17)

        End If

        ImprimirTextoGeneric(e, separador, Linea, 5, True, "Arial", 8, 17)

        '
        'VIMOS POR BIEN NO PONER AL FINAL DE LA COMANDA DE COCINA, EL SECTOR. PUES PUEDE SER PELIGROSO, YA QUE EL ENCARGADO DE LA COCINA
        'SE IRIA DE LA COCINA, CREIA QUE ME ESTAN LLAMANDO DE OTRO SECTOR. SOLO DEBE QUEDAR EN COCINA PADRE, PARA TODOS LOS SECTORES
        'PUES TODAS LAS COMANDAS QUE SALGAN DE ALLI, IRAN A COCINAS SECUNDARIAS, LA DE B. Y EL BUFFET

    End Sub


    ''' <summary>
    ''' Bar order, with the same data flow as the kitchen order but filtered by MandarBar. It
    ''' centers the header lines, prints the raw order number without five-digit formatting, and
    ''' shows the time without a "HORA:" label.
    ''' </summary>
    Private Sub ComandaBarGeneric(ByVal e As PrintPageEventArgs)

        ' As with the kitchen order, only lines with ImpresosPendientes greater than zero are
        ' selected, and an empty result leaves the page blank.
        Dim dtDetalle As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion & " And MandarBar= 1 And ImpresosPendientes>0 Order By ID", "", 30, True, True, True)
        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion, "", 30, True, True, True)

        If dtDetalle.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim dtTicketMesa As DataTable = CSistema.ExecuteToDataTable("Select * From VTicketMesa Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion, "", 30, True, True, True)

        Dim Linea As Integer = 1
        Dim separador As String = "----------------------------------------"

        Dim row As DataRow
        Dim Detalle As DataRow
        Dim TextoMedio As String = ""
        Dim TextoSalon As String = ""
        Dim Orden As String

        row = dtDetalle.Rows(0)
        Detalle = dtTicket.Rows(0)

        Orden = Detalle("Orden").ToString

        '
        ImprimirCentradoGeneric(e, "Orden #: " & Detalle("Orden"), Linea, 5, True, "Arial", 15)
        ' As in the kitchen order, one line is skipped after the size-15 order number.
        Linea = Linea + 1
        ImprimirCentradoGeneric(e, "Fecha: " & row("Fecha"), Linea, 5, True, "Arial", 9)

        If dtTicketMesa.Rows.Count > 0 Then
            Dim rowMesa As DataRow = dtTicketMesa.Rows(0)
            TextoMedio = rowMesa("Mesa").ToString
            TextoSalon = rowMesa("SalonMesa").ToString
        End If

        ' Only the salon name is printed, centered, and only when the ticket has a table.
        If TextoMedio <> "" Then

            ImprimirCentradoGeneric(e, TextoSalon, Linea, 5, True, "Arial", 9)
            ImprimirCentradoGeneric(e, "", Linea, 5, True, "Arial", 9)

        End If

        ' The time is centered at size 18, on its own and with no label.
        ImprimirCentradoGeneric(e, row("Hora"), Linea, 5, True, "Arial", 18)
        ImprimirCentradoGeneric(e, "", Linea, 0, True, "Arial", 9)
        ImprimirCentradoGeneric(e, "NRO. TICKET: " & row("Numero").ToString & "-" & row("IDTerminal").ToString, Linea, 5, True, "Arial", 10)
        ImprimirCentradoGeneric(e, "CLIENTE: " & row("RazonSocial"), Linea, 5, True, "Arial", 8)

        ImprimirCentradoGeneric(e, separador, Linea, 5, True, "Arial", 8)

        Dim row0 As DataRow = dtDetalle.Rows(0)

        ImprimirTextoGeneric(e, "Cant.    Descripción ", Linea, 0, True, "Arial", 9, 17)

        For Each row1 As DataRow In dtDetalle.Rows

            ImprimirTextoGeneric(e, CSistema.FormatoNumero(row1("ImpresosPendientes"), True, 2), Linea, 0, False, "Arial", 9, 17)

            ' sin saltos de linea
            Dim Producto As String = row1("Descripcion").ToString

            ' Bar descriptions start at x 30 and split at 19 characters. A 25-character name
            ' prints 19 characters, then 6 on the next line.
            If Producto.Length > 19 Then

                ImprimirTextoGeneric(e, Producto.Substring(0, 19), Linea, 30, True, "Arial", 9, 17)
                ImprimirTextoGeneric(e, Producto.Substring(19), Linea, 30, True, "Arial", 9, 17)

            Else

                ImprimirTextoGeneric(e, Producto, Linea, 30, True, "Arial", 9, 17)

            End If

        Next

        ImprimirCentradoGeneric(e, separador, Linea, 5, True, "Arial", 8)


        Dim Observacion As String = row("ObservacionTicket").ToString

        ' Unlike the kitchen order, an empty observation prints nothing here. A longer one splits
        ' at 19 characters, with "OBS: " only on the first part.
        If Observacion.Length > 0 Then
            If Observacion.Length > 19 Then
                ImprimirTextoGeneric(e, "OBS: " & row("ObservacionTicket").ToString.Substring(0, 19), Linea, 0, True, "Arial", 9, 17)
                ImprimirTextoGeneric(e, Observacion.Substring(19), Linea, 0, True, "Arial", 9, 17)
            Else
                ImprimirTextoGeneric(e, "OBS: " & row("ObservacionTicket").ToString, Linea, 0, True, "Arial", 9, 17)
            End If
        End If

        ImprimirCentradoGeneric(e, separador, Linea, 5, True, "Arial", 8)


    End Sub


    ''' <summary>
    ''' Draws one left-aligned line at (X, vInterlineado × Linea); for example, Linea 4 with the
    ''' default spacing of 13 draws at y 52. The font and family are built and released on every
    ''' call.
    ''' </summary>
    Private Sub ImprimirTextoPOS80(ByVal e As PrintPageEventArgs, ByVal Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 5, Optional ByVal NuevaLinea As Boolean = True, Optional ByVal vFuente As String = "Ticketing", Optional ByVal vTamaño As Integer = 8, Optional vInterlineado As Integer = 13, Optional ByVal vEstilo As FontStyle = FontStyle.Regular)

        ' Building a FontFamily from a name that is not installed throws ArgumentException, so the
        ' default "Ticketing" face must exist on the machine that prints.
        Dim myFontfamRaleway As System.Drawing.FontFamily = New System.Drawing.FontFamily(vFuente)
        Dim Interlineado As Integer = vInterlineado
        Dim estiloregular As FontStyle = FontStyle.Regular
        Dim myFont As Font = New Font(myFontfamRaleway.Name, vTamaño, vEstilo)

        ' Vertical position depends only on Linea and vInterlineado. A larger vTamaño does not add
        ' space, so lines printed in a big font rely on the caller to skip lines.
        e.Graphics.DrawString(Valor, myFont, Brushes.Black, X, Interlineado * Linea)
        myFont.Dispose()
        myFontfamRaleway.Dispose()
        '
        If NuevaLinea = True Then
            ' Only a True NuevaLinea moves the caller's counter. With False, the next call draws
            ' on the same line.
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' The order of the optional parameters differs from ImprimirTextoPOS80: vEstilo comes before
    ''' vTamaño. A positional call copied from the left-aligned helper would pass the size as the
    ''' style.
    ''' </summary>
    Private Sub ImprimirCentradoPOS80(ByVal e As PrintPageEventArgs, ByVal Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 0, Optional ByVal NuevaLinea As Boolean = True, Optional ByVal vFuente As String = "Ticketing", Optional ByVal vEstilo As FontStyle = FontStyle.Regular, Optional ByVal vTamaño As Integer = 8, Optional vInterlineado As Integer = 13)

        Dim myFont As Font = New Font(vFuente, vTamaño, vEstilo)
        ' NoClip: Mono's printer graphics clip the box in hundredths of an inch while it draws in
        ' points, which dropped every centered line below the second.
        Dim sf As New StringFormat With {.Alignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisWord, .FormatFlags = StringFormatFlags.NoClip}

        ' Text longer than 35 characters is cut before it is drawn.
        If Valor.Length > 35 Then
            Valor = Valor.Substring(0, 35)
        End If

        Dim Width As Single = e.PageBounds.Width - X
        ' The centering box is always 270 units wide from X. With X 0, every line centers on x 135
        ' whatever the page width.
        Width = 270

        ' The box is one interlineado tall and starts at vInterlineado × Linea, the same vertical
        ' rule as the left-aligned helper, so both kinds of line share one grid.
        Dim drawRect As New RectangleF(X, vInterlineado * Linea, Width, vInterlineado)

        e.Graphics.DrawString(Valor, myFont, Brushes.Black, drawRect, sf)
        sf.Dispose()
        myFont.Dispose()
        '
        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub


End Class
