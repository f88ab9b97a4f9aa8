' Draws one sale ticket onto a single print page and is called with the PrintPageEventArgs of a
' print job. It first loads the ticket header by IDTransaccion, then uses that row's
' IDTransaccionVenta to load the sale header, tax breakdown and product lines, and the sale's
' IDPuntoExpedicion to load the stamp data. Sections go down the page through the three
' Ticketing58 helpers, which all share the row counter Fila. The code treats a call with a True
' flag as ending a row, so it uses Fila - 1 to place an amount on the row just written.
Imports ClasesBLL
Imports System.Drawing.Printing
Imports System.Management

Partial Public Class CImpresion2

#Region "FUNCIONES DEL SISTEMA"

    Private Sub TicketTimbradoPos58(e As System.Drawing.Printing.PrintPageEventArgs)
        Dim dtCabecera As DataTable
        ' Each later query reads Rows(0) of an earlier result, so these queries must run in this
        ' order, and an empty result here makes the first Rows(0) access throw.
        dtCabecera = CSistema.ExecuteToDataTable("Select T.* From VTicket T Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        ' The sale comes from IDTransaccionVenta on the ticket, not from IDTransaccion itself.
        Dim dtVentaCabecera As DataTable = CSistema.ExecuteToDataTable("Select * From VVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dtCabecera.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)
        Dim dtPuntoExpedicion As DataTable = CSistema.ExecuteToDataTable("Select * From VPuntoExpedicion Where IDEntidad=" & vgIDEntidad & " And ID = " & dtVentaCabecera.Rows(0)("IDPuntoExpedicion"), "", 30, True, True, True)
        Dim dtDetalleProducto As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & dtVentaCabecera.Rows(0)("IDTransaccion") & " Order By ID", "", 30, True, True, True)
        ' Payment forms are keyed by the ticket's own IDTransaccion, unlike the sale detail and
        ' taxes.
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtDetalleImpuesto As DataTable = CSistema.ExecuteToDataTable("select * From VDetalleImpuesto Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dtCabecera.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)

        Dim Fila As Integer
        ' Fila is the current row on the page, starting at 1, and every print call below moves it
        ' down.
        Fila = 1

        Dim PC As String
        ' Separator text reused between sections and printed at full width.
        PC = "-------------------------------------------------------------"


        'Datos de la Empresa
        If vgLicenciaOtorgadoNombreFantasia <> "" Then
            ImprimirCentradoTicketing58(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, Fila, 0, True, 8, FontStyle.Bold)
        End If
        ImprimirCentradoTicketing58(e, vgLicenciaOtorgadoRazonSocial, Fila, 0, True, 7, FontStyle.Bold)
        ImprimirCentradoTicketing58(e, "RUC: " & vgLicenciaOtorgadoRUC, Fila, 0, True, 7, FontStyle.Bold)
        ImprimirCentradoTicketing58(e, vgLicenciaOtorgadoDireccion, Fila, 0, True, 7, FontStyle.Bold)
        ImprimirCentradoTicketing58(e, "Tel: " & vgLicenciaOtorgadoTelefono, Fila, 0, True, 7, FontStyle.Bold)


        ImprimirCentradoTicketing58(e, PC, Fila, 0, True, 7, FontStyle.Regular)

        'Datos del Timbrado
        Dim drP As DataRow = dtPuntoExpedicion.Rows(0)
        ' Stamp number and validity dates come from the first expedition point row of the sale.
        ImprimirTextoTicketing58(e, "TIMBRADO Nro " & drP("Timbrado"), Fila, 0, True, 7, FontStyle.Regular)
        ImprimirTextoTicketing58(e, "INICIO:" & drP("InicioVigencia"), Fila, 0, True, 7, FontStyle.Regular)
        ImprimirTextoTicketing58(e, "VTO:" & drP("Vencimiento"), Fila, 0, True, 7, FontStyle.Regular)

        ImprimirTextoTicketing58(e, "FACTURA " & dtVentaCabecera.Rows(0)("CreditoContado") & " NRO:" & dtVentaCabecera.Rows(0)("Comprobante"), Fila, 0, True, 7, FontStyle.Regular)

        Dim drCabecera As DataRow = dtCabecera.Rows(0)
        ImprimirTextoTicketing58(e, "Fecha: " & drCabecera("Fecha") & " -   Hora: " & drCabecera("Hora"), Fila, 0, True, 7, FontStyle.Regular)

        ImprimirTextoTicketing58(e, PC, Fila, 0, True, 7, FontStyle.Regular)

        Dim drDetalleProducto As DataRow = dtDetalleProducto.Rows(0)
        'Datos de el Detalle de Productos
        ImprimirTextoTicketing58(e, "DESCRIPCIÓN", Fila, 0, True, 7, FontStyle.Bold)
        ' The spacing in this header lines up with the x offsets used for each product row below.
        ImprimirTextoTicketing58(e, "COD. BAR." & " " & " " & "CANT." & " " & "PR.UNIT" & " " & " " & " " & "IMPORTE" & " " & " " & "IVA", Fila, 0, True, 7, FontStyle.Bold)

        ImprimirTextoTicketing58(e, PC, Fila, 0, True, 7, FontStyle.Regular)

        ' Each product takes two rows: the description on its own row, then barcode, quantity,
        ' unit price, total and tax ref at x 0, 65, 110, 165 and 170. Those calls pass False, so
        ' Fila is advanced by hand at the end.
        For Each Fila1 As DataRow In dtDetalleProducto.Rows

            ImprimirTextoTicketing58(e, Fila1("Descripcion"), Fila, 0, True, 7, FontStyle.Regular)

            Dim CodigoBarra As String
            CodigoBarra = Fila1("CodigoBarra").ToString
            ' Long barcodes are cut to fit the column. For example, "7801234567890" (13 chars)
            ' becomes "*4567890". A code of exactly 8 chars is printed unchanged.
            If CodigoBarra.Length > 8 Then
                CodigoBarra = "*" & CodigoBarra.Substring(CodigoBarra.Length - 7, 7)
            End If
            ImprimirTextoTicketing58(e, CodigoBarra, Fila, 0, False, 7, FontStyle.Regular)

            ImprimirImporteTicketing58(e, CSistema.FormatoNumero((Fila1("Cantidad")), True, 2), Fila, 65, False, 7, FontStyle.Regular)
            ImprimirImporteTicketing58(e, CSistema.FormatoMoneda((Fila1("Total")), False), Fila, 165, False, 7, FontStyle.Regular)
            ImprimirImporteTicketing58(e, CSistema.FormatoMoneda((Fila1("PrecioUnitario")), False), Fila, 110, False, 7, FontStyle.Regular)
            ImprimirTextoTicketing58(e, (Fila1("Ref Imp")), Fila, 170, False, 7, FontStyle.Regular)

            Fila = Fila + 1

        Next

        'Datos Fotter
        ImprimirTextoTicketing58(e, PC, Fila, 0, True, 7, FontStyle.Regular)
        ImprimirTextoTicketing58(e, "TOTAL: ", Fila, 0, True, 8, FontStyle.Bold)
        ' The amount goes on Fila - 1, the row the "TOTAL: " label just ended, at x 165.
        ImprimirImporteTicketing58(e, CSistema.FormatoMoneda(drCabecera("Total"), False), Fila - 1, 165, True, 8, FontStyle.Bold)

        ImprimirTextoTicketing58(e, PC, Fila, 0, True, 7, FontStyle.Regular)
        ImprimirTextoTicketing58(e, "SUB TOTALES" & "      " & "LIQUIDACIÓN" & "         " & "IVA", Fila, 0, True, 7, FontStyle.Bold)

        'Desglose de impuesto
        Dim Desc5 As String = "0"
        ' Every value defaults to "0", so a rate with no tax row still prints a zero.
        Dim Imp5 As String = "0"
        Dim ImpExento As String = "0"
        Dim Desc10 As String = "0"
        Dim Imp10 As String = "0"
        ' Each tax row is tested against all three labels independently by substring. A later row
        ' with a matching label overwrites earlier values. For the exempt line, only TotalImpuesto
        ' is kept.
        For Each o As DataRow In dtDetalleImpuesto.Rows
            If o("Impuesto").ToString.Contains("10") = True Then
                Desc10 = o("Total")
                Imp10 = o("TotalImpuesto")
            End If
            If o("Impuesto").ToString.Contains("5") = True Then
                Desc5 = o("Total")
                Imp5 = o("TotalImpuesto")
            End If
            If o("Impuesto").ToString.Contains("Exento") = True Then
                ImpExento = o("TotalImpuesto")
            End If
        Next
        'Descripcion del Impuesto
        ImprimirTextoTicketing58(e, "Gravado 10%", Fila, 0, False, 7, FontStyle.Regular)
        ' The taxable base goes at x 130 and the tax at x 190. The third call ends the row.
        ImprimirImporteTicketing58(e, CSistema.FormatoNumero(Desc10, False, 2), Fila, 130, False, 7, FontStyle.Regular)
        ImprimirImporteTicketing58(e, CSistema.FormatoNumero(Imp10, False, 2), Fila, 190, True, 7, FontStyle.Regular)
        'Descripcion del Impuesto
        ImprimirTextoTicketing58(e, "Gravado 5%", Fila, 0, False, 7, FontStyle.Regular)
        ImprimirImporteTicketing58(e, CSistema.FormatoNumero(Desc5, False, 2), Fila, 130, False, 7, FontStyle.Regular)
        ImprimirImporteTicketing58(e, CSistema.FormatoNumero(Imp5, False, 2), Fila, 190, True, 7, FontStyle.Regular)
        'Descripcion del Impuesto
        ImprimirTextoTicketing58(e, "Exento", Fila, 0, False, 7, FontStyle.Regular)
        ' The exempt base column is always the literal "0" at x 122. ImpExento is printed as
        ' stored, without FormatoNumero.
        ImprimirTextoTicketing58(e, "0", Fila, 122, False, 7, FontStyle.Regular)
        ImprimirImporteTicketing58(e, ImpExento, Fila, 190, True, 7, FontStyle.Regular)

        ImprimirTextoTicketing58(e, PC, Fila, 0, True, 7, FontStyle.Regular)
        ImprimirTextoTicketing58(e, "FORMA DE PAGO                   IMPORTE", Fila, 0, True, 7, FontStyle.Bold)
        ImprimirTextoTicketing58(e, PC, Fila, 0, True, 7, FontStyle.Regular)
        ' Each payment label ends its row, so its amount is drawn at Fila - 1, x 180, on that same
        ' row.
        For Each o As DataRow In dtFormaPago.Rows
            Dim Pago As String = o("FormaPago").ToString.ToUpper & ": "
            Dim Importe As String = CSistema.FormatoMoneda(o("Importe"), False)
            ImprimirTextoTicketing58(e, Pago, Fila, 0, True, 7, FontStyle.Regular)
            ImprimirImporteTicketing58(e, Importe, Fila - 1, 180, False, 7, FontStyle.Regular)
        Next

        ImprimirTextoTicketing58(e, PC, Fila, 0, True, 7, FontStyle.Regular)
        'Datos del Cliente
        ImprimirTextoTicketing58(e, "Cliente: " & drCabecera("Cliente"), Fila, 0, True, 7, FontStyle.Regular)
        ImprimirTextoTicketing58(e, "RUC: " & drCabecera("RUC"), Fila, 0, True, 7, FontStyle.Regular)
        ImprimirTextoTicketing58(e, "Dir: " & drCabecera("Direccion"), Fila, 0, True, 7, FontStyle.Regular)
        ImprimirTextoTicketing58(e, "Tel: " & drCabecera("Telefono"), Fila, 0, True, 7, FontStyle.Regular)

        ImprimirTextoTicketing58(e, PC, Fila, 0, True, 7, FontStyle.Regular)

        ' The state "Pendiente" is expanded to "Pendiente de Cobro". Any other state is printed as
        ' stored.
        If drCabecera("Estado").ToString = "Pendiente" Then
            ImprimirTextoTicketing58(e, "TICKET NRO: " & CSistema.FormatSeisDigito(drCabecera("Numero")) & " - " & "Pendiente de Cobro", Fila, 0, True, 7, FontStyle.Regular)
        Else
            ImprimirTextoTicketing58(e, "TICKET NRO: " & CSistema.FormatSeisDigito(drCabecera("Numero")) & " - " & drCabecera("Estado"), Fila, 0, True, 7, FontStyle.Regular)
        End If

        'Datos Generales
        ImprimirTextoTicketing58(e, "NRO. TRANSACCIÓN: " & dtCabecera.Rows(0)("IDTransaccionVenta"), Fila, 0, True, 7, FontStyle.Regular)
        ImprimirTextoTicketing58(e, "ATENDIDO POR: " & dtCabecera.Rows(0)("Usuario"), Fila, 0, True, 7, FontStyle.Regular)
        ImprimirTextoTicketing58(e, "ORIGINAL: CLIENTE", Fila, 0, True, 7, FontStyle.Regular)
        ImprimirTextoTicketing58(e, "DUPLICADO: ARCHIVO TRIBUTARIO", Fila, 0, True, 7, FontStyle.Regular)

        ImprimirTextoTicketing58(e, PC, Fila, 0, True, 7, FontStyle.Regular)


        ' The care notice uses size 5.5 to fit the width. Its word breaks are carried by the
        ' hyphens in each string.
        ImprimirTextoTicketing58(e, "LOS DATOS IMPRESOS REQUIEREN DE CUIDADOS ESPECIALES.", Fila, 0, True, 5.5, FontStyle.Bold)
        ImprimirTextoTicketing58(e, "PARA ELLO EVITESE EL CONTACTO DIRECTO CON LOS PLAS-", Fila, 0, True, 5.5, FontStyle.Bold)
        ImprimirTextoTicketing58(e, "-TICOS, SOLVENTES DE PRODUCTOS QUIMICOS.EVITE TAM- ", Fila, 0, True, 5.5, FontStyle.Bold)
        ImprimirTextoTicketing58(e, "-BIEN LA EXPOSICIÓN AL CALOR Y HUMEDAD EN EXCESO, ", Fila, 0, True, 5.5, FontStyle.Bold)
        ImprimirTextoTicketing58(e, "LUZ SOLAR O LÁMPARAS FLUORESCENTES. ", Fila, 0, True, 5.5, FontStyle.Bold)

        ImprimirTextoTicketing58(e, PC, Fila, 0, True, 7, FontStyle.Regular)


        ' Closing message, centered, followed by a final separator.
        ImprimirCentradoTicketing58(e, "### GRACIAS POR SU PREFERENCIA ###", Fila, 0, True, 7, FontStyle.Regular)

        ImprimirTextoTicketing58(e, PC, Fila, 0, True, 7, FontStyle.Regular)

    End Sub

#End Region


End Class
