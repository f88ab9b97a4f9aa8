' Draws a cash-register closing ticket onto a print page for the transaction in IDTransaccion. It
' reads the register header from the VCaja view and payment, product and movement lists from three
' stored procedures, all filtered by vgIDEntidad and IDTransaccion. It then prints, in order, a
' header, a summary, payment methods, cash movements, an optional product list, a signature block
' and a footer. A single local row counter, totalCantidad, is passed to every
' ImprimirTexto3NSTAR80 and ImprimirImporte3NSTAR80 call to place each line vertically, so the
' sections must be printed in this order.
Imports System.Drawing.Printing

Partial Public Class CImpresion2

#Region "IMPRESION BEMATECH - IMPRESION SILVERSTONE NSTAR80 - CAJA"

#Region "BEMATECH"
    ''' <summary>
    ''' Expects to be called with the page event arguments for the closing ticket. It runs all four
    ''' queries on every call, even when the user later declines the product list.
    ''' </summary>
    Private Sub CajaFormatoBematech(e As System.Drawing.Printing.PrintPageEventArgs)

        Dim dtCaja As DataTable
        ' The register header comes from the first row only, so the query must return at least one
        ' row. Otherwise dr = dtCaja.Rows(0) below throws before anything is drawn.
        dtCaja = CSistema.ExecuteToDataTable("Select * From VCaja Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim dtFormaPago As DataTable
        dtFormaPago = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaFormaPago @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)

        Dim dtProducto As DataTable
        dtProducto = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaProducto @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)

        Dim dtMovimiento As DataTable
        ' The movement query passes 500 as its third argument, where the other three queries pass
        ' 30.
        dtMovimiento = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaMovimiento @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 500, True, True, True)

        Dim dr As DataRow
        dr = dtCaja.Rows(0)

        Dim strLinea As String
        Dim strMedioPago As String
        Dim strCantidad As String
        Dim strTotal As String
        Dim strObservacion As String
        Dim strProducto As String
        Dim strRazonSocial As String
        ' Row counter shared by every print call. It starts at 1 and is raised explicitly once per
        ' detail row inside the loops.
        Dim totalCantidad As Integer = 1
        Dim ImporteTotal As String

        Dim Cantidad As String

        strLinea = "-------------------------------------------------------------------------------------------------"
        strRazonSocial = vgLicenciaOtorgadoRazonSocial

        ' The company name and the title are both drawn at row 1 but with different final
        ' arguments (17 and 25), so they are not drawn over each other.
        ImprimirCentrado3NSTAR80(e, strRazonSocial, totalCantidad, 0, True, "Arial", FontStyle.Bold, 12, 17)
        ImprimirCentrado3NSTAR80(e, "CIERRE DE CAJA", totalCantidad, 0, True, "Arial", FontStyle.Regular, 7, 25)

        totalCantidad = totalCantidad + 1

        ImprimirTexto3NSTAR80(e, "Comprobante: " & dr("Comprobante").ToString, totalCantidad, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ' The opening date is converted with CDate without first checking it, unlike the closing
        ' date below. A missing or non-date FechaApertura stops the printout here.
        ImprimirTexto3NSTAR80(e, "Apertura: " & CDate(dr("FechaApertura").ToString).ToShortDateString & "  " & dr("HoraApertura").ToString, totalCantidad, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Usuario: " & dr("Usuario").ToString & " - Local: " & dr("CodigoSucursal").ToString & "-" & dr("Terminal").ToString, totalCantidad, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' An open register has no usable FechaCierre. Its ToString is then not a date, so the
        ' ticket shows "Pendiente" instead of a closing date and time.
        If IsDate(dr("FechaCierre").ToString) Then
            ImprimirTexto3NSTAR80(e, "Cierre: " & CDate(dr("FechaCierre").ToString).ToShortDateString & "  " & dr("HoraCierre").ToString, totalCantidad, 0, True, "Arial", 7, FontStyle.Regular, 17)
        Else
            ImprimirTexto3NSTAR80(e, "Cierre: Pendiente", totalCantidad, 0, True, "Arial", 7, FontStyle.Regular, 17)
        End If

        ImprimirTexto3NSTAR80(e, strLinea, totalCantidad, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "RESUMEN", totalCantidad, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, strLinea, totalCantidad, 0, True, "Arial", 7, FontStyle.Regular, 17)


        ' Each summary row pairs a label at x=5, passed False, with an amount passed True.
        ' Rendicion uses x=200 where the others use 250.
        ImprimirTexto3NSTAR80(e, "Importe inicial:       ", totalCantidad, 5, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(dr("ImporteApertura").ToString, False), totalCantidad, 250, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Total Entrada  :         ", totalCantidad, 5, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(dr("TotalEntrada").ToString, False), totalCantidad, 250, True, "Arial", 7, FontStyle.Regular, 17)
        ' Object plus String under late binding converts the string to a number and adds them. For
        ' example, ImporteApertura 100000 and TotalEntrada "50000" give 150000, printed at x=350
        ' on the same row as the entry total.
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(dr("ImporteApertura") + dr("TotalEntrada").ToString, False), totalCantidad, 350, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Total Salida   :           ", totalCantidad, 5, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(dr("TotalSalida").ToString, False), totalCantidad, 250, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Saldo Caja     :          ", totalCantidad, 5, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(dr("SaldoCaja").ToString, False), totalCantidad, 250, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Rendicion      : ", totalCantidad, 5, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(dr("Rendicion").ToString, False), totalCantidad, 200, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Diferencia     : ", totalCantidad, 5, False, "Arial", 7, FontStyle.Regular, 17)
        ' The difference is the amount handed in minus the expected balance. For example,
        ' Rendicion 480000 and SaldoCaja 500000 give -20000, so a negative value means the cash
        ' handed in was short.
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(dr("Rendicion") - dr("SaldoCaja").ToString, False), totalCantidad, 250, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, strLinea, totalCantidad, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, " ", totalCantidad, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "FORMAS DE PAGO", totalCantidad, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, strLinea, totalCantidad, 0, True, "Arial", 7, FontStyle.Regular, 17)

        Dim DrFormaPago As DataRow
        Dim DecTotalizadorFormaPago As Decimal
        DecTotalizadorFormaPago = 0

        ' Each payment method fills one row, and every call in the loop passes False. The counter
        ' is advanced by hand at the end of each pass. Assigning the columns to String variables
        ' throws if any of them is DBNull.
        For Each DrFormaPago In dtFormaPago.Rows
            strMedioPago = DrFormaPago("FormaPago")
            strCantidad = DrFormaPago("Cantidad")
            strTotal = DrFormaPago("Total")
            ImprimirTexto3NSTAR80(e, strMedioPago, totalCantidad, 5, False, "Arial", 7, FontStyle.Regular, 17)
            ' The count column goes through FormatoMoneda like the amounts, so it gets the same
            ' number formatting.
            ImprimirTexto3NSTAR80(e, CSistema.FormatoMoneda(strCantidad, False), totalCantidad, 250, False, "Arial", 7, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(strTotal, False), totalCantidad, 250, False, "Arial", 7, FontStyle.Regular, 17)
            ' The grand total is summed from the raw Total values, not from the formatted strings,
            ' so formatting cannot affect it.
            DecTotalizadorFormaPago = DecTotalizadorFormaPago + DrFormaPago("Total")
            totalCantidad = totalCantidad + 1
        Next
        ImprimirTexto3NSTAR80(e, "Total: ", totalCantidad, 80, False, "Arial", 7, FontStyle.Bold, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(DecTotalizadorFormaPago, False), totalCantidad, 250, True, "Arial", 7, FontStyle.Bold, 17)

        ImprimirTexto3NSTAR80(e, strLinea, totalCantidad, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "MOVIMIENTOS DE CAJA", totalCantidad, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, strLinea, totalCantidad, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' Entry and exit totals below are summed from the movement rows themselves. They are
        ' separate from TotalEntrada and TotalSalida in the summary, and the code does not compare
        ' the two.
        Dim drMovimiento As DataRow
        Dim DecTotalizadorEntrada As Decimal
        Dim DecTotalizadorSalida As Decimal

        DecTotalizadorEntrada = 0
        DecTotalizadorSalida = 0

        For Each drMovimiento In dtMovimiento.Rows
            ' The Ingreso flag chooses both the label prefix and which running total the row's
            ' amount is added to.
            If drMovimiento("Ingreso") Then
                strObservacion = "Ingreso: " & drMovimiento("Observacion")
                DecTotalizadorEntrada = DecTotalizadorEntrada + drMovimiento("Total")
            Else
                strObservacion = "Egreso: " & drMovimiento("Observacion")
                DecTotalizadorSalida = DecTotalizadorSalida + drMovimiento("Total")
            End If
            strTotal = drMovimiento("Total")
            ' The 40-character cut counts the prefix too. "Ingreso: " takes 9 characters, leaving
            ' 31 for the observation, and "Egreso: " takes 8, leaving 32.
            If strObservacion.Length > 40 Then
                strObservacion = strObservacion.Substring(0, 40)
            End If
            ImprimirTexto3NSTAR80(e, strObservacion, totalCantidad, 5, False, "Arial", 7, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(strTotal, False), totalCantidad, 250, False, "Arial", 7, FontStyle.Regular, 17)
            totalCantidad = totalCantidad + 1
        Next

        ImprimirTexto3NSTAR80(e, "Total Movimientos de Entrada: ", totalCantidad, 5, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(DecTotalizadorEntrada, False), totalCantidad, 250, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Total Movimientos de Salida: ", totalCantidad, 5, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(DecTotalizadorSalida, False), totalCantidad, 250, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, strLinea, totalCantidad, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' The product section depends on a modal question asked while the page is being rendered.
        ' The prompt therefore appears every time this page is drawn, including repeated renders.
        If MessageBox.Show("Desea imprimir el registro de productos vendidos?", "Productos", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ImprimirTexto3NSTAR80(e, "PRODUCTOS VENDIDOS", totalCantidad, 0, True, "Arial", 7, FontStyle.Regular, 17)
            ImprimirTexto3NSTAR80(e, strLinea, totalCantidad, 0, True, "Arial", 7, FontStyle.Regular, 17)

            Dim drProducto As DataRow
            Dim DecTotalizadorProductos As Decimal
            Dim vendidosCantidad As Decimal

            DecTotalizadorProductos = 0
            vendidosCantidad = 0
            For Each drProducto In dtProducto.Rows
                strProducto = drProducto("Producto")
                Cantidad = drProducto("Cantidad")
                ImporteTotal = drProducto("Total")
                ' Product names are cut to 30 characters so they do not reach the quantity column
                ' at x=260.
                If strProducto.Length > 30 Then
                    strProducto = strProducto.Substring(0, 30)
                End If
                ImprimirTexto3NSTAR80(e, strProducto, totalCantidad, 5, False, "Arial", 7, FontStyle.Regular, 17)
                ImprimirTexto3NSTAR80(e, CSistema.FormatoMoneda(Cantidad, False), totalCantidad, 260, False, "Arial", 7, FontStyle.Regular, 17)
                ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(ImporteTotal, False), totalCantidad, 270, False, "Arial", 7, FontStyle.Regular, 17)
                DecTotalizadorProductos = DecTotalizadorProductos + drProducto("Total")
                ' vendidosCantidad counts product rows, not units sold. Three rows with quantities
                ' 2, 5 and 1 print "Cantidad: 3".
                vendidosCantidad = vendidosCantidad + 1
                totalCantidad = totalCantidad + 1
            Next
            ' The closing total line starts at x=80, with its amount at x=240 rather than the 270
            ' used for each product row.
            ImprimirTexto3NSTAR80(e, "Cantidad: " & vendidosCantidad & " - Total: ", totalCantidad, 80, False, "Arial", 7, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(DecTotalizadorProductos, False), totalCantidad, 240, True, "Arial", 7, FontStyle.Regular, 17)

            ImprimirTexto3NSTAR80(e, strLinea, totalCantidad, 0, True, "Arial", 7, FontStyle.Regular, 17)
            ImprimirTexto3NSTAR80(e, " ", totalCantidad, 0, True, "Arial", 7, FontStyle.Regular, 17)
        End If

        ImprimirTexto3NSTAR80(e, " ", totalCantidad, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' The signature line and its caption are indented at x=5, with blank rows before and after
        ' to leave writing space.
        ImprimirTexto3NSTAR80(e, "__________________________________", totalCantidad, 5, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "    Firma - Aclararion - CI", totalCantidad, 5, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, " ", totalCantidad, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, " ", totalCantidad, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' The footer stamps the current user identifier with the local date and time of printing,
        ' not the register's closing time.
        ImprimirTexto3NSTAR80(e, vgUsuarioIdentificador & "  " & Now.ToShortDateString & " " & Now.ToShortTimeString, totalCantidad, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ' Moves the counter seven rows further down, so the final separator is printed well below
        ' the footer. It uses the plain ImprimirTexto helper with font size 8 instead of the
        ' NSTAR80 variant.
        totalCantidad = totalCantidad + 7
        ImprimirTexto(e, strLinea, totalCantidad, 5, True, "Arial", 8, 17)

    End Sub

#End Region

#End Region

End Class
