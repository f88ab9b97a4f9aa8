' Prints a cash-register closing ticket onto one PrintPageEventArgs page for the current
' IDTransaccion and the global entity id. It loads four tables first: the header from VCaja, then
' payment methods, sold products and cash movements from stored procedures. It then draws the
' sections in a fixed order: header, summary, payment methods, movements, optional products, and
' signature. A single NroLinea counter is the vertical cursor shared by every section. Inside each
' loop, calls passing False are followed by an explicit NroLinea increment, so the columns of one
' row are drawn at the same cursor value.
Imports System.Drawing.Printing


Partial Public Class CImpresion

    'Cajas
#Region "Cajas"

    'BEMATECH
    Private Sub CajaFormatoBematech(ByVal e As PrintPageEventArgs)

        'Tablas

        Dim dtTransaccion As DataTable
        ' The query text is built by concatenating the entity id and IDTransaccion. Only the first
        ' row of this result is used below, as the header.
        dtTransaccion = CSistema.ExecuteToDataTable("Select * From VCaja Where IDEntidad=" & MVariablesGlobales.vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim dtFormasPago As DataTable
        dtFormasPago = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaFormaPago @IDEntidad=" & MVariablesGlobales.vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)

        Dim dtProductos As DataTable
        dtProductos = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaProducto @IDEntidad=" & MVariablesGlobales.vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)

        'Mov Caja
        Dim dtMovCaja As DataTable
        dtMovCaja = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaMovimiento @IDEntidad=" & MVariablesGlobales.vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 500, True, True, True)

        '------------------------------------------------
        ' IMPRESION DEL CABECERA
        '------------------------------------------------

        Dim Cantidad, LineaSeparacion As String

        ' Vertical cursor shared by every helper call and loop in the method. Every position below
        ' depends on how it advances.
        Dim NroLinea As Integer = 1

        LineaSeparacion = "-------------------------------------------------------------------------------------------------"

        Dim drCabecera As DataRow

        ' Requires at least one header row. If VCaja returns nothing for this transaction, Rows(0)
        ' throws and nothing is printed.
        drCabecera = dtTransaccion.Rows(0)

        'Licencia
        ImprimirCentrado3NSTAR80(e, MVariablesGlobales.vgLicenciaOtorgadoRazonSocial, NroLinea, 0, True, "Arial", FontStyle.Bold, 12, 17)
        ImprimirCentrado3NSTAR80(e, "CIERRE DE CAJA", NroLinea, 0, True, "Arial", FontStyle.Regular, 7, 25)
        ' Advances the cursor explicitly after the two centered title lines, on top of whatever
        ' the helper calls do with it.
        NroLinea = NroLinea + 1
        ImprimirTexto3NSTAR80(e, "Comprobante: " & drCabecera("Comprobante").ToString, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' The date goes through ToString and CDate before being shortened, so a null or non-date
        ' FechaApertura makes this line throw.
        ImprimirTexto3NSTAR80(e, "Apertura: " & CDate(drCabecera("FechaApertura").ToString).ToShortDateString & "  " & drCabecera("HoraApertura").ToString, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Usuario: " & drCabecera("Usuario").ToString & " - Local: " & drCabecera("CodigoSucursal").ToString & "-" & drCabecera("Terminal").ToString, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' IsDate decides whether the caja is closed. A null or unparsable FechaCierre prints
        ' "Cierre: Pendiente" instead of a date and time.
        If IsDate(drCabecera("FechaCierre").ToString) = True Then
            ImprimirTexto3NSTAR80(e, "Cierre: " & CDate(drCabecera("FechaCierre").ToString).ToShortDateString & "  " & drCabecera("HoraCierre").ToString, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        Else
            ImprimirTexto3NSTAR80(e, "Cierre: Pendiente", NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        End If

        ImprimirTexto3NSTAR80(e, LineaSeparacion, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "RESUMEN", NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, LineaSeparacion, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' Labels are drawn at x 5 with False and their amounts at x 250 with True, so each label
        ' and its amount form one row.
        ImprimirTexto3NSTAR80(e, "Importe inicial:       ", NroLinea, 5, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(drCabecera("ImporteApertura").ToString, False), NroLinea, 250, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Total Entrada  :         ", NroLinea, 5, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(drCabecera("TotalEntrada").ToString, False), NroLinea, 250, True, "Arial", 7, FontStyle.Regular, 17)

        ' With one operand a String, VB's + adds numerically here rather than concatenating. For
        ' example, apertura 100000 and entrada 50000 print 150000, in a third column at x 350.
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(drCabecera("ImporteApertura") + drCabecera("TotalEntrada").ToString, False), NroLinea, 350, True, "Arial", 7, FontStyle.Regular, 17)


        ImprimirTexto3NSTAR80(e, "Total Salida   :           ", NroLinea, 5, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(drCabecera("TotalSalida").ToString, False), NroLinea, 250, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Saldo Caja     :          ", NroLinea, 5, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(drCabecera("SaldoCaja").ToString, False), NroLinea, 250, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Rendicion      : ", NroLinea, 5, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(drCabecera("Rendicion").ToString, False), NroLinea, 200, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Diferencia     : ", NroLinea, 5, False, "Arial", 7, FontStyle.Regular, 17)
        ' Difference is Rendicion minus SaldoCaja. For example, a rendicion of 480000 against a
        ' saldo of 500000 prints -20000, so a negative value means less was handed in than the
        ' balance.
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(drCabecera("Rendicion") - drCabecera("SaldoCaja").ToString, False), NroLinea, 250, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, LineaSeparacion, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, " ", NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ''F Pago
        ImprimirTexto3NSTAR80(e, "FORMAS DE PAGO", NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, LineaSeparacion, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        Dim FormaPago, Total As String

        Dim ImporteTotal As Decimal
        ImporteTotal = 0


        ' Each payment row prints its name, quantity and total across one row, then moves the
        ' cursor down by one.
        For Each oRow As DataRow In dtFormasPago.Rows

            FormaPago = oRow("FormaPago")
            Cantidad = oRow("Cantidad")
            Total = oRow("Total")

            ImprimirTexto3NSTAR80(e, FormaPago, NroLinea, 5, False, "Arial", 7, FontStyle.Regular, 17)
            ' Cantidad is formatted with the same money formatter as the amounts.
            ImprimirTexto3NSTAR80(e, CSistema.FormatoMoneda(Cantidad, False), NroLinea, 250, False, "Arial", 7, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(Total, False), NroLinea, 250, False, "Arial", 7, FontStyle.Regular, 17)

            ' The running total reads the row's Total value directly, not the string copy. An
            ' empty table leaves ImporteTotal at 0, so the footer prints zero.
            ImporteTotal = ImporteTotal + oRow("Total")

            NroLinea = NroLinea + 1
        Next
        ImprimirTexto3NSTAR80(e, "Total: ", NroLinea, 80, False, "Arial", 7, FontStyle.Bold, 17)
        ' Prefixing "" turns the Decimal into a string before formatting, matching the string
        ' inputs used elsewhere.
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda("" & ImporteTotal, False), NroLinea, 250, True, "Arial", 7, FontStyle.Bold, 17)

        ImprimirTexto3NSTAR80(e, LineaSeparacion, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' ''Mov Caja
        ImprimirTexto3NSTAR80(e, "MOVIMIENTOS DE CAJA", NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, LineaSeparacion, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        Dim Importe As String

        ' These totals are rebuilt from the movement rows. They are separate from the header's
        ' TotalEntrada and TotalSalida printed in the summary.
        Dim TotalSalida, TotalEntrada As Decimal

        TotalEntrada = 0
        TotalSalida = 0

        For Each oRow As DataRow In dtMovCaja.Rows

            Dim Observacion As String
            ' The Ingreso flag decides both the label prefix and which running total receives the
            ' row's amount.
            If oRow("Ingreso") Then
                Observacion = "Ingreso: " & oRow("Observacion")
                TotalEntrada = TotalEntrada + oRow("Total")
            Else
                Observacion = "Egreso: " & oRow("Observacion")
                TotalSalida = TotalSalida + oRow("Total")
            End If

            Importe = oRow("Total")

            ' The 40-character cap includes the prefix. "Ingreso: " uses 9 characters, leaving 31
            ' for the observation, so the text stays clear of the amount column.
            If Observacion.Length > 40 Then
                Observacion = Observacion.Substring(0, 40)
            End If

            ImprimirTexto3NSTAR80(e, Observacion, NroLinea, 5, False, "Arial", 7, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(Importe, False), NroLinea, 250, False, "Arial", 7, FontStyle.Regular, 17)

            NroLinea = NroLinea + 1
        Next

        ImprimirTexto3NSTAR80(e, "Total Movimientos de Entrada: ", NroLinea, 5, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(TotalEntrada, False), NroLinea, 250, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Total Movimientos de Salida: ", NroLinea, 5, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(TotalSalida, False), NroLinea, 250, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, LineaSeparacion, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        'Deseo imprimir los productos
        If MessageBox.Show("Desea imprimir el registro de productos vendidos?", "Productos", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then

            ImprimirTexto3NSTAR80(e, "PRODUCTOS VENDIDOS", NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)
            ImprimirTexto3NSTAR80(e, LineaSeparacion, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

            Dim Producto As String
            Dim TotalProducto, TotalItem As Decimal
            TotalProducto = 0
            TotalItem = 0

            For Each oRow As DataRow In dtProductos.Rows

                Producto = oRow("Producto")
                Cantidad = oRow("Cantidad")
                Total = oRow("Total")

                ' Product names are capped at 30 characters, narrower than the movement text,
                ' because this section also has a quantity column at x 260.
                If Producto.Length > 30 Then
                    Producto = Producto.Substring(0, 30)
                End If

                ImprimirTexto3NSTAR80(e, Producto, NroLinea, 5, False, "Arial", 7, FontStyle.Regular, 17)
                ImprimirTexto3NSTAR80(e, CSistema.FormatoMoneda(Cantidad, False), NroLinea, 260, False, "Arial", 7, FontStyle.Regular, 17)
                ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(Total, False), NroLinea, 270, False, "Arial", 7, FontStyle.Regular, 17)


                TotalProducto = TotalProducto + oRow("Total")
                ' TotalItem counts rows, not units. For example, three product rows with
                ' quantities 2, 5 and 1 print "Cantidad: 3".
                TotalItem = TotalItem + 1
                NroLinea = NroLinea + 1
            Next

            'Detalle de item
            ImprimirTexto3NSTAR80(e, "Cantidad: " & TotalItem & " - Total: ", NroLinea, 80, False, "Arial", 7, FontStyle.Regular, 17)
            ' TotalProducto sums the Total column of every product row, read as a number from the
            ' row.
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(TotalProducto, False), NroLinea, 240, True, "Arial", 7, FontStyle.Regular, 17)
            ImprimirTexto3NSTAR80(e, LineaSeparacion, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

            ImprimirTexto3NSTAR80(e, " ", NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        End If

        ' ''Espacio
        ImprimirTexto3NSTAR80(e, " ", NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ''Firma
        ImprimirTexto3NSTAR80(e, "__________________________________", NroLinea, 5, True, "Arial", 7, FontStyle.Regular, 17)
        ' Label under the signature rule, indented to sit beneath it.
        ImprimirTexto3NSTAR80(e, "    Firma - Aclararion - CI", NroLinea, 5, True, "Arial", 7, FontStyle.Regular, 17)

        'espacio
        ImprimirTexto3NSTAR80(e, " ", NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, " ", NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' Footer stamps the identifier of the user printing the ticket and the current date and
        ' time, not the caja's own dates.
        ImprimirTexto3NSTAR80(e, MVariablesGlobales.vgUsuarioIdentificador & "  " & Now.ToShortDateString & " " & Now.ToShortTimeString, NroLinea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        'Salto de linea
        NroLinea = NroLinea + 7
        ' The cursor jumps seven lines before a final separator. That separator is drawn with the
        ' plain ImprimirTexto helper at font size 8, not the 3NSTAR80 variant.
        ImprimirTexto(e, LineaSeparacion, NroLinea, 5, True, "Arial", 8, 17)

    End Sub

    'END_BEMATECH

#End Region


End Class
