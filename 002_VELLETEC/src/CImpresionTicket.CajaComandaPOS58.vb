' Prints two ticket layouts for a 58 mm POS printer, both drawn into the same PrintPageEventArgs.
' CajaPOS58 loads the cash-register header, payment methods, products and cash movements for the
' current IDEntidad and IDTransaccion, then prints a closing report. ComandaCocinaPOS58 loads the
' kitchen-bound ticket lines and prints a kitchen order. Both methods pass a shared row counter to
' the ImprimirTextoPOS58, ImprimirCentradoPOS58 and ImprimirImportePOS58 helpers so that each
' print lands below the previous one. Option Strict Off is required because several amounts are
' added, subtracted or sliced as late-bound Object values taken straight from DataRows.
Option Strict Off
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Math
Imports System.Drawing.Text
Partial Public Class CImpresionTicket

    ''' <summary>
    ''' Builds the cash closing report in order: header, summary, payment methods, cash movements,
    ''' an optional product list, observation, signature block and timestamp footer.
    ''' </summary>
    Private Sub CajaPOS58(ByVal e As PrintPageEventArgs)

        ' Rows(0) assumes the view returns a row for this transaction; an empty result throws
        ' before anything is printed.
        Dim dtCaja As DataTable = CSistema.ExecuteToDataTable("Select * From VCaja Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, , 30)
        Dim dcCaja As DataRow = dtCaja.Rows(0)
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaFormaPago @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, , 30)
        Dim dtProducto As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaProducto @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, , 30)
        Dim dtMovimiento As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaMovimiento @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, , 500)

        ' Row counter for every helper call; each loop advances it by hand after printing a row's
        ' columns on one line.
        Dim x As Integer = 1
        Dim linea As String = "------------------------------------------"
        ' The trade name, when not empty, replaces the legal name in the centered header.
        Dim razonsocial As String = vgLicenciaOtorgadoRazonSocial
        If vgLicenciaOtorgadoNombreFantasia <> "" Then
            razonsocial = vgLicenciaOtorgadoNombreFantasia
        End If

        ImprimirTextoPOS58(e, linea, x, , True)
        ImprimirCentradoPOS58(e, razonsocial, x, , True, , FontStyle.Bold)
        ImprimirCentradoPOS58(e, "RUC: " & vgLicenciaOtorgadoRUC, x, , True)
        ImprimirTextoPOS58(e, linea, x, , True)

        ImprimirCentradoPOS58(e, "CIERRE DE CAJA", x, , True, , FontStyle.Bold)

        ImprimirTextoPOS58(e, "Comprobante: " & dcCaja("Comprobante").ToString, x, , True)

        ImprimirTextoPOS58(e, "Apertura: " & CDate(dcCaja("FechaApertura").ToString).ToShortDateString & "  " & dcCaja("HoraApertura").ToString, x, , True)
        ImprimirTextoPOS58(e, "Usuario: " & dcCaja("Usuario").ToString, x, , True)
        ImprimirTextoPOS58(e, "Local: " & dcCaja("CodigoSucursal").ToString & "-" & dcCaja("Terminal").ToString, x, , True)

        ' A null FechaCierre becomes an empty string, which fails IsDate, so an open register
        ' prints "Pendiente" instead of a close date.
        If IsDate(dcCaja("FechaCierre").ToString) = True Then
            ImprimirTextoPOS58(e, "Cierre: " & CDate(dcCaja("FechaCierre").ToString).ToShortDateString & "  " & dcCaja("HoraCierre").ToString, x, , True)
        Else
            ImprimirTextoPOS58(e, "Cierre: Pendiente", x, , True)
        End If
        ImprimirTextoPOS58(e, linea, x, , True)
        ImprimirTextoPOS58(e, "RESUMEN", x, , True, , FontStyle.Bold)
        ImprimirTextoPOS58(e, linea, x, , True)

        ' Each summary line puts the label at the default position, a bold colon at 90 and the
        ' amount at 190, so the labels and amounts stay in columns.
        ImprimirTextoPOS58(e, "Importe inicial", x, , False)
        ImprimirTextoPOS58(e, ":", x, 90, False, , FontStyle.Bold)
        ImprimirImportePOS58(e, CSistema.FormatoMoneda(dcCaja("ImporteApertura").ToString(), False), x, 190, True)

        ImprimirTextoPOS58(e, "Total Entrada", x, , False)
        ImprimirTextoPOS58(e, ":", x, 90, False, , FontStyle.Bold)
        ImprimirImportePOS58(e, CSistema.FormatoMoneda(dcCaja("TotalEntrada").ToString(), False), x, 190, True, , FontStyle.Underline)
        ' Late binding converts the string operand to a number, so this prints a running sum:
        ' opening 100000 plus entries 250000 prints 350000 under the underlined entry total.
        ImprimirImportePOS58(e, CSistema.FormatoMoneda(dcCaja("ImporteApertura") + dcCaja("TotalEntrada").ToString(), False), x, 190, True)

        ImprimirTextoPOS58(e, "Total Salida", x, , False)
        ImprimirTextoPOS58(e, ":", x, 90, False, , FontStyle.Bold)
        ImprimirImportePOS58(e, CSistema.FormatoMoneda(dcCaja("TotalSalida").ToString(), False), x, 190, True)

        ImprimirTextoPOS58(e, "Saldo Caja", x, , False, , FontStyle.Bold)
        ImprimirTextoPOS58(e, ":", x, 90, False, , FontStyle.Bold)
        ImprimirImportePOS58(e, CSistema.FormatoMoneda(dcCaja("SaldoCaja").ToString(), False), x, 190, True, , FontStyle.Bold)

        ImprimirTextoPOS58(e, "Rendicion", x, , False)
        ImprimirTextoPOS58(e, ":", x, 90, False, , FontStyle.Bold)
        ImprimirImportePOS58(e, CSistema.FormatoMoneda(dcCaja("Rendicion").ToString(), False), x, 190, True, , FontStyle.Underline)

        ImprimirTextoPOS58(e, "Diferencia", x, , False)
        ImprimirTextoPOS58(e, ":", x, 90, False, , FontStyle.Bold)
        ' Difference is Rendicion minus SaldoCaja: 150000 counted against a 148000 balance prints
        ' 2000, and a shortfall prints negative.
        ImprimirImportePOS58(e, CSistema.FormatoMoneda(dcCaja("Rendicion") - dcCaja("SaldoCaja").ToString(), False), x, 190, True)
        ImprimirTextoPOS58(e, linea, x, , True)

        ImprimirTextoPOS58(e, "FORMAS DE PAGO", x, , True, , FontStyle.Bold)
        ImprimirTextoPOS58(e, linea, x, , True)

        ' Recomputed from the returned rows rather than read from the caja row, so the printed
        ' total matches the listed payment methods.
        Dim TotalFormaCobro As Decimal = 0
        For Each row As DataRow In dtFormaPago.Rows
            Dim linea1 As String = CStr(row("FormaPago") & " :")
            Dim linea2 As String = CStr(row("Cantidad"))
            Dim linea3 As String = CStr(row("Total"))
            ImprimirTextoPOS58(e, linea1, x, , False)
            ' Cantidad goes through the currency formatter at position 100, between the method
            ' name and its total at 190.
            ImprimirTextoPOS58(e, CSistema.FormatoMoneda(linea2, False), x, 100, False)
            ImprimirImportePOS58(e, CSistema.FormatoMoneda(linea3, False), x, 190, False)
            TotalFormaCobro = TotalFormaCobro + row("Total")
            x = x + 1
        Next
        ImprimirTextoPOS58(e, "TOTAL   : ", x, , False)
        ImprimirImportePOS58(e, CSistema.FormatoMoneda(TotalFormaCobro, False), x, 190, True, , FontStyle.Bold)
        ImprimirTextoPOS58(e, linea, x, , True)


        ImprimirTextoPOS58(e, "MOVIMIENTOS DE CAJA", x, , True, , FontStyle.Bold)
        ImprimirTextoPOS58(e, linea, x, , True)

        Dim TotalE As Decimal = 0
        Dim TotalS As Decimal = 0
        For Each row As DataRow In dtMovimiento.Rows
            Dim Observacion As String
            ' Ingreso picks the prefix and the accumulator, so TotalE and TotalS split the same
            ' Total column by direction.
            If CBool(row("Ingreso")) Then
                Observacion = CStr("Ingreso: " & row("Observacion"))
                TotalE = TotalE + row("Total")
            Else
                Observacion = CStr("Egreso: " & row("Observacion"))
                TotalS = TotalS + row("Total")
            End If
            Dim importe As String = row("Total")
            ' Caps the prefixed text at 40 characters so it does not run into the amount column at
            ' 190.
            If Observacion.Length > 40 Then
                Observacion = Observacion.Substring(0, 40)
            End If
            ImprimirTextoPOS58(e, Observacion, x, , False)
            ImprimirImportePOS58(e, CSistema.FormatoMoneda(importe, False), x, 190, False)

            x = x + 1
        Next
        ImprimirTextoPOS58(e, "TOTAL ENTRADA: ", x, , False)
        ImprimirImportePOS58(e, CSistema.FormatoMoneda(TotalE, False), x, 190, True)

        ImprimirTextoPOS58(e, "TOTAL SALIDA: ", x, , False)
        ImprimirImportePOS58(e, CSistema.FormatoMoneda(TotalS, False), x, 190, True)

        ImprimirTextoPOS58(e, linea, x, , True)

        ' Product rows are fetched regardless; only the printing of this section depends on the
        ' user answering Yes.
        If MessageBox.Show("Desea imprimir el registro de productos vendidos?", "Productos", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ImprimirTextoPOS58(e, "PRODUCTOS VENDIDOS", x, , True, , FontStyle.Bold)
            ImprimirTextoPOS58(e, linea, x, , True)
            Dim Total As Decimal = 0
            Dim TotalCant As Decimal = 0
            For Each row As DataRow In dtProducto.Rows
                Dim linea1 As String = CStr(row("Producto"))
                Dim linea2 As String = CStr(row("Cantidad"))
                Dim linea3 As String = CStr(row("Total"))

                ' Product names are cut to 28 characters to leave room for the quantity at 140 and
                ' the total at 190.
                If linea1.Length > 28 Then
                    linea1 = linea1.Substring(0, 28)
                End If

                ImprimirTextoPOS58(e, linea1, x, , False)
                ImprimirImportePOS58(e, CSistema.FormatoMoneda(linea2, False), x, 140, False)
                ImprimirImportePOS58(e, CSistema.FormatoMoneda(linea3, False), x, 190, False)
                Total = Total + row("Total")
                ' Counts product rows, not units: three rows with quantities 2, 5 and 1 print
                ' "CANT: 3".
                TotalCant = TotalCant + 1
                x = x + 1
            Next

            ImprimirTextoPOS58(e, linea, x, , True)
            ImprimirTextoPOS58(e, "CANT: " & TotalCant & " - TOTAL: ", x, , False, , FontStyle.Bold)
            ImprimirImportePOS58(e, CSistema.FormatoMoneda(Total, False), x, 190, True, , FontStyle.Bold)

            ImprimirTextoPOS58(e, linea, x, , True)
        End If
        ' Reuses the same caja row as the header; the observation block is printed only when the
        ' text is not empty.
        Dim rowTicket As DataRow = dtCaja.Rows(0)
        Dim Observacion1 As String = rowTicket("Observacion").ToString()
        If Observacion1.Length > 0 Then
            ' Longer text is split at 26: a 40-character note prints 26 after "OBS: " and the
            ' remaining 14 on the next line, with no limit on that second part.
            If Observacion1.Length > 26 Then
                ImprimirTextoPOS58(e, "OBS: " & rowTicket("Observacion").Substring(0, 26), x, , True, , FontStyle.Bold)
                ImprimirTextoPOS58(e, Observacion1.Substring(26), x, , True, , FontStyle.Bold)
            Else
                ImprimirTextoPOS58(e, "OBS: " & rowTicket("Observacion").ToString(), x, , True, , FontStyle.Bold)
            End If
        End If

        ImprimirTextoPOS58(e, " ", x, , True)
        ImprimirTextoPOS58(e, " ", x, , True)
        ImprimirTextoPOS58(e, " ", x, , True)
        ' The signature line and its caption use a smaller 6.5 font at position 5 so they fit the
        ' paper width.
        ImprimirTextoPOS58(e, "__________________________________", x, 5, True, 6.5D, FontStyle.Bold)
        ImprimirTextoPOS58(e, "    Firma - Aclararion - CI", x, 5, True, 6.5D, FontStyle.Bold)
        ImprimirTextoPOS58(e, " ", x, , True)
        ImprimirTextoPOS58(e, " ", x, , True)
        ImprimirTextoPOS58(e, " ", x, , True)
        ' The footer stamps the current user and the print time from Now, not the register's open
        ' or close times.
        ImprimirCentradoPOS58(e, vgUsuarioIdentificador & "  " & Now.ToShortDateString & " " & Now.ToShortTimeString, x, , True)
        ImprimirTextoPOS58(e, " ", x, , True)
        ImprimirTextoPOS58(e, linea, x, , True)


    End Sub

    ''' <summary>
    ''' Prints a kitchen order for ticket lines that are flagged for the kitchen and still have
    ''' pending prints, ordered by line ID.
    ''' </summary>
    Private Sub ComandaCocinaPOS58(ByVal e As PrintPageEventArgs)


        Dim Datos As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion & " And MandarCocina= 1 And ImpresosPendientes>0 Order By ID")
        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion)
        ' With no pending kitchen lines, the method returns before printing anything, so no empty
        ' order slip comes out.
        If Datos.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim TicketMesa As DataTable = CSistema.ExecuteToDataTable("Select * From VTicketMesa Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion)
        Dim Fila As Integer = 1

        Dim sText As String = "---------------------------------------------------------------------------"


        ' Date, time, ticket number and client come from the first detail row, because the header
        ' fields repeat on every line of the view.
        Dim oRow As DataRow = Datos.Rows(0)
        ' Assumes the ticket row exists; an empty VTicket result throws here.
        Dim dcTicket As DataRow = dtTicket.Rows(0)

        Dim mesa As String = ""
        Dim salon As String = ""

        Dim Orden As String = dcTicket("Orden").ToString

        ImprimirCentradoPOS58(e, "Orden #: " & dcTicket("Orden"), Fila, 0, True, 15, FontStyle.Bold)
        Fila = Fila + 1
        ImprimirCentradoPOS58(e, "Fecha: " & oRow("Fecha"), Fila, 0, True, 9, FontStyle.Bold)

        ' Table data is optional: with no VTicketMesa row, mesa stays empty and the salon block is
        ' skipped.
        If TicketMesa.Rows.Count > 0 Then
            Dim oMesaRow As DataRow = TicketMesa.Rows(0)
            mesa = oMesaRow("Mesa").ToString
            salon = oMesaRow("SalonMesa").ToString
        End If

        ' The mesa value only decides whether the salon name is shown; the salon name is followed
        ' by a blank centered line.
        If mesa <> "" Then
            ImprimirCentradoPOS58(e, salon, Fila, 0, True, 9, FontStyle.Regular)
            ImprimirCentradoPOS58(e, "", Fila, 0, True, 9, FontStyle.Regular)
        End If

        ' The time is printed in an 18-point bold font, the largest on the slip after the 15-point
        ' order number.
        ImprimirCentradoPOS58(e, oRow("Hora"), Fila, 0, True, 18, FontStyle.Bold)
        ImprimirCentradoPOS58(e, "", Fila, 0, True, 9, FontStyle.Regular)

        ImprimirCentradoPOS58(e, "NRO. TICKET: " & oRow("Numero").ToString & "-" & oRow("IDTerminal").ToString, Fila, 0, True, 10, FontStyle.Bold)

        ImprimirCentradoPOS58(e, "CLIENTE: " & oRow("RazonSocial"), Fila, 0, True, 8, FontStyle.Bold)

        ImprimirCentradoPOS58(e, sText, Fila, 0, True, 7, FontStyle.Regular)

        Dim row As DataRow = Datos.Rows(0)

        ImprimirTextoPOS58(e, "Cant.    Descripción ", Fila, 0, True, 9, FontStyle.Bold)
        ImprimirCentradoPOS58(e, sText, Fila, 0, True, 7, FontStyle.Regular)

        ' The quantity column shows ImpresosPendientes instead of an ordered quantity, and the
        ' description starts at position 30 on the same row.
        For Each fila1 As DataRow In Datos.Rows
            ImprimirTextoPOS58(e, CSistema.FormatoNumero(fila1("ImpresosPendientes"), True, 2), Fila, 0, False, 9, FontStyle.Bold)
            Dim descripcion As String = fila1.Item("Descripcion").ToString
            ' Descriptions longer than 30 characters wrap once, and the remainder is printed in
            ' full on the next line.
            If descripcion.Length > 30 Then
                ImprimirTextoPOS58(e, descripcion.Substring(0, 30), Fila, 30, True, 9, FontStyle.Bold)
                ImprimirTextoPOS58(e, descripcion.Substring(30), Fila, 30, True, 9, FontStyle.Bold)
            Else
                ImprimirTextoPOS58(e, descripcion, Fila, 30, True, 9, FontStyle.Bold)
            End If
        Next

        ImprimirCentradoPOS58(e, sText, Fila, 0, True, 7, FontStyle.Regular)

        'Observacion
        Dim Observacion1 As String = oRow("ObservacionTicket").ToString
        ' The split point here is 27, one more than in the cash report, and "OBS: " prints even
        ' when the observation is empty.
        If Observacion1.Length > 27 Then
            ImprimirTextoPOS58(e, "OBS: " & oRow("ObservacionTicket").Substring(0, 27), Fila, 0, True, 9, FontStyle.Bold)
            ImprimirTextoPOS58(e, Observacion1.Substring(27), Fila, 0, True, 9, FontStyle.Bold)
        Else
            ImprimirTextoPOS58(e, "OBS: " & oRow("ObservacionTicket").ToString, Fila, 0, True, 9, FontStyle.Bold)
        End If
        ImprimirCentradoPOS58(e, sText, Fila, 0, True, 7, FontStyle.Regular)


    End Sub

End Class
