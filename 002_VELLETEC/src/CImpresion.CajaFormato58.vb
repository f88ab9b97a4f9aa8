' Prints a cash-register closing ticket for the transaction in IDTransaccion onto the page of a
' print job, using the PrintPageEventArgs passed in. CajaFormato58 loads the register header from
' VCaja, then payment-method, product and movement rows from three stored procedures, all filtered
' by vgIDEntidad and IDTransaccion. It then writes the header, summary, payment methods,
' movements, optional products, observation and signature block in that order. One row counter, x,
' is passed through every ImprimirTexto58, ImprimirCentrado58 and ImprimirImporte58 call, so each
' section follows the one written before it. IDTransaccion has to be set before printing starts,
' because every query is built from it.
Partial Public Class CImpresion

    ''' <summary>
    ''' Obtiene o establece el Valor de Transaccion.
    ''' </summary>
    Public Property IDTransaccion As Integer

#Region "CIERRE DE CAJA"

    ''' <summary>
    ''' Builds the whole ticket in one pass. All queries run before anything is drawn, so the
    ''' product rows are loaded even when the user later declines to print them.
    ''' </summary>
    Private Sub CajaFormato58(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        'Detalle de la Caja
        Dim dtCaja As DataTable = CSistema.ExecuteToDataTable("Select * From VCaja Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        ' The code expects VCaja to return at least one row for this entity and transaction. If it
        ' returns none, Rows(0) throws before anything is printed.
        Dim drCaja As DataRow = dtCaja.Rows(0)

        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaFormaPago @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)
        Dim dtProducto As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaProducto @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)
        Dim dtMovimiento As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaMovimiento @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 500, True, True, True)

        ' Row counter shared by every print call below. The loops also increase it themselves
        ' after each detail row.
        Dim x As Integer = 1
        Dim Linea As String = "------------------------------------"
        Dim Texto As String

        ' Prints the licensee's trade name when one is set, and falls back to the company name
        ' otherwise.
        Texto = vgLicenciaOtorgadoRazonSocial

        If vgLicenciaOtorgadoNombreFantasia <> "" Then
            Texto = vgLicenciaOtorgadoNombreFantasia
        End If

        'Encabezado
        ImprimirTexto58(e, Linea, x, 0, True, 6.5D, FontStyle.Regular)

        'Cabecera
        ImprimirCentrado58(e, Texto, x, 0, True, 7, FontStyle.Bold)
        ImprimirCentrado58(e, "RUC: " & vgLicenciaOtorgadoRUC, x, 0, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, Linea, x, 0, True, 6.5D, FontStyle.Regular)
        ImprimirCentrado58(e, "CIERRE DE CAJA", x, 0, True, 7, FontStyle.Bold)
        ImprimirTexto58(e, "Comprobante: " & drCaja("Comprobante").ToString, x, 0, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, "Apertura: " & CDate(drCaja("FechaApertura").ToString).ToShortDateString & "  " & drCaja("HoraApertura").ToString, x, 0, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, "Usuario: " & drCaja("Usuario").ToString, x, 0, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, "Local: " & drCaja("CodigoSucursal").ToString & "-" & drCaja("Terminal").ToString, x, 0, True, 6.5D, FontStyle.Regular)

        ' An open register has a null FechaCierre. Its ToString is an empty string, which IsDate
        ' rejects, so the ticket shows "Pendiente" instead of a closing date.
        If IsDate(drCaja("FechaCierre").ToString) = True Then
            ImprimirTexto58(e, "Cierre: " & CDate(drCaja("FechaCierre").ToString).ToShortDateString & "  " & drCaja("HoraCierre").ToString, x, 0, True, 6.5D, FontStyle.Regular)
        Else
            ImprimirTexto58(e, "Cierre: Pendiente", x, 0, True, 6.5D, FontStyle.Regular)
        End If
        ImprimirTexto58(e, Linea, x, 0, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, "RESUMEN", x, 0, True, 7, FontStyle.Bold)
        ImprimirTexto58(e, Linea, x, 0, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, "Importe inicial:", x, 0, False, 6.5D, FontStyle.Regular)
        ImprimirImporte58(e, CSistema.FormatoMoneda(drCaja("ImporteApertura").ToString, False), x, 190, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, "Total Entrada  :", x, 0, False, 6.5D, FontStyle.Regular)
        ImprimirImporte58(e, CSistema.FormatoMoneda(drCaja("TotalEntrada").ToString, False), x, 190, True, 6.5D, FontStyle.Regular)
        ImprimirImporte58(e, CSistema.FormatoMoneda(drCaja("ImporteApertura") + drCaja("TotalEntrada").ToString, False), x, 350, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, "Total Salida   :", x, 0, False, 6.5D, FontStyle.Regular)
        ImprimirImporte58(e, CSistema.FormatoMoneda(drCaja("TotalSalida").ToString, False), x, 190, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, "Saldo Caja    :          ", x, 0, False, 7, FontStyle.Bold)
        ImprimirImporte58(e, CSistema.FormatoMoneda(drCaja("SaldoCaja").ToString, False), x, 190, True, 7, FontStyle.Bold)
        ImprimirTexto58(e, "Rendicion      : ", x, 0, False, 6.5D, FontStyle.Regular)
        ImprimirImporte58(e, CSistema.FormatoMoneda(drCaja("Rendicion").ToString, False), x, 190, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, "Diferencia     : ", x, 0, False, 6.5D, FontStyle.Regular)
        ' Rendered amount minus the register balance. For example, Rendicion 150000 and SaldoCaja
        ' 148000 print 2000; a negative result means less was handed in than the balance shows.
        ImprimirImporte58(e, CSistema.FormatoMoneda(drCaja("Rendicion") - drCaja("SaldoCaja").ToString, False),
                          x,
                          190,
                          True,
                          6.5D,
                          FontStyle.Regular)
        ImprimirTexto58(e, Linea, x, 0, True, 6.5D, FontStyle.Regular)

        'Detalle
        ImprimirTexto58(e, "FORMAS DE PAGO", x, 0, True, 7, FontStyle.Bold)
        ImprimirTexto58(e, Linea, x, 0, True, 6.5D, FontStyle.Regular)
        ' Sums the Total column of the payment-method rows. It is computed here, apart from the
        ' VCaja totals printed in the summary.
        Dim vTotal As Decimal = 0
        ' Each payment method goes on one row: the name at column 0, the formatted quantity at 100
        ' and the amount at 190. After the amount is printed, x is increased by hand.
        For Each oRow As DataRow In dtFormaPago.Rows
            Dim Concepto As String = oRow("FormaPago") & " :"
            Dim Cantidad As String = oRow("Cantidad")
            Dim Importe As String = oRow("Total")

            ImprimirTexto58(e, Concepto, x, 0, False, 6.5D, FontStyle.Regular)
            ImprimirTexto58(e, CSistema.FormatoMoneda(Cantidad, False), x, 100, False, 6.5D, FontStyle.Regular)
            ImprimirImporte58(e, CSistema.FormatoMoneda(Importe, False), x, 190, False, 6.5D, FontStyle.Regular)
            vTotal = vTotal + oRow("Total")
            x = x + 1
        Next

        'Importe a la Fila Actual
        ImprimirTexto58(e, "TOTAL   : ", x, 0, False, 6.5D, FontStyle.Regular)
        ' The grand total goes on the row x reached after the loop, next to the "TOTAL" label.
        ' With no payment rows it prints zero.
        ImprimirImporte58(e, CSistema.FormatoMoneda(vTotal, False), x, 190, True, 7, FontStyle.Bold)

        ImprimirTexto58(e, Linea, x, 0, True, 6.5D, FontStyle.Regular)

        'Detalle
        ImprimirTexto58(e, "MOVIMIENTOS DE CAJA", x, 0, True, 7, FontStyle.Bold)
        ImprimirTexto58(e, Linea, x, 0, True, 6.5D, FontStyle.Regular)
        Dim vTotalEntrada As Decimal = 0
        Dim vTotalSalida As Decimal = 0
        ' The Ingreso flag of each movement picks its label and decides whether its Total is added
        ' to the entry sum or to the exit sum.
        For Each oRow As DataRow In dtMovimiento.Rows

            Dim Concepto As String
            If oRow("Ingreso") Then
                Concepto = "Ingreso: " & oRow("Observacion")
                vTotalEntrada = vTotalEntrada + oRow("Total")
            Else
                Concepto = "Egreso: " & oRow("Observacion")
                vTotalSalida = vTotalSalida + oRow("Total")
            End If

            Dim Importe As String = oRow("Total")
            ' Cuts the label, including its "Ingreso: " or "Egreso: " prefix, to 40 characters so
            ' it stays on one line before the amount column.
            If Concepto.Length > 40 Then
                Concepto = Concepto.Substring(0, 40)
            End If

            ImprimirTexto58(e, Concepto, x, 5, False, 6.5D, FontStyle.Regular)
            ImprimirImporte58(e, CSistema.FormatoMoneda(Importe, False), x, 190, False, 6.5D, FontStyle.Regular)
            x = x + 1
        Next

        'TOTAL ENTRADA
        ImprimirTexto58(e, "TOTAL ENTRADA: ", x, 0, False, 6.5D, FontStyle.Regular)
        ' These totals come only from the movement rows. They can differ from TotalEntrada and
        ' TotalSalida in the VCaja summary.
        ImprimirImporte58(e, CSistema.FormatoMoneda(vTotalEntrada, False), x, 190, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, "TOTAL SALIDA: ", x, 0, False, 6.5D, FontStyle.Regular)
        ImprimirImporte58(e, CSistema.FormatoMoneda(vTotalSalida, False), x, 190, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, Linea, x, 0, True, 6.5D, FontStyle.Regular)


        ' The operator's answer decides whether the product section is printed. Declining skips
        ' straight to the observation block.
        If MessageBox.Show("Desea imprimir el registro de productos vendidos?", "Productos", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

            ImprimirTexto58(e, "PRODUCTOS VENDIDOS", x, 0, True, 7, FontStyle.Bold)
            ImprimirTexto58(e, Linea, x, 0, True, 6.5D, FontStyle.Regular)

            Dim TotalImporte As Decimal = 0
            Dim TotalCantidad As Decimal = 0

            For Each oRow As DataRow In dtProducto.Rows

                Dim CodigoBarra As String = oRow("CodigoBarra")
                Dim Descripcion As String = oRow("Producto")
                Dim Cantidad As String = oRow("Cantidad")
                Dim Importe As String = oRow("Total")

                ' Shortens long barcodes to an asterisk and their last seven characters. For
                ' example, "7840001234567" prints as "*1234567". Codes of eight characters or
                ' fewer are printed unchanged.
                If CodigoBarra.Length > 8 Then
                    CodigoBarra = "*" & CodigoBarra.Substring(CodigoBarra.Length - 7, 7)
                End If


                ' The product description goes on its own line. The barcode, quantity and amount
                ' share the next row, which the loop ends by increasing x.
                ImprimirTexto58(e, Descripcion, x, 0, True, 6.5D, FontStyle.Regular)
                ImprimirTexto58(e, CodigoBarra, x, 0, False, 6.5D, FontStyle.Regular)
                ImprimirTexto58(e, CSistema.FormatoMoneda(Cantidad, False), x, 95, False, 6.5D, FontStyle.Regular)
                ImprimirImporte58(e, CSistema.FormatoMoneda(Importe, False), x, 190, False, 6.5D, FontStyle.Regular)
                TotalImporte = TotalImporte + oRow("Total")
                ' Counts product rows, not units sold. Three rows with quantities 2, 1 and 5 print
                ' "CANT: 3".
                TotalCantidad = TotalCantidad + 1

                x = x + 1
            Next

            ImprimirTexto58(e, "CANT: " & TotalCantidad & " - TOTAL: ", x, 0, False, 7, FontStyle.Bold)
            ImprimirImporte58(e, CSistema.FormatoMoneda(TotalImporte, False), x, 190, True, 7, FontStyle.Bold)
            ImprimirTexto58(e, Linea, x, 0, True, 6.5D, FontStyle.Regular)

        End If

        'Detalle Caja
        Dim drObs As DataRow = dtCaja.Rows(0)

        ' Reads the same VCaja row as drCaja. An empty observation prints nothing.
        Dim Obs As String = drObs("Observacion").ToString

        If Obs.Length > 0 Then
            ' Observations longer than 26 characters are split in two. The first 26 are printed
            ' after "OBS: ", and the rest goes on the next line however long it is. For example, a
            ' 40-character text becomes 26 plus 14.
            If Obs.Length > 26 Then
                ImprimirTexto58(e, "OBS: " & drObs("Observacion").Substring(0, 26), x, 0, True, 7, FontStyle.Bold)
                ImprimirTexto58(e, Obs.Substring(26), x, 0, True, 7, FontStyle.Bold)
            Else
                ImprimirTexto58(e, "OBS: " & drObs("Observacion").ToString, x, 0, True, 7, FontStyle.Bold)
            End If
        End If

        ' Blank lines leave room above the signature line.
        ImprimirTexto58(e, " ", x, 0, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, " ", x, 0, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, " ", x, 0, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, "__________________________________", x, 5, True, 6.5D, FontStyle.Bold)
        ImprimirTexto58(e, "    Firma - Aclararion - CI", x, 5, True, 6.5D, FontStyle.Bold)


        ImprimirTexto58(e, " ", x, 0, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, " ", x, 0, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, " ", x, 0, True, 6.5D, FontStyle.Regular)
        ' The footer stamps the current user's identifier and the moment of printing, not the
        ' register's dates.
        ImprimirCentrado58(e, vgUsuarioIdentificador & "  " & Now.ToShortDateString & " " & Now.ToShortTimeString, x, 0, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, " ", x, 0, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, Linea, x, 0, True, 6.5D, FontStyle.Regular)

    End Sub

#End Region

End Class
