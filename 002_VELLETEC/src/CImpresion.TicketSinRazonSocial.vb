' Two page-drawing routines that load one ticket for the current vgIDEntidad and IDTransaccion and
' lay it onto a PrintPageEventArgs page from top to bottom. Each reads three views: the ticket
' header from VTicket, its lines from VDetalleTicket in ID order, and its payments from
' VFormaPagoAgrupado. The output is a company header, ticket data, an item table, the total, the
' payments and an optional observation. Y is a vertical position handed to every print call, and
' the payment loop also adds 1 to it per row. TicketSinRazonSocial adds a discount column and
' closing legends, while TicketReducido2 prints the razón social and RUC instead and stops after
' the observation.
Imports System.Data.SqlClient
Imports Newtonsoft.Json

Partial Public Class CImpresion

#Region "Impresion 3NSTAR80"

    Private Sub TicketSinRazonSocial(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        ' The filter values are joined straight into the SQL text, so each method runs three
        ' independent queries against whatever transaction IDTransaccion holds when the page is
        ' drawn.
        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        ' Ordering by ID makes the printed lines follow the detail's ID sequence rather than
        ' whatever order the view returns.
        Dim dtDetalleTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim Y As Integer = 1
        Dim Letra As String = "Arial"
        ' Separator rule, printed at size 7 between every block; its length is fixed and is not
        ' measured against the page width.
        Dim L1 As String = "--------------------------------------------------------------------------------------"
        ' Right edge used to right-align the item totals and the ticket total; the payment amounts
        ' below use 245 instead.
        Dim Ancho As Integer = 280

        'Empresa 
        Dim RazonSocial As String = vgLicenciaOtorgadoRazonSocial & "                - RUC: " & vgLicenciaOtorgadoRUC
        ' Trade names of 29 or more characters are printed at size 9 instead of 11, e.g. a
        ' 30-character name gets 9 and a 20-character one gets 11.
        If vgLicenciaOtorgadoNombreFantasia.Length >= 29 Then
            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, Y, 0, True, Letra, FontStyle.Bold, 9, 1)
        Else
            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, Y, 0, True, Letra, FontStyle.Bold, 11, 1)
        End If

        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoDireccion, Y, 0, True, Letra, FontStyle.Regular, 8, 17)
        ImprimirCentrado3NSTAR80(e, "Tel: " & vgConfiguracionesTPV("TelefonoTicket"), Y, 0, True, Letra, FontStyle.Regular, 8, 17)

        ImprimirTexto3NSTAR80(e, L1, Y, 0, True, Letra, 7, FontStyle.Regular, 17)

        ' The header view must return at least one row; on an empty result Rows(0) raises before
        ' anything past the company block is drawn.
        Dim RowTicket As DataRow = dtTicket.Rows(0)

        ImprimirTexto3NSTAR80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(RowTicket("Numero")), Y, 0, True, Letra, 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Fecha: " & RowTicket("Fecha") & "   -   Hora: " & RowTicket("Hora"), Y, 0, True, Letra, 8, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Cliente: " & RowTicket("Cliente"), Y, 0, True, Letra, 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "RUC: " & RowTicket("RUC"), Y, 0, True, Letra, 8, FontStyle.Regular, 17)
        ' The raw state "Pendiente" is expanded to a longer label; any other state is printed as
        ' stored.
        If RowTicket("Estado").ToString = "Pendiente" Then
            ImprimirTexto3NSTAR80(e, "Estado: Pendiente de Cobro", Y, 0, True, Letra, 8, FontStyle.Regular, 17)
        Else
            ImprimirTexto3NSTAR80(e, "Estado: " & RowTicket("Estado"), Y, 0, True, Letra, 8, FontStyle.Regular, 17)
        End If
        ImprimirTexto3NSTAR80(e, L1, Y, 0, True, Letra, 7, FontStyle.Regular, 17)

        ' Reading Rows(0) here means an empty detail table raises an exception even though the
        ' loop below reassigns this variable to each row.
        Dim RowDetalleTicket As DataRow = dtDetalleTicket.Rows(0)

        ImprimirTexto3NSTAR80(e, "Descripcion", Y, 0, True, Letra, 8, FontStyle.Regular, 17)
        ' The column headings are aligned with spaces only, so they line up with the X offsets
        ' used in the loop (90, 150, 200 and Ancho) only for this font and size.
        ImprimirTexto3NSTAR80(e, "Cod. Barra    Cant.      Pr.Unit.         Desc.             Total", Y, 0, True, Letra, 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, L1, Y, 0, True, Letra, 7, FontStyle.Regular, 17)

        For Each RowDetalleTicket In dtDetalleTicket.Rows

            ImprimirTexto3NSTAR80(e, RowDetalleTicket("DescripcionTPV"), Y, 0, True, Letra, 8, FontStyle.Regular, 17)

            ' Codes longer than 8 characters become "*" plus the last 7, e.g. "7891234567890"
            ' prints as "*4567890"; codes of 8 characters or fewer print unchanged.
            Dim CodBarra As String = RowDetalleTicket("CodigoBarra").ToString
            If CodBarra.Length > 8 Then
                CodBarra = "*" & CodBarra.Substring(CodBarra.Length - 7, 7)
            End If

            ' The barcode is drawn with ImprimirTexto, the helper without a FontStyle argument,
            ' while the rest of the row uses the 3NSTAR80 helpers on the same Y.
            ImprimirTexto(e, CodBarra, Y, 0, False, Letra, 8, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoNumero(RowDetalleTicket("Cantidad"), True, 2), Y, 90, False, Letra, 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(RowDetalleTicket("PrecioUnitario"), False), Y, 150, False, Letra, 8, FontStyle.Regular, 17)
            ' The discount is formatted with 2 as its last argument and then given a "%" suffix
            ' before being drawn at X 200.
            Dim Porcentaje As String = CSistema.FormatoNumero(RowDetalleTicket("PorcentajeDescuento"), True, 2)
            Porcentaje = Porcentaje & "%"
            If Porcentaje = "0%" Then
                ImprimirImporte3NSTAR80(e, Porcentaje, Y, 200, False, Letra, 8, FontStyle.Regular, 17)
            Else
                ImprimirImporte3NSTAR80(e, Porcentaje, Y, 200, False, Letra, 8, FontStyle.Regular, 17)
            End If
            ' The line total is the only item column passed True in that argument position, and it
            ' is drawn at the Ancho edge.
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(RowDetalleTicket("Total"), False), Y, Ancho, True, Letra, 8, FontStyle.Regular, 17)

        Next

        ImprimirTexto3NSTAR80(e, L1, Y, 0, True, Letra, 7, FontStyle.Regular, 17)

        ' The label and the amount share one Y: the label is passed False and the amount True in
        ' the same argument position, with the amount at the Ancho edge.
        ImprimirTexto3NSTAR80(e, "TOTAL: ", Y, 5, False, Letra, 8, FontStyle.Bold, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(RowTicket("Total"), False), Y, Ancho, True, Letra, 8, FontStyle.Bold, 17)

        Dim RowFP As DataRow
        For Each RowFP In dtFormaPago.Rows

            ' Each grouped payment row prints its method name followed by ": " on the left and its
            ' formatted amount at X 245.
            Dim MedioPago As String = RowFP("FormaPago").ToString & ": "
            Dim Importe As String = CSistema.FormatoMoneda(RowFP("Importe"), False)

            ImprimirTexto3NSTAR80(e, MedioPago, Y, 5, False, Letra, 8, FontStyle.Regular, 17)

            ImprimirImporte3NSTAR80(e, Importe, Y, 245, False, Letra, 8, FontStyle.Regular, 17)

            ' Apart from what the print helpers do with Y, this explicit step is the only change
            ' to Y in the method, adding one unit after each payment row.
            Y = Y + 1
        Next

        ImprimirTexto3NSTAR80(e, L1, Y, 0, True, Letra, 7, FontStyle.Regular, 17)
        ' DBNull.ToString gives an empty string, so a null observation and an empty one both skip
        ' the line.
        If String.IsNullOrEmpty(RowTicket("Observacion").ToString) Then
        Else
            ImprimirTexto3NSTAR80(e, "Observación: " & RowTicket("Observacion"), Y, 0, True, Letra, 8, FontStyle.Regular, 17)
        End If

        ImprimirTexto3NSTAR80(e, L1, Y, 0, True, Letra, 7, FontStyle.Regular, 17)

        ' The two returns-policy lines are printed only when the licensee's razón social matches
        ' this exact literal; any other value skips them.
        If vgLicenciaOtorgadoRazonSocial = "Comercial Modelo" Then
            ImprimirCentrado3NSTAR80(e, "PASADAS LAS 24 HRS", Y, 0, True, Letra, FontStyle.Regular, 8, 17)
            ImprimirCentrado3NSTAR80(e, "NO SE ACEPTAN DEVOLUCIONES", Y, 0, True, Letra, FontStyle.Regular, 8, 17)
        End If

        ImprimirCentrado3NSTAR80(e, "Comprobante no valido para el IVA", Y, 0, True, Letra, FontStyle.Regular, 8, 17)
        ImprimirCentrado3NSTAR80(e, "### GRACIAS POR SU PREFERENCIA ###", Y, 0, True, Letra, FontStyle.Regular, 8, 17)

        ImprimirTexto3NSTAR80(e, L1, Y, 0, True, Letra, 7, FontStyle.Regular, 17)
        ' An empty string is printed after the final rule, giving one more line below it.
        ImprimirTexto3NSTAR80(e, "", Y, 0, True, Letra, 7, FontStyle.Regular, 17)

    End Sub

    Private Sub TicketReducido2(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        ' Same three queries as TicketSinRazonSocial, with the same filter and ordering.
        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtDetalleTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim Y As Integer = 1
        Dim Letra As String = "Arial"
        ' A longer dash rule than in TicketSinRazonSocial, printed at size 7 the same way.
        Dim L1 As String = "-------------------------------------------------------------------------------------------------"

        'Empresa 
        Dim RazonSocial As String = vgLicenciaOtorgadoRazonSocial & "                - RUC: " & vgLicenciaOtorgadoRUC
        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoNombreFantasia.ToUpper, Y, 0, True, Letra, FontStyle.Bold, 11, 1)
        ' Over 35 characters the name and RUC go on two size-8 lines; otherwise one size-7 line
        ' joins them with a compact " - RUC: " separator.
        If RazonSocial.Length > 35 Then
            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial, Y, 0, True, Letra, FontStyle.Regular, 8, 17)
            ImprimirCentrado3NSTAR80(e, "RUC: " & vgLicenciaOtorgadoRUC, Y, 0, True, Letra, FontStyle.Regular, 8, 17)
        Else
            ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoRazonSocial & " - RUC: " & vgLicenciaOtorgadoRUC, Y, 0, True, Letra, FontStyle.Regular, 7, 17)
        End If
        ImprimirCentrado3NSTAR80(e, vgLicenciaOtorgadoDireccion, Y, 0, True, Letra, FontStyle.Regular, 8, 17)
        ImprimirCentrado3NSTAR80(e, "Tel: " & vgConfiguracionesTPV("TelefonoTicket"), Y, 0, True, Letra, FontStyle.Regular, 8, 17)

        ImprimirTexto3NSTAR80(e, L1, Y, 0, True, Letra, 7, FontStyle.Regular, 17)

        ' As above, the header view must return at least one row.
        Dim RowTicket As DataRow = dtTicket.Rows(0)

        ImprimirTexto3NSTAR80(e, "TICKET NRO: " & CSistema.FormatSeisDigito(RowTicket("Numero")), Y, 0, True, Letra, 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Fecha: " & RowTicket("Fecha") & "   -   Hora: " & RowTicket("Hora"), Y, 0, True, Letra, 8, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Cliente: " & RowTicket("Cliente"), Y, 0, True, Letra, 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "RUC: " & RowTicket("RUC"), Y, 0, True, Letra, 8, FontStyle.Regular, 17)
        If RowTicket("Estado").ToString = "Pendiente" Then
            ImprimirTexto3NSTAR80(e, "Estado: Pendiente de Cobro", Y, 0, True, Letra, 8, FontStyle.Regular, 17)
        Else
            ImprimirTexto3NSTAR80(e, "Estado: " & RowTicket("Estado"), Y, 0, True, Letra, 8, FontStyle.Regular, 17)
        End If
        ImprimirTexto3NSTAR80(e, L1, Y, 0, True, Letra, 7, FontStyle.Regular, 17)

        ' An empty detail result raises here before the loop runs.
        Dim RowDetalleTicket As DataRow = dtDetalleTicket.Rows(0)

        ImprimirTexto3NSTAR80(e, "Descripcion", Y, 0, True, Letra, 8, FontStyle.Regular, 17)
        ' Without a discount column the headings leave a gap where TicketSinRazonSocial prints
        ' "Desc.".
        ImprimirTexto3NSTAR80(e, "Cod. Barra    Cant.      Pr.Unit.                Total", Y, 0, True, Letra, 8, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, L1, Y, 0, True, Letra, 7, FontStyle.Regular, 17)

        For Each RowDetalleTicket In dtDetalleTicket.Rows

            ImprimirTexto3NSTAR80(e, RowDetalleTicket("DescripcionTPV"), Y, 0, True, Letra, 8, FontStyle.Regular, 17)

            Dim CodBarra As String = RowDetalleTicket("CodigoBarra").ToString
            If CodBarra.Length > 8 Then
                CodBarra = "*" & CodBarra.Substring(CodBarra.Length - 7, 7)
            End If

            ImprimirTexto(e, CodBarra, Y, 0, False, Letra, 8, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoNumero(RowDetalleTicket("Cantidad"), True, 2), Y, 90, False, Letra, 8, FontStyle.Regular, 17)
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(RowDetalleTicket("PrecioUnitario"), False), Y, 150, False, Letra, 8, FontStyle.Regular, 17)
            ' Item totals and the ticket total sit at 245 here, the same X as the payment amounts,
            ' so all money columns share one edge.
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(RowDetalleTicket("Total"), False), Y, 245, True, Letra, 8, FontStyle.Regular, 17)

        Next

        ImprimirTexto3NSTAR80(e, L1, Y, 0, True, Letra, 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "TOTAL: ", Y, 5, False, Letra, 8, FontStyle.Bold, 17)
        ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(RowTicket("Total"), False), Y, 245, True, Letra, 8, FontStyle.Bold, 17)

        Dim RowFP As DataRow
        For Each RowFP In dtFormaPago.Rows

            Dim MedioPago As String = RowFP("FormaPago").ToString & ": "
            Dim Importe As String = CSistema.FormatoMoneda(RowFP("Importe"), False)

            ImprimirTexto3NSTAR80(e, MedioPago, Y, 5, False, Letra, 8, FontStyle.Regular, 17)

            ImprimirImporte3NSTAR80(e, Importe, Y, 245, False, Letra, 8, FontStyle.Regular, 17)

            ' One unit of extra spacing after each payment row, as in TicketSinRazonSocial.
            Y = Y + 1
        Next

        ImprimirTexto3NSTAR80(e, L1, Y, 0, True, Letra, 7, FontStyle.Regular, 17)
        If String.IsNullOrEmpty(RowTicket("Observacion").ToString) Then
        Else
            ImprimirTexto3NSTAR80(e, "Observación: " & RowTicket("Observacion"), Y, 0, True, Letra, 8, FontStyle.Regular, 17)
        End If

        ' The method ends on this rule, printing none of the legends or trailing empty line that
        ' TicketSinRazonSocial prints.
        ImprimirTexto3NSTAR80(e, L1, Y, 0, True, Letra, 7, FontStyle.Regular, 17)

    End Sub

#End Region

End Class
