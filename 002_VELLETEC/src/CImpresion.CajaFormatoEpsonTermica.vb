' Draws a cash-register closing ticket onto the page of a System.Drawing print event. It runs four
' queries, all keyed by vgIDEntidad and the class's IDTransaccion: the register header,
' payment-method totals, cash movements and products sold. It then prints them in order, top to
' bottom, as header, summary, payment methods, movements, optional products, signature line and
' footer. Every print helper gets the same startY counter, so the order of the calls sets the
' order of the lines on paper. The operator is asked, while the page is being drawn, whether the
' products section is included.
Partial Public Class CImpresion

    Private Sub CajaFormatoEpsonTermica(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        ' Only the first row of this result is read. A transaction with no VCaja row makes Rows(0)
        ' throw before anything is printed.
        Dim dtCaja As DataTable = CSistema.ExecuteToDataTable("Select * From VCaja Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtCajaFormaPago As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaFormaPago @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)
        Dim dtCajaProducto As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaProducto @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)
        Dim dtCajaMovimiento As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaMovimiento @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 500, True, True, True)

        Dim oRow As DataRow
        Dim Texto As String

        oRow = dtCaja.Rows(0)
        Dim startY As Int32 = 1

        ' This is the horizontal position shared by every amount call, so all money values line up
        ' in one right-hand column. Labels sit at 5, quantities at 180 or 205, and totals labels
        ' at 80.
        Dim Importe As Integer = 280

        Dim quantity As String
        Dim fpago As String
        Dim total As String
        Dim totalGrl As Decimal

        ' One dashed string serves as the section separator everywhere, including the final rule.
        Texto = "--------------------------------------------------------------------------------------"

        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial, startY, 0, True, "Arial", FontStyle.Bold, 12, 17)
        ImprimirCentrado3NSTAR80(e, "CIERRE DE CAJA", startY, 0, True, "Arial", FontStyle.Regular, 7, 25)
        startY += 1
        ImprimirTexto3NSTAR80(e, "Comprobante: " & oRow("Comprobante").ToString, startY, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Apertura: " & CDate(oRow("FechaApertura").ToString).ToShortDateString & "  " & oRow("HoraApertura").ToString, startY, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Usuario: " & oRow("Usuario").ToString & " - Local: " & oRow("CodigoSucursal").ToString & "-" & oRow("Terminal").ToString, startY, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' A null or empty FechaCierre turns into an empty string, which IsDate rejects, so a
        ' still-open register prints "Pendiente" instead of a date.
        If IsDate(oRow("FechaCierre").ToString) Then
            ImprimirTexto3NSTAR80(e, "Cierre: " & CDate(oRow("FechaCierre").ToString).ToShortDateString & "  " & oRow("HoraCierre").ToString, startY, 0, True, "Arial", 7, FontStyle.Regular, 17)
        Else
            ImprimirTexto3NSTAR80(e, "Cierre: Pendiente", startY, 0, True, "Arial", 7, FontStyle.Regular, 17)
        End If

        ImprimirTexto3NSTAR80(e, Texto, startY, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "RESUMEN", startY, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, Texto, startY, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' In the summary, each label call passes False and the amount call that follows passes
        ' True. This is the same pairing the loops below close with an explicit startY += 1.
        ImprimirTexto3NSTAR80(e, "Importe inicial:       ", startY, 5, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRow("ImporteApertura").ToString, False), startY, Importe, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Total Entrada  :         ", startY, 5, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRow("TotalEntrada").ToString, False), startY, Importe, True, "Arial", 7, FontStyle.Regular, 17)
        ' Late-bound Object + String adds the two values numerically, because the string is
        ' converted to a number. For example, an opening of 100000 and entries of 50000 print
        ' 150000, with no label of their own.
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRow("ImporteApertura") + oRow("TotalEntrada").ToString, False), startY, Importe, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Total Salida   :           ", startY, 5, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRow("TotalSalida").ToString, False), startY, Importe, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Saldo Caja     :          ", startY, 5, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRow("SaldoCaja").ToString, False), startY, Importe, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Rendicion      : ", startY, 5, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRow("Rendicion").ToString, False), startY, Importe, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Diferencia     : ", startY, 5, False, "Arial", 7, FontStyle.Regular, 17)
        ' The difference is rendición minus saldo, again computed numerically through late
        ' binding. For example, 950000 - 1000000 prints -50000, so a shortfall comes out negative.
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRow("Rendicion") - oRow("SaldoCaja").ToString, False), startY, Importe, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, Texto, startY, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, " ", startY, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "FORMAS DE PAGO", startY, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, Texto, startY, 0, True, "Arial", 7, FontStyle.Regular, 17)


        ' Assigning Nothing to a Decimal gives 0, so the payment total starts from zero. An empty
        ' result prints a total of 0.
        totalGrl = Nothing
        For Each filaPago As DataRow In dtCajaFormaPago.Rows

            fpago = filaPago("FormaPago")
            quantity = filaPago("Cantidad")
            total = filaPago("Total")

            ImprimirTexto3NSTAR80(e, fpago, startY, 5, False, "Arial", 7, FontStyle.Regular, 17)
            ImprimirTexto3NSTAR80(e, CSistema.FormatoMoneda(quantity, False), startY, 180, False, "Arial", 7, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(total, False), startY, Importe, False, "Arial", 7, FontStyle.Regular, 17)
            ' The raw Total column is added here, not the string already formatted for printing.
            totalGrl += filaPago("Total")
            startY += 1
        Next

        ImprimirTexto3NSTAR80(e, "Total: ", startY, 80, False, "Arial", 7, FontStyle.Bold, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(CStr(totalGrl), False), startY, Importe, True, "Arial", 7, FontStyle.Bold, 17)
        ImprimirTexto3NSTAR80(e, Texto, startY, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "MOVIMIENTOS DE CAJA", startY, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, Texto, startY, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' Both accumulators start at 0 and split each movement by its Ingreso flag. The two totals
        ' printed after the loop therefore add up to the sum of every movement row.
        Dim ingreso As Decimal = Nothing
        Dim egreso As Decimal = Nothing

        For Each filaMovimiento As DataRow In dtCajaMovimiento.Rows
            Dim observacion As String
            Dim total1 As String

            ' Ingreso is treated as a boolean. A true value counts the row as an entry, and
            ' anything else counts it as an exit.
            If (filaMovimiento("Ingreso")) Then
                observacion = "Ingreso: " & filaMovimiento("Observacion")
                ingreso += filaMovimiento("Total")
            Else
                observacion = "Egreso: " & filaMovimiento("Observacion")
                egreso += filaMovimiento("Total")
            End If

            total1 = filaMovimiento("Total")
            ' The prefixed text is cut to 40 characters, counting the "Ingreso: " or "Egreso: "
            ' prefix. This keeps it short of the amount column at x=280.
            If observacion.Length > 40 Then
                observacion = observacion.Substring(0, 40)
            End If
            ImprimirTexto3NSTAR80(e, observacion, startY, 5, False, "Arial", 7, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(total1, False), startY, Importe, False, "Arial", 7, FontStyle.Regular, 17)
            startY += 1
        Next

        ImprimirTexto3NSTAR80(e, "Total Movimientos de Entrada: ", startY, 5, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(CStr(ingreso), False), startY, Importe, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Total Movimientos de Salida: ", startY, 5, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(CStr(egreso), False), startY, Importe, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, Texto, startY, 0, True, "Arial", 7, FontStyle.Regular, 17)

        'Imprimir los Productos Vendidos 
        If MessageBox.Show("Desea imprimir el registro de productos vendidos?", "Productos", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ImprimirTexto3NSTAR80(e, "PRODUCTOS VENDIDOS", startY, 0, True, "Arial", 7, FontStyle.Regular, 17)
            ImprimirTexto3NSTAR80(e, Texto, startY, 0, True, "Arial", 7, FontStyle.Regular, 17)

            ' cantidadOP sums the Total column, and totalV counts the rows. The closing line
            ' therefore shows the number of products listed and their combined amount. For
            ' example, 3 rows of 10000, 5000 and 2500 give "Cantidad: 3" and 17500.
            Dim cantidadOP As Decimal = Nothing
            Dim totalV As Decimal = Nothing

            Dim quantityV As String
            Dim producto As String
            Dim totalP As String

            For Each filaProducto As DataRow In dtCajaProducto.Rows

                producto = filaProducto("Producto")
                quantityV = filaProducto("Cantidad")
                totalP = filaProducto("Total")

                ' Product names are cut to 30 characters because the quantity column starts at
                ' x=205, further right than in the payment section.
                If producto.Length > 30 Then
                    producto = producto.Substring(0, 30)
                End If
                ImprimirTexto3NSTAR80(e, producto, startY, 5, False, "Arial", 7, FontStyle.Regular, 17)
                ImprimirTexto3NSTAR80(e, CSistema.FormatoMoneda(quantityV, False), startY, 205, False, "Arial", 7, FontStyle.Regular, 17)
                ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(totalP, False), startY, Importe, False, "Arial", 7, FontStyle.Regular, 17)
                cantidadOP += filaProducto("Total")
                totalV = totalV + 1
                startY += 1
            Next

            ImprimirTexto3NSTAR80(e, "Cantidad: " & totalV & " - Total: ", startY, 80, False, "Arial", 7, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(CStr(cantidadOP), False), startY, Importe, True, "Arial", 7, FontStyle.Regular, 17)
            ImprimirTexto3NSTAR80(e, Texto, startY, 0, True, "Arial", 7, FontStyle.Regular, 17)
            ImprimirTexto3NSTAR80(e, " ", startY, 0, True, "Arial", 7, FontStyle.Regular, 17)

        End If

        'FIRMA ACLARACION 
        ImprimirTexto3NSTAR80(e, " ", startY, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "__________________________________", startY, 5, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "    Firma - Aclararion - CI", startY, 5, True, "Arial", 7, FontStyle.Regular, 17)

        'PIE DE PAGINA
        ImprimirTexto3NSTAR80(e, " ", startY, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, " ", startY, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' The footer stamps the current user identifier and the machine's current date and time,
        ' so reprints show when they were printed, not when the register closed.
        ImprimirTexto3NSTAR80(e, vgUsuarioIdentificador & "  " & Now.ToShortDateString & " " & Now.ToShortTimeString, startY, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' Seven blank rows are skipped before the last dashed rule. That rule is drawn with the
        ' plain ImprimirTexto helper at size 8 rather than the 3NSTAR80 variants.
        startY += 7
        ImprimirTexto(e, Texto, startY, 5, True, "Arial", 8, 17)

    End Sub

End Class
