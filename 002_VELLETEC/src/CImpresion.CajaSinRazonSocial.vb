' Draws a cash-box closing ticket on a print page for the current entity and transaction. It first
' loads one header row and three detail tables: payment forms, products and cash movements. It
' then prints, in order, a header, a summary of amounts, the payment-form breakdown, the movement
' list with entry and exit totals, an optional product list and a signature footer. Every line
' goes through the class's Imprimir helpers, and each call is passed the shared row counter X. The
' product section is printed only when the user answers Yes to a message box shown while the page
' is being drawn.
Imports System.Drawing.Printing


Partial Public Class CImpresion

    Private Sub CajaSinRazonSocial(e As System.Drawing.Printing.PrintPageEventArgs)

        ' Each query concatenates the global entity id and the class's IDTransaccion, so both must
        ' be set before the print event fires; all four tables are loaded up front, including
        ' products even if they are later not printed.
        Dim dtDatos As DataTable = CSistema.ExecuteToDataTable("Select * From VCaja Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaFormaPago @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)
        Dim dtProducto As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaProducto @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)
        Dim dtMovimiento As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaMovimiento @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 500, True, True, True)


        ' Header values come only from the first row of VCaja; if the query returns no rows,
        ' Rows(0) throws and nothing is printed.
        Dim R As DataRow = dtDatos.Rows(0)

        Dim Dato As String

        Dim Fila As String
        Dim X As Integer
        Dim Total As Decimal
        Dim TotalSalida As Decimal
        Dim TotalEntrada As Decimal


        ' X is the row position handed to every print call; the detail loops below also advance it
        ' explicitly after each row.
        X = 1

        ' Reused as the separator between every section of the ticket.
        Fila = "-------------------------------------------------------------------------------------------------"

        Dato = vgLicenciaOtorgadoNombreFantasia
        ImprimirCentrado(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, X, 5, True, "Arial", 8)
        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoDireccion, X, 0, True, "Arial", FontStyle.Regular, 7, 17)
        ImprimirCentrado3NSTAR80(e, "CIERRE DE CAJA", X, 0, True, "Arial", FontStyle.Bold, 8, 17)

        ImprimirTexto3NSTAR80(e, "Comprobante: " & R("Comprobante").ToString, X, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Apertura: " & CDate(R("FechaApertura").ToString).ToShortDateString & "  " & R("HoraApertura").ToString, X, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Usuario: " & R("Usuario").ToString & " - Local: " & R("CodigoSucursal").ToString & "-" & R("Terminal").ToString, X, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' A closing date that does not parse as a date, such as an empty value, prints the box as
        ' still pending instead of converting it.
        If IsDate(R("FechaCierre").ToString) = True Then
            ImprimirTexto3NSTAR80(e, "Cierre: " & CDate(R("FechaCierre").ToString).ToShortDateString & "  " & R("HoraCierre").ToString, X, 0, True, "Arial", 7, FontStyle.Regular, 17)
        Else
            ImprimirTexto3NSTAR80(e, "Cierre: Pendiente", X, 0, True, "Arial", 7, FontStyle.Regular, 17)
        End If


        ImprimirTexto3NSTAR80(e, Fila, X, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "RESUMEN", X, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, Fila, X, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Importe inicial:       ", X, 2, False, "Arial", 7, FontStyle.Regular, 17)
        ' Amounts are passed through FormatoMoneda and drawn at offset 240, so labels and values
        ' line up in one amount column throughout the ticket.
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(R("ImporteApertura").ToString, False), X, 240, True, "Arial", 7, FontStyle.Regular, 17)


        ImprimirTexto3NSTAR80(e, "Total Entrada  :         ", X, 2, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(R("TotalEntrada").ToString, False), X, 240, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(R("ImporteApertura") + R("TotalEntrada").ToString, False), X, 240, True, "Arial", 7, FontStyle.Regular, 17)


        ImprimirTexto3NSTAR80(e, "Total Salida   :           ", X, 2, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(R("TotalSalida").ToString, False), X, 240, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Saldo Caja     :          ", X, 2, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(R("SaldoCaja").ToString, False), X, 240, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Rendicion      : ", X, 2, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(R("Rendicion").ToString, False), X, 240, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Diferencia     : ", X, 2, False, "Arial", 7, FontStyle.Regular, 17)
        ' The difference is the rendered amount minus the box balance; for example, a rendition of
        ' 1000 against a balance of 950 yields 50, and a negative result means less was rendered
        ' than expected.
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(R("Rendicion") - R("SaldoCaja").ToString, False), X, 240, True, "Arial", 7, FontStyle.Regular, 17)


        ImprimirTexto3NSTAR80(e, Fila, X, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, " ", X, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "FORMAS DE PAGO                                                                   Cant. Op.", X, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, Fila, X, 0, True, "Arial", 7, FontStyle.Regular, 17)


        Dim Cantidad, Total2 As String
        Dim Importe As String
        Dim RR As DataRow
        Total = 0
        ' Each payment form prints its name, operation count and total on one row, and Total
        ' accumulates the row totals. For example, forms of 100 and 250 give a printed total of
        ' 350.
        For Each RR In dtFormaPago.Rows
            Total2 = RR("FormaPago")
            Cantidad = RR("Cantidad")
            Importe = RR("Total")

            ImprimirTexto3NSTAR80(e, Total2, X, 2, False, "Arial", 7, FontStyle.Regular, 17)
            ' The operation count is also formatted with FormatoMoneda and is placed at offset
            ' 280, to the right of the amount column.
            ImprimirTexto3NSTAR80(e, CSistema.FormatoMoneda(Cantidad, False), X, 280, False, "Arial", 7, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(Importe, False), X, 240, False, "Arial", 7, FontStyle.Regular, 17)
            Total = Total + RR("Total")
            X = X + 1
        Next

        ImprimirTexto3NSTAR80(e, "Total: ", X, 80, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(Total, False), X, 240, True, "Arial", 7, FontStyle.Regular, 17)


        ImprimirTexto3NSTAR80(e, Fila, X, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "MOVIMIENTOS DE CAJA", X, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, Fila, X, 0, True, "Arial", 7, FontStyle.Regular, 17)


        Dim Texto As String
        Dim TotalImporte As String

        Dim RwMov As DataRow
        ' Entry and exit totals are reset here and rebuilt from the movement rows themselves
        ' rather than taken from the header row.
        TotalEntrada = 0
        TotalSalida = 0

        For Each RwMov In dtMovimiento.Rows
            ' The Ingreso flag chooses both the label and the bucket. For example, an entry of 200
            ' and an exit of 50 give entry and exit totals of 200 and 50.
            If RwMov("Ingreso") Then
                Texto = "Ingreso: " & RwMov("Observacion")
                TotalEntrada = TotalEntrada + RwMov("Total")
            Else
                Texto = "Egreso: " & RwMov("Observacion")
                TotalSalida = TotalSalida + RwMov("Total")
            End If

            TotalImporte = RwMov("Total")

            ' The label plus observation is cut to its first 40 characters before it is drawn
            ' beside the amount column.
            If Texto.Length > 40 Then
                Texto = Texto.Substring(0, 40)
            End If
            ImprimirTexto3NSTAR80(e, Texto, X, 2, False, "Arial", 7, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(TotalImporte, False), X, 240, False, "Arial", 7, FontStyle.Regular, 17)
            X = X + 1
        Next

        ImprimirTexto3NSTAR80(e, "Total Movimientos de Entrada: ", X, 0, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(TotalEntrada, False), X, 240, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Total Movimientos de Salida: ", X, 0, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(TotalSalida, False), X, 240, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, Fila, X, 0, True, "Arial", 7, FontStyle.Regular, 17)


        ' The prompt is raised from inside the page-drawing routine, so printing waits for the
        ' answer; choosing No skips the whole product block but keeps the footer.
        If MessageBox.Show("Desea imprimir el registro de productos vendidos?", "Productos", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ImprimirTexto3NSTAR80(e, "PRODUCTOS VENDIDOS", X, 0, True, "Arial", 7, FontStyle.Regular, 17)
            ImprimirTexto3NSTAR80(e, Fila, X, 0, True, "Arial", 7, FontStyle.Regular, 17)

            Dim Producto As String
            Dim Cantidad2, Total3 As String
            Dim RwProd As DataRow
            Dim TotalVendido As Decimal
            Dim Cantid As Decimal
            TotalVendido = 0
            Cantid = 0
            ' Product names are cut to 30 characters and drawn in a smaller size-5 font, while
            ' quantity and total use size 7 at offsets 230 and 250.
            For Each RwProd In dtProducto.Rows
                Producto = RwProd("Producto")
                Cantidad2 = RwProd("Cantidad")
                Total3 = RwProd("Total")
                If Producto.Length > 30 Then
                    Producto = Producto.Substring(0, 30)
                End If

                ImprimirTexto3NSTAR80(e, Producto, X, 2, False, "Arial", 5, FontStyle.Regular, 17)
                ImprimirTexto3NSTAR80(e, CSistema.FormatoMoneda(Cantidad2, False), X, 230, False, "Arial", 7, FontStyle.Regular, 17)
                ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(Total3, False), X, 250, False, "Arial", 7, FontStyle.Regular, 17)
                TotalVendido = TotalVendido + RwProd("Total")
                ' Cantid counts product rows, not units sold. Three rows print "Cantidad: 3"
                ' whatever their quantities are.
                Cantid = Cantid + 1
                X = X + 1
            Next

            ImprimirTexto3NSTAR80(e, "Cantidad: " & Cantid & " - Total: ", X, 80, False, "Arial", 7, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(TotalVendido, False), X, 240, True, "Arial", 7, FontStyle.Regular, 17)
            ImprimirTexto3NSTAR80(e, Fila, X, 0, True, "Arial", 7, FontStyle.Regular, 17)

            ImprimirTexto3NSTAR80(e, " ", X, 0, True, "Arial", 7, FontStyle.Regular, 17)
        End If



        ' Blank rows leave room above and below the signature line.
        ImprimirTexto3NSTAR80(e, " ", X, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "__________________________________", X, 5, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "    Firma - Aclararion - CI", X, 5, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, " ", X, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, " ", X, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' The footer stamps the current user identifier and the local date and time at the moment
        ' the page is drawn, not the box's own dates.
        ImprimirTexto3NSTAR80(e, vgUsuarioIdentificador & "  " & Now.ToShortDateString & " " & Now.ToShortTimeString, X, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' X is moved down seven rows before the closing separator, which is drawn with
        ' ImprimirTexto in size 8 rather than the 3NSTAR80 helpers used elsewhere.
        X = X + 7
        ImprimirTexto(e, Fila, X, 5, True, "Arial", 8, 17)

    End Sub

End Class
