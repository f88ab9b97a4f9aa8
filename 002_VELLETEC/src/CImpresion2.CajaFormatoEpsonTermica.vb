' Draws a cash-register closing report onto one thermal-printer page during a PrintPage event, for
' transaction IDTransaccion under entity vgIDEntidad. It loads the cashbox header from VCaja and
' three detail sets from stored procedures (payment forms, products, movements). It then writes
' the header data and a summary of opening, entries, exits, balance, rendered amount and
' difference. Payment forms, cash movements and, if the user agrees, products sold follow. Every
' line goes through the NSTAR80 print helpers with one shared row counter y, and section totals
' are summed from the detail rows rather than read from the header. A signature block, the
' printing user with the current time, and a closing rule end the page.
Imports System.Drawing.Printing
Imports System.Drawing

Partial Public Class CImpresion2

    Private Sub CajaFormatoEpsonTermica(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim dtCabecera As DataTable
        Dim drCabecera As DataRow
        Dim dtFormaPago As DataTable
        Dim dtProductos As DataTable
        Dim dtMovimientos As DataTable

        ' All four queries are built by concatenating vgIDEntidad and IDTransaccion, so both must
        ' hold numeric values for the SQL to parse.
        dtCabecera = CSistema.ExecuteToDataTable("Select * From VCaja Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        dtFormaPago = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaFormaPago @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)

        dtProductos = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaProducto @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)

        dtMovimientos = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaMovimiento @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 500, True, True, True)

        ' The report needs at least one header row, because Rows(0) on an empty table throws
        ' before anything is drawn.
        drCabecera = dtCabecera.Rows(0)

        Dim linea As String
        Dim y As Integer
        Dim ancho As Integer

        ' y is the row counter shared by every helper call below, starting at row 1.
        y = 1
        ancho = 17
        linea = "-------------------------------------------------------------------------------------------------"


        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial, y, 0, True, "Arial", FontStyle.Bold, 12, ancho)

        ImprimirCentrado3NSTAR80(e, "CIERRE DE CAJA", y, 0, True, "Arial", FontStyle.Regular, 7, 25)

        y = y + 1

        ImprimirTexto3NSTAR80(e, "Comprobante: " & drCabecera("Comprobante").ToString, y, 0, True, "Arial", 7, FontStyle.Regular, ancho)


        ImprimirTexto3NSTAR80(e, "Apertura: " & CDate(drCabecera("FechaApertura").ToString).ToShortDateString & "  " & drCabecera("HoraApertura").ToString, y, 0, True, "Arial", 7, FontStyle.Regular, ancho)

        ImprimirTexto3NSTAR80(e, "Usuario: " & drCabecera("Usuario").ToString & " - Local: " & drCabecera("CodigoSucursal").ToString & "-" & drCabecera("Terminal").ToString, y, 0, True, "Arial", 7, FontStyle.Regular, ancho)

        ' An open cashbox has no parseable closing date, so the closing time is replaced by the
        ' word Pendiente instead of failing in CDate.
        If IsDate(drCabecera("FechaCierre").ToString) Then
            ImprimirTexto3NSTAR80(e, "Cierre: " & CDate(drCabecera("FechaCierre").ToString).ToShortDateString & "  " & drCabecera("HoraCierre").ToString, y, 0, True, "Arial", 7, FontStyle.Regular, ancho)
        Else
            ImprimirTexto3NSTAR80(e, "Cierre: Pendiente", y, 0, True, "Arial", 7, FontStyle.Regular, ancho)
        End If

        ImprimirTexto3NSTAR80(e, linea, y, 0, True, "Arial", 7, FontStyle.Regular, ancho)


        ImprimirTexto3NSTAR80(e, "RESUMEN", y, 0, True, "Arial", 7, FontStyle.Regular, ancho)
        ImprimirTexto3NSTAR80(e, linea, y, 0, True, "Arial", 7, FontStyle.Regular, ancho)

        ' In the summary each label is drawn with False and its amount with True on the same y
        ' value, so label and amount share a row without a manual step of y.
        ImprimirTexto3NSTAR80(e, "Importe inicial:       ", y, 5, False, "Arial", 7, FontStyle.Regular, ancho)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(drCabecera("ImporteApertura").ToString, False), y, 250, True, "Arial", 7, FontStyle.Regular, ancho)

        ImprimirTexto3NSTAR80(e, "Total Entrada  :         ", y, 5, False, "Arial", 7, FontStyle.Regular, ancho)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(drCabecera("TotalEntrada").ToString, False), y, 250, True, "Arial", 7, FontStyle.Regular, ancho)

        ' The late-bound + converts the string operand and adds numerically, printing opening plus
        ' entries in a further column; for example, 100000 opening and 50000 entries give 150000.
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(drCabecera("ImporteApertura") + drCabecera("TotalEntrada").ToString, False), y, 350, True, "Arial", 7, FontStyle.Regular, ancho)

        ImprimirTexto3NSTAR80(e, "Total Salida   :           ", y, 5, False, "Arial", 7, FontStyle.Regular, ancho)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(drCabecera("TotalSalida").ToString, False), y, 250, True, "Arial", 7, FontStyle.Regular, ancho)
        ImprimirTexto3NSTAR80(e, "Saldo Caja     :          ", y, 5, False, "Arial", 7, FontStyle.Regular, ancho)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(drCabecera("SaldoCaja").ToString, False), y, 250, True, "Arial", 7, FontStyle.Regular, ancho)

        ImprimirTexto3NSTAR80(e, "Rendicion      : ", y, 5, False, "Arial", 7, FontStyle.Regular, ancho)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(drCabecera("Rendicion").ToString, False), y, 200, True, "Arial", 7, FontStyle.Regular, ancho)

        ImprimirTexto3NSTAR80(e, "Diferencia     : ", y, 5, False, "Arial", 7, FontStyle.Regular, ancho)
        ' Difference is rendered minus expected balance, so a shortage is negative; Rendicion
        ' 480000 against SaldoCaja 500000 prints -20000.
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(drCabecera("Rendicion") - drCabecera("SaldoCaja").ToString, False), y, 250, True, "Arial", 7, FontStyle.Regular, ancho)

        ImprimirTexto3NSTAR80(e, linea, y, 0, True, "Arial", 7, FontStyle.Regular, ancho)
        ImprimirTexto3NSTAR80(e, " ", y, 0, True, "Arial", 7, FontStyle.Regular, ancho)


        ImprimirTexto3NSTAR80(e, "FORMAS DE PAGO", y, 0, True, "Arial", 7, FontStyle.Regular, ancho)
        ImprimirTexto3NSTAR80(e, linea, y, 0, True, "Arial", 7, FontStyle.Regular, ancho)

        Dim formaPago As String
        Dim cant As String
        Dim total As String
        Dim totales As Decimal

        ' The grand total of payment forms is accumulated from the procedure rows, so it can
        ' differ from the header figures if the sources disagree.
        totales = 0
        For Each drRow As DataRow In dtFormaPago.Rows
            formaPago = drRow("FormaPago")
            cant = drRow("Cantidad")
            total = drRow("Total")

            ' Inside this loop every call passes False, so y is advanced explicitly at the end of
            ' each row.
            ImprimirTexto3NSTAR80(e, formaPago, y, 5, False, "Arial", 7, FontStyle.Regular, ancho)
            ' The count column goes through the same money formatter as the amounts.
            ImprimirTexto3NSTAR80(e, CSistema.FormatoMoneda(cant, False), y, 250, False, "Arial", 7, FontStyle.Regular, ancho)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(total, False), y, 250, False, "Arial", 7, FontStyle.Regular, ancho)

            totales = totales + drRow("Total")

            y = y + 1
        Next

        ImprimirTexto3NSTAR80(e, "Total: ", y, 80, False, "Arial", 7, FontStyle.Bold, ancho)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(totales, False), y, 250, True, "Arial", 7, FontStyle.Bold, ancho)

        ImprimirTexto3NSTAR80(e, linea, y, 0, True, "Arial", 7, FontStyle.Regular, ancho)
        ImprimirTexto3NSTAR80(e, "MOVIMIENTOS DE CAJA", y, 0, True, "Arial", 7, FontStyle.Regular, ancho)
        ImprimirTexto3NSTAR80(e, linea, y, 0, True, "Arial", 7, FontStyle.Regular, ancho)


        Dim cantTotalSalida As Decimal
        Dim cantTotalEntrada As Decimal
        Dim obs As String
        Dim tot As String

        cantTotalEntrada = 0
        cantTotalSalida = 0
        ' Each movement row is classed by its Ingreso flag into entry or exit, and its Total feeds
        ' the matching running sum.
        For Each drRow As DataRow In dtMovimientos.Rows

            If drRow("Ingreso") Then
                obs = "Ingreso: " & drRow("Observacion")
                cantTotalEntrada = cantTotalEntrada + drRow("Total")
            Else
                obs = "Egreso: " & drRow("Observacion")
                cantTotalSalida = cantTotalSalida + drRow("Total")
            End If

            tot = drRow("Total")


            ' The cut to 40 characters includes the Ingreso or Egreso prefix; after the
            ' 9-character prefix, 31 characters of the observation remain.
            If obs.Length > 40 Then
                obs = obs.Substring(0, 40)
            End If

            ImprimirTexto3NSTAR80(e, obs, y, 5, False, "Arial", 7, FontStyle.Regular, ancho)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(tot, False), y, 250, False, "Arial", 7, FontStyle.Regular, ancho)

            y = y + 1
        Next

        ImprimirTexto3NSTAR80(e, "Total Movimientos de Entrada: ", y, 5, False, "Arial", 7, FontStyle.Regular, ancho)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(cantTotalEntrada, False), y, 250, True, "Arial", 7, FontStyle.Regular, ancho)

        ImprimirTexto3NSTAR80(e, "Total Movimientos de Salida: ", y, 5, False, "Arial", 7, FontStyle.Regular, ancho)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(cantTotalSalida, False), y, 250, True, "Arial", 7, FontStyle.Regular, ancho)

        ImprimirTexto3NSTAR80(e, linea, y, 0, True, "Arial", 7, FontStyle.Regular, ancho)

        ' The question is asked from inside page drawing, so each rendering of this page asks it
        ' again, and only a Yes adds the products section.
        If MessageBox.Show("Desea imprimir el registro de productos vendidos?", "Productos", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ImprimirTexto3NSTAR80(e, "PRODUCTOS VENDIDOS", y, 0, True, "Arial", 7, FontStyle.Regular, ancho)
            ImprimirTexto3NSTAR80(e, linea, y, 0, True, "Arial", 7, FontStyle.Regular, ancho)


            Dim cantTotal As Decimal
            Dim totalProductos As Decimal
            Dim producto As String


            totalProductos = 0
            cantTotal = 0
            ' Product names are cut to 30 characters so the quantity and amount columns at 260 and
            ' 270 stay on the row.
            For Each drRow As DataRow In dtProductos.Rows
                producto = drRow("Producto")
                cant = drRow("Cantidad")
                total = drRow("Total")

                If producto.Length > 30 Then
                    producto = producto.Substring(0, 30)
                End If

                ImprimirTexto3NSTAR80(e, producto, y, 5, False, "Arial", 7, FontStyle.Regular, ancho)
                ImprimirTexto3NSTAR80(e, CSistema.FormatoMoneda(cant, False), y, 260, False, "Arial", 7, FontStyle.Regular, ancho)
                ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(total, False), y, 270, False, "Arial", 7, FontStyle.Regular, ancho)

                totalProductos = totalProductos + drRow("Total")
                ' cantTotal counts rows, not units; three products sold in quantities 2, 5 and 1
                ' print Cantidad: 3.
                cantTotal = cantTotal + 1

                y = y + 1
            Next

            ImprimirTexto3NSTAR80(e, "Cantidad: " & cantTotal & " - Total: ", y, 80, False, "Arial", 7, FontStyle.Regular, ancho)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(totalProductos, False), y, 240, True, "Arial", 7, FontStyle.Regular, ancho)

            ImprimirTexto3NSTAR80(e, linea, y, 0, True, "Arial", 7, FontStyle.Regular, ancho)
            ImprimirTexto3NSTAR80(e, " ", y, 0, True, "Arial", 7, FontStyle.Regular, ancho)
        End If

        ImprimirTexto3NSTAR80(e, " ", y, 0, True, "Arial", 7, FontStyle.Regular, ancho)

        ' The signature block is printed whether or not the products section was included.
        ImprimirTexto3NSTAR80(e, "__________________________________", y, 5, True, "Arial", 7, FontStyle.Regular, ancho)
        ImprimirTexto3NSTAR80(e, "    Firma - Aclararion - CI", y, 5, True, "Arial", 7, FontStyle.Regular, ancho)

        ImprimirTexto3NSTAR80(e, " ", y, 0, True, "Arial", 7, FontStyle.Regular, ancho)
        ImprimirTexto3NSTAR80(e, " ", y, 0, True, "Arial", 7, FontStyle.Regular, ancho)

        ' The footer stamps the printing user and the moment of printing, not the closing time
        ' from the header.
        ImprimirTexto3NSTAR80(e, vgUsuarioIdentificador & "  " & Now.ToShortDateString & " " & Now.ToShortTimeString, y, 0, True, "Arial", 7, FontStyle.Regular, ancho)

        ' y jumps seven rows past the footer before the final rule, which is drawn with
        ' ImprimirTexto rather than the NSTAR80 helpers and at font size 8.
        y = y + 7

        ImprimirTexto(e, linea, y, 5, True, "Arial", 8, ancho)


    End Sub

End Class
