' Prints a cash-register closing ticket onto one print page. It loads the cash session's header
' row and three detail sets (payment forms, products, cash movements) for the current entity and
' transaction. It then writes them top to bottom through the class's ImprimirTexto,
' ImprimirCentrado and ImprimirImporte helpers. A single Linea counter, passed to every call and
' incremented by the loops, carries the vertical position from section to section, so the order of
' calls is the layout order. The products section is printed only when the user answers Yes to a
' prompt shown while the page is being drawn.
Imports System.Drawing.Printing

Partial Public Class CImpresion2

#Region "DETALLE DE CAJA DE COBRANZAS"

    ''' <summary>
    ''' Draws the whole ticket from vgIDEntidad and IDTransaccion, both of which must be set before
    ''' the print job raises this page event.
    ''' </summary>
    Private Sub CajaFormato2(e As PrintPageEventArgs)

        ' All four queries use the same entity and transaction pair, and all run before anything
        ' is drawn, so the product set is loaded even when the user later declines that section.
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select * From VCaja Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtFP As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaFormaPago @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)
        Dim dtCobranzas As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaProducto @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)
        Dim dtMov As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaMovimiento @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 500, True, True, True)

        ' The VCaja query must return at least one row; Rows(0) on an empty table throws instead
        ' of printing a blank ticket.
        Dim oRow As DataRow = dt.Rows(0)
        Dim Texto As String = Nothing
        Dim Linea As Integer = 1
        Texto = "_____________________________________"

        ImprimirTexto(e, " ", Linea, 5, True, "Arial", 8, 17)
        ImprimirCentrado(e, vgLicenciaOtorgadoRazonSocial, Linea, 5, True, "Arial", 8)
        ImprimirTexto(e, Texto, Linea, 5, True, "Arial", 8, 17)
        ImprimirCentrado(e, "CIERRE DE CAJA", Linea, 5, True, "Arial", 8)

        ImprimirTexto(e, "Comprobante: " & oRow("Comprobante").ToString, Linea, 5, True, "Arial", 8, 17) 'Datos de Caja
        ImprimirTexto(e, "Apertura: " & CDate(oRow("FechaApertura").ToString).ToShortDateString & "  " & oRow("HoraApertura").ToString, Linea, 5, True, "Arial", 8, 17) 'Datos de Transaccion
        ImprimirTexto(e, "Usuario: " & oRow("Usuario").ToString & " - Local: " & oRow("CodigoSucursal").ToString & "-" & oRow("Terminal").ToString, Linea, 5, True, "Arial", 8, 17)
        ' An open session has no closing date, so a null FechaCierre turns into an empty string,
        ' IsDate rejects it and the ticket shows "Pendiente" instead of a date.
        If IsDate(oRow("FechaCierre").ToString) = True Then
            ImprimirTexto(e, "Cierre: " & CDate(oRow("FechaCierre").ToString).ToShortDateString & "  " & oRow("HoraCierre").ToString, Linea, 5, True, "Arial", 8, 17) 'Datos de Transaccion Cierre
        Else
            ImprimirTexto(e, "Cierre: Pendiente", Linea, 5, True, "Arial", 8, 17) 'Datos de Transaccion Cierre
        End If
        ImprimirTexto(e, Texto, Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "RESUMEN", Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, Texto, Linea, 5, True, "Arial", 8, 17)

        ' Each summary line pairs a label at x 5 with an amount at x 350; the label call passes
        ' False and the amount call passes True, so the amount lands on the same row as its label.
        ImprimirTexto(e, "Importe inicial:       ", Linea, 5, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(oRow("ImporteApertura").ToString, False), Linea, 350, True, "Arial", 8, 17) 'Resumen de Cierre (IMPORTE INICIAL)

        ImprimirTexto(e, "Total Entrada  :         ", Linea, 5, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(oRow("TotalEntrada").ToString, False), Linea, 350, True, "Arial", 8, 17) 'Resumen de Cierre (GENERAL)
        ImprimirImporte(e, CSistema.FormatoMoneda(oRow("ImporteApertura") + oRow("TotalEntrada").ToString, False), Linea, 350, True, "Arial", 8, 17) 'Resumen de Cierre (IMPORTE INICIAL + VENTAS(NETO))
        ImprimirTexto(e, "Total Salida   :           ", Linea, 5, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(oRow("TotalSalida").ToString, False), Linea, 350, True, "Arial", 8, 17) 'Resumen de Cierre (MOVIMIENTOS DE EGRESOS)
        ImprimirTexto(e, "Saldo Caja     :          ", Linea, 5, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(oRow("SaldoCaja").ToString, False), Linea, 350, True, "Arial", 8, 17) 'Resumen de Cierre (SALDO TOTAL)
        ImprimirTexto(e, "Rendicion      : ", Linea, 5, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(oRow("Rendicion").ToString, False), Linea, 350, True, "Arial", 8, 17) 'Resumen de Cierre (RENDICION EN EFECTIVO)
        ImprimirTexto(e, "Diferencia     : ", Linea, 5, False, "Arial", 8, 17)
        ' The subtraction converts both values to numbers. For example, Rendicion 100000 and
        ' SaldoCaja 98500 print 1500, a positive amount meaning more cash was handed in than the
        ' balance.
        ImprimirImporte(e, CSistema.FormatoMoneda(oRow("Rendicion") - oRow("SaldoCaja").ToString, False), Linea, 350, True, "Arial", 8, 17) 'Resumen de Cierre (DIFERENCIA DE EFECTIVO)

        ImprimirTexto(e, Texto, Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "FORMAS DE PAGO", Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, Texto, Linea, 5, True, "Arial", 8, 17)

        Dim FormaPago As String = Nothing
        Dim Cantidad As String = Nothing
        Dim Total As String = Nothing
        Dim TotalTotal As Decimal = 0
        ' Every call in a payment-form row passes False, and the loop advances Linea once per row,
        ' so name, count (x 200) and amount (x 350) share one line.
        For Each FPRow As DataRow In dtFP.Rows
            FormaPago = FPRow("FormaPago")
            Cantidad = FPRow("Cantidad")
            Total = FPRow("Total")

            ImprimirTexto(e, FormaPago, Linea, 5, False, "Arial", 8, 17)
            ImprimirTexto(e, CSistema.FormatoMoneda(Cantidad, False), Linea, 200, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(Total, False), Linea, 350, False, "Arial", 8, 17)

            ' The running total adds the raw column value rather than the Total string, which is
            ' only used for display.
            TotalTotal += FPRow("Total")
            Linea += 1
        Next

        ImprimirTexto(e, "Total: ", Linea, 150, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(TotalTotal, False), Linea, 350, True, "Arial", 8, 17)

        'Movimientos de caja
        ImprimirTexto(e, Texto, Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "MOVIMIENTOS DE CAJA", Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, Texto, Linea, 5, True, "Arial", 8, 17)

        Dim Entrada As Decimal = 0
        Dim Salida As Decimal = 0
        Dim Concepto As String = Nothing
        Dim TotalMov As String = Nothing
        For Each MovRow As DataRow In dtMov.Rows
            ' The Ingreso column decides the side. True adds the row's Total to Entrada under an
            ' "Ingreso:" prefix; anything else adds it to Salida under "Egreso:".
            If MovRow("Ingreso") Then
                Concepto = "Ingreso: " & MovRow("Observacion")
                Entrada += MovRow("Total")
            Else
                Concepto = "Egreso: " & MovRow("Observacion")
                Salida += MovRow("Total")
            End If

            TotalMov = MovRow("Total")

            ' Concepts are cut to their first 40 characters, so a 55-character concept loses its
            ' last 15 and does not run toward the amount column.
            If Concepto.Length > 40 Then
                Concepto = Concepto.Substring(0, 40)
            End If

            ImprimirTexto(e, Concepto, Linea, 5, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(TotalMov, False), Linea, 350, False, "Arial", 8, 17)

            Linea += 1
        Next

        ImprimirTexto(e, "Total Movimientos de Entrada: ", Linea, 80, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(Entrada, False), Linea, 350, True, "Arial", 8, 17)
        ImprimirTexto(e, "Total Movimientos de Salida: ", Linea, 80, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(Salida, False), Linea, 350, True, "Arial", 8, 17)
        ImprimirTexto(e, Texto, Linea, 5, True, "Arial", 8, 17)

        'DETALLE DE CAJA DE COBRANZAS
        ImprimirTexto(e, " ", Linea, 5, True, "Arial", 8, 17)

        ' The answer to this dialog decides whether the product block is drawn on the page
        ' currently being rendered; answering No skips straight to the signature footer.
        If MessageBox.Show("Desea imprimir el registro de productos vendidos?", "Productos", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ImprimirTexto(e, "PRODUCTOS VENDIDOS", Linea, 5, True, "Arial", 8, 17)
            ImprimirTexto(e, Texto, Linea, 5, True, "Arial", 8, 17)
            Dim Producto As String = Nothing
            Dim Cantidad2 As String = Nothing
            Dim Total2 As String = Nothing

            Dim Cantidad1 As Decimal = 0
            Dim Total1 As Decimal = 0

            For Each Ofrow As DataRow In dtCobranzas.Rows
                ' Each product line joins barcode and name, then keeps only 30 characters so the
                ' text stays left of the quantity column at x 260.
                Producto = Ofrow("CodigoBarra") & " " & Ofrow("Producto")
                Cantidad2 = Ofrow("Cantidad")
                Total2 = Ofrow("Total")

                If Producto.Length > 30 Then
                    Producto = Producto.Substring(0, 30)
                End If

                ImprimirTexto(e, Producto, Linea, 5, False, "Arial", 8, 17)
                ImprimirTexto(e, CSistema.FormatoMoneda(Cantidad2, False), Linea, 260, False, "Arial", 8, 17)
                ImprimirImporte(e, CSistema.FormatoMoneda(Total2, False), Linea, 350, False, "Arial", 8, 17)

                Total1 += Ofrow("Total")

                ' Cantidad1 counts rows, not units: three products sold in quantities 2, 5 and 1
                ' print "Cantidad: 3".
                Cantidad1 = Cantidad1 + 1
                Linea += 1
            Next

            ImprimirTexto(e, "Cantidad: " & Cantidad1 & " - Total: ", Linea, 80, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(Total1, False), Linea, 350, True, "Arial", 8, 17)
            ImprimirTexto(e, Texto, Linea, 5, True, "Arial", 8, 17)
            ImprimirTexto(e, " ", Linea, 5, True, "Arial", 8, 17)
        End If
        'FIN DETALLE DE CAJA DE COBRANZAS

        ImprimirTexto(e, " ", Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "__________________________________", Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "    Firma - Aclararion - CI", Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Linea, 5, True, "Arial", 8, 17)
        ' The footer stamp uses the machine's current date and time at printing, not the session's
        ' closing time, so a reprint shows a later stamp.
        ImprimirTexto(e, vgUsuarioIdentificador & "  " & Now.ToShortDateString & " " & Now.ToShortTimeString, Linea, 5, True, "Arial", 8, 17)

        ' These five blank lines leave empty space between the footer stamp and the closing rule.
        ImprimirTexto(e, " ", Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, Texto, Linea, 5, True, "Arial", 8, 17)

    End Sub

#End Region

End Class
