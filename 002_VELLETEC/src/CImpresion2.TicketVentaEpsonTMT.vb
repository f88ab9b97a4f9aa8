' Prints a sales ticket for the current transaction onto a narrow receipt page inside a PrintPage
' handler. It reads the ticket header, its item lines and its grouped payments from three database
' views, all filtered by the current entity and transaction. It then draws them from top to
' bottom: logo and business header, ticket data, item table, total and payments, observation and
' footer. The row position is kept in Fila, which every print helper receives, so the order of the
' calls is the order of the lines on paper.
Imports System.Drawing.Text
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.Parameters
Imports System.Data.SqlClient

Partial Public Class CImpresion2

#Region "Ticket Epson TMT"

    ''' <summary>
    ''' Draws everything onto e.Graphics in this single page call and never sets HasMorePages.
    ''' </summary>
    Private Sub TicketVentaEpsonTMT(ByVal e As PrintPageEventArgs)

        Dim Texto As String
        Dim Padding As Integer
        Dim PaddingReceptor As Integer
        Dim Alto As Integer
        Dim BorderesTabla As String
        Dim img As Image
        Dim CodigoBarra As String

        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        ' Detail lines are ordered by ID, so items print in the order they were entered.
        Dim dtDetalle As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim MiDR As DataRow
        Dim PrimerDetalle As DataRow
        Dim DetalleDR As DataRow
        Dim FormaPagoDR As DataRow

        ' Fila starts at 1 and is passed to every print helper, and the payment loop below also
        ' increments it directly.
        Dim Fila As Integer = 1
        'Borderes Tabla

        BorderesTabla = "-------------------------------------------------------------------------------------------------"

        Alto = PD.DefaultPageSettings.Margins.Left
        Padding = PD.DefaultPageSettings.PaperSize.Width / 2
        PaddingReceptor = PD.DefaultPageSettings.PaperSize.Width

        '-----------------Encabezado----------------
        'Logo
        img = My.Resources.logo
        e.Graphics.DrawImage(img, 108, 1, 85, 85)
        Texto = vgLicenciaOtorgadoRazonSocial + "                - RUC: " + vgLicenciaOtorgadoRUC

        ImprimirTexto3NSTAR80(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, Fila, 85, True, "Arial", 10, System.Drawing.FontStyle.Bold, 45)
        ' Texto is built only to measure length. Its padding adds 23 characters, so the split
        ' happens once the name and RUC together exceed 12 characters. For example, a 10-character
        ' name with a 9-character RUC gives 42 > 35, so they print on two lines; otherwise they
        ' share one centered line.
        If Texto.Length > 35 Then
            ImprimirTexto3NSTAR80(e, vgLicenciaOtorgadoRazonSocial, Fila, 85, True, "Arial", 7, System.Drawing.FontStyle.Regular, 30)
            ImprimirTexto3NSTAR80(e, "RUC: " + vgLicenciaOtorgadoRUC, Fila, 88, True, "Arial", 7, System.Drawing.FontStyle.Regular, 24)
        Else
            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial + " - RUC: " + vgLicenciaOtorgadoRUC, Fila, 0, True, "Arial", FontStyle.Regular, 7, 17)
        End If
        ImprimirTexto3NSTAR80(e, vgLicenciaOtorgadoDireccion, Fila, 68, True, "Arial", 7, System.Drawing.FontStyle.Regular, 21)
        ImprimirTexto3NSTAR80(e, "Tel: " & vgConfiguracionesTPV("TelefonoTicket"), Fila, 88, True, "Arial", 7, System.Drawing.FontStyle.Regular, 19)
        ImprimirTexto3NSTAR80(e, BorderesTabla, Fila, 0, True, "Arial", 7, System.Drawing.FontStyle.Regular, 17)

        '----------------Encabezado de Transaccion-----------------
        MiDR = dtTicket.Rows(0)
        ' Rows(0) expects the header query to return at least one row; every ticket field below
        ' comes from that row.
        ImprimirTexto3NSTAR80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(MiDR("Numero")), Fila, 0, True, "Arial", 8, System.Drawing.FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Fecha: " & MiDR("Fecha") & "   -   Hora: " & MiDR("Hora"), Fila, 0, True, "Arial", 8, System.Drawing.FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Cliente: " & MiDR("Cliente"), Fila, 0, True, "Arial", 8, System.Drawing.FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "RUC: " & MiDR("RUC"), Fila, 0, True, "Arial", 8, System.Drawing.FontStyle.Regular, 17)

        ' A pending state is printed with the fuller wording, and any other state prints as
        ' stored.
        If MiDR("Estado").ToString = "Pendiente" Then
            ImprimirTexto3NSTAR80(e, "Estado: Pendiente de Cobro", Fila, 0, True, "Arial", 8, System.Drawing.FontStyle.Regular, 17)
        Else
            ImprimirTexto3NSTAR80(e, "Estado: " & MiDR("Estado"), Fila, 0, True, "Arial", 8, System.Drawing.FontStyle.Regular, 17)
        End If

        ImprimirTexto3NSTAR80(e, BorderesTabla, Fila, 0, True, "Arial", 7, System.Drawing.FontStyle.Regular, 17)

        'Detalle
        If dtDetalle.Rows.Count > 0 Then PrimerDetalle = dtDetalle.Rows(0)
        ' The description gets its own heading line and the other columns share the next, which
        ' matches the two lines each item prints below.
        ImprimirTexto3NSTAR80(e, "Descripcion", Fila, 0, True, "Arial", 8, System.Drawing.FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Cod. Barra    Cant.      Pr.Unit.    Desc.       Total", Fila, 0, True, "Arial", 8, System.Drawing.FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, BorderesTabla, Fila, 0, True, "Arial", 7, System.Drawing.FontStyle.Regular, 17)

        For Each DetalleDR In dtDetalle.Rows
            'Calculamos la descripcion
            ImprimirTexto3NSTAR80(e, DetalleDR("DescripcionTPV"), Fila, 0, True, "Arial", 8, System.Drawing.FontStyle.Regular, 17)

            'Calculamos el codigo de barra, si supera a los 8 digitos, acortamos e insertamos asterisco
            CodigoBarra = DetalleDR("CodigoBarra").ToString
            ' Codes longer than 8 characters keep their last 7 and gain a leading asterisk, so the
            ' column never exceeds 8 characters; for example, 1234567890123 becomes *7890123.
            If CodigoBarra.Length > 8 Then
                CodigoBarra = "*" & CodigoBarra.Substring((CodigoBarra.Length - 7), 7)
            End If

            ' In an item row, the code, quantity, price and discount calls pass False and only the
            ' Total call passes True. True is the flag the one-call-per-line lines use, so these
            ' columns share one line at the offsets 0, 90, 150, 190 and 245.
            ImprimirTexto(e, CodigoBarra, Fila, 0, False, "Arial", 8, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoNumero(DetalleDR("Cantidad"), True, 2), Fila, 90, False, "Arial", 8, System.Drawing.FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(DetalleDR("PrecioUnitario"), False), Fila, 150, False, "Arial", 8, System.Drawing.FontStyle.Regular, 17)

            Dim PorcDesc As String = CSistema.FormatoNumero(DetalleDR("PorcentajeDescuento"), True, 2)
            PorcDesc = PorcDesc & "%"
            ' The discount column is left blank only when the formatted value reads exactly 0.
            If PorcDesc = "0%" Then
            Else
                ImprimirImporte3NSTAR80(e, PorcDesc, Fila, 190, False, "Arial", 8, System.Drawing.FontStyle.Regular, 17)
            End If

            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(DetalleDR("Total"), False), Fila, 245, True, "Arial", 8, System.Drawing.FontStyle.Regular, 17)
        Next

        ImprimirTexto3NSTAR80(e, BorderesTabla, Fila, 0, True, "Arial", 7, System.Drawing.FontStyle.Regular, 17)

        'Imprimir Total y Formas de Pago
        ImprimirTexto3NSTAR80(e, "TOTAL: ", Fila, 5, False, "Arial", 8, System.Drawing.FontStyle.Bold, 17)
        ' The total comes from the ticket header row, not from a sum of the printed items.
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(MiDR("Total"), False), Fila, 245, True, "Arial", 8, System.Drawing.FontStyle.Bold, 17)

        Dim TextoFormaPago As String
        Dim ValorFormaPago As String

        ' Each payment prints its label and amount with the flag False, and the line is advanced
        ' here by incrementing Fila by hand.
        For Each FormaPagoDR In dtFormaPago.Rows
            TextoFormaPago = FormaPagoDR("FormaPago").ToString & ": "
            ValorFormaPago = CSistema.FormatoMoneda(FormaPagoDR("Importe"), False)

            ImprimirTexto3NSTAR80(e, TextoFormaPago, Fila, 5, False, "Arial", 8, System.Drawing.FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, ValorFormaPago, Fila, 245, False, "Arial", 8, System.Drawing.FontStyle.Regular, 17)
            Fila = Fila + 1
        Next

        ImprimirTexto3NSTAR80(e, BorderesTabla, Fila, 0, True, "Arial", 7, System.Drawing.FontStyle.Regular, 17)
        ' An empty observation prints nothing; a database null also turns into an empty string
        ' through ToString, so it is skipped too.
        If MiDR("Observacion").ToString = "" Then
        Else
            ImprimirTexto3NSTAR80(e, "Observación: " & MiDR("Observacion"), Fila, 0, True, "Arial", 8, System.Drawing.FontStyle.Regular, 17)
        End If

        'Borderes Tabla
        ImprimirTexto3NSTAR80(e, BorderesTabla, Fila, 0, True, "Arial", 7, System.Drawing.FontStyle.Regular, 17)
        ' The two return-policy lines print only when the licensee business name equals one
        ' specific value, and every other business gets only the generic footer.
        If vgLicenciaOtorgadoRazonSocial = "Laura Gimenez" Then
            'PieDePagina
            ImprimirCentrado3NSTAR80(e, "PASADAS LAS 24 HRS", Fila, 0, True, "Arial", FontStyle.Regular, 8, 17)
            ImprimirCentrado3NSTAR80(e, "NO SE ACEPTAN DEVOLUCIONES", Fila, 0, True, "Arial", FontStyle.Regular, 8, 17)
        End If
        ImprimirCentrado3NSTAR80(e, "Comprobante no valido para el IVA", Fila, 0, True, "Arial", FontStyle.Regular, 8, 17)
        ImprimirCentrado3NSTAR80(e, "### GRACIAS POR SU PREFERENCIA ###", Fila, 0, True, "Arial", FontStyle.Regular, 8, 17)

        'Borderes Tabla
        ImprimirTexto3NSTAR80(e, BorderesTabla, Fila, 0, True, "Arial", 7, System.Drawing.FontStyle.Regular, 17)
        ' An empty line closes the ticket after the final border.
        ImprimirTexto3NSTAR80(e, "", Fila, 0, True, "Arial", 7, System.Drawing.FontStyle.Regular, 17)


    End Sub

#End Region

End Class
