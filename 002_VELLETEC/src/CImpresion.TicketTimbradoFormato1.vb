' Draws one fiscal ticket page onto the print event's graphics for the ticket in IDTransaccion,
' limited to the entity in vgIDEntidad. The ticket row is read first because its
' IDTransaccionVenta selects the sale and the tax breakdown, and the sale's IDPuntoExpedicion in
' turn selects the expedition point that supplies the timbrado data. The sections then print top
' to bottom: licensee header, timbrado, invoice number, items, total, taxes, payments, customer
' and ticket status. A single row counter, Linea, is handed to every print helper, so each row's
' position depends on the order of the calls.
Imports System.Drawing.Printing
Partial Public Class CImpresion

    Private Sub TicketTimbradoFormato1(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim dt As DataTable
        ' The ticket row is the root of every later lookup; if no ticket matches, dt.Rows(0)
        ' throws before anything is printed.
        dt = CSistema.ExecuteToDataTable("Select T.* From VTicket T Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        ' The sale is keyed by the ticket's IDTransaccionVenta, not by IDTransaccion, because the
        ' sale is a separate transaction.
        Dim dtVenta As DataTable = CSistema.ExecuteToDataTable("Select * From VVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dt.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)
        ' The timbrado number and its validity dates come from the sale's expedition point, so
        ' they match the point that issued the invoice number.
        Dim dtPtoE As DataTable = CSistema.ExecuteToDataTable("Select * From VPuntoExpedicion Where IDEntidad=" & vgIDEntidad & " And ID = " & dtVenta.Rows(0)("IDPuntoExpedicion"), "", 30, True, True, True)

        Dim dtDetalle As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        ' Taxes are read against the sale transaction, while the detail rows and payments are read
        ' against the ticket transaction.
        Dim dtIVA As DataTable = CSistema.ExecuteToDataTable("select * From VDetalleImpuesto Where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & dt.Rows(0)("IDTransaccionVenta"), "", 30, True, True, True)


        Dim Texto As String
        ' Linea is the shared row cursor: label calls that pass True are followed by code that
        ' treats the row as already moved on, and calls that pass False keep the same row.
        Dim Linea As Integer = 1
        Texto = "----------------------------------------"

        ' The trade name line is printed only when one is set, in upper case, and the legal name
        ' always follows it.
        If vgLicenciaOtorgadoNombreFantasia <> "" Then
            ImprimirCentrado(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, Linea, 5, True, "Arial", 8)
        End If
        ImprimirCentrado(e, vgLicenciaOtorgadoRazonSocial, Linea, 5, True, "Arial", 8)
        ImprimirCentrado(e, "RUC: " & vgLicenciaOtorgadoRUC, Linea, 5, True, "Arial", 8)
        ImprimirCentrado(e, vgLicenciaOtorgadoDireccion, Linea, 5, True, "Arial", 8)
        ImprimirCentrado(e, "Tel: " & vgLicenciaOtorgadoTelefono, Linea, 5, True, "Arial", 8)
        ImprimirTexto(e, Texto, Linea, 5, True, "Arial", 8, 17)
        Dim oRow As DataRow
        Dim oRowTicket As DataRow
        Dim oRowDetalle As DataRow
        Dim oRowItem As DataRow

        'Datos Timbrado
        oRow = dtPtoE.Rows(0)
        ImprimirTexto(e, "TIMBRADO Nro " & oRow("Timbrado"), Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "INICIO:" & oRow("InicioVigencia") & " - VTO:" & oRow("Vencimiento"), Linea, 5, True, "Arial", 8, 17)

        'FACTURA NRO
        ImprimirTextoTitulo(e, "FACTURA " & dtVenta.Rows(0)("CreditoContado") & " NRO: " & dtVenta.Rows(0)("Factura"), Linea, 5, True)

        'Datos Fecha
        oRowTicket = dt.Rows(0)
        ImprimirTexto(e, "Fecha: " & oRowTicket("Fecha") & " -   Hora: " & oRowTicket("Hora"), Linea, 5, True, "Arial", 8, 17)

        'Operaciones
        ImprimirTexto(e, Texto, Linea, 5, True, "Arial", 8, 17)

        'Cabecera
        oRowDetalle = dtDetalle.Rows(0)
        ImprimirTexto(e, "Descripcion", Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Cod. Bar.      Cant. Pr.Unit. SubTotal", Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, Texto, Linea, 5, True, "Arial", 8, 17)


        'Detalle
        For Each oRowItem In dtDetalle.Rows
            ImprimirTexto(e, oRowItem("DescripcionTPV"), Linea, 5, True, "Arial", 8, 17)
            ImprimirTexto(e, oRowItem("CodigoBarra"), Linea, 5, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoNumero(oRowItem("Cantidad"), True, 2), Linea, 200, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(oRowItem("Total"), False), Linea, 380, False, "Arial", 8, 17)
            ImprimirImporte(e, CSistema.FormatoMoneda(oRowItem("PrecioUnitario"), False), Linea, 290, False, "Arial", 8, 17)
            Linea = Linea + 1
        Next

        ImprimirTexto(e, Texto, Linea, 5, True, "Arial", 8, 17)
        'Totales
        ImprimirTexto(e, "TOTAL: ", Linea, 5, True, "Arial", 8, 17)
        ' Linea - 1 puts the bold total on the same row as the "TOTAL:" label that was just
        ' printed.
        ImprimirImporte(e, CSistema.FormatoMoneda(oRowTicket("Total"), False), Linea - 1, 380, True, "Arial", 8, 17)
        ImprimirTexto(e, Texto, Linea, 5, True, "Arial", 8, 17)


        'Impuestos
        Dim TextoIzquierdaIVA As String
        Dim TextoDerechaIVA As String
        Dim oRowIVA As DataRow

        ' A tax line whose name contains "10" or "5" gets an extra taxed-base row. A name
        ' containing both, for example "IVA 10.5", would print both rows.
        For Each oRowIVA In dtIVA.Rows
            TextoIzquierdaIVA = oRowIVA("Impuesto").ToString() & ": "
            TextoDerechaIVA = CSistema.FormatoMoneda(oRowIVA("TotalImpuesto"), False)
            ImprimirTexto(e, TextoIzquierdaIVA, Linea, 5, True, "Arial", 8, 17)
            ImprimirImporte(e, TextoDerechaIVA, Linea - 1, 370, False, "Arial", 8, 17)
            ' TotalSinImpuestoRedondeado is the base amount without tax, shown next to the tax
            ' amount itself.
            If oRowIVA("Impuesto").ToString().Contains("10") Then
                TextoIzquierdaIVA = "Gravado 10%: "
                TextoDerechaIVA = CSistema.FormatoMoneda(oRowIVA("TotalSinImpuestoRedondeado"), False)
                ImprimirTexto(e, TextoIzquierdaIVA, Linea, 5, True, "Arial", 8, 17)
                ImprimirImporte(e, TextoDerechaIVA, Linea - 1, 370, False, "Arial", 8, 17)
            End If

            If oRowIVA("Impuesto").ToString().Contains("5") Then
                TextoIzquierdaIVA = "Gravado 5%: "
                TextoDerechaIVA = CSistema.FormatoMoneda(oRowIVA("TotalSinImpuestoRedondeado"), False)
                ImprimirTexto(e, TextoIzquierdaIVA, Linea, 5, True, "Arial", 8, 17)
                ImprimirImporte(e, TextoDerechaIVA, Linea - 1, 370, False, "Arial", 8, 17)
            End If
        Next


        'Formas de Pagos
        Dim TextoIzquierda As String
        Dim TextoDerecha As String

        ' Each payment method prints its label and, on that same row, its amount. The extra
        ' increment then leaves one blank row after every payment.
        For Each dRow As DataRow In dtFormaPago.Rows
            TextoIzquierda = dRow("FormaPago").ToString() & ": "
            TextoDerecha = CSistema.FormatoMoneda(dRow("Importe"), False)
            ImprimirTexto(e, TextoIzquierda, Linea, 5, True, "Arial", 8, 17)
            ImprimirImporte(e, TextoDerecha, Linea - 1, 370, False, "Arial", 8, 17)
            Linea = Linea + 1
        Next
        ' The blank row after the last payment is taken back, so the separator line follows
        ' directly. With no payments nothing was added, so nothing is removed.
        If dtFormaPago.Rows.Count > 0 Then Linea = Linea - 1


        'CLIENTE
        ImprimirTexto(e, Texto, Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Cliente: " & oRowTicket("Cliente"), Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "RUC: " & oRowTicket("RUC"), Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Dir: " & oRowTicket("Direccion"), Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Tel: " & oRowTicket("Telefono"), Linea, 5, True, "Arial", 8, 17)

        ImprimirTexto(e, Texto, Linea, 5, True, "Arial", 8, 17)

        ' A pending ticket shows "Pendiente de Cobro" after its number; any other state is printed
        ' as its raw Estado text.
        If oRowTicket("Estado").ToString() = "Pendiente" Then
            ImprimirTexto(e, "TICKET NRO: " & CSistema.FormatSeisDigito(oRowTicket("Numero")) & " - Pendiente de Cobro", Linea, 5, True, "Arial", 8, 17)
        Else
            ImprimirTexto(e, "TICKET NRO: " & CSistema.FormatSeisDigito(oRowTicket("Numero")) & " - " & oRowTicket("Estado"), Linea, 5, True, "Arial", 8, 17)
        End If


        ImprimirTexto(e, "ORIGINAL: CLIENTE", Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "DUPLICADO: ARCHIVO TRIBUTARIO", Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, Texto, Linea, 5, True, "Arial", 8, 17)

        ImprimirTexto(e, "### GRACIAS POR SU PREFERENCIA ###", Linea, 30, True, "Arial", 8, 17)
        ImprimirTexto(e, Texto, Linea, 5, True, "Arial", 8, 17)

        ImprimirTexto(e, Texto, Linea, 5, True, "Arial", 8, 17)

        ' Three space-only rows add blank space at the foot of the ticket, below the last
        ' separator.
        ImprimirTexto(e, " ", Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Linea, 5, True, "Arial", 8, 17)


    End Sub

End Class
