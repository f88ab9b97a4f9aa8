' Draws a cash box closing report onto one print page. Four queries keyed by vgIDEntidad and
' IDTransaccion load the box header, totals per payment form, products sold and individual
' movements. The method then prints sections top to bottom: header, summary, payment forms,
' movements, an optional product list and a signature block. Every draw goes through
' ImprimirTexto58, ImprimirCentrado58 or ImprimirImporte58, which all receive the shared line
' position renglones. Inside the loops each call passes False as the fifth argument, and the code
' adds one to renglones itself after each row.
Imports System.Data.SqlClient
Imports System.Drawing.Printing

Imports Newtonsoft.Json
Imports System.Drawing.Text

Partial Public Class CImpresion2

#Region "TICKET 58"

    ''' <summary>
    ''' Runs once per PrintPage event and takes all its data from the database at that moment.
    ''' Nothing is cached between pages or calls.
    ''' </summary>
    Private Sub CajaFormato58(ByVal e As Drawing.Printing.PrintPageEventArgs)

        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select * From VCaja Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dt1 As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaFormaPago @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)
        Dim dt2 As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaProducto @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)
        Dim dt3 As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaMovimiento @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 500, True, True, True)

        ' The VCaja query must return at least one row, because Rows(0) throws on an empty table.
        ' That first row supplies every header and summary value below.
        Dim rowMoneda As DataRow = dt.Rows(0)

        Dim r As DataRow

        Dim renglones As Integer
        renglones = 1

        Dim lineDiv = "------------------------------------"

        ' A non-empty NombreFantasia replaces the RazonSocial in the title; the RUC line still
        ' uses the licence RUC.
        Dim RazonSocial As String = vgLicenciaOtorgadoRazonSocial
        If vgLicenciaOtorgadoNombreFantasia <> "" Then
            RazonSocial = vgLicenciaOtorgadoNombreFantasia
        End If

        'TITULO
        ImprimirTexto58(e, lineDiv, renglones, 0, True, 6.5D, FontStyle.Regular)
        ImprimirCentrado58(e, RazonSocial, renglones, 0, True, 7, FontStyle.Bold)
        ImprimirCentrado58(e, "RUC: " & vgLicenciaOtorgadoRUC, renglones, 0, True, 6.5D, FontStyle.Regular)

        'DESCRIPCION DE CAJA
        ImprimirTexto58(e, lineDiv, renglones, 0, True, 6.5D, FontStyle.Regular)
        ImprimirCentrado58(e, "CIERRE DE CAJA", renglones, 0, True, 7, FontStyle.Bold)
        ImprimirTexto58(e, "Comprobante: " & rowMoneda("Comprobante").ToString, renglones, 0, True, 6.5D, FontStyle.Regular)
        ' Only the date part of FechaApertura is printed; the time comes from the separate
        ' HoraApertura column.
        ImprimirTexto58(e, "Apertura: " & CDate(rowMoneda("FechaApertura").ToString).ToShortDateString & "  " & rowMoneda("HoraApertura").ToString, renglones, 0, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, "Usuario: " & rowMoneda("Usuario").ToString, renglones, 0, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, "Local: " & rowMoneda("CodigoSucursal").ToString & "-" & rowMoneda("Terminal").ToString, renglones, 0, True, 6.5D, FontStyle.Regular)
        ' An open box has no closing date. A DBNull FechaCierre gives an empty string, IsDate is
        ' False, and "Pendiente" is printed instead of calling CDate on it.
        If IsDate(rowMoneda("FechaCierre").ToString) = True Then
            ImprimirTexto58(e, "Cierre: " & CDate(rowMoneda("FechaCierre").ToString).ToShortDateString & "  " & rowMoneda("HoraCierre").ToString, renglones, 0, True, 6.5D, FontStyle.Regular)
        Else
            ImprimirTexto58(e, "Cierre: Pendiente", renglones, 0, True, 6.5D, FontStyle.Regular)
        End If
        'IMPRIMIR LINEA
        ImprimirTexto58(e, lineDiv, renglones, 0, True, 6.5D, FontStyle.Regular)

        'TITULO RESUMEN
        ImprimirTexto58(e, "RESUMEN", renglones, 0, True, 7, FontStyle.Bold)

        'IMPRIMIR LINEA
        ImprimirTexto58(e, lineDiv, renglones, 0, True, 6.5D, FontStyle.Regular)

        ' Each summary row is two calls: the label at x 0 with False, then the amount at x 190
        ' with True, so both share one row.
        ImprimirTexto58(e, "Importe inicial:", renglones, 0, False, 6.5D, FontStyle.Regular)
        ImprimirImporte58(e, CSistema.FormatoMoneda(rowMoneda("ImporteApertura").ToString, False), renglones, 190, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, "Total Entrada  :", renglones, 0, False, 6.5D, FontStyle.Regular)
        ImprimirImporte58(e, CSistema.FormatoMoneda(rowMoneda("TotalEntrada").ToString, False), renglones, 190, True, 6.5D, FontStyle.Regular)

        ' Prints the unlabeled subtotal opening plus entries at x 350. With ImporteApertura
        ' numeric, VB converts the string operand and adds numbers, so 100000 and "50000" give
        ' 150000 rather than text joined together.
        ImprimirImporte58(e, CSistema.FormatoMoneda(rowMoneda("ImporteApertura") + rowMoneda("TotalEntrada").ToString, False), renglones, 350, True, 6.5D, FontStyle.Regular)

        ImprimirTexto58(e, "Total Salida   :", renglones, 0, False, 6.5D, FontStyle.Regular)
        ImprimirImporte58(e, CSistema.FormatoMoneda(rowMoneda("TotalSalida").ToString, False), renglones, 190, True, 6.5D, FontStyle.Regular)


        ImprimirTexto58(e, "Saldo Caja    :          ", renglones, 0, False, 7, FontStyle.Bold)
        ImprimirImporte58(e, CSistema.FormatoMoneda(rowMoneda("SaldoCaja").ToString, False), renglones, 190, True, 7, FontStyle.Bold)

        ImprimirTexto58(e, "Rendicion      : ", renglones, 0, False, 6.5D, FontStyle.Regular)
        ImprimirImporte58(e, CSistema.FormatoMoneda(rowMoneda("Rendicion").ToString, False), renglones, 190, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, "Diferencia     : ", renglones, 0, False, 6.5D, FontStyle.Regular)
        ' Diferencia is Rendicion minus SaldoCaja. Rendicion 480000 against SaldoCaja 500000
        ' prints -20000, so a shortfall shows as negative.
        ImprimirImporte58(e, CSistema.FormatoMoneda(rowMoneda("Rendicion") - rowMoneda("SaldoCaja").ToString, False), renglones, 190, True, 6.5D, FontStyle.Regular)

        'IMPRIMIR LINEA
        ImprimirTexto58(e, lineDiv, renglones, 0, True, 6.5D, FontStyle.Regular)

        'TITULO FORMA DE PAGO
        ImprimirTexto58(e, "FORMAS DE PAGO", renglones, 0, True, 7, FontStyle.Bold)

        'IMPRIMIR LINEA
        ImprimirTexto58(e, lineDiv, renglones, 0, True, 6.5D, FontStyle.Regular)

        'TOTAL
        Dim Cantidad As String
        Dim Total As String
        ' The payment-form total is summed from the dt1 rows, not read from the header's
        ' TotalEntrada, so the two figures are computed separately.
        Dim TotalAcumulado As Decimal = 0

        For Each r In dt1.Rows

            'CANTIDAD
            Dim FormaPago As String = r("FormaPago") & " :"
            ' Quantity is printed at x 100, between the payment form label and the amount at x
            ' 190.
            Cantidad = r("Cantidad")

            'TOTAL
            Total = r("Total")

            'IMPRIMIR
            ImprimirTexto58(e, FormaPago, renglones, 0, False, 6.5D, FontStyle.Regular)
            ImprimirTexto58(e, CSistema.FormatoMoneda(Cantidad, False), renglones, 100, False, 6.5D, FontStyle.Regular)
            ImprimirImporte58(e, CSistema.FormatoMoneda(Total, False), renglones, 190, False, 6.5D, FontStyle.Regular)

            'ACUMULADO
            TotalAcumulado += r("Total")

            'RENGLON++
            renglones = renglones + 1

        Next

        'TOTAL FORMA DE PAGO
        ImprimirTexto58(e, "TOTAL   : ", renglones, 0, False, 6.5D, FontStyle.Regular)
        ImprimirImporte58(e, CSistema.FormatoMoneda(TotalAcumulado, False), renglones, 190, True, 7, FontStyle.Bold)


        'IMPRIMIR LINEA
        ImprimirTexto58(e, lineDiv, renglones, 0, True, 6.5D, FontStyle.Regular)

        'TITULO DETALLE DE MOVIMIENTOS
        ImprimirTexto58(e, "MOVIMIENTOS DE CAJA", renglones, 0, True, 7, FontStyle.Bold)

        'IMPRIMIR LINEA
        ImprimirTexto58(e, lineDiv, renglones, 0, True, 6.5D, FontStyle.Regular)

        'MOVIMIENTOS
        Dim Observacion As String
        Dim Total2 As String
        Dim TotalAcumuladoEntrada As Decimal = 0
        Dim TotalAcumuladoSalida As Decimal = 0

        ' The entry and exit totals printed after this loop come only from the dt3 rows. They do
        ' not reuse the header's TotalEntrada and TotalSalida.
        For Each r In dt3.Rows

            'TIPO DE MOVIMIENTO
            If r("Ingreso") Then
                Observacion = "Ingreso: " & r("Observacion")
                TotalAcumuladoEntrada += r("Total")
            Else
                Observacion = "Egreso: " & r("Observacion")
                TotalAcumuladoSalida += r("Total")
            End If


            'TOTAL
            Total2 = r("Total")

            'IMPRIMIR
            If Observacion.Length > 40 Then
                Observacion = Observacion.Substring(0, 40)
            End If
            ' Movement text is indented 5 units, unlike the payment form rows at x 0.
            ImprimirTexto58(e, Observacion, renglones, 5, False, 6.5D, FontStyle.Regular)
            ImprimirImporte58(e, CSistema.FormatoMoneda(Total2, False), renglones, 190, False, 6.5D, FontStyle.Regular)

            'RENGLON++
            renglones = renglones + 1

        Next

        'TOTAL ENTRADA
        ImprimirTexto58(e, "TOTAL ENTRADA: ", renglones, 0, False, 6.5D, FontStyle.Regular)
        ImprimirImporte58(e, CSistema.FormatoMoneda(TotalAcumuladoEntrada, False), renglones, 190, True, 6.5D, FontStyle.Regular)

        'TOTAL SALIDA
        ImprimirTexto58(e, "TOTAL SALIDA: ", renglones, 0, False, 6.5D, FontStyle.Regular)
        ImprimirImporte58(e, CSistema.FormatoMoneda(TotalAcumuladoSalida, False), renglones, 190, True, 6.5D, FontStyle.Regular)


        'IMPRIMIR LINEA
        ImprimirTexto58(e, lineDiv, renglones, 0, True, 6.5D, FontStyle.Regular)

        ' A modal question appears in the middle of rendering the page, and each run of this
        ' method asks again. Answering No skips the whole product section and its closing divider.
        If MessageBox.Show("Desea imprimir el registro de productos vendidos?", "Productos", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            'MOV PRODUCTOS
            ImprimirTexto58(e, "PRODUCTOS VENDIDOS", renglones, 0, True, 7, FontStyle.Bold)

            'IMPRIMIR LINEA
            ImprimirTexto58(e, lineDiv, renglones, 0, True, 6.5D, FontStyle.Regular)

            Dim Produc, CodigoBarra, Cant, TotalP As String

            Dim Cantidad1 As Decimal = 0

            Dim TotalAcumulado1 As Decimal = 0

            'MOSTRAR PRODUCTOS
            For Each r In dt2.Rows
                CodigoBarra = r("CodigoBarra")
                Produc = r("Producto")
                Cant = r("Cantidad")
                TotalP = r("Total")
                ' Barcodes longer than 8 characters keep only their last 7 behind a star:
                ' "7891234567890" becomes "*4567890". A barcode of exactly 8 characters prints
                ' unchanged.
                If CodigoBarra.Length > 8 Then
                    CodigoBarra = "*" & CodigoBarra.Substring(CodigoBarra.Length - 7, 7)
                End If
                ' Each product takes two rows. The name prints alone with True; barcode, quantity
                ' at x 95 and total at x 190 share the next row, which the loop advances itself.
                ImprimirTexto58(e, Produc, renglones, 0, True, 6.5D, FontStyle.Regular)
                ImprimirTexto58(e, CodigoBarra, renglones, 0, False, 6.5D, FontStyle.Regular)
                ImprimirTexto58(e, CSistema.FormatoMoneda(Cant, False), renglones, 95, False, 6.5D, FontStyle.Regular)
                ImprimirImporte58(e, CSistema.FormatoMoneda(TotalP, False), renglones, 190, False, 6.5D, FontStyle.Regular)

                ' Cantidad1 accumulates money and is printed as TOTAL, while TotalAcumulado1
                ' counts product rows and is printed after CANT.
                Cantidad1 += r("Total")

                TotalAcumulado1 += 1

                renglones = renglones + 1
            Next

            'TOTAL PRODUCTOS VENDIDOS
            ImprimirTexto58(e, "CANT: " & TotalAcumulado1 & " - TOTAL: ", renglones, 0, False, 7, FontStyle.Bold)
            ImprimirImporte58(e, CSistema.FormatoMoneda(Cantidad1, False), renglones, 190, True, 7, FontStyle.Bold)

            ImprimirTexto58(e, lineDiv, renglones, 0, True, 6.5D, FontStyle.Regular)

        End If

        'IMPRIMIR LINEA
        ImprimirTexto58(e, " ", renglones, 0, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, " ", renglones, 0, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, " ", renglones, 0, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, "__________________________________", renglones, 5, True, 6.5D, FontStyle.Bold)
        ImprimirTexto58(e, "    Firma - Aclararion - CI", renglones, 5, True, 6.5D, FontStyle.Bold)
        ImprimirTexto58(e, " ", renglones, 0, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, " ", renglones, 0, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, " ", renglones, 0, True, 6.5D, FontStyle.Regular)
        ' The footer shows the printing user and the current time when the page is drawn, not the
        ' box's closing time.
        ImprimirCentrado58(e, vgUsuarioIdentificador & "  " & Now.ToShortDateString & " " & Now.ToShortTimeString, renglones, 0, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, " ", renglones, 0, True, 6.5D, FontStyle.Regular)
        ImprimirTexto58(e, lineDiv, renglones, 0, True, 6.5D, FontStyle.Regular)

    End Sub



#End Region


End Class
