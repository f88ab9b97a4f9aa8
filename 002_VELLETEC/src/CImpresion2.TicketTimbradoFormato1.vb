' Prints a fiscal sales ticket for the transaction in IDTransaccion, drawing it line by line onto
' the page given by the print event. It first loads the ticket, its sale, the expedition point,
' the ticket detail, the grouped payments and the tax detail from views filtered by vgIDEntidad.
' It then prints the licence header, the stamp and invoice number, the item rows, the total, the
' tax lines, the payments, the customer data, the ticket status and a footer. One counter, i,
' carries the current print row through every call, so the order of the calls is the order of the
' lines on the ticket.
Imports System.Data.SqlClient
Imports System.Drawing.Printing.PrinterSettings

Partial Public Class CImpresion2

    'Clase
#Region "CLASES"

    'Clases

#End Region

#Region "Ticket Timbrado Formato 1"

    ''' <summary>
    ''' Expects the ticket, sale and expedition point queries to each return at least one row. Every
    ''' query runs before the first print call, so Rows(0) on an empty table raises an exception
    ''' before anything is printed.
    ''' </summary>
    Private Sub TicketTimbradoFormato1(e As System.Drawing.Printing.PrintPageEventArgs)

        'Obtener los datos
        'Ticket
        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select T.* From VTicket T Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion)
        'Venta
        Dim dtVenta As DataTable = CSistema.ExecuteToDataTable("Select * From VVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dtTicket.Rows(0)("IDTransaccionVenta"))
        'Factura
        Dim dtFactura As DataTable = CSistema.ExecuteToDataTable("Select * From VPuntoExpedicion Where IDEntidad=" & vgIDEntidad & " And ID = " & dtVenta.Rows(0)("IDPuntoExpedicion"))
        'DetalleVenta
        Dim dtDetalleVenta As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion)
        'FormaPago
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion)
        'DetalleImpuesto
        Dim dtDetalleImpuesto As DataTable = CSistema.ExecuteToDataTable("select * From VDetalleImpuesto Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dtTicket.Rows(0)("IDTransaccionVenta"))

        'Datos del Reporte
        Dim CaracteresLinea As New String("-"c, 40)
        ' Row counter handed to every print call. Amounts later placed at i - 1 land on the row of
        ' the label printed just before them.
        Dim i As Integer = 1

        'Imprimir 

        'Nombre de Fantasia si hay
        If vgLicenciaOtorgadoNombreFantasia <> "" Then
            ' The trade name is optional; when it is empty, the centred header starts with the
            ' company name.
            ImprimirCentrado(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, i, 5, True, "Arial", 8)
        End If

        'RazonSocial
        ImprimirCentrado(e, vgLicenciaOtorgadoRazonSocial, i, 5, True, "Arial", 8)

        'RUC
        ImprimirCentrado(e, "RUC: " & vgLicenciaOtorgadoRUC, i, 5, True, "Arial", 8)

        'Direccion
        ImprimirCentrado(e, vgLicenciaOtorgadoDireccion, i, 5, True, "Arial", 8)

        'Telefono
        ImprimirCentrado(e, "Tel: " & vgLicenciaOtorgadoTelefono, i, 5, True, "Arial", 8)

        'Delimitador
        ImprimirTexto(e, CaracteresLinea, i, 5, True, "Arial", 8)

        'Numero De Timbrado y la Vigencia
        'Imprimir Timbrado
        Dim row As DataRow = dtFactura.Rows(0)

        ImprimirTexto(e, "TIMBRADO Nro " & row("Timbrado"), i, 5, True, "Arial", 8)
        ' The validity dates are joined as text, so their format follows the current culture's
        ' date conversion.
        ImprimirTexto(e, "INICIO:" & row("InicioVigencia") & " - VTO:" & row("Vencimiento"), i, 5, True, "Arial", 8)

        'Titulo
        ImprimirTextoTitulo(e, "FACTURA " & dtVenta.Rows(0)("CreditoContado") & " NRO: " & dtVenta.Rows(0)("Factura"), i, 5, True)

        'Fecha
        Dim rowT As DataRow = dtTicket.Rows(0)

        ImprimirTexto(e, "Fecha: " & rowT("Fecha") & " -   Hora: " & rowT("Hora"), i, 5, True, "Arial", 8)

        'Delimitador
        ImprimirTexto(e, CaracteresLinea, i, 5, True, "Arial", 8)

        'ImprimirDetalle
        Dim rowDetalleVenta As DataRow = dtDetalleVenta.Rows(0)
        'Cabecera
        ImprimirTexto(e, "Descripcion", i, 5, True, "Arial", 8)
        ' The header spacing matches the x positions used in the item loop: quantity at 200, unit
        ' price at 290 and subtotal at 380.
        ImprimirTexto(e, "Cod. Bar.      Cant. Pr.Unit. SubTotal", i, 5, True, "Arial", 8)

        ImprimirTexto(e, CaracteresLinea, i, 5, True, "Arial", 8)

        For Each r As DataRow In dtDetalleVenta.Rows
            ImprimirTexto(e, r("DescripcionTPV"), i, 5, True, "Arial", 8)
            ' The barcode and the three amounts use the same i and are printed with False, and i
            ' is then advanced explicitly, so each item takes a description row plus one row of
            ' values.
            ImprimirTexto(e, r("CodigoBarra"), i, 5, False, "Arial", 8)
            ImprimirImporte(e, CSistema.FormatoNumero(r("Cantidad"), True, 2), i, 200, False, "Arial", 8)
            ImprimirImporte(e, CSistema.FormatoMoneda(r("Total"), False), i, 380, False, "Arial", 8)
            ImprimirImporte(e, CSistema.FormatoMoneda(r("PrecioUnitario"), False), i, 290, False, "Arial", 8)
            i = i + 1
        Next

        'Delimitador
        ImprimirTexto(e, CaracteresLinea, i, 5, True, "Arial", 8)
        ImprimirTexto(e, "TOTAL: ", i, 5, True, "Arial", 8)
        ' The ticket total is placed at i - 1 so it sits on the same row as the TOTAL label.
        ImprimirImporte(e, CSistema.FormatoMoneda(rowT("Total"), False), i - 1, 380, True, "Arial", 8)

        'ImprimirImpuesto

        ImprimirTexto(e, CaracteresLinea, i, 5, True, "Arial", 8)

        For Each r As DataRow In dtDetalleImpuesto.Rows
            Dim Concepto As String = r("Impuesto").ToString & ": "
            Dim Importe As String = CSistema.FormatoMoneda(r("TotalImpuesto"), False)
            ImprimirTexto(e, Concepto, i, 5, True, "Arial", 8)
            ' Each tax amount shares the row of its label at x 370, slightly left of the item
            ' amounts at 380.
            ImprimirImporte(e, Importe, i - 1, 370, False, "Arial", 8)

            'Gravado 10% Ya con Impuesto Agregado
            If r("Impuesto").ToString.Contains("10") Then
                ' For a tax named, for example, IVA 10%, a second row shows the taxed base from
                ' TotalSinImpuestoRedondeado. A name containing neither 10 nor 5 prints only its
                ' tax row.
                Concepto = "Gravado 10%: "
                Importe = CSistema.FormatoMoneda(r("TotalSinImpuestoRedondeado"), False)
                ImprimirTexto(e, Concepto, i, 5, True, "Arial", 8)
                ImprimirImporte(e, Importe, i - 1, 370, False, "Arial", 8)
            End If

            'Gravado 5% Ya con Impuesto Agregado
            If r("Impuesto").ToString.Contains("5") Then
                Concepto = "Gravado 5%: "
                Importe = CSistema.FormatoMoneda(r("TotalSinImpuestoRedondeado"), False)
                ImprimirTexto(e, Concepto, i, 5, True, "Arial", 8)
                ImprimirImporte(e, Importe, i - 1, 370, False, "Arial", 8)
            End If

        Next

        'ImprimirFormaPago
        For Each r As DataRow In dtFormaPago.Rows
            Dim Concepto As String = r("FormaPago").ToString & ": "
            Dim Importe As String = CSistema.FormatoMoneda(r("Importe"), False)
            ImprimirTexto(e, Concepto, i, 5, True, "Arial", 8)
            ImprimirImporte(e, Importe, i - 1, 370, False, "Arial", 8)
            ' Here i is increased after each payment, in addition to whatever the label call does
            ' to it.
            i = i + 1
        Next

        ' Takes back the extra row added after the last payment so the delimiter follows directly.
        ' With no payments nothing was added, and i is left as it is.
        If dtFormaPago.Rows.Count > 0 Then i = i - 1
        'Delimitador
        ImprimirTexto(e, CaracteresLinea, i, 5, True, "Arial", 8)

        'Cliente
        ImprimirTexto(e, "Cliente: " & rowT("Cliente"), i, 5, True, "Arial", 8)
        ImprimirTexto(e, "RUC: " & rowT("RUC"), i, 5, True, "Arial", 8)
        ImprimirTexto(e, "Dir: " & rowT("Direccion"), i, 5, True, "Arial", 8)
        ImprimirTexto(e, "Tel: " & rowT("Telefono"), i, 5, True, "Arial", 8)

        'Delimitador
        ImprimirTexto(e, CaracteresLinea, i, 5, True, "Arial", 8)

        ' A Pendiente status is spelled out as pending collection; any other status text is
        ' printed unchanged after the six-digit ticket number.
        If rowT("Estado").ToString = "Pendiente" Then
            ImprimirTexto(e, "TICKET NRO: " & CSistema.FormatSeisDigito(rowT("Numero")) & " - Pendiente de Cobro", i, 5, True, "Arial", 8)
        Else
            ImprimirTexto(e, "TICKET NRO: " & CSistema.FormatSeisDigito(rowT("Numero")) & " - " & rowT("Estado"), i, 5, True, "Arial", 8)
        End If

        'Original - Archivo Tributario - Copia Cliente
        ImprimirTexto(e, "ORIGINAL: CLIENTE", i, 5, True, "Arial", 8)
        ' These fixed labels state that the original goes to the client and the duplicate to the
        ' tax archive.
        ImprimirTexto(e, "DUPLICADO: ARCHIVO TRIBUTARIO", i, 5, True, "Arial", 8)

        'Delimitador
        ImprimirTexto(e, CaracteresLinea, i, 5, True, "Arial", 8)

        'Pie de pagina
        ImprimirTexto(e, "### GRACIAS POR SU PREFERENCIA ###", i, 30, True, "Arial", 8)

        'Delimitador
        ImprimirTexto(e, CaracteresLinea, i, 5, True, "Arial", 8)

    End Sub

#End Region

End Class
