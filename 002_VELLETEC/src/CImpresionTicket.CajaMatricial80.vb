' Prints two ticket layouts onto the page of a PrintPageEventArgs: a cash-register closing summary
' and a stock movement voucher. Each method first queries its data, filtered by vgIDEntidad and
' the instance's IDTransaccion, and reads the header fields from the first returned row. It then
' draws lines top to bottom through ImprimirTextoMatricial80, ImprimirImporteMatricial80 and
' ImprimirCentradoMatricial80, passing a local line counter, vNumeroLinea, to every call.
' IDTransaccion must be set before printing starts, and each header query must return at least one
' row. Every detail loop increments the counter itself after each row.
Partial Public Class CImpresionTicket

    ''' <summary>
    ''' Builds the closing ticket for one cash session in this order: header, RESUMEN block, payment
    ''' methods, cash movements, an optional products section, then the signature and footer. The
    ''' products section depends on a Yes/No prompt.
    ''' </summary>
    Private Sub CajaMatricial80(e As System.Drawing.Printing.PrintPageEventArgs)

        ' All four queries run before anything is drawn, including the product query whose section
        ' may later be skipped. The ids are concatenated into the SQL text. The movement query
        ' gets a timeout of 500, against 30 for the other three.
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select * From VCaja Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaFormaPago @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)
        Dim dtProductos As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaProducto @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)
        Dim dtMovimiento As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaMovimiento @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 500, True, True, True)

        ' Only the first VCaja row is read, and Rows(0) throws when the view returns no row for
        ' this transaction.
        Dim r As DataRow = dt.Rows(0)

        Dim LineaDetalle As String
        Dim vNumeroLinea As Integer = 1

        LineaDetalle = "-------------------------------------------------------------------------------------------------"

        ' Both heading lines are centred and receive the same starting vNumeroLinea value.
        ImprimirCentradoMatricial80(e, vgLicenciaOtorgadoRazonSocial, vNumeroLinea, 0, True, "Arial", FontStyle.Bold, 12, 17)
        ImprimirCentradoMatricial80(e, "CIERRE DE CAJA", vNumeroLinea, 0, True, "Arial", FontStyle.Regular, 7, 25)

        vNumeroLinea = vNumeroLinea + 1

        ImprimirTextoMatricial80(e, "COMPROBANTE: " & r("Comprobante").ToString(), vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ' FechaApertura is converted with CDate without an IsDate check, so it must hold a
        ' parseable date or the page fails here.
        ImprimirTextoMatricial80(e, "APERTURA: " & CDate(r("FechaApertura").ToString()).ToShortDateString() & "  " & r("HoraApertura").ToString(), vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, "USUARIO: " & r("Usuario").ToString(), vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, "LOCAL: " & r("CodigoSucursal").ToString() & "-" & r("Terminal").ToString(), vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)

        ' A null or empty FechaCierre becomes an empty string, which IsDate rejects, so an
        ' unclosed session prints CIERRE: PENDIENTE instead of throwing.
        If IsDate(r("FechaCierre").ToString()) = True Then
            ImprimirTextoMatricial80(e, "CIERRE: " & CDate(r("FechaCierre").ToString()).ToShortDateString() & "  " & r("HoraCierre").ToString(), vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        Else
            ImprimirTextoMatricial80(e, "CIERRE: PENDIENTE", vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        End If

        ImprimirTextoMatricial80(e, LineaDetalle, vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, "RESUMEN", vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, LineaDetalle, vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)

        ' Each summary row is three calls: the label at 5, a colon at 140 and the amount at 250,
        ' all with the same vNumeroLinea. Only the amount call passes True.
        ImprimirTextoMatricial80(e, "IMPORTE INICIAL", vNumeroLinea, 5, False, "Arial", 8, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, ":", vNumeroLinea, 140, False, "Arial", 8, 17, FontStyle.Regular)
        ImprimirImporteMatricial80(e, CSistema.FormatoMoneda(r("ImporteApertura").ToString(), False), vNumeroLinea, 250, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTextoMatricial80(e, "TOTAL ENTRADA", vNumeroLinea, 5, False, "Arial", 8, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, ":", vNumeroLinea, 140, False, "Arial", 8, 17, FontStyle.Regular)
        ImprimirImporteMatricial80(e, CSistema.FormatoMoneda(r("TotalEntrada").ToString(), False), vNumeroLinea, 250, True, "Arial", 8, FontStyle.Regular, 17)

        ' This amount has no label or colon. It combines ImporteApertura with TotalEntrada and is
        ' printed right after the TOTAL ENTRADA amount.
        ImprimirImporteMatricial80(e, CSistema.FormatoMoneda(r("ImporteApertura") + r("TotalEntrada").ToString(), False), vNumeroLinea, 250, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTextoMatricial80(e, "TOTAL SALIDA", vNumeroLinea, 5, False, "Arial", 8, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, ":", vNumeroLinea, 140, False, "Arial", 8, 17, FontStyle.Regular)
        ImprimirImporteMatricial80(e, CSistema.FormatoMoneda(r("TotalSalida").ToString(), False), vNumeroLinea, 250, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTextoMatricial80(e, "SALDO EN CAJA", vNumeroLinea, 5, False, "Arial", 8, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, ":", vNumeroLinea, 140, False, "Arial", 8, 17, FontStyle.Regular)
        ImprimirImporteMatricial80(e, CSistema.FormatoMoneda(r("SaldoCaja").ToString(), False), vNumeroLinea, 250, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTextoMatricial80(e, "RENDICION", vNumeroLinea, 5, False, "Arial", 8, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, ":", vNumeroLinea, 140, False, "Arial", 8, 17, FontStyle.Regular)
        ImprimirImporteMatricial80(e, CSistema.FormatoMoneda(r("Rendicion").ToString(), False), vNumeroLinea, 250, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTextoMatricial80(e, "DIFERENCIA", vNumeroLinea, 5, False, "Arial", 8, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, ":", vNumeroLinea, 140, False, "Arial", 8, 17, FontStyle.Regular)
        ' The difference is Rendicion minus SaldoCaja. For example, 150000 handed in against a
        ' 148500 balance prints 1500, and a shortfall prints a negative amount.
        ImprimirImporteMatricial80(e, CSistema.FormatoMoneda(r("Rendicion") - r("SaldoCaja").ToString(), False), vNumeroLinea, 250, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTextoMatricial80(e, LineaDetalle, vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)


        'DETALLES
        ImprimirTextoMatricial80(e, "FORMAS DE PAGO", vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, LineaDetalle, vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ' d sums the Total column of the payment-method rows, so the TOTAL line is recomputed here
        ' and not read from VCaja. With no rows it prints 0.
        Dim d As Decimal = 0
        Dim tcantidad As String
        Dim ttotal As String
        Dim tformapago As String
        For Each rd As DataRow In dtFormaPago.Rows
            tformapago = rd("FormaPago")
            ' Cantidad is kept as a string and formatted with FormatoMoneda just like the amounts.
            tcantidad = rd("Cantidad")
            ttotal = rd("Total")
            ImprimirTextoMatricial80(e, tformapago, vNumeroLinea, 5, False, "Arial", 8, 17, FontStyle.Regular)
            ImprimirTextoMatricial80(e, CSistema.FormatoMoneda(tcantidad, False), vNumeroLinea, 180, False, "Arial", 8, 17, FontStyle.Regular)
            ImprimirImporteMatricial80(e, CSistema.FormatoMoneda(ttotal, False), vNumeroLinea, 250, False, "Arial", 8, FontStyle.Regular, 17)
            d = d + rd("Total")
            ' Each row's text and amount calls pass False, so the loop moves vNumeroLinea down one
            ' line itself.
            vNumeroLinea = vNumeroLinea + 1
        Next
        ImprimirTextoMatricial80(e, "TOTAL: ", vNumeroLinea, 5, False, "Arial", 8, 17, FontStyle.Bold)
        ImprimirImporteMatricial80(e, CSistema.FormatoMoneda(d, False), vNumeroLinea, 250, True, "Arial", 8, FontStyle.Bold, 17)

        ImprimirTextoMatricial80(e, LineaDetalle, vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)


        'DETALLES
        ImprimirTextoMatricial80(e, "MOVIMIENTOS DE CAJA", vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, LineaDetalle, vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ' dv collects the totals of Ingreso rows and de collects all other rows. For example,
        ' ingresos of 200 and 50 plus one egreso of 30 give dv 250 and de 30.
        Dim dv As Decimal = 0
        Dim de As Decimal = 0
        Dim tconcepto As String
        For Each rd As DataRow In dtMovimiento.Rows

            ' The Ingreso column is used directly as a Boolean condition. Anything that is not
            ' true, including False, counts as an Egreso.
            If rd("Ingreso") Then
                tconcepto = "Ingreso: " & rd("Observacion")
                dv = dv + rd("Total")
            Else
                tconcepto = "Egreso: " & rd("Observacion")
                de = de + rd("Total")
            End If

            ttotal = rd("Total")

            ' The concept is cut to 40 characters, with the Ingreso: or Egreso: prefix counted in
            ' that limit.
            If tconcepto.Length > 40 Then tconcepto = tconcepto.Substring(0, 40)
            ImprimirTextoMatricial80(e, tconcepto, vNumeroLinea, 5, False, "Arial", 8, 17, FontStyle.Regular)
            ImprimirImporteMatricial80(e, CSistema.FormatoMoneda(ttotal, False), vNumeroLinea, 250, False, "Arial", 8, FontStyle.Regular, 17)
            vNumeroLinea = vNumeroLinea + 1
        Next

        ' These totals come only from the movement rows. They are printed independently of the
        ' TotalEntrada and TotalSalida values from VCaja shown in the summary.
        ImprimirTextoMatricial80(e, "TOTAL ENTRADA : ", vNumeroLinea, 5, False, "Arial", 8, 17, FontStyle.Regular)
        ImprimirImporteMatricial80(e, CSistema.FormatoMoneda(dv, False), vNumeroLinea, 250, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTextoMatricial80(e, "TOTAL SALIDA  : ", vNumeroLinea, 5, False, "Arial", 8, 17, FontStyle.Regular)
        ImprimirImporteMatricial80(e, CSistema.FormatoMoneda(de, False), vNumeroLinea, 250, True, "Arial", 8, FontStyle.Regular, 17)

        ImprimirTextoMatricial80(e, LineaDetalle, vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)


        'DETALLES
        If MessageBox.Show("Desea imprimir el registro de productos vendidos?", "Productos", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ImprimirTextoMatricial80(e, "PRODUCTOS VENDIDOS", vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
            ImprimirTextoMatricial80(e, LineaDetalle, vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
            Dim dg As Decimal = 0
            Dim dtotal As Decimal = 0
            Dim tprecio As String
            Dim tproducto As String
            For Each rd As DataRow In dtProductos.Rows
                tproducto = rd("Producto")
                ' tprecio receives the Cantidad column, which is printed in the middle column at
                ' 180.
                tprecio = rd("Cantidad")
                ttotal = rd("Total")
                ' Product names are cut to 30 characters, and the section uses size 7 to fit more
                ' per line.
                If tproducto.Length > 30 Then tproducto = tproducto.Substring(0, 30)
                ImprimirTextoMatricial80(e, tproducto, vNumeroLinea, 5, False, "Arial", 7, 17, FontStyle.Regular)
                ImprimirTextoMatricial80(e, CSistema.FormatoMoneda(tprecio, False), vNumeroLinea, 180, False, "Arial", 7, 17, FontStyle.Regular)
                ImprimirImporteMatricial80(e, CSistema.FormatoMoneda(ttotal, False), vNumeroLinea, 250, False, "Arial", 7, FontStyle.Regular, 17)
                dg = dg + rd("Total")
                ' dtotal counts product rows, not units sold. Three rows print CANTIDAD: 3
                ' whatever their quantities are.
                dtotal = dtotal + 1
                vNumeroLinea = vNumeroLinea + 1
            Next
            ImprimirTextoMatricial80(e, LineaDetalle, vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
            ' The count and the label start at 40 instead of 5, with the summed total in bold at
            ' 250.
            ImprimirTextoMatricial80(e, "CANTIDAD: " & dtotal & " - TOTAL: ", vNumeroLinea, 40, False, "Arial", 8, 17, FontStyle.Regular)
            ImprimirImporteMatricial80(e, CSistema.FormatoMoneda(dg, False), vNumeroLinea, 250, True, "Arial", 8, FontStyle.Bold, 17)
            ImprimirTextoMatricial80(e, LineaDetalle, vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
            ImprimirTextoMatricial80(e, " ", vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        End If



        ImprimirTextoMatricial80(e, " ", vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, "__________________________________", vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, "    Firma - Aclararion - CI", vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, " ", vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)

        ' The footer shows vgUsuarioIdentificador and the current date and time when the page is
        ' drawn, not the session dates.
        ImprimirCentradoMatricial80(e, "Impreso por: " & vgUsuarioIdentificador & "  " & Now.ToShortDateString & " " & Now.ToShortTimeString, vNumeroLinea, 0, True, "Arial", FontStyle.Regular, 7, 17)
        ' The counter jumps four lines so the closing separator leaves a blank gap below the
        ' footer.
        vNumeroLinea = vNumeroLinea + 4

        ImprimirTextoMatricial80(e, LineaDetalle, vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)

    End Sub


    ''' <summary>
    ''' Builds the voucher for one stock movement: a header from VMovimiento, then one line per
    ''' VDetalleMovimiento row, then a record count and a reception signature line. The sender
    ''' parameter is not read.
    ''' </summary>
    Private Sub MovimientoStockMatricial80(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)

        ' Both queries filter on the same vgIDEntidad and IDTransaccion, so the header and detail
        ' belong to the same transaction.
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select * From VMovimiento Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtDetalle As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleMovimiento Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim LineaDetalle As String
        Dim vNumeroLinea As Integer = 1

        LineaDetalle = "-------------------------------------------------------------------------------------------------"

        ' The trade name heading is printed only when vgLicenciaOtorgadoNombreFantasia is not
        ' empty.
        If vgLicenciaOtorgadoNombreFantasia <> "" Then

            ' Names longer than 16 characters use size 12 and shorter ones use 14. A 20-character
            ' name therefore prints at 12.
            If vgLicenciaOtorgadoNombreFantasia.Length > 16 Then
                ImprimirCentradoMatricial80(e, vgLicenciaOtorgadoNombreFantasia.ToUpper(), vNumeroLinea, 0, True, "Arial", FontStyle.Bold, 12, 1)
            Else
                ImprimirCentradoMatricial80(e, vgLicenciaOtorgadoNombreFantasia.ToUpper(), vNumeroLinea, 0, True, "Arial", FontStyle.Bold, 14, 1)
            End If

        End If

        ' Rows(0) throws if VMovimiento returns no row for this transaction.
        Dim rMovimiento As DataRow = dt.Rows(0)


        ImprimirTextoMatricial80(e, "MOVIMIENTO DE STOCK", vNumeroLinea, 50, True, "Arial", 8, 17, FontStyle.Bold)
        ImprimirTextoMatricial80(e, LineaDetalle, vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ' The centred line joins the upper-cased Operacion, the branch code and Numero formatted
        ' by FormatCincoDigito.
        ImprimirCentradoMatricial80(e, rMovimiento("Operacion").ToString().ToUpper() & " : " & rMovimiento("CodigoSucursalOperacion").ToString() & " - " & CSistema.FormatCincoDigito(rMovimiento("Numero")), vNumeroLinea, 0, True, "Arial", FontStyle.Bold, 8, 17)
        ' Fecha and FechaTransaccion are concatenated as they are, so their text comes from the
        ' default conversion of the column values.
        ImprimirTextoMatricial80(e, "FECHA: " & rMovimiento("Fecha"), vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, "MOTIVO: " & rMovimiento("Observacion"), vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, "DEP. ENTRADA: " & rMovimiento("DepositoEntrada"), vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, "DEP. SALIDA: " & rMovimiento("DepositoSalida"), vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, "USUARIO: " & rMovimiento("Usuario"), vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, "FECHA OPERACION: " & rMovimiento("FechaTransaccion"), vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, "ESTADO: " & rMovimiento("Estado"), vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)

        Dim r As DataRow = If(dtDetalle.Rows.Count > 0, dtDetalle.Rows(0), Nothing)


        ImprimirTextoMatricial80(e, LineaDetalle, vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ' The column headings sit at 0, 55 and 220, above the code, description and amount
        ' positions used in the loop below.
        ImprimirTextoMatricial80(e, "COD. BAR.", vNumeroLinea, 0, False, "Arial", 7, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, "DESCRIPCION", vNumeroLinea, 55, False, "Arial", 7, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, "CANT.", vNumeroLinea, 220, True, "Arial", 7, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, LineaDetalle, vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)

        Dim tproducto As String
        Dim tcodigo As String
        For Each rd As DataRow In dtDetalle.Rows
            tcodigo = rd("CodigoBarra").ToString()
            ' Barcodes longer than 8 characters keep only their last 7 characters behind an
            ' asterisk. For example, 7840012345678 prints as *2345678, while an 8-character code
            ' prints unchanged.
            If tcodigo.Length > 8 Then tcodigo = "*" & tcodigo.Substring(tcodigo.Length - 7, 7)
            ImprimirTextoMatricial80(e, tcodigo, vNumeroLinea, 0, False, "Arial", 8, 17, FontStyle.Regular)
            tproducto = rd("DescripcionTPV")
            ' DescripcionTPV is cut to 20 characters so it stays between the code column and the
            ' quantity column.
            If tproducto.Length > 20 Then tproducto = tproducto.Substring(0, 20)
            ImprimirTextoMatricial80(e, tproducto, vNumeroLinea, 55, False, "Arial", 7, 17, FontStyle.Regular)
            ImprimirImporteMatricial80(e, CSistema.FormatoNumero(rd("Cantidad"), True, 2), vNumeroLinea, 250, False, "Arial", 7, FontStyle.Regular, 17)
            vNumeroLinea = vNumeroLinea + 1
        Next

        'Totales

        ImprimirTextoMatricial80(e, LineaDetalle, vNumeroLinea, 5, True, "Arial", 8, 17, FontStyle.Regular)
        ' REGISTROS is the number of detail rows, not the sum of their quantities.
        ImprimirTextoMatricial80(e, "REGISTROS: " & dtDetalle.Rows.Count.ToString, vNumeroLinea, 5, False, "Arial", 8, 17, FontStyle.Regular)
        vNumeroLinea = vNumeroLinea + 1
        ' The counter is moved down by hand first, so the signature rule and its Recepcion label
        ' sit one line below the count, at 140 and 150.
        ImprimirTextoMatricial80(e, "_________________", vNumeroLinea, 140, True, "Arial", 8, 17, FontStyle.Regular)
        ImprimirTextoMatricial80(e, "  Recepcion", vNumeroLinea, 150, True, "Arial", 8, 17, FontStyle.Regular)

    End Sub


End Class
