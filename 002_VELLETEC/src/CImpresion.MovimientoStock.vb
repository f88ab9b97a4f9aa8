' Renders printable slips onto the page graphics of a PrintPageEventArgs: the sales ticket of
' TicketFormatoPOS58 and two layouts of a stock movement slip. Each rendering method loads a
' header view and a detail view for the current vgIDEntidad and IDTransaccion. It then reads the
' first header row, prints header lines, prints one or two rows per detail row and ends with a
' footer. The vertical position is a row counter, Linea, that the draw helpers take ByRef: each
' helper draws at y = spacing × Linea and advances Linea only when NuevaLinea is True. Columns
' that share a row are therefore drawn with False, and the last column is drawn with True or
' followed by a manual increment. The shown helpers create and dispose their font objects on every
' call.
Imports System.Drawing.Printing

Partial Public Class CImpresion

    ''' <summary>
    ''' Draws a sales ticket: company header, ticket number, date, customer, a two-row block per
    ''' article, the total, payment lines and a fixed footer. It needs at least one VTicket row and
    ''' at least one VDetalleTicket row, because both tables are indexed at row 0 without a check.
    ''' </summary>
    Private Sub TicketFormatoPOS58(ByVal e As PrintPageEventArgs)


        Dim dtTicket As DataTable
        dtTicket = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim dtDetalleTicket As DataTable
        ' Detail lines are ordered by ID, so articles print in ID order.
        dtDetalleTicket = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)

        Dim dtFormaPago As DataTable
        ' One row per grouped payment form. This table may be empty, and the separator placement
        ' after the payment loop handles that case.
        dtFormaPago = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        'Varibles para Mostrar
        Dim dr As DataRow
        Dim drDet As DataRow

        Dim Linea As Integer
        ' Row counter shared with every draw call. ImprimirTexto58 turns it into y = 12 × Linea,
        ' so row 1 sits at y 12.
        Linea = 1

        Dim Separador As String = "--------------------------------------"
        Dim fuente As String = "Courier New"
        Dim tamaño As Integer = 6
        Dim RazonSocial As String

        'RazonSocial de la Empresa

        RazonSocial = vgLicenciaOtorgadoRazonSocial
        ' The trade name replaces the legal name whenever it is set; an empty value keeps the
        ' legal name.
        If vgLicenciaOtorgadoNombreFantasia <> "" Then
            RazonSocial = vgLicenciaOtorgadoNombreFantasia
        End If

        ImprimirCentrado58(e, RazonSocial, Linea, 0, True, 7, FontStyle.Bold)
        ImprimirCentrado58(e, "RUC: " & vgLicenciaOtorgadoRUC, Linea, 0, True, 7, FontStyle.Bold)
        ImprimirCentrado58(e, vgLicenciaOtorgadoDireccion, Linea, 0, True, 6.5, FontStyle.Bold)


        ' The phone row appears only when the TPV setting is non-empty, so every later row moves
        ' up by one when the setting is absent.
        If vgConfiguracionesTPV("TelefonoTicket") <> "" Then
            ImprimirCentradoTicketing58(e, "TEL: " & vgConfiguracionesTPV("TelefonoTicket"), Linea, 0, True, 7, FontStyle.Bold)
        End If

        ImprimirTexto58(e, Separador, Linea, 0, True, 6.5, FontStyle.Bold)


        ' Header fields come from the first VTicket row. dr keeps pointing at it and is read again
        ' for the grand total after the detail loop.
        dr = dtTicket.Rows(0)
        ImprimirTexto58(e, "TICKET NRO: " & CSistema.FormatSeisDigito(dr("Numero")), Linea, 0, True, 7, FontStyle.Bold)

        ImprimirTexto58(e, "FECHA: " & dr("Fecha") & " -HORA: " & dr("Hora"), Linea, 0, True, 6.5, FontStyle.Bold)

        'Cliente

        Dim cliente As String
        cliente = dr("Cliente").ToString
        Dim NomCliente As String = ""
        Dim NomCliente2 As String = ""
        ' Names over 24 characters are wrapped onto two rows at word boundaries; shorter names
        ' print as a single CLIENTE row.
        If cliente.Length > 24 Then

            Dim arrayPalabras As String()

            ' La función Split se usa para dividir una cadena mediante un criterio. En este caso es el espacio
            arrayPalabras = cliente.Split(" ")

            Dim i As Integer

            ' The first word always stays on row one. A later word joins row one while row one's
            ' length plus the word's length is at most 24; the joining space is not counted. After
            ' the first word that overflows, every remaining word goes to row two. Example:
            ' "DISTRIBUIDORA CENTRAL DEL NORTE SA" gives 13+7=20 and then 21+3=24, so row one is
            ' "DISTRIBUIDORA CENTRAL DEL" (25 characters). Then 25+5=30 sends NORTE, and after it
            ' SA, to row two.
            For i = 0 To arrayPalabras.Length - 1

                If i = 0 Then
                    NomCliente = arrayPalabras(i)
                Else
                    If NomCliente2 <> "" Or NomCliente.Length + arrayPalabras(i).ToString.Length > 24 Then
                        NomCliente2 = NomCliente2 & " " & arrayPalabras(i)
                    Else
                        NomCliente = NomCliente & " " & arrayPalabras(i)
                    End If
                End If

            Next

            ImprimirTexto58(e, "CLIENTE: " & NomCliente, Linea, 0, True, 6.5, FontStyle.Bold)
            ' NomCliente2 starts with a space from the concatenation, so it is trimmed. A long
            ' name with no space that would overflow leaves it empty, and an empty row is printed.
            ImprimirTexto58(e, NomCliente2.Trim, Linea, 0, True, 6.5, FontStyle.Bold)

        Else
            ImprimirTexto58(e, "CLIENTE: " & dr("Cliente"), Linea, 0, True, 6.5, FontStyle.Bold)
        End If

        ImprimirTexto58(e, Separador, Linea, 0, True, 6.5, FontStyle.Bold)

        'Observacion, si existe
        If dr("Observacion").ToString = Nothing Then

        Else
            ' A null field gives an empty string through ToString, and VB compares Nothing as
            ' equal to an empty string. So this row is printed only for a non-empty observation.
            ImprimirTexto58(e, "OBS.: " & dr("Observacion"), Linea, 0, True, 6.5, FontStyle.Bold)
        End If

        ' Throws when the detail table is empty; the For Each below replaces the value anyway.
        drDet = dtDetalleTicket.Rows(0)

        ImprimirTexto58(e, "DESCRIPCION", Linea, 0, True, 6.5, FontStyle.Bold)
        ' These titles describe the second row of each article block: barcode at X 0, quantity at
        ' 75, unit price at 130 and subtotal at 190.
        ImprimirTexto58(e, "COD. BAR. CANT. PR.UNIT. SUBTOTAL", Linea, 0, True, 6.5, FontStyle.Bold)

        ImprimirTexto58(e, Separador, Linea, 0, True, 6.5, FontStyle.Bold)

        Dim CodBarra As String = ""

        ' Each article takes two rows. The description row advances Linea by itself. The value row
        ' is drawn with NuevaLinea False and advanced by the manual increment at the end of the
        ' loop.
        For Each drDet In dtDetalleTicket.Rows

            'Se Imprime la segunda linea con la Nombre del Articulo
            ImprimirTexto58(e, drDet("DescripcionTPV"), Linea, 0, True, 6.5, FontStyle.Bold)

            CodBarra = drDet("CodigoBarra").ToString

            ' A barcode longer than 8 characters keeps only its last 7 behind an asterisk, so
            ' "7801234567890" prints as "*4567890". A barcode of 8 or fewer characters prints
            ' unchanged.
            If CodBarra.Length > 8 Then
                CodBarra = "*" & CodBarra.Substring(CodBarra.Length - 7, 7)
            End If

            'Se Imprime la tercera linea
            ImprimirTexto58(e, CodBarra, Linea, 0, False, 6.5, FontStyle.Bold)

            'Cantidad quitamos los ceros
            ImprimirImporte58(e, CSistema.FormatoNumero(drDet("Cantidad"), True, 2), Linea, 75, False, 6.5, FontStyle.Bold)

            'Precio Unitario
            ImprimirImporte58(e, CSistema.FormatoMoneda(drDet("PrecioUnitario"), False), Linea, 130, False, 6.5, FontStyle.Bold)

            'Total
            ImprimirImporte58(e, CSistema.FormatoMoneda(drDet("Total"), False), Linea, 190, False, 6.5, FontStyle.Bold)

            Linea = Linea + 1

        Next

        ImprimirTexto58(e, Separador, Linea, 0, True, 6.5, FontStyle.Bold)

        ' A single-space row whose only effect is to advance Linea, leaving a blank row before the
        ' total.
        ImprimirTexto58(e, " ", Linea, 5, True, 6.5, FontStyle.Regular)

        ' The TOTAL label and its amount share one row. Both calls use NuevaLinea False, so Linea
        ' is advanced by hand after the amount.
        ImprimirTexto58(e, "TOTAL: ", Linea, 0, False, 7, FontStyle.Bold)

        'Total
        ImprimirImporte58(e, CSistema.FormatoMoneda(dr("Total"), False), Linea, 190, False, 7, FontStyle.Bold)

        Linea = Linea + 1

        Dim drFP As DataRow
        Dim Forma As String
        Dim ImporteFormatoMoneda As String


        For Each drFP In dtFormaPago.Rows
            Forma = drFP("FormaPago").ToString.ToUpper & ": "
            ImporteFormatoMoneda = CSistema.FormatoMoneda(drFP("Importe"), False)
            ' The label call advances Linea, so the amount is drawn at Linea - 1 to land on the
            ' same row. Passing an expression to a ByRef parameter hands over a temporary copy, so
            ' that call cannot move Linea.
            ImprimirTexto58(e, Forma, Linea, 0, True, 6.5, FontStyle.Bold)
            ImprimirImporte58(e, ImporteFormatoMoneda, Linea - 1, 190, False, 6.5, FontStyle.Bold)

            ' Together with the advance from the label call, each payment form uses two rows:
            ' label and amount on one, and a blank row below. Example: after TOTAL on row 20, two
            ' forms print on rows 21 and 23, and Linea ends at 25.
            Linea = Linea + 1
        Next

        ' With no payment rows, the separator goes on the current row. Otherwise it is drawn one
        ' row up, on the blank row left by the last form (row 24 in the example). Because Linea -
        ' 1 is a temporary copy, Linea stays at 25.
        If dtFormaPago.Rows.Count = 0 Then
            ImprimirTexto58(e, Separador, Linea, 0, True, 6.5, FontStyle.Bold)
        Else
            ImprimirTexto58(e, Separador, Linea - 1, 0, True, 6.5, FontStyle.Bold)
        End If

        ImprimirTexto58(e, " ", Linea, 5, True, 6.5, FontStyle.Regular)

        ImprimirCentrado58(e, "Comprobante no valido para el IVA", Linea, 0, True, 6, FontStyle.Bold)

        ImprimirCentrado58(e, "### GRACIAS POR SU PREFERENCIA ###", Linea, 0, True, 6, FontStyle.Bold)

        ImprimirTexto58(e, Separador, Linea, 0, True, 6.5, FontStyle.Bold)


    End Sub

    ''' <summary>
    ''' Stock movement slip drawn with Arial 8 at 17 units per row. The header needs at least one
    ''' row.
    ''' </summary>
    Private Sub MovimientoStockFormato1(ByVal sender As Object, ByVal e As PrintPageEventArgs)

        ' The header comes from VMovimiento and the article lines from VDetalleMovimiento, both
        ' filtered by the current entity and transaction. The detail query has no ORDER BY, so
        ' lines print in whatever order the view returns them.
        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VMovimiento Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim dtDetalleTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleMovimiento Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        'Varibles para Mostrar
        Dim dr As DataRow
        Dim drDet As DataRow

        Dim Linea As Integer
        Linea = 1

        Dim Separador As String = "--------------------------------------"

        ImprimirCentrado(e, vgLicenciaOtorgadoRazonSocial, Linea, 5, True, "Arial", 8)

        dr = dtTicket.Rows(0)
        ImprimirCentrado(e, "MOVIMIENTO DE STOCK : " & CSistema.FormatSeisDigito(dr("Numero")), Linea, 5, True, "Arial", 8)

        ImprimirTexto(e, Separador, Linea, 5, True, "Arial", 8, 17)

        ' An operation name longer than 6 characters is cut to its first 7, so "TRANSFERENCIA"
        ' prints as "TRANSFE". A 7-character name comes out whole from either branch.
        If dr("Operacion").ToString.Length > 6 Then
            ImprimirTexto(e, "Fecha: " & dr("Fecha") & " - Operacion: " & dr("Operacion").ToString.Substring(0, 7), Linea, 5, True, "Arial", 8, 17)
        Else
            ImprimirTexto(e, "Fecha: " & dr("Fecha") & " - Operacion: " & dr("Operacion").ToString, Linea, 5, True, "Arial", 8, 17)
        End If

        ImprimirTexto(e, "Dep. Entrada: " & dr("DepositoEntrada"), Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Dep. Salida: " & dr("DepositoSalida"), Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Comprobante: " & dr("Comprobante") & " - Usuario: " & dr("Usuario"), Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, "Fec. Ope: " & dr("FechaTransaccion"), Linea, 5, True, "Arial", 8, 17)

        ImprimirTexto(e, Separador, Linea, 5, True, "Arial", 8, 17)

        ' This read is guarded, so an empty detail table does not throw here, unlike the header
        ' row read above.
        If dtDetalleTicket.Rows.Count > 0 Then drDet = dtDetalleTicket.Rows(0)

        ' The column titles share one row: description at X 5, barcode at 220 and quantity at 360.
        ' Only the last call advances Linea.
        ImprimirTexto(e, "Descripcion", Linea, 5, False, "Arial", 8, 17)
        ImprimirTexto(e, "Cod. Barra", Linea, 220, False, "Arial", 8, 17)
        ImprimirTexto(e, "Cant.", Linea, 360, True, "Arial", 8, 17)

        ImprimirTexto(e, Separador, Linea, 5, True, "Arial", 8, 17)

        Dim NomArticulo As String
        Dim CodBarraArticulo As String

        For Each drDet In dtDetalleTicket.Rows

            'Se Imprime la segunda linea con la Descripcion del Articulo
            'En caso de que el nombre sea mayor a 20 se acorta
            NomArticulo = drDet("DescripcionTPV")
            ' Descriptions keep their first 20 characters. Barcodes here keep their first 13,
            ' unlike the ticket layout, which keeps the last 7.
            If NomArticulo.Length > 20 Then
                NomArticulo = NomArticulo.Substring(0, 20)
            End If
            ImprimirTexto(e, NomArticulo, Linea, 5, False, "Arial", 8, 17)

            CodBarraArticulo = drDet("CodigoBarra")
            'Se Imprime el codigo de barras del Articulo
            'En caso de que el codigo sea mayor a 13 se acorta
            If CodBarraArticulo.Length > 13 Then
                CodBarraArticulo = CodBarraArticulo.Substring(0, 13)
            End If
            ImprimirTexto(e, CodBarraArticulo, Linea, 220, False, "Arial", 8, 17)

            ' This call is made with NuevaLinea True, and the loop then also adds 1 to Linea by
            ' hand.
            ImprimirImporte(e, CSistema.FormatoNumero(drDet("Cantidad"), True, 2), Linea, 400, True, "Arial", 8, 17)

            Linea = Linea + 1

        Next


        ImprimirTexto(e, Separador, Linea, 5, True, "Arial", 8, 17)

        ImprimirTexto(e, " ", Linea, 5, True, "Arial", 8, 17)

        ImprimirTexto(e, "Registros: ", Linea, 5, False, "Arial", 8, 17)
        ' The record count is the number of detail rows. The signature line that follows is drawn
        ' on this same row at X 240, because this call does not advance Linea.
        ImprimirImporte(e, dtDetalleTicket.Rows.Count, Linea, 130, False, "Arial", 8, 17)

        ImprimirTexto(e, "_________________", Linea, 240, True, "Arial", 8, 17)
        ImprimirTexto(e, "  Recepcion", Linea, 240, True, "Arial", 8, 17)
        ' Six single-space rows plus the manual increment move Linea down seven rows before the
        ' closing separator.
        ImprimirTexto(e, " ", Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Linea, 5, True, "Arial", 8, 17)
        ImprimirTexto(e, " ", Linea, 5, True, "Arial", 8, 17)

        Linea = Linea + 1

        ImprimirTexto(e, Separador, Linea, 5, True, "Arial", 8, 17)

    End Sub


    ''' <summary>
    ''' Draws the stock movement slip with the 3NSTAR80 helpers. Compared with
    ''' MovimientoStockFormato1, it adds the Observacion field as Motivo and a Total per line. It
    ''' likewise needs a VMovimiento row and tolerates an empty detail table.
    ''' </summary>
    Private Sub MovimientoStockFormatoEpsonTMU(ByVal sender As Object, ByVal e As PrintPageEventArgs)

        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VMovimiento Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim dtDetalleTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleMovimiento Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        'Varibles para Mostrar
        Dim dr As DataRow
        Dim drDet As DataRow

        Dim Linea As Integer
        Linea = 1

        Dim Separador As String = "____________________________________________________________________________"

        ' The company name uses a 10-unit spacing, while later rows use 17. y is computed as
        ' spacing × Linea for each call on its own, so row 1 lands at y 10 and row 2 at y 34.
        ImprimirTexto3NSTAR80(e, vgLicenciaOtorgadoRazonSocial, Linea, 45, True, "Arial", 12, FontStyle.Bold, 10)

        dr = dtTicket.Rows(0)
        ImprimirTexto3NSTAR80(e, "MOVIMIENTO DE STOCK : " & CSistema.FormatSeisDigito(dr("Numero")), Linea, 45, True, "Arial", 8, FontStyle.Bold, 17)

        ImprimirTexto3NSTAR80(e, Separador, Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ' Unlike MovimientoStockFormato1, this layout prints the operation name untruncated.
        ImprimirTexto3NSTAR80(e, "Fecha: " & dr("Fecha") & " - Operacion: " & dr("Operacion"), Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Motivo: " & dr("Observacion"), Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Dep. Entrada: " & dr("DepositoEntrada"), Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Dep. Salida: " & dr("DepositoSalida"), Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Comprobante: " & dr("Comprobante") & " - Usuario: " & dr("Usuario"), Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Fec. Ope: " & dr("FechaTransaccion"), Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, Separador, Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        If dtDetalleTicket.Rows.Count > 0 Then drDet = dtDetalleTicket.Rows(0)

        ' Column titles: barcode at X 0, description at 90, quantity at 180 and total at 250. The
        ' row advances only with the Total call.
        ImprimirTexto3NSTAR80(e, "Descripcion", Linea, 90, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Cod. Barra", Linea, 0, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Cant.", Linea, 180, False, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "Total", Linea, 250, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, Separador, Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        For Each drDet In dtDetalleTicket.Rows

            'Se imprime la segunda linea con la Descripcion del Articulo
            Dim DescArticulo As String = drDet("DescripcionTPV")
            ' The description is cut to 20 characters and drawn at X 60. The barcode is shortened
            ' as in the ticket layout: an asterisk plus the last 7 characters when it is longer
            ' than 8.
            If DescArticulo.Length > 20 Then
                DescArticulo = DescArticulo.Substring(0, 20)
            End If

            ImprimirTexto3NSTAR80(e, DescArticulo, Linea, 60, False, "Arial", 7, FontStyle.Regular, 17)

            Dim CodBarras As String = drDet("CodigoBarra").ToString
            If CodBarras.Length > 8 Then
                CodBarras = "*" & CodBarras.Substring(CodBarras.Length - 7, 7)
            End If
            ImprimirTexto3NSTAR80(e, CodBarras, Linea, 0, False, "Arial", 7, FontStyle.Regular, 17)

            'Cantidad quitamos los ceros
            ImprimirImporte3NSTAR80(e, CSistema.FormatoNumero(drDet("Cantidad"), True, 2), Linea, 195, False, "Arial", 7, FontStyle.Regular, 17)

            'Total
            ImprimirImporte3NSTAR80(e, CSistema.FormatoMoneda(drDet("Total"), True), Linea, 280, True, "Arial", 7, FontStyle.Regular, 17)

            ' ImprimirImporte3NSTAR80 already advanced Linea for the Total, so this extra
            ' increment leaves a blank row after every article. Consecutive items therefore print
            ' on rows 12, 14, 16 and so on.
            Linea = Linea + 1

        Next

        ImprimirTexto3NSTAR80(e, Separador, Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        ImprimirTexto3NSTAR80(e, "Registros: ", Linea, 5, False, "Arial", 7, FontStyle.Regular, 17)

        ' The Integer count is converted to a String for the Valor parameter. It is right-aligned
        ' to end at X 60, on the same row as the Registros label.
        ImprimirImporte3NSTAR80(e, dtDetalleTicket.Rows.Count, Linea, 60, True, "Arial", 7, FontStyle.Regular, 17)

        ' Leaves three rows of space before the signature line.
        Linea = Linea + 3

        ImprimirTexto3NSTAR80(e, "_________________", Linea, 140, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, "  Recepcion", Linea, 150, True, "Arial", 7, FontStyle.Regular, 17)
        ImprimirTexto3NSTAR80(e, " ", Linea, 0, True, "Arial", 7, FontStyle.Regular, 17)

        Linea = Linea + 3

        ' The closing separator goes through ImprimirTexto at size 8, not through the 3NSTAR80
        ' helper used for the rest of this slip.
        ImprimirTexto(e, Separador, Linea, 5, True, "Arial", 8, 17)


    End Sub

    ''' <summary>
    ''' Draws one string with its top-left corner at (X, vInterlineado × Linea), always in regular
    ''' style; with the defaults, row 3 is drawn at y 51. Creating a FontFamily from a name that is
    ''' not installed throws ArgumentException.
    ''' </summary>
    Private Sub ImprimirTexto(e As System.Drawing.Printing.PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 5, Optional ByVal NuevaLinea As Boolean = True, Optional ByVal vFuente As String = "Arial", Optional ByVal vTamaño As Integer = 8, Optional ByVal vInterlineado As Integer = 17)

        Dim vFont As New FontFamily(vFuente)
        Dim vY As Integer = vInterlineado
        Dim vEstilo As FontStyle = Drawing.FontStyle.Regular
        Dim Fuente As New System.Drawing.Font(vFont.Name, vTamaño, vEstilo)

        ' New font objects are created on every call, so they are disposed right after drawing.
        e.Graphics.DrawString(Valor, Fuente, Brushes.Black, X, vY * Linea)
        Fuente.Dispose()
        vFont.Dispose()

        ' Callers pass False to place further columns on the same row, and they must then advance
        ' Linea themselves.
        If NuevaLinea = True Then
            Linea = Linea + 1
        End If


    End Sub

    ''' <summary>
    ''' Follows the same drawing rule, but the family is fixed in code and the row spacing is always
    ''' 12, whatever the size; row 5 is at y 60. The size is a Decimal so callers can pass 6.5, and
    ''' it is converted to Single for the Font constructor.
    ''' </summary>
    Private Sub ImprimirTexto58(e As System.Drawing.Printing.PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 0, Optional ByVal NuevaLinea As Boolean = True, Optional ByVal vTamaño As Decimal = 6.5, Optional ByVal vEstilo As FontStyle = Drawing.FontStyle.Regular)

        Dim vFont As New FontFamily("Courier New")
        Dim vY As Integer = 12
        Dim Fuente As New System.Drawing.Font(vFont.Name, CSng(vTamaño), vEstilo)

        e.Graphics.DrawString(Valor, Fuente, Brushes.Black, X, vY * Linea)
        Fuente.Dispose()
        vFont.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' Like ImprimirTexto but takes a FontStyle, so bold rows are possible. The spacing comes with
    ''' each call, so mixing spacings on one slip changes how far apart consecutive rows land.
    ''' </summary>
    Private Sub ImprimirTexto3NSTAR80(e As System.Drawing.Printing.PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 0, Optional ByVal NuevaLinea As Boolean = True, Optional ByVal vFuente As String = "Arial", Optional ByVal vTamaño As Integer = 7, Optional ByVal vEstilo As FontStyle = Drawing.FontStyle.Regular, Optional ByVal vInterlineado As Integer = 17)

        Dim vFont As New FontFamily(vFuente)
        Dim vY As Integer = vInterlineado
        Dim Fuente As New System.Drawing.Font(vFont.Name, vTamaño, vEstilo)

        e.Graphics.DrawString(Valor, Fuente, Brushes.Black, X, vY * Linea)
        Fuente.Dispose()
        vFont.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' The right-aligned counterpart of ImprimirTexto3NSTAR80, used for quantities, totals and
    ''' counts.
    ''' </summary>
    Private Sub ImprimirImporte3NSTAR80(e As System.Drawing.Printing.PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 0, Optional ByVal NuevaLinea As Boolean = True, Optional ByVal vFuente As String = "Arial", Optional ByVal vTamaño As Integer = 7, Optional ByVal vEstilo As FontStyle = Drawing.FontStyle.Regular, Optional ByVal vInterlineado As Integer = 17)

        Dim Font As FontFamily
        Dim Letra As System.Drawing.Font

        Font = New FontFamily(vFuente)
        Dim Y As Integer = vInterlineado
        Letra = New System.Drawing.Font(Font.Name, vTamaño, vEstilo)

        ' StringAlignment.Far with a point origin makes left-to-right text end at X instead of
        ' starting there, so amounts line up on their right edge; for example, line totals end at
        ' X 280.
        Dim stringFormat As New System.Drawing.StringFormat()
        stringFormat.Alignment = System.Drawing.StringAlignment.Far

        e.Graphics.DrawString(Valor, Letra, Brushes.Black, X, Y * Linea, stringFormat)
        stringFormat.Dispose()
        Letra.Dispose()
        Font.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If


    End Sub

    ''' <summary>
    ''' Left-aligned drawing like ImprimirTexto3NSTAR80, with a default family named Ticketing and
    ''' size 9. That family must be installed, or the FontFamily constructor throws.
    ''' </summary>
    Private Sub ImprimirTextoTicketing80(e As System.Drawing.Printing.PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 0, Optional ByVal NuevaLinea As Boolean = True, Optional ByVal vFuente As String = "Ticketing", Optional ByVal vTamaño As Integer = 9, Optional ByVal vEstilo As FontStyle = Drawing.FontStyle.Regular, Optional ByVal vInterlineado As Integer = 17)

        Dim vFont As New FontFamily(vFuente)
        Dim vY As Integer = vInterlineado
        Dim Fuente As New System.Drawing.Font(vFont.Name, vTamaño, vEstilo)

        e.Graphics.DrawString(Valor, Fuente, Brushes.Black, X, vY * Linea)
        Fuente.Dispose()
        vFont.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If

    End Sub

    ''' <summary>
    ''' The right-aligned counterpart of ImprimirTextoTicketing80, using the same Far alignment rule
    ''' as ImprimirImporte3NSTAR80.
    ''' </summary>
    Private Sub ImprimirImporteTicketing80(e As System.Drawing.Printing.PrintPageEventArgs, Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 0, Optional ByVal NuevaLinea As Boolean = True, Optional ByVal vFuente As String = "Ticketing", Optional ByVal vTamaño As Integer = 9, Optional ByVal vEstilo As FontStyle = Drawing.FontStyle.Regular, Optional ByVal vInterlineado As Integer = 17)

        Dim Font As FontFamily
        Dim Letra As System.Drawing.Font

        Font = New FontFamily(vFuente)
        Dim Y As Integer = vInterlineado
        Letra = New System.Drawing.Font(Font.Name, vTamaño, vEstilo)

        Dim stringFormat As New System.Drawing.StringFormat()
        stringFormat.Alignment = System.Drawing.StringAlignment.Far

        e.Graphics.DrawString(Valor, Letra, Brushes.Black, X, Y * Linea, stringFormat)
        stringFormat.Dispose()
        Letra.Dispose()
        Font.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If


    End Sub
End Class
