' Renders a cash-register closing ticket onto a print page. It first loads four result sets for
' the current IDTransaccion: the register header, payment-method totals, cash movements and sold
' products. It then draws them top to bottom in a narrow single-column layout. A single Pos
' counter carries the current line through every ImprimirTexto, ImprimirCentrado and
' ImprimirImporte call, so the sections appear in exactly the order written. The sold-products
' block prints only if the operator answers Yes to a dialog raised while the page is being drawn.
' The method never sets HasMorePages, so the whole ticket lands on the one page being printed.
Partial Public Class CImpresion

    Private Sub CajaFormato2(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        'Recuperamos la cabecera
        Dim oRow As DataRow
        ' All four result sets are fetched before anything is drawn, each filtered by vgIDEntidad
        ' and the IDTransaccion of the register being printed; the products table is loaded even
        ' when the operator later declines that section.
        Dim dtCaja As DataTable = CSistema.ExecuteToDataTable("Select * From VCaja Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaFormaPago @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)
        Dim dtProducto As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaProducto @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)
        Dim dtMovimiento As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaMovimiento @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 500, True, True, True)

        ' The header row drives the title and summary blocks; if VCaja returns no row for this
        ' entity and transaction, Rows(0) throws before anything is drawn.
        oRow = dtCaja.Rows(0)

        '_____________________________________________________________
        'CABECERA
        Dim Pos As Integer = 1
        Dim Separador As String = "_____________________________________"
        ImprimirTexto(e, " ", Pos, 5, True, "Arial", 8, 17)
        ImprimirCentrado(e, vgLicenciaOtorgadoRazonSocial, Pos, 5, True, "Arial", 8)
        ImprimirTexto(e, Separador, Pos, 5, True, "Arial", 8, 17)
        ImprimirCentrado(e, "CIERRE DE CAJA", Pos, 5, True, "Arial", 8)
        ImprimirTexto(e, "Comprobante: " & oRow("Comprobante").ToString, Pos, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Apertura: " & CDate(oRow("FechaApertura").ToString).ToShortDateString & "  " & oRow("HoraApertura").ToString, Pos, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Usuario: " & oRow("Usuario").ToString & " - Local: " & oRow("CodigoSucursal").ToString & "-" & oRow("Terminal").ToString, Pos, 5, True, "Arial", 8, 17)

        ' An open register has no valid closing date, so IsDate fails and the ticket shows the
        ' closing as pending instead of letting CDate throw on the value.
        If IsDate(oRow("FechaCierre").ToString) = True Then
            ImprimirTexto(e, "Cierre: " & CDate(oRow("FechaCierre").ToString).ToShortDateString & "  " & oRow("HoraCierre").ToString, Pos, 5, True, "Arial", 8, 17)
        Else
            ImprimirTexto(e, "Cierre: Pendiente", Pos, 5, True, "Arial", 8, 17)
        End If

        '_____________________________________________________________
        ImprimirTexto(e, Separador, Pos, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "RESUMEN", Pos, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, Separador, Pos, 5, True, "Arial", 8, 17)
        ' Each summary line pairs a label at x 5 passed False with an amount at x 350 passed True,
        ' the same split the loops use between cells of one row and the end of a row.
        ImprimirTexto(e, "Importe inicial:       ", Pos, 5, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(oRow("ImporteApertura").ToString, False), Pos, 350, True, "Arial", 8, 17)
        ImprimirTexto(e, "Total Entrada  :         ", Pos, 5, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(oRow("TotalEntrada").ToString, False), Pos, 350, True, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(oRow("ImporteApertura") + oRow("TotalEntrada").ToString, False), Pos, 350, True, "Arial", 8, 17)
        ImprimirTexto(e, "Total Salida   :           ", Pos, 5, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(oRow("TotalSalida").ToString, False), Pos, 350, True, "Arial", 8, 17)
        ImprimirTexto(e, "Saldo Caja     :          ", Pos, 5, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(oRow("SaldoCaja").ToString, False), Pos, 350, True, "Arial", 8, 17)
        ImprimirTexto(e, "Rendicion      : ", Pos, 5, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(oRow("Rendicion").ToString, False), Pos, 350, True, "Arial", 8, 17)
        ImprimirTexto(e, "Diferencia     : ", Pos, 5, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(oRow("Rendicion") - oRow("SaldoCaja").ToString, False), Pos, 350, True, "Arial", 8, 17)

        'Sumariza las formas de pagos
        ImprimirTexto(e, Separador, Pos, 5, True, "Arial", 8, 17)

        'TOTALES EN FORMAS DE PAGO
        ImprimirTexto(e, " ", Pos, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "FORMAS DE PAGO", Pos, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, Separador, Pos, 5, True, "Arial", 8, 17)
        Dim FormaPago As String
        Dim Cantidad As String
        Dim Total As String
        ' Despite its name, TotalCantidad accumulates the Total column, not Cantidad, so the
        ' figure printed after the loop is the grand amount across all payment methods.
        Dim TotalCantidad As Decimal = 0


        '------------- FORMA / CANT / Total en general ----------------------
        For Each oRow In dtFormaPago.Rows

            FormaPago = oRow("FormaPago")
            Cantidad = oRow("Cantidad")
            Total = oRow("Total")

            ImprimirTexto(e, FormaPago, Pos, 5, False, "Arial", 8, 17)
            ' The count column sits at x 200, between the method name and the amount at x 350, and
            ' goes through the same FormatoMoneda formatting as the amounts.
            ImprimirTexto(e, CSistema.FormatoMoneda(Cantidad, False), Pos, 200, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(Total, False), Pos, 350, False, "Arial", 8, 17)
            TotalCantidad = TotalCantidad + oRow("Total")
            Pos = Pos + 1

        Next
        ' If dtFormaPago is empty the loop draws no rows and this line prints a total of zero.
        ImprimirTexto(e, "Total: ", Pos, 150, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(TotalCantidad, False), Pos, 350, True, "Arial", 8, 17)

        '------------------------------------------------------------------------------------
        'MOVIMIENTOS DE ENRADAS Y SALIDAS
        '------------------------------------------------------------------------------------
        ImprimirTexto(e, Separador, Pos, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Pos, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "MOVIMIENTOS DE CAJA", Pos, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, Separador, Pos, 5, True, "Arial", 8, 17)

        Dim TotalCantidadEntrada As Decimal = 0
        Dim TotalCantidadSalida As Decimal = 0
        Dim Observacion As String
        Dim TotalDescripcion As String
        '--------------- Observacion  / Total -----------------------------------
        For Each oRow In dtMovimiento.Rows

            ' Ingreso is read as a Boolean flag; rows where it is False count as withdrawals, so
            ' each movement lands in exactly one of the two running totals.
            If oRow("Ingreso") Then
                Observacion = "Ingreso: " & oRow("Observacion")
                TotalCantidadEntrada = TotalCantidadEntrada + oRow("Total")
            Else
                Observacion = "Egreso: " & oRow("Observacion")
                TotalCantidadSalida = TotalCantidadSalida + oRow("Total")
            End If

            ' The raw Total is kept as a string here so the printed row uses the same
            ' FormatoMoneda formatting as the other amounts, while the Decimal totals above add
            ' the unconverted value.
            TotalDescripcion = oRow("Total")

            ' Labels are clipped to 40 characters so they stop short of the amount column; the
            ' 9-character "Ingreso: " prefix leaves 31 characters of the observation, and "Egreso:
            ' " leaves 32.
            If Observacion.Length > 40 Then
                Observacion = Observacion.Substring(0, 40)
            End If

            ImprimirTexto(e, Observacion, Pos, 5, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(TotalDescripcion, False), Pos, 350, False, "Arial", 8, 17)
            Pos = Pos + 1

        Next
        ImprimirTexto(e, "Total Movimientos de Entrada: ", Pos, 80, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(TotalCantidadEntrada, False), Pos, 350, True, "Arial", 8, 17)
        ImprimirTexto(e, "Total Movimientos de Salida: ", Pos, 80, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(TotalCantidadSalida, False), Pos, 350, True, "Arial", 8, 17)
        ImprimirTexto(e, Separador, Pos, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Pos, 5, True, "Arial", 8, 17)

        'AGREGADO 06-09-2022. UN DIALOGO PARA ENTENDER SI IMPRIME EL CIERRE DE PRODUCTOS O NO

        If MessageBox.Show("Desea imprimir el registro de productos vendidos?", "Productos", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then


            '------------------------------------------------------------------------------------
            'IMPRIME EL DETALLE/CONTROL DE PRODUCTOS
            '------------------------------------------------------------------------------------
            ImprimirTexto(e, "PRODUCTOS VENDIDOS", Pos, 5, True, "Arial", 8, 17)
            ImprimirTexto(e, Separador, Pos, 5, True, "Arial", 8, 17)

            Dim totalPV As Decimal = 0
            Dim cantidadPV As Decimal = 0

            '--------------- Detalle / Caja ------------------------------------------
            For Each oRow In dtProducto.Rows


                ' Barcode and name are joined with a space and then clipped to 30 characters, so a
                ' 13-digit barcode plus the space leaves 16 characters for the product name.
                Dim Producto As String = oRow("CodigoBarra") & " " & oRow("Producto")
                Dim Cantidad2 As String = oRow("Cantidad")
                Dim Total2 As String

                Total2 = oRow("Total")

                If Producto.Length > 30 Then
                    Producto = Producto.Substring(0, 30)
                End If

                ImprimirTexto(e, Producto, Pos, 5, False, "Arial", 8, 17)
                ' The quantity column for products sits at x 260, further right than the
                ' payment-method count at x 200, because product labels are wider.
                ImprimirTexto(e, CSistema.FormatoMoneda(Cantidad2, False), Pos, 260, False, "Arial", 8, 17)
                ImprimirImporte(e, CSistema.FormatoMoneda(Total2, False), Pos, 350, False, "Arial", 8, 17)
                totalPV = totalPV + oRow("Total")
                ' cantidadPV counts product rows, not units sold: three rows with quantities 2, 5
                ' and 1 print "Cantidad: 3".
                cantidadPV = cantidadPV + 1
                Pos = Pos + 1

            Next
            ImprimirTexto(e, "Cantidad: " & cantidadPV & " - Total: ", Pos, 80, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(totalPV, False), Pos, 350, True, "Arial", 8, 17)
            ImprimirTexto(e, Separador, Pos, 5, True, "Arial", 8, 17)
            ImprimirTexto(e, " ", Pos, 5, True, "Arial", 8, 17)

        End If

        ' The signature block follows whether or not the products section was printed, so every
        ' ticket ends with space for the operator's signature.
        ImprimirTexto(e, " ", Pos, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "__________________________________", Pos, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "    Firma - Aclararion - CI", Pos, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Pos, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Pos, 5, True, "Arial", 8, 17)
        ' The stamp uses the clock at the moment of printing, so a reprint shows the reprint time
        ' rather than the closing time shown in the header.
        ImprimirTexto(e, vgUsuarioIdentificador & "  " & Now.ToShortDateString & " " & Now.ToShortTimeString, Pos, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Pos, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Pos, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Pos, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Pos, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Pos, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, Separador, Pos, 5, True, "Arial", 8, 17)


    End Sub

End Class
