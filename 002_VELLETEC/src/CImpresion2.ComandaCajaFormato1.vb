' Partial Public Class CImpresion2 holds two printouts, both drawn onto a single
' PrintPageEventArgs through the Imprimir helpers, with a shared row counter i passed to each
' call. ComandaFormato1 prints a kitchen order for the current IDTransaccion, listing only detail
' rows flagged MandarCocina. PrintCaja_PrintPage picks a cash-closing layout from
' vgImpresoraTicketFormato, and CajaFormato1 builds that report from VCaja and three stored
' procedures. Both methods use vgIDEntidad and IDTransaccion, so those values must point at the
' right record before printing starts.
Partial Public Class CImpresion2

#Region "TICKET"

#Region "COMANDA MESA"

#Region "COMANDA FORMATO 1"

    ''' <summary>
    ''' Fetches the kitchen lines and any table data, then prints a header taken from the first
    ''' detail row, a quantity and description per line, and the general observation.
    ''' </summary>
    Private Sub ComandaFormato1(e As System.Drawing.Printing.PrintPageEventArgs)

        Dim i As Integer
        Dim dtDetalle, dtMesa As DataTable

        ' Only lines with MandarCocina = 1 are loaded, ordered by ID, so the printed order follows
        ' the order in which the items were entered.
        dtDetalle = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion & " And MandarCocina= 1 Order By ID", "", 30, True, True, True)

        ' With nothing to send to the kitchen, the user is warned and nothing is drawn on the
        ' page.
        If dtDetalle.Rows.Count = 0 Then
            MessageBox.Show("El registro actual no contiene ningún producto para mandar a cocina", "Atención", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Table data is optional: a ticket with no VTicketMesa row prints without the salon line.
        dtMesa = CSistema.ExecuteToDataTable("Select * From VTicketMesa Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion, "", 30, True, True, True)

        Dim drProducto As DataRow

        ' The counter starts at 1 and is bumped once more before the first line, so the header
        ' begins on row 2.
        i = 1

        Dim sep As String = "---------------------------------------------------------------------------"
        ' The header fields and the final observation come from this first row, which the empty
        ' check above guarantees exists.
        Dim drDetalle As DataRow = dtDetalle.Rows(0)

        Dim NumeroMesa As String = ""
        Dim SalonMesa As String = ""
        Dim Descripcion As String = ""

        i = i + 1

        ImprimirCentrado3NSTAR80(e, "Fecha: " & drDetalle("Fecha"), i, 0, True, "Arial", FontStyle.Regular, 9, 17)

        If dtMesa.Rows.Count > 0 Then
            Dim drMesa As DataRow = dtMesa.Rows(0)
            NumeroMesa = drMesa("Mesa").ToString
            SalonMesa = drMesa("SalonMesa").ToString
        End If

        ' The salon name and a blank spacer line print only when the row has a non-empty Mesa
        ' value; the salon text itself is not checked.
        If NumeroMesa <> "" Then
            ImprimirCentrado3NSTAR80(e, SalonMesa, i, 0, True, "Arial", FontStyle.Regular, 16, 17)
            ImprimirCentrado3NSTAR80(e, "", i, 0, True, "Arial", FontStyle.Regular, 10, 17)
        End If

        ImprimirCentrado3NSTAR80(e, drDetalle("Hora"), i, 0, True, "Arial", FontStyle.Bold, 18, 17)
        ImprimirTexto3NSTAR80(e, "", i, 0, True, "Arial", 9, FontStyle.Regular, 17)
        ImprimirCentrado3NSTAR80(e, "NRO. TICKET: " & drDetalle("Numero").ToString & "-" & drDetalle("IDTerminal").ToString, i, 0, True, "Arial", FontStyle.Bold, 10, 17)
        ImprimirCentrado3NSTAR80(e, "CLIENTE: " & drDetalle("RazonSocial"), i, 0, True, "Arial", FontStyle.Regular, 8, 17)

        ImprimirTexto3NSTAR80(e, sep, i, 0, True, "Arial", 7, FontStyle.Regular, 17)

        drProducto = dtDetalle.Rows(0)

        ImprimirTexto3NSTAR80(e, "Cant.    Descripción ", i, 0, True, "Arial", 9, FontStyle.Bold, 17)

        ' Each line prints the quantity in bold at x 0 without ending the row, then the
        ' description at x 25 on that same row.
        For Each drProducto In dtDetalle.Rows

            ImprimirTexto3NSTAR80(e, CSistema.FormatoNumero(drProducto("Cantidad"), False, 2), i, 0, False, "Arial", 12, FontStyle.Bold, 17)

            Descripcion = drProducto("Descripcion").ToString

            ' Descriptions longer than 35 characters are split into two lines. For example, 50
            ' characters print as 35 and then the remaining 15. The second part is not cut
            ' further.
            If Descripcion.Length > 35 Then
                ImprimirTexto3NSTAR80(e, Descripcion.Substring(0, 35), i, 25, True, "Arial", 9, FontStyle.Regular, 17)
                ImprimirTexto3NSTAR80(e, (Descripcion.Substring(35)), i, 25, True, "Arial", 9, FontStyle.Regular, 17)
            Else
                ImprimirTexto3NSTAR80(e, Descripcion, i, 25, True, "Arial", 9, FontStyle.Regular, 17)
            End If

        Next

        ImprimirTexto3NSTAR80(e, sep, i, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' The observation comes from the first detail row, so it is the ticket-level value
        ' repeated on every row.
        ImprimirTexto3NSTAR80(e, "OBSERVACION GRAL: " & drDetalle("ObservacionTicket").ToString, i, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, sep, i, 0, True, "Arial", 7, FontStyle.Regular, 17)

    End Sub

#End Region

#End Region

#Region "CIERRE DE CAJA"

    ''' <summary>
    ''' Values 0 and 1 select fixed layouts, 2 a 58 mm layout, and 6 to 8 printer-specific layouts.
    ''' Any other value, including 3 to 5, falls back to CajaFormato1. The whole report is drawn in
    ''' this one page event, and HasMorePages is never set.
    ''' </summary>
    Private Sub PrintCaja_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintCaja.PrintPage


        Select Case vgImpresoraTicketFormato
            Case 0 '//FORMATOS FIJOS NO PERSONALIZABLES
                CajaFormato1(e)
            Case 1 '//FORMATOS FIJOS NO PERSONALIZABLES
                CajaFormato2(e)
            Case 2 '//58mm
                CajaFormato58(e)
            Case 6 '//EPSON TMU 220
                CajaFormatoEpsonTMU(e)
            Case 7
                CajaFormatoEpsonTermica(e)
            Case 8
                CajaFormatoBematech(e)
            Case Else
                CajaFormato1(e)
        End Select

    End Sub

    ''' <summary>
    ''' All four result sets are loaded before anything is drawn. The report then prints a header,
    ''' summary, payment methods, cash movements, optionally products sold, and a signature block.
    ''' </summary>
    Private Sub CajaFormato1(e As System.Drawing.Printing.PrintPageEventArgs)

        Dim dtCaja As DataTable = CSistema.ExecuteToDataTable("Select * From VCaja Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaFormaPago @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)
        Dim dtVentaProducto As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaProducto @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 30, True, True, True)
        ' The movements query passes 500 as the third argument, where the other queries pass 30.
        Dim dtMovimiento As DataTable = CSistema.ExecuteToDataTable("Exec SpViewTicketCajaMovimiento @IDEntidad=" & vgIDEntidad & ", @IDTransaccionCaja=" & IDTransaccion, "", 500, True, True, True)

        Dim i As Integer = 1

        'Cabecera
        Dim sep As String = "_____________________________________"
        ' Assumes VCaja returns a row for this transaction; Rows(0) raises an exception if the
        ' table is empty.
        Dim drCaja As DataRow = dtCaja.Rows(0)

        ImprimirTexto(e, " ", i, 5, True, "Arial", 8, 17)

        ImprimirCentrado(e, vgLicenciaOtorgadoRazonSocial, i, 5, True, "Arial", 8)

        ImprimirTexto(e, sep, i, 5, True, "Arial", 8, 17)
        ImprimirCentrado(e, "CIERRE DE CAJA", i, 5, True, "Arial", 8)
        ImprimirTexto(e, "Comprobante: " & drCaja("Comprobante").ToString, i, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Apertura: " & CDate(drCaja("FechaApertura").ToString).ToShortDateString & "  " & drCaja("HoraApertura").ToString, i, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Usuario: " & drCaja("Usuario").ToString & " - Local: " & drCaja("CodigoSucursal").ToString & "-" & drCaja("Terminal").ToString, i, 5, True, "Arial", 8, 17)

        ' A closing date that does not parse, for example an empty value on a still-open register,
        ' prints "Pendiente" instead of a date.
        If IsDate(drCaja("FechaCierre").ToString) = True Then
            ImprimirTexto(e, "Cierre: " & CDate(drCaja("FechaCierre").ToString).ToShortDateString & "  " & drCaja("HoraCierre").ToString, i, 5, True, "Arial", 8, 17)
        Else
            ImprimirTexto(e, "Cierre: Pendiente", i, 5, True, "Arial", 8, 17)
        End If

        ImprimirTexto(e, sep, i, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "RESUMEN", i, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, sep, i, 5, True, "Arial", 8, 17)

        ' Each summary line prints its label without ending the row, then its amount at x 350 with
        ' the row-ending flag.
        ImprimirTexto(e, "Importe inicial:       ", i, 5, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(drCaja("ImporteApertura").ToString, False), i, 350, True, "Arial", 8, 17)
        ImprimirTexto(e, "Total Entrada  :         ", i, 5, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(drCaja("TotalEntrada").ToString, False), i, 350, True, "Arial", 8, 17)
        ' Prints the opening amount plus entries, with no label, on its own row under the entries
        ' line. For example, 100000 opening plus 25000 entries shows 125000.
        ImprimirImporte(e, CSistema.FormatoMoneda(drCaja("ImporteApertura") + drCaja("TotalEntrada").ToString, False), i, 350, True, "Arial", 8, 17)
        ImprimirTexto(e, "Total Salida   :           ", i, 5, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(drCaja("TotalSalida").ToString, False), i, 350, True, "Arial", 8, 17)
        ImprimirTexto(e, "Saldo Caja     :          ", i, 5, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(drCaja("SaldoCaja").ToString, False), i, 350, True, "Arial", 8, 17)
        ImprimirTexto(e, "Rendicion      : ", i, 5, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(drCaja("Rendicion").ToString, False), i, 350, True, "Arial", 8, 17)
        ImprimirTexto(e, "Diferencia     : ", i, 5, False, "Arial", 8, 17)
        ' Diferencia is Rendicion minus SaldoCaja. For example, 480 rendered against a 500 balance
        ' prints -20, meaning the register is short.
        ImprimirImporte(e, CSistema.FormatoMoneda(drCaja("Rendicion") - drCaja("SaldoCaja").ToString, False), i, 350, True, "Arial", 8, 17)

        ImprimirTexto(e, sep, i, 5, True, "Arial", 8, 17)

        ImprimirTexto(e, " ", i, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "FORMAS DE PAGO", i, 5, True, "Arial", 8, 17)

        ImprimirTexto(e, sep, i, 5, True, "Arial", 8, 17)

        Dim drFormaPago As DataRow
        Dim Formapago, Cantidad, Total As String
        Dim Caja As Decimal

        Caja = 0
        ' All three columns are drawn without ending the row, so the loop advances i by hand after
        ' each payment method.
        For Each drFormaPago In dtFormaPago.Rows

            Formapago = drFormaPago("FormaPago")
            Cantidad = drFormaPago("Cantidad")
            Total = drFormaPago("Total")

            ImprimirTexto(e, Formapago, i, 5, False, "Arial", 8, 17)
            ImprimirTexto(e, CSistema.FormatoMoneda(Cantidad, False), i, 200, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(Total, False), i, 350, False, "Arial", 8, 17)

            ' The footer total is summed from the rows here, not read from VCaja. For example,
            ' rows of 300 and 200 give Total 500.
            Caja = Caja + drFormaPago("Total")

            i = i + 1

        Next

        ImprimirTexto(e, "Total: ", i, 150, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(Caja, False), i, 350, True, "Arial", 8, 17)

        ImprimirTexto(e, sep, i, 5, True, "Arial", 8, 17)

        ImprimirTexto(e, " ", i, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "MOVIMIENTOS DE CAJA", i, 5, True, "Arial", 8, 17)

        ImprimirTexto(e, sep, i, 5, True, "Arial", 8, 17)

        Dim drMovimientos As DataRow
        Dim Descripcion, ImporteMovimiento As String

        Dim Ingreso As Boolean
        Dim TotalIngreso As Decimal = 0
        Dim TotalEgreso As Decimal = 0

        For Each drMovimientos In dtMovimiento.Rows

            ' The Ingreso flag decides both the label prefix and whether the amount goes to the
            ' entry total or the exit total.
            Ingreso = drMovimientos("Ingreso")

            If Ingreso = True Then
                Descripcion = "Ingreso: " & drMovimientos("Observacion")
                TotalIngreso = TotalIngreso + drMovimientos("Total")
            Else
                Descripcion = "Egreso: " & drMovimientos("Observacion")
                TotalEgreso = TotalEgreso + drMovimientos("Total")
            End If

            ImporteMovimiento = drMovimientos("Total")

            ' The 40-character cut includes the prefix. "Ingreso: " takes 9 characters, so at most
            ' 31 characters of the observation are shown.
            If Descripcion.Length > 40 Then
                Descripcion = Descripcion.Substring(0, 40)
            End If

            ImprimirTexto(e, Descripcion, i, 5, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(ImporteMovimiento, False), i, 350, False, "Arial", 8, 17)


            i = i + 1

        Next

        ImprimirTexto(e, "Total Movimientos de Entrada: ", i, 80, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(TotalIngreso, False), i, 350, True, "Arial", 8, 17)
        ImprimirTexto(e, "Total Movimientos de Salida: ", i, 80, False, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(TotalEgreso, False), i, 350, True, "Arial", 8, 17)

        ImprimirTexto(e, sep, i, 5, True, "Arial", 8, 17)

        ImprimirTexto(e, " ", i, 5, True, "Arial", 8, 17)


        ' The question is asked while the page is being drawn, so the user answers it each time
        ' this page event runs.
        Dim Completo As Boolean = MessageBox.Show("Desea imprimir el registro de productos vendidos?", "Productos", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question) = DialogResult.Yes

        If Completo = True Then

            ImprimirTexto(e, "PRODUCTOS VENDIDOS", i, 5, True, "Arial", 8, 17)
            ImprimirTexto(e, sep, i, 5, True, "Arial", 8, 17)

            Dim drDetalleProductos As DataRow
            Dim Producto, CantidadProducto, ImporteProducto As String
            Dim TotalCantidad As Decimal = 0
            Dim TotalImporteProducto As Decimal = 0

            For Each drDetalleProductos In dtVentaProducto.Rows

                ' The barcode and name are joined, then cut to 30 characters in total, so a long
                ' barcode leaves less room for the name.
                Producto = drDetalleProductos("CodigoBarra") & " " & drDetalleProductos("Producto")
                CantidadProducto = drDetalleProductos("Cantidad")
                ImporteProducto = drDetalleProductos("Total")

                If Producto.Length > 30 Then
                    Producto = Producto.Substring(0, 30)
                End If

                ImprimirTexto(e, Producto, i, 5, False, "Arial", 8, 17)
                ImprimirTexto(e, CSistema.FormatoMoneda(CantidadProducto, False), i, 260, False, "Arial", 8, 17)
                ImprimirImporte(e, CSistema.FormatoMoneda(ImporteProducto, False), i, 350, False, "Arial", 8, 17)


                TotalImporteProducto = TotalImporteProducto + drDetalleProductos("Total")
                ' TotalCantidad counts product rows, not units. For example, three products sold
                ' twice each print "Cantidad: 3".
                TotalCantidad = TotalCantidad + 1

                i = i + 1

            Next

            ImprimirTexto(e, "Cantidad: " & TotalCantidad & " - Total: ", i, 80, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(TotalImporteProducto, False), i, 350, True, "Arial", 8, 17)

            ImprimirTexto(e, sep, i, 5, True, "Arial", 8, 17)
            ImprimirTexto(e, " ", i, 5, True, "Arial", 8, 17)
        End If

        ImprimirTexto(e, " ", i, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "__________________________________", i, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "    Firma - Aclararion - CI", i, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", i, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", i, 5, True, "Arial", 8, 17)
        ' The footer stamps the printing user and the current clock time, which can differ from
        ' the register's closing time.
        ImprimirTexto(e, vgUsuarioIdentificador & "  " & Now.ToShortDateString & " " & Now.ToShortTimeString, i, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", i, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", i, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", i, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", i, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", i, 5, True, "Arial", 8, 17)

        ImprimirTexto(e, sep, i, 5, True, "Arial", 8, 17)

    End Sub

#End Region

#End Region

End Class
