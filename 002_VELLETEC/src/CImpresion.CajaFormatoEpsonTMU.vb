' Prints a cash-register closing ticket for the transaction in IDTransaccion, drawing every line
' onto the print page passed in. It runs four queries up front: the register header from VCaja and
' three stored-procedure listings for payment forms, products and movements, all filtered by
' vgIDEntidad. It then prints, in order, the licensee heading, the opening and closing data, the
' summary figures, the payment forms with their total, the movements with entry and exit totals,
' the products if the user agrees, and a signature and footer block. The vertical position is the
' single Linea counter, which is handed to every Imprimir helper call, so sections come out in the
' order the calls are made.
Imports System.Drawing.Printing
Imports System.Data.SqlClient


Partial Public Class CImpresion

    ''' <summary>
    ''' Draws only onto e and shows one Yes/No prompt, and reads the record key from IDTransaccion
    ''' and vgIDEntidad. It needs dtCaja to hold at least one row, because the first row is read
    ''' with no check.
    ''' </summary>
    Private Sub CajaFormatoEpsonTMU(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim dtCaja As DataTable = CSistema.ExecuteToDataTable("Select * From VCaja Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtCajaFormaPago As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaFormaPago @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)
        Dim dtCajaProducto As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaProducto @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)
        ' The movements query gets a 500 timeout where the other three get 30.
        Dim dtCajaMovimiento As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaMovimiento @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 500, True, True, True)
        ' Every header field below comes from this single row.
        Dim oRow As DataRow = dtCaja.Rows(0)

        'Variables
        Dim RazonSocial As String
        Dim Linea As Integer = 1

        ' Separator printed between sections; the same text also ends the ticket.
        Dim linea_string As String = "--------------------------------------------------------------------------------------"

        ' Shared horizontal position for every amount column, so all figures line up in one
        ' column.
        Dim x As Integer = 280

        ' The length test uses this spaced-out text, which is longer than the " - RUC: " text
        ' actually printed in the Else branch, so the heading splits onto two lines sooner than
        ' the printed width alone would need.
        RazonSocial = vgLicenciaOtorgadoRazonSocial & "                - RUC: " & vgLicenciaOtorgadoRUC
        If RazonSocial.Length > 35 Then
            ' Long heading: the company name and the RUC each get their own centred line.
            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial, Linea, 0, True, "Arial", FontStyle.Regular, 11, 17)
            ImprimirCentrado3NSTAR80(e, "RUC: " & vgLicenciaOtorgadoRUC, Linea, 0, True, "Arial", FontStyle.Regular, 11, 17)
        Else
            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial & " - RUC: " & vgLicenciaOtorgadoRUC, Linea, 0, True, "Arial", FontStyle.Regular, 11, 17)
        End If
        ' The address is printed at 7 points, smaller than the 11-point heading above it.
        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoDireccion, Linea, 0, True, "Arial", FontStyle.Regular, 7, 17)

        'Titulo
        ImprimirCentrado3NSTAR80(e, "CIERRE DE CAJA", Linea, 0, True, "Arial", FontStyle.Bold, 8, 17)

        ImprimirTexto3NSTAR80(e, "Comprobante: " & oRow("Comprobante").ToString, Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ' The date is parsed from the column's text with CDate, so the stored value must parse as
        ' a date in the current culture.
        ImprimirTexto3NSTAR80(e, "Apertura: " & CDate(oRow("FechaApertura").ToString).ToShortDateString & "  " & oRow("HoraApertura").ToString, Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Usuario: " & oRow("Usuario").ToString & " - Local: " & oRow("CodigoSucursal").ToString & "-" & oRow("Terminal").ToString, Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        'Si hay cierre imprimimos
        If IsDate(oRow("FechaCierre").ToString) Then
            ' A null FechaCierre turns into an empty string, which fails IsDate, so an open
            ' register prints "Cierre: Pendiente" instead.
            ImprimirTexto3NSTAR80(e, "Cierre: " & CDate(oRow("FechaCierre").ToString).ToShortDateString & "  " & oRow("HoraCierre").ToString, Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        Else
            ImprimirTexto3NSTAR80(e, "Cierre: Pendiente", Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        End If

        'Resumen
        ImprimirTexto3NSTAR80(e, linea_string, Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "RESUMEN", Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, linea_string, Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        'Inicial
        ImprimirTexto3NSTAR80(e, "Importe inicial:       ", Linea, 2, False, "Arial", 7, FontStyle.Regular, 17)
        ' Each summary row pairs a left-aligned label at position 2, passed False, with its amount
        ' at x on the same Linea, passed True.
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRow("ImporteApertura").ToString, False), Linea, x, True, "Arial", 7, FontStyle.Regular, 17)

        'Entrada
        ImprimirTexto3NSTAR80(e, "Total Entrada  :         ", Linea, 2, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRow("TotalEntrada").ToString, False), Linea, x, True, "Arial", 7, FontStyle.Regular, 17)

        'Total Entrada + Inicial
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRow("ImporteApertura") + oRow("TotalEntrada").ToString, False), Linea, x, True, "Arial", 7, FontStyle.Regular, 17)

        'Salida
        ImprimirTexto3NSTAR80(e, "Total Salida   :           ", Linea, 2, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRow("TotalSalida").ToString, False), Linea, x, True, "Arial", 7, FontStyle.Regular, 17)

        'Saldo
        ImprimirTexto3NSTAR80(e, "Saldo Caja     :          ", Linea, 2, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRow("SaldoCaja").ToString, False), Linea, x, True, "Arial", 7, FontStyle.Regular, 17)

        'Rendicion
        ImprimirTexto3NSTAR80(e, "Rendicion      : ", Linea, 2, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRow("Rendicion").ToString, False), Linea, x, True, "Arial", 7, FontStyle.Regular, 17)

        'Diferencia
        ImprimirTexto3NSTAR80(e, "Diferencia     : ", Linea, 2, False, "Arial", 7, FontStyle.Regular, 17)
        ' The difference is the declared amount minus the computed balance, for example Rendicion
        ' 100000 and SaldoCaja 95000 print 5000, while a shortfall prints a negative figure.
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(oRow("Rendicion") - oRow("SaldoCaja").ToString, False), Linea, x, True, "Arial", 7, FontStyle.Regular, 17)

        'Resumen
        ImprimirTexto3NSTAR80(e, linea_string, Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        'FORMAS DE PAGO
        ImprimirTexto3NSTAR80(e, "FORMAS DE PAGO", Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, linea_string, Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' Built by adding up the rows printed below, not read from the header row.
        Dim TotalFormasPago As Decimal = 0

        For Each oRow1 As DataRow In dtCajaFormaPago.Rows

            ' Each column is converted to String implicitly, so FormaPago, Cantidad and Total must
            ' be non-null in every row.
            Dim Descripcion As String = oRow1("FormaPago")
            Dim Cantidad As String = oRow1("Cantidad")
            Dim Total As String = oRow1("Total")

            ' Inside the loop every column call passes False so the whole row shares one Linea,
            ' and the loop moves the counter on by hand once per row.
            ImprimirTexto3NSTAR80(e, Descripcion, Linea, 2, False, "Arial", 7, FontStyle.Regular, 17)
            ImprimirTexto3NSTAR80(e, CSistema.FormatoMoneda(Cantidad, False), Linea, 180, False, "Arial", 7, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(Total, False), Linea, x, False, "Arial", 7, FontStyle.Regular, 17)

            ' Adds the raw Total column value, not the formatted string, to the running sum.
            TotalFormasPago = TotalFormasPago + oRow1("Total")
            Linea = Linea + 1

        Next

        'Total
        ImprimirTexto3NSTAR80(e, "Total: ", Linea, 80, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(TotalFormasPago, False), Linea, x, True, "Arial", 7, FontStyle.Regular, 17)

        'Resumen
        ImprimirTexto3NSTAR80(e, linea_string, Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        'MOVIMIENTOS DE CAJA
        ImprimirTexto3NSTAR80(e, "MOVIMIENTOS DE CAJA", Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, linea_string, Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' These totals are counted again from the movement rows and do not come from the header's
        ' TotalEntrada and TotalSalida shown in the summary.
        Dim TotalEntrada As Decimal = 0
        Dim TotalSalida As Decimal = 0

        For Each oRow1 As DataRow In dtCajaMovimiento.Rows

            Dim Descripcion As String

            ' The Ingreso flag places each movement in exactly one of the two totals and picks its
            ' label prefix.
            If oRow1("Ingreso") Then

                Descripcion = "Ingreso: " & oRow1("Observacion")
                TotalEntrada = TotalEntrada + oRow1("Total")

            Else

                Descripcion = "Egreso: " & oRow1("Observacion")
                TotalSalida = TotalSalida + oRow1("Total")

            End If

            Dim Total As String = oRow1("Total")

            ' The cut-off includes the prefix, so an entry keeps 31 characters of Observacion
            ' after "Ingreso: " and an exit keeps 32 after "Egreso: ".
            If Descripcion.Length > 40 Then
                Descripcion = Descripcion.Substring(0, 40)
            End If

            ImprimirTexto3NSTAR80(e, Descripcion, Linea, 2, False, "Arial", 7, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(Total, False), Linea, x, False, "Arial", 7, FontStyle.Regular, 17)
            Linea = Linea + 1

        Next

        'Total Entrada y Salida
        ImprimirTexto3NSTAR80(e, "Total Movimientos de Entrada: ", Linea, 0, False, "Arial", 7, FontStyle.Regular, 17)
        ' The entry and exit totals each print their label and amount on one line, with the amount
        ' in column x.
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(TotalEntrada, False), Linea, x, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Total Movimientos de Salida: ", Linea, 0, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(TotalSalida, False), Linea, x, True, "Arial", 7, FontStyle.Regular, 17)

        'Resumen
        ImprimirTexto3NSTAR80(e, linea_string, Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        'PRODUCTOS VENDIDOS
        If MessageBox.Show("Desea imprimir el registro de productos vendidos?", "Productos", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then

            ' This section prints only after a Yes answer, although dtCajaProducto was already
            ' loaded at the start.
            ImprimirTexto3NSTAR80(e, "PRODUCTOS VENDIDOS", Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)
            ImprimirTexto3NSTAR80(e, linea_string, Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)

            Dim TotalProducto As Decimal = 0
            Dim CantidadProducto As Decimal = 0

            For Each oRow1 As DataRow In dtCajaProducto.Rows

                Dim Descripcion As String
                Dim cantidad As String
                Dim Total As String

                Descripcion = oRow1("Producto")
                cantidad = oRow1("Cantidad")
                Total = oRow1("Total")

                ' Product names are cut to 30 characters so they stay clear of the quantity column
                ' at position 205.
                If Descripcion.Length > 30 Then
                    Descripcion = Descripcion.Substring(0, 30)
                End If

                ImprimirTexto3NSTAR80(e, Descripcion, Linea, 2, False, "Arial", 7, FontStyle.Regular, 17)
                ImprimirTexto3NSTAR80(e, CSistema.FormatoMoneda(cantidad, False), Linea, 205, False, "Arial", 7, FontStyle.Regular, 17)
                ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(Total, False), Linea, x, False, "Arial", 7, FontStyle.Regular, 17)
                TotalProducto = TotalProducto + oRow1("Total")
                ' This counts product rows, not units: three rows with quantities 2, 5 and 1 print
                ' "Cantidad: 3".
                CantidadProducto = CantidadProducto + 1
                Linea = Linea + 1

            Next

            'Total
            ImprimirTexto3NSTAR80(e, "Cantidad: " & CantidadProducto & " - Total: ", Linea, 80, False, "Arial", 7, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(TotalProducto, False), Linea, x, True, "Arial", 7, FontStyle.Regular, 17)

            'Resumen
            ImprimirTexto3NSTAR80(e, linea_string, Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)

            ' A blank line printed only when the products section appears, leaving extra space
            ' before the signature block.
            ImprimirTexto3NSTAR80(e, " ", Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        End If

        ImprimirTexto3NSTAR80(e, " ", Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ' Signature line and its caption, indented to position 5.
        ImprimirTexto3NSTAR80(e, "__________________________________", Linea, 5, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "    Firma - Aclararion - CI", Linea, 5, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, " ", Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, " ", Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' Footer with the user identifier and the time of printing, taken from Now, not the close
        ' time.
        ImprimirTexto3NSTAR80(e, vgUsuarioIdentificador & "  " & Now.ToShortDateString & " " & Now.ToShortTimeString(), Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' Moves the counter down seven lines, then prints the closing separator at 8 points
        ' through the ImprimirTexto helper instead of the 3NSTAR80 helpers.
        Linea = Linea + 7
        ImprimirTexto(e, linea_string, Linea, 5, True, "Arial", 8, 17)

    End Sub
End Class
