' Renders a cash-box closing report onto the page of a PrintPage event, for the transaction in
' IDTransaccion and the entity in vgIDEntidad. It loads the header row from VCaja and three detail
' tables from stored procedures. It then draws, top to bottom: the licensee header, the opening
' and closing data, an amount summary, the payment forms, the cash movements, optionally the
' products sold, and a signature block. Lines are drawn through the ImprimirTexto3NSTAR80,
' ImprimirImporte3NSTAR80 and ImprimirCentrado3NSTAR80 helpers, which all take the row counter
' Contador, so each line's position depends on the calls made before it. Totals for payment forms,
' movements and products are summed locally while their rows are printed.
Partial Public Class CImpresion2


#Region "Formato Epson TM-U 220"

    Private Sub CajaFormatoEpsonTMU(e As System.Drawing.Printing.PrintPageEventArgs)

        ' Rows(0) assumes the VCaja query returns at least one row; with none, indexing throws
        ' before anything is drawn.
        Dim vREG As DataRow = CSistema.ExecuteToDataTable("Select * From VCaja Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion).Rows(0)
        Dim vTablaFormasPago As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaFormaPago @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion)
        ' All four queries run before any drawing, so the product table is loaded even if the user
        ' later declines to print products.
        Dim vTablaProducto As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaProducto @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion)
        Dim vTablaMovimiento As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaMovimiento @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, , 500)

        ' Outside the loops, no explicit increment follows a call whose fifth argument is True.
        ' Inside them, every call passes False and Contador is raised by hand after each record,
        ' so both patterns must stay paired when lines are added.
        Dim Contador As Integer = 1
        Dim Linea As String = "-------------------------------------------------------------------------------------------------"

        ' FilaHead is only measured: its padding adds 23 characters, so the two-line layout is
        ' chosen once the name plus the RUC exceed 12 characters. A 10-character name with an
        ' 8-character RUC gives 41 > 35 and prints two lines; a 5-character name with a
        ' 6-character RUC gives 34 and prints one.
        Dim FilaHead As String = vgLicenciaOtorgadoRazonSocial & "                - RUC: " & vgLicenciaOtorgadoRUC

        If FilaHead.Length > 35 Then

            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial, Contador, 0, True, "Arial", FontStyle.Regular, 11, 17)
            ImprimirCentrado3NSTAR80(e, "RUC: " & vgLicenciaOtorgadoRUC, Contador, 0, True, "Arial", FontStyle.Regular, 11, 17)

        Else

            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial & " - RUC: " & vgLicenciaOtorgadoRUC, Contador, 0, True, "Arial", FontStyle.Regular, 11, 17)

        End If

        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoDireccion, Contador, 0, True, "Arial", FontStyle.Regular, 7, 17)

        ImprimirCentrado3NSTAR80(e, "CIERRE DE CAJA", Contador, 0, True, "Arial", FontStyle.Bold, 8, 17)

        ImprimirTexto3NSTAR80(e, "Comprobante: " & vREG("Comprobante").ToString, Contador, 0, True, "Arial", 7, FontStyle.Regular, 17)


        ' CDate converts the stored opening date text, so a value that is not a valid date throws
        ' here; the closing date below is checked with IsDate first.
        ImprimirTexto3NSTAR80(e, "Apertura: " & CDate(vREG("FechaApertura").ToString).ToShortDateString & "  " & vREG("HoraApertura").ToString, Contador, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Usuario: " & vREG("Usuario").ToString & " - Local: " & vREG("CodigoSucursal").ToString & "-" & vREG("Terminal").ToString, Contador, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' A closing date that IsDate rejects, such as DBNull turned into an empty string, prints
        ' as pending, so the ticket can be issued for a box still open.
        If IsDate(vREG("FechaCierre").ToString) = True Then

            ImprimirTexto3NSTAR80(e, "Cierre: " & CDate(vREG("FechaCierre").ToString).ToShortDateString & "  " & vREG("HoraCierre").ToString, Contador, 0, True, "Arial", 7, FontStyle.Regular, 17)

        Else

            ImprimirTexto3NSTAR80(e, "Cierre: Pendiente", Contador, 0, True, "Arial", 7, FontStyle.Regular, 17)


        End If

        ImprimirTexto3NSTAR80(e, Linea, Contador, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "RESUMEN", Contador, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, Linea, Contador, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' Labels start at x offset 2 and the amount for the same row is drawn at 240; the label
        ' call passes False and the amount call passes True.
        ImprimirTexto3NSTAR80(e, "Importe inicial:       ", Contador, 2, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(vREG("ImporteApertura").ToString, False), Contador, 240, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Total Entrada  :         ", Contador, 2, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(vREG("TotalEntrada").ToString, False), Contador, 240, True, "Arial", 7, FontStyle.Regular, 17)

        ' This is an unlabelled subtotal of the opening amount plus entries, printed in the amount
        ' column under Total Entrada. For example, 100000 opening and 50000 entries show 150000.
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(vREG("ImporteApertura") + vREG("TotalEntrada").ToString, False), Contador, 240, True, "Arial", 7, FontStyle.Regular, 17)


        ImprimirTexto3NSTAR80(e, "Total Salida   :           ", Contador, 2, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(vREG("TotalSalida").ToString, False), Contador, 240, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Saldo Caja     :          ", Contador, 2, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(vREG("SaldoCaja").ToString, False), Contador, 240, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Rendicion      : ", Contador, 2, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(vREG("Rendicion").ToString, False), Contador, 240, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Diferencia     : ", Contador, 2, False, "Arial", 7, FontStyle.Regular, 17)
        ' The difference is computed here rather than read from VCaja: Rendicion minus SaldoCaja,
        ' so a shortfall is negative. A rendición of 95000 against a balance of 100000 prints
        ' -5000.
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(vREG("Rendicion") - vREG("SaldoCaja").ToString, False), Contador, 240, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, Linea, Contador, 0, True, "Arial", 7, FontStyle.Regular, 17)


        ImprimirTexto3NSTAR80(e, " ", Contador, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ' The padding spaces push the Cant. Op. heading toward the quantity column that the loop
        ' prints at offset 280.
        ImprimirTexto3NSTAR80(e, "FORMAS DE PAGO                                                                   Cant. Op.", Contador, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, Linea, Contador, 0, True, "Arial", 7, FontStyle.Regular, 17)

        Dim TotalFilas2 As Decimal = 0

        ' Each payment form prints its name, operation count and total on one row. Cantidad also
        ' goes through FormatoMoneda, so counts get the same number formatting as amounts.
        For Each oRow2 As DataRow In vTablaFormasPago.Rows
            Dim FormaPago As String = oRow2("FormaPago")
            Dim Cantidad As String = oRow2("Cantidad")
            Dim Total As String = oRow2("Total")

            ImprimirTexto3NSTAR80(e, FormaPago, Contador, 2, False, "Arial", 7, FontStyle.Regular, 17)
            ImprimirTexto3NSTAR80(e, CSistema.FormatoMoneda(Cantidad, False), Contador, 280, False, "Arial", 7, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(Total, False), Contador, 240, False, "Arial", 7, FontStyle.Regular, 17)

            ' The grand total adds the raw Total column, not the formatted string printed beside
            ' it.
            TotalFilas2 += oRow2("Total")

            Contador = Contador + 1

        Next

        ' This prints on the row Contador now points to, which the loop has already advanced past
        ' the last payment form.
        ImprimirTexto3NSTAR80(e, "Total: ", Contador, 80, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(TotalFilas2, False), Contador, 240, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, Linea, Contador, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "MOVIMIENTOS DE CAJA", Contador, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, Linea, Contador, 0, True, "Arial", 7, FontStyle.Regular, 17)

        Dim TotalFilasIngreso As Decimal = 0
        Dim TotalFilasEgreso As Decimal = 0

        For Each oRow As DataRow In vTablaMovimiento.Rows
            Dim Observacion As String

            ' Ingreso decides which of the two totals each movement joins; the movement's own
            ' amount prints unsigned either way.
            If oRow("Ingreso") Then
                Observacion = "Ingreso: " & oRow("Observacion")
                TotalFilasIngreso = TotalFilasIngreso + oRow("Total")
            Else
                Observacion = "Egreso: " & oRow("Observacion")
                TotalFilasEgreso = TotalFilasEgreso + oRow("Total")
            End If

            Dim Total As String = oRow("Total")

            ' The 40-character cut includes the prefix, so an entry keeps 31 characters of its
            ' observation and an exit keeps 32.
            If Observacion.Length > 40 Then
                Observacion = Observacion.Substring(0, 40)
            End If

            ImprimirTexto3NSTAR80(e, Observacion, Contador, 2, False, "Arial", 7, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(Total, False), Contador, 240, False, "Arial", 7, FontStyle.Regular, 17)

            Contador = Contador + 1

        Next

        ImprimirTexto3NSTAR80(e, "Total Movimientos de Entrada: ", Contador, 0, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(TotalFilasIngreso, False), Contador, 240, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Total Movimientos de Salida: ", Contador, 0, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(TotalFilasEgreso, False), Contador, 240, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, Linea, Contador, 0, True, "Arial", 7, FontStyle.Regular, 17)


        ' The question is asked while the page is being drawn, each time this routine runs.
        ' Answering No skips only the product section; the signature block still prints.
        If MessageBox.Show("Desea imprimir el registro de productos vendidos?", "Productos", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

            ImprimirTexto3NSTAR80(e, "PRODUCTOS VENDIDOS", Contador, 0, True, "Arial", 7, FontStyle.Regular, 17)
            ImprimirTexto3NSTAR80(e, Linea, Contador, 0, True, "Arial", 7, FontStyle.Regular, 17)

            Dim vTotal As Decimal = 0
            Dim vCantidad As Decimal = 0

            For Each oRow As DataRow In vTablaProducto.Rows

                Dim Producto As String = oRow("Producto")
                Dim ProductoCantidad As String = oRow("Cantidad")
                Dim ProductoTotal As String = oRow("Total")

                ' Names are cut to 30 characters and drawn at font size 5, smaller than the other
                ' columns.
                If Producto.Length > 30 Then
                    Producto = Producto.Substring(0, 30)
                End If

                ImprimirTexto3NSTAR80(e, Producto, Contador, 2, False, "Arial", 5, FontStyle.Regular, 17)
                ImprimirTexto3NSTAR80(e, CSistema.FormatoMoneda(ProductoCantidad, False), Contador, 230, False, "Arial", 7, FontStyle.Regular, 17)
                ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(ProductoTotal, False), Contador, 250, False, "Arial", 7, FontStyle.Regular, 17)

                vTotal += oRow("Total")
                ' vCantidad counts product rows, not units: three products sold ten times each
                ' still show Cantidad: 3.
                vCantidad += 1

                Contador = Contador + 1

            Next

            ImprimirTexto3NSTAR80(e, "Cantidad: " & vCantidad & " - Total: ", Contador, 80, False, "Arial", 7, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(vTotal, False), Contador, 240, True, "Arial", 7, FontStyle.Regular, 17)

            ImprimirTexto3NSTAR80(e, Linea, Contador, 0, True, "Arial", 7, FontStyle.Regular, 17)


            ImprimirTexto3NSTAR80(e, " ", Contador, 0, True, "Arial", 7, FontStyle.Regular, 17)

        End If

        ImprimirTexto3NSTAR80(e, " ", Contador, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "__________________________________", Contador, 5, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "    Firma - Aclararion - CI", Contador, 5, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, " ", Contador, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, " ", Contador, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' This stamps the user identifier and the print time, which can differ from the closing
        ' time shown above.
        ImprimirTexto3NSTAR80(e, vgUsuarioIdentificador & "  " & Now.ToShortDateString & " " & Now.ToShortTimeString, Contador, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' Seven row positions are skipped before the final rule, which uses ImprimirTexto with
        ' font size 8 instead of the 3NSTAR80 helpers.
        Contador = Contador + 7
        ImprimirTexto(e, Linea, Contador, 5, True, "Arial", 8, 17)

    End Sub

#End Region

End Class
