' Draws two receipt layouts for a sale ticket onto a print page. Each method loads the ticket,
' sale, expedition point, line details, grouped payment forms and tax breakdown through
' CSistema.ExecuteToDataTable. It then writes them from top to bottom with ImprimirCentrado,
' ImprimirTexto, ImprimirImporte and, in the second method, ImprimirTextoTitulo. Both methods keep
' a local row counter Y that starts at 1 and is passed to every print call. Amounts placed at Y -
' 1 share the row of the label printed just before them. Both methods need the class member
' IDTransaccion set before the page is printed, and the second also filters every query by
' vgIDEntidad.
Imports System.Drawing.Printing

Partial Public Class CImpresion2

    ''' <summary>
    ''' Lays out the compact receipt: licensee header, stamping data, invoice number, customer,
    ''' detail lines, total, taxes, payments, state and a padded footer. Every lookup here filters
    ''' on IDTransaccion directly, so that value must be the sale's transaction id.
    ''' </summary>
    Private Sub TicketTimbradoVariosFormato1(ByVal e As PrintPageEventArgs)

        Dim dtTicket As DataTable
        ' Only IDTransaccionVenta from the first ticket row is used later. If no ticket matches,
        ' the tax query below throws IndexOutOfRangeException.
        dtTicket = CSistema.ExecuteToDataTable("Select * From VTicket Where IDTransaccionVenta=" & IDTransaccion, "", 30, True, True, True)

        Dim dtVenta As DataTable
        dtVenta = CSistema.ExecuteToDataTable("Select * from VVenta where IDTransaccion = " & IDTransaccion, "", 30, True, True, True)

        'Punto de expedicion
        Dim dtPunto As DataTable
        ' The expedition point comes from the first sale row, so a sale missing from VVenta stops
        ' the method here before anything is drawn.
        dtPunto = CSistema.ExecuteToDataTable("Select * From VPuntoExpedicion where id = " & dtVenta.Rows(0)("IDPuntoExpedicion"), "", 30, True, True, True)

        Dim dtDetalle As DataTable
        dtDetalle = CSistema.ExecuteToDataTable("Select * From VImpresionFacturaDetalleTPV Where IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim dtFP As DataTable
        dtFP = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim dtImpuesto As DataTable
        ' dtTicket was filtered on IDTransaccionVenta = IDTransaccion, so this resolves to the
        ' same id. For example, IDTransaccion 42 gives a tax query on 42.
        dtImpuesto = CSistema.ExecuteToDataTable("select * from vDetalleImpuesto where IDTransaccion = " & dtTicket.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)

        Dim linea As String
        Dim Y As Integer = 1

        ' Decimal places passed to FormatoNumero for each quantity.
        Dim CantidadDecimales As Integer = 2

        linea = "--------------------------------------"


        ImprimirCentrado(e, vgLicenciaOtorgadoRazonSocial & " - RUC: " & vgLicenciaOtorgadoRUC, Y, 5, True, "Arial", 8)
        ImprimirCentrado(e, vgLicenciaOtorgadoDireccion, Y, 5, True, "Arial", 8)
        ImprimirCentrado(e, "Tel: " & vgLicenciaOtorgadoTelefono, Y, 5, True, "Arial", 8)


        ImprimirTexto(e, linea, Y, 5, True, "Arial", 8, 17)


        Dim rowPunto As DataRow
        rowPunto = dtPunto.Rows(0)

        ImprimirTexto(e, "TIMBRADO Nro " & rowPunto("Timbrado"), Y, 5, True, "Arial", 8, 17)
        ' Start and expiry of the stamping come straight from the expedition point row and use the
        ' default string conversion of those values.
        ImprimirTexto(e, "INICIO:" & rowPunto("InicioVigencia") & " - VTO:" & rowPunto("Vencimiento"), Y, 5, True, "Arial", 8, 17)

        ImprimirTexto(e, "Factura " & dtVenta.Rows(0)("CreditoContado") & " Nro: " & dtVenta.Rows(0)("Comprobante"), Y, 5, True, "Arial", 8, 17)

        Dim rowVenta As DataRow
        rowVenta = dtVenta.Rows(0)

        ImprimirTexto(e, "Fecha: " & rowVenta("Fecha") & " -   Hora: " & rowVenta("Hora"), Y, 5, True, "Arial", 8, 17)

        ImprimirTexto(e, "Cliente: " & rowVenta("Cliente"), Y, 5, True, "Arial", 8, 17)

        ImprimirTexto(e, linea, Y, 5, True, "Arial", 8, 17)

        Dim RowTickete As DataRow
        RowTickete = dtDetalle.Rows(0)

        ImprimirTexto(e, "Descripcion", Y, 5, True, "Arial", 8, 17)

        ImprimirTexto(e, "Cod. Bar.      Cant. Pr.Unit. SubTotal", Y, 5, True, "Arial", 8, 17)

        ImprimirTexto(e, linea, Y, 5, True, "Arial", 8, 17)

        ' Each detail takes two rows. The first holds the description, drawn with True. The second
        ' holds barcode, quantity, unit price and subtotal, drawn with False at fixed X positions
        ' 5, 200, 290 and 380. Because X is given, the call order does not change where each
        ' figure lands. The explicit Y + 1 then moves past the figures row.
        For Each rowDeta As DataRow In dtDetalle.Rows
            ImprimirTexto(e, rowDeta("DescripcionTPV"), Y, 5, True, "Arial", 8, 17)
            ImprimirTexto(e, rowDeta("CodigoBarra"), Y, 5, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoNumero(rowDeta("Cantidad"), True, CantidadDecimales), Y, 200, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(rowDeta("Total"), False), Y, 380, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(rowDeta("PrecioUnitario"), False), Y, 290, False, "Arial", 8, 17)

            Y = Y + 1

        Next

        ImprimirTexto(e, linea, Y, 5, True, "Arial", 8, 17)
        ' The label sits at X 200 and the sale total sits on the same row at X 380 through Y - 1.
        ' The following Y + 1 adds one more row before the separator.
        ImprimirImporte(e, "TOTAL: ", Y, 200, True, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(rowVenta("Total"), False), Y - 1, 380, True, "Arial", 8, 17)
        Y = Y + 1

        ImprimirTexto(e, linea, Y, 5, True, "Arial", 8, 17)

        ' Prints one block per tax rate: the tax amount first, then the taxed base from
        ' TotalDiscriminado when the Impuesto text contains "10" or "5". For example, "IVA 10%"
        ' prints the tax line plus "Gravado 10%", while a label containing neither digit prints
        ' only the tax line.
        For Each row As DataRow In dtImpuesto.Rows

            Dim Impuesto As String
            Dim Total As String

            Impuesto = row("Impuesto").ToString & ": "
            Total = CSistema.FormatoMoneda(row("TotalImpuesto"), False)

            ImprimirImporte(e, Impuesto, Y, 200, True, "Arial", 8, 17)
            ImprimirImporte(e, Total, Y - 1, 370, False, "Arial", 8, 17)


            If row("Impuesto").ToString.Contains("10") Then
                Impuesto = "Gravado 10%: "
                Total = CSistema.FormatoMoneda(row("TotalDiscriminado"), False)

                ImprimirImporte(e, Impuesto, Y, 200, True, "Arial", 8, 17)
                ImprimirImporte(e, Total, Y - 1, 370, False, "Arial", 8, 17)
            End If

            If row("Impuesto").ToString.Contains("5") Then
                Impuesto = "Gravado 5%: "
                Total = CSistema.FormatoMoneda(row("TotalDiscriminado"), False)

                ImprimirImporte(e, Impuesto, Y, 200, True, "Arial", 8, 17)
                ImprimirImporte(e, Total, Y - 1, 370, False, "Arial", 8, 17)
            End If

        Next

        ImprimirTexto(e, linea, Y, 5, True, "Arial", 8, 17)


        ' Each grouped payment form prints its name at X 200 and its amount on the same row at X
        ' 370, then Y + 1 adds a row. With no payment rows, nothing is drawn here.
        For Each rowFP As DataRow In dtFP.Rows

            Dim Formapago As String
            Dim Total As String

            FormaPago = rowFP("FormaPago").ToString & ": "
            Total = CSistema.FormatoMoneda(rowFP("Importe"), False)

            ImprimirImporte(e, FormaPago, Y, 200, True, "Arial", 8, 17)
            ImprimirImporte(e, Total, Y - 1, 370, False, "Arial", 8, 17)

            Y = Y + 1
        Next


        ' A pending sale prints "Pendiente de Cobro"; any other state is printed exactly as
        ' stored.
        If rowVenta("Estado").ToString = "Pendiente" Then
            ImprimirTexto(e, "Pendiente de Cobro", Y, 5, True, "Arial", 8, 17)
        Else
            ImprimirTexto(e, rowVenta("Estado"), Y, 5, True, "Arial", 8, 17)
        End If


        ' Blank rows separate the state from the closing message, which is indented to X 30, and
        ' more blank rows follow it before the final separator.
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "### GRACIAS POR SU PREFERENCIA ###", Y, 30, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Y, 5, True, "Arial", 8, 17)
        Y = Y + 1

        ImprimirTexto(e, linea, Y, 5, True, "Arial", 8, 17)

    End Sub

    ''' <summary>
    ''' Lays out the receipt with a 40-dash separator. Order: header with optional trade name,
    ''' stamping data, title-style invoice number, details, total, taxes, payments, then customer
    ''' data, ticket number and copy legend near the bottom. Unlike the first layout, IDTransaccion
    ''' here is the ticket's own key, and the sale id is read from the ticket row.
    ''' </summary>
    Private Sub TickeTimbradoStarSP700R(ByVal e As PrintPageEventArgs)


        Dim dtTicket As DataTable
        ' Every query is also filtered by vgIDEntidad, so a ticket belonging to another entity
        ' yields no row and the next line throws on Rows(0).
        dtTicket = CSistema.ExecuteToDataTable("Select T.* From VTicket T Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim dtVenta As DataTable
        ' The sale is found through the ticket's IDTransaccionVenta, while details and payments
        ' below are filtered by IDTransaccion.
        dtVenta = CSistema.ExecuteToDataTable("Select * From VVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dtTicket.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)

        Dim dtPunto As DataTable
        dtPunto = CSistema.ExecuteToDataTable("Select * From VPuntoExpedicion Where IDEntidad=" & vgIDEntidad & " And ID = " & dtVenta.Rows(0)("IDPuntoExpedicion"), "", 30, True, True, True)

        Dim dtDetalle As DataTable
        ' Detail lines are printed in ID order.
        dtDetalle = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)

        Dim dtFP As DataTable
        dtFP = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim dtImpuesto As DataTable
        dtImpuesto = CSistema.ExecuteToDataTable("select * From VDetalleImpuesto Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dtTicket.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)

        Dim Y As Integer = 1

        Dim linea As String
        linea = "----------------------------------------"

        'NOMBRE FANTASIA
        If vgLicenciaOtorgadoNombreFantasia <> "" Then
            ImprimirCentrado(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, Y, 5, True, "Arial", 8)
        End If

        'Razon social
        ImprimirCentrado(e, vgLicenciaOtorgadoRazonSocial, Y, 5, True, "Arial", 8)
        'ruc
        ImprimirCentrado(e, "RUC: " & vgLicenciaOtorgadoRUC, Y, 5, True, "Arial", 8)
        'Direccion
        ImprimirCentrado(e, vgLicenciaOtorgadoDireccion, Y, 5, True, "Arial", 8)
        'Tel
        ImprimirCentrado(e, "Tel: " & vgLicenciaOtorgadoTelefono, Y, 5, True, "Arial", 8)

        ImprimirTexto(e, linea, Y, 5, True, "Arial", 8, 17)
        Dim rowPunto As DataRow
        rowPunto = dtPunto.Rows(0)
        ImprimirTexto(e, "TIMBRADO Nro " & rowPunto("Timbrado"), Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "INICIO:" & rowPunto("InicioVigencia") & " - VTO:" & rowPunto("Vencimiento"), Y, 5, True, "Arial", 8, 17)
        ImprimirTextoTitulo(e, "FACTURA " & dtVenta.Rows(0)("CreditoContado") & " NRO: ### " & dtVenta.Rows(0)("Comprobante"), Y, 5, True)

        Dim rowVenta As DataRow
        ' rowVenta is taken from the ticket row, not from dtVenta. So date, total, customer, RUC,
        ' address, phone, state and number all come from VTicket columns. dtVenta supplies only
        ' the expedition point id, CreditoContado and Comprobante.
        rowVenta = dtTicket.Rows(0)

        ImprimirTexto(e, "Fecha: " & rowVenta("Fecha") & " -   Hora: " & rowVenta("Hora"), Y, 5, True, "Arial", 8, 17)

        ImprimirTexto(e, linea, Y, 5, True, "Arial", 8, 17)

        Dim RowTickete As DataRow
        RowTickete = dtDetalle.Rows(0)

        ImprimirTexto(e, "Descripcion", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Cant.         Pr.Unit.         SubTotal", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, linea, Y, 5, True, "Arial", 8, 17)

        ' Prints two rows per detail. The description comes first. The next row holds quantity at
        ' X 30, unit price at X 200 and subtotal at X 380, and Y + 1 moves past that row.
        For Each rowDeta As DataRow In dtDetalle.Rows

            ImprimirTexto(e, rowDeta("DescripcionTPV"), Y, 5, True, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoNumero(rowDeta("Cantidad"), True, 2), Y, 30, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(rowDeta("Total"), False), Y, 380, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(rowDeta("PrecioUnitario"), False), Y, 200, False, "Arial", 8, 17)
            Y = Y + 1
        Next


        ImprimirTexto(e, linea, Y, 5, True, "Arial", 8, 17)
        ' The TOTAL label sits at the left margin and the amount shares its row at X 370 through Y
        ' - 1. No extra row follows here, unlike the first layout.
        ImprimirTexto(e, "TOTAL: ", Y, 5, True, "Arial", 8, 17)
        ImprimirImporte(e, CSistema.FormatoMoneda(rowVenta("Total"), False), Y - 1, 370, True, "Arial", 8, 17)


        ImprimirTexto(e, linea, Y, 5, True, "Arial", 8, 17)

        For Each row As DataRow In dtImpuesto.Rows

            Dim Impuesto As String
            Dim Total As String

            Impuesto = row("Impuesto").ToString & ": "
            Total = CSistema.FormatoMoneda(row("TotalImpuesto"), False)

            ImprimirTexto(e, Impuesto, Y, 5, True, "Arial", 8, 17)

            ImprimirImporte(e, Total, Y - 1, 370, False, "Arial", 8, 17)

            If row("Impuesto").ToString.Contains("10") Then
                Impuesto = "Gravado 10%: "
                ' The base shown is TotalSinImpuestoRedondeado, whereas the first layout prints
                ' TotalDiscriminado.
                Total = CSistema.FormatoMoneda(row("TotalSinImpuestoRedondeado"), False)

                ImprimirTexto(e, Impuesto, Y, 5, True, "Arial", 8, 17)

                ImprimirImporte(e, Total, Y - 1, 370, False, "Arial", 8, 17)
            End If

            If row("Impuesto").ToString.Contains("5") Then
                Impuesto = "Gravado 5%: "
                Total = CSistema.FormatoMoneda(row("TotalSinImpuestoRedondeado"), False)

                ImprimirTexto(e, Impuesto, Y, 5, True, "Arial", 8, 17)

                ImprimirImporte(e, Total, Y - 1, 370, False, "Arial", 8, 17)
            End If

        Next

        ' Payment names go at the left margin with amounts at X 370 on the same row. Each pass
        ' adds one row, which the step back below undoes for the last one.
        For Each rowFP As DataRow In dtFP.Rows

            Dim Formapago As String
            Dim Total As String

            Formapago = rowFP("FormaPago").ToString & ": "
            Total = CSistema.FormatoMoneda(rowFP("Importe"), False)

            ImprimirTexto(e, Formapago, Y, 5, True, "Arial", 8, 17)
            ImprimirImporte(e, Total, Y - 1, 370, False, "Arial", 8, 17)

            Y = Y + 1
        Next

        ' This steps back the one row added after the last payment, so the separator follows it
        ' directly. With no payment rows there is no added row, so nothing is stepped back.
        If dtFP.Rows.Count > 0 Then Y = Y - 1
        ImprimirTexto(e, linea, Y, 5, True, "Arial", 8, 17)
        ' Customer data is printed after the payments here, all read from the ticket row.
        ImprimirTexto(e, "Cliente: " & rowVenta("Cliente"), Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "RUC: " & rowVenta("RUC"), Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Dir: " & rowVenta("Direccion"), Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Tel: " & rowVenta("Telefono"), Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, linea, Y, 5, True, "Arial", 8, 17)

        If rowVenta("Estado").ToString = "Pendiente" Then
            ' The ticket number is formatted by CSistema.FormatSeisDigito and joined with the
            ' state. "Pendiente" is shown as "Pendiente de Cobro", and any other state is shown as
            ' stored.
            ImprimirTexto(e, "TICKET NRO: " & CSistema.FormatSeisDigito(rowVenta("Numero")) & " - Pendiente de Cobro", Y, 5, True, "Arial", 8, 17)
        Else
            ImprimirTexto(e, "TICKET NRO: " & CSistema.FormatSeisDigito(rowVenta("Numero")) & " - " & rowVenta("Estado"), Y, 5, True, "Arial", 8, 17)
        End If
        ImprimirTexto(e, "ORIGINAL: CLIENTE", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "DUPLICADO: ARCHIVO TRIBUTARIO", Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, linea, Y, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "### GRACIAS POR SU PREFERENCIA ###", Y, 30, True, "Arial", 8, 17)
        ImprimirTexto(e, linea, Y, 5, True, "Arial", 8, 17)

    End Sub


End Class
