' Draws three receipt layouts onto a PrintPageEventArgs page: a bar order listing items still
' pending, a REPOSICION list of suggested quantities with cost totals, and a POS58 sales ticket
' with its payment forms. Each layout gets its data, either by querying ticket views for
' vgIDEntidad and the current IDTransaccion or from the class's dtDetalle table, and then draws it
' top to bottom. Vertical position is kept either as a pixel PosY or as a row counter Linea. The
' print helpers receive Linea ByRef, turn it into a y coordinate and advance it. In the three
' POS58 helpers, row y is 12 * Linea and NuevaLinea decides whether a call moves to the next row.
' Several calls with NuevaLinea False, followed by an explicit increment, put columns on one row.
Imports System.Drawing.Printing
Imports System.Drawing.Text

Partial Public Class CImpresionTicket

    ''' <summary>
    ''' Prints a bar order for the current transaction, listing only detail rows with MandarBar = 1
    ''' and ImpresosPendientes above zero. The header shows order number, date, salon, time, ticket
    ''' number and client.
    ''' </summary>
    Private Sub ComandaBarPOS80(ByVal e As PrintPageEventArgs)

        Dim dtDetallePendiente As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion & " And MandarBar= 1 And ImpresosPendientes>0 Order By ID", "", 30, True, True, True)
        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion, "", 30, True, True, True)

        ' Returns before the table query and before drawing anything when no item is pending, so a
        ' transaction with nothing for the bar draws nothing here.
        If dtDetallePendiente.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim dtTicketMesa As DataTable = CSistema.ExecuteToDataTable("Select * From VTicketMesa Where IDEntidad=" & vgIDEntidad & " And IDTransaccion= " & IDTransaccion, "", 30, True, True, True)

        Dim Linea As Integer = 1
        Dim Separador As String = "--------------------------------------------------------------------------------------------------------------"

        ' Date, time, ticket number, client and observation are read from the first pending detail
        ' row. Only the order number comes from the VTicket row.
        Dim regTicket As DataRow = dtDetallePendiente.Rows(0)

        ' Rows(0) requires VTicket to return a row for this transaction, otherwise it throws.
        Dim regTicket2 As DataRow = dtTicket.Rows(0)

        Dim Mesa As String = ""
        Dim SalonMesa As String = ""

        Dim Orden As String = regTicket2("Orden").ToString

        ImprimirCentradoPOS80(e, "ORDEN #: " & CSistema.FormatCincoDigito(regTicket2("Orden")), Linea, , , "Ticketing", FontStyle.Bold, 15, 17)
        Linea = Linea + 1

        ImprimirCentradoPOS80(e, "FECHA: " & regTicket("Fecha"), Linea, , , "Ticketing", FontStyle.Bold, 9, 13)

        ' Mesa and SalonMesa are only filled when VTicketMesa has a row. Otherwise Mesa stays
        ' empty and the salon block below is skipped.
        If dtTicketMesa.Rows.Count > 0 Then
            Dim regTicketMesa As DataRow = dtTicketMesa.Rows(0)
            Mesa = regTicketMesa("Mesa").ToString
            SalonMesa = regTicketMesa("SalonMesa").ToString

        End If

        ' The salon is printed only when a table value exists, followed by an empty centered line
        ' as spacing. The table value itself only serves as the condition.
        If Mesa <> "" Then
            ImprimirCentradoPOS80(e, "" & SalonMesa, Linea, , , "Ticketing", FontStyle.Regular, 9, 13)
            ImprimirCentradoPOS80(e, "" & "", Linea, , , "Ticketing", FontStyle.Regular, 9, 13)
        End If

        ' The time is drawn at size 18 starting at X 85, larger than the rest of the header.
        ImprimirTextoPOS80(e, regTicket("HORA"), Linea, 85, , "Ticketing", 18, 13, FontStyle.Bold)

        ImprimirCentradoPOS80(e, "" & "", Linea, , , "Ticketing", FontStyle.Regular, 9, 13)

        ImprimirCentradoPOS80(e, "NRO. TICKET: " & regTicket("Numero").ToString & "-" & regTicket("IDTerminal").ToString, Linea, , , "Ticketing", FontStyle.Bold, 10, 13)

        ImprimirCentradoPOS80(e, "CLIENTE: " & regTicket("RazonSocial"), Linea, , , "Ticketing", FontStyle.Bold, 8, 13)


        ImprimirTextoPOS80(e, Separador, Linea, 5, , "Ticketing", 8, 13, FontStyle.Regular)

        Dim regDetalle As DataRow = dtDetallePendiente.Rows(0)

        ' The header has two columns, CANT. at the left margin and DESCRIPCION at X 50, the same X
        ' the item descriptions use below.
        ImprimirTextoPOS80(e, "CANT.", Linea, , False, "Ticketing", 9, 13, FontStyle.Bold)
        ImprimirTextoPOS80(e, "DESCRIPCION", Linea, 50, , "Ticketing", 9, 13, FontStyle.Bold)

        ImprimirTextoPOS80(e, Separador, Linea, 5, , "Ticketing", 8, 13, FontStyle.Regular)


        For Each regProducto As DataRow In dtDetallePendiente.Rows
            ' The quantity column shows ImpresosPendientes, passed to CSistema.FormatoNumero with
            ' True and 2.
            ImprimirTextoPOS80(e, CSistema.FormatoNumero(regProducto("ImpresosPendientes"), True, 2), Linea, , False, "Ticketing", 13, 13, FontStyle.Bold)

            Dim Producto As String = regProducto("Descripcion").ToString
            Dim CantCaract As Integer = 25
            ' Descriptions over 25 characters are split once: the first 25 go to one call and all
            ' the rest to a second call at the same X, with no further wrapping. A 40-character
            ' description gives 25 and 15.
            If Producto.Length > CantCaract Then
                ImprimirTextoPOS80(e, Producto.Substring(0, CantCaract), Linea, 50, , "Ticketing", 9, 13, FontStyle.Bold)
                ImprimirTextoPOS80(e, Producto.Substring(CantCaract), Linea, 50, , "Ticketing", 9, 13, FontStyle.Bold)
            Else
                ImprimirTextoPOS80(e, Producto, Linea, 50, , "Ticketing", 9, 13, FontStyle.Bold)
            End If
        Next

        ImprimirTextoPOS80(e, Separador, Linea, 5, , "Ticketing", 8, 13, FontStyle.Regular)

        Dim Observacion As String = regTicket("ObservacionTicket").ToString
        Dim CantCaract2 As Integer = 35
        ' The observation uses the same single split at 35 characters, and the OBS: prefix goes
        ' only on the first piece. An empty observation still prints a bare OBS: line.
        If Observacion.Length > CantCaract2 Then
            ImprimirTextoPOS80(e, "OBS: " & regTicket("ObservacionTicket").Substring(0, CantCaract2), Linea, , , "Ticketing", 8, 13, FontStyle.Regular)
            ImprimirTextoPOS80(e, Observacion.Substring(CantCaract2), Linea, , , "Ticketing", 8, 13, FontStyle.Regular)
        Else

            ImprimirTextoPOS80(e, "OBS: " & regTicket("ObservacionTicket").ToString, Linea, , , "Ticketing", 8, 13, FontStyle.Regular)
        End If
        ImprimirTextoPOS80(e, Separador, Linea, 5, , "Ticketing", 8, 13, FontStyle.Regular)

    End Sub

    ''' <summary>
    ''' Prints a REPOSICION list from the class's dtDetalle table. A header shows
    ''' vgLicenciaOtorgadoNombreFantasia, the current date and time and vgUsuario. Then comes one
    ''' row per item with Sugerido, a short code, a truncated product name and unit cost. Three
    ''' totals close the list.
    ''' </summary>
    Private Sub CompraSugeridaPOS80(ByVal e As PrintPageEventArgs)

        'declaramos las fuentes
        Dim FuenteTexto As New Font("Ticketing", 10, FontStyle.Regular)
        Dim FuenteTextoSmall As New Font("Ticketing", 7, FontStyle.Regular)
        Dim FuenteTituloNegrita As New Font("Ticketing", 10, FontStyle.Bold)
        Dim FontBrush As New SolidBrush(Color.Black)

        Dim TotalCantidad As Integer
        Dim TotalArticulos As Integer
        Dim Total As Decimal
        Dim Linea As Integer

        'Creamos variables para la posicion de la impresion
        Dim PosY As Integer = 0

        ' Gives 37 characters, the width of every dash and equals separator in this layout.
        Dim TamañoSeparador As Integer = 49 - 12
        Dim FechaImpresion As String
        Dim HoraImpresion As String
        Dim Titulo As String
        Dim Usuario As String

        'Nombre de la Empresa
        Titulo = vgLicenciaOtorgadoNombreFantasia

        'Fecha, Hora
        FechaImpresion = Now.ToShortDateString
        HoraImpresion = Now.ToShortTimeString

        Usuario = vgUsuario

        'Titulos
        e.Graphics.DrawString(Titulo, FuenteTituloNegrita, FontBrush, 5, PosY)
        ' Header lines are drawn directly with DrawString at pixel positions, with PosY stepping
        ' 20 per line.
        PosY = PosY + 20

        'Titulo de la Auditoria
        e.Graphics.DrawString("REPOSICION", FuenteTexto, FontBrush, 0, PosY)
        PosY = PosY + 20

        e.Graphics.DrawString("FECHA: " & FechaImpresion & " HORA: " & HoraImpresion, FuenteTextoSmall, FontBrush, 0, PosY)
        PosY = PosY + 20

        'Usuario
        e.Graphics.DrawString("USUARIO: " & Usuario, FuenteTextoSmall, FontBrush, 0, PosY)
        PosY = PosY + 20

        'Separador
        e.Graphics.DrawString(New String("-"c, TamañoSeparador), FuenteTexto, FontBrush, 0, PosY)
        PosY = PosY + 20

        'Titulos 2da parte
        e.Graphics.DrawString("CANT.", FuenteTextoSmall, FontBrush, 0, PosY)
        e.Graphics.DrawString("COD.", FuenteTextoSmall, FontBrush, 38, PosY)
        e.Graphics.DrawString("DESC.", FuenteTextoSmall, FontBrush, 80, PosY)
        e.Graphics.DrawString("COSTO UNI.", FuenteTextoSmall, FontBrush, 230, PosY)
        PosY = PosY + 20

        'Separador
        e.Graphics.DrawString(New String("-"c, TamañoSeparador), FuenteTexto, FontBrush, 0, PosY)
        PosY = PosY + 20

        'Inicializamos el total
        TotalCantidad = 0
        TotalArticulos = 0

        'Inicializamos la posicion de la linea
        PosY = PosY + 20
        ' After the header PosY is 160: seven steps of 20 plus the one above. Linea therefore
        ' starts at 160 / 20 = 8, the row index the Matricial80 helpers receive. PosY keeps pace
        ' at 17 pixels per item for the separator after the loop.
        Linea = CInt(PosY / 20)

        Dim AnchoCantidad As Integer = 7

        Dim Cantidad As String
        Dim CodigoBarra As String
        Dim Precio As String
        Dim Producto As String


        'Detalle
        'Recorremos todos los items que tenemos en el Detalle
        For Each oRow As DataRow In dtDetalle.Rows

            ' CInt rounds Sugerido for display, with halves going to the even number, so 2.5 shows
            ' as 2.
            Cantidad = CInt(oRow("Sugerido")).ToString("N0")
            CodigoBarra = oRow("CodigoBarra").ToString
            ' Falls back to Referencia when there is no barcode. Then only the last six characters
            ' are kept behind a *, so 7891234567890 prints as *567890.
            If CodigoBarra = "" Then CodigoBarra = oRow("Referencia").ToString
            If CodigoBarra.Length > 6 Then CodigoBarra = "*" & CodigoBarra.Substring(CodigoBarra.Length - 6)
            Producto = oRow("Producto").ToString
            ' Names over 27 characters are cut to 27 and marked with a trailing hyphen, 28
            ' characters in all.
            If Producto.Length > 27 Then Producto = Producto.Substring(0, 27) & "-"

            Dim nPrecio As Double
            nPrecio = CDbl(oRow("Costo Uni."))
            ' The cost is shown without decimals through N0 formatting.
            Precio = nPrecio.ToString("N0")

            'Cantidad
            ImprimirImporteMatricial80(e, Cantidad, Linea, 20, False, "Arial", AnchoCantidad, FontStyle.Regular, 17)

            'Codigo
            ImprimirTextoMatricial80(e, CodigoBarra, Linea, 25, False, "Arial", AnchoCantidad, 17, FontStyle.Regular)

            'Producto
            ImprimirTextoMatricial80(e, Producto, Linea, 70, False, "Arial", AnchoCantidad, 17, FontStyle.Regular)

            'Precio
            ImprimirImporteMatricial80(e, Precio, Linea, 290, False, "Arial", AnchoCantidad, FontStyle.Regular, 17)

            'linea
            PosY = PosY + 17
            Linea = Linea + 1

            ' TotalCantidad adds the same CInt-rounded Sugerido shown on each row. TotalArticulos
            ' counts rows, so two rows of the same product count twice.
            TotalCantidad = TotalCantidad + CInt(oRow("Sugerido"))
            TotalArticulos = TotalArticulos + 1

        Next

        'Separador
        e.Graphics.DrawString(New String("-"c, TamañoSeparador), FuenteTexto, FontBrush, 0, PosY)
        PosY = PosY + 20

        'Total
        Linea = CInt(PosY / 17)
        ' Multiplies the Decimal Sugerido, not the rounded display value, by Costo Uni. read
        ' through Field(Of Decimal), which needs that column to hold Decimal values. An empty
        ' table sums to 0.
        Total = dtDetalle.AsEnumerable().Sum(Function(x) CDec(x("Sugerido")) * x.Field(Of Decimal)("Costo Uni."))
        ' Each label is drawn at pixel PosY while its figure is placed by Linea. Both advance once
        ' per total line, PosY by 20 and Linea by 1.
        e.Graphics.DrawString("TOTAL: ", FuenteTituloNegrita, FontBrush, 0, PosY)
        ImprimirImporteMatricial80(e, Total.ToString("N0"), Linea, 290, False, "Arial", 8, FontStyle.Bold, 17)
        PosY = PosY + 20
        Linea = Linea + 1

        'Total de Articulos
        e.Graphics.DrawString("TOTAL ARTÍCULOS DIF: ", FuenteTextoSmall, FontBrush, 0, PosY)
        ImprimirImporteMatricial80(e, TotalArticulos.ToString, Linea, 290, False, "Arial", 8, FontStyle.Bold, 17)
        PosY = PosY + 20
        Linea = Linea + 1

        'Total de Cantidad
        e.Graphics.DrawString("TOTAL CANTIDAD: ", FuenteTextoSmall, FontBrush, 0, PosY)
        ImprimirImporteMatricial80(e, TotalCantidad.ToString("N0"), Linea, 290, False, "Arial", 8, FontStyle.Bold, 17)
        PosY = PosY + 20
        Linea = Linea + 1

        'Separador
        e.Graphics.DrawString(New String("="c, TamañoSeparador), FuenteTexto, FontBrush, 0, PosY)
        PosY = PosY + 20

        ' Fonts and brush are created on every call and released here at the end.
        FuenteTexto.Dispose()
        FuenteTextoSmall.Dispose()
        FuenteTituloNegrita.Dispose()
        FontBrush.Dispose()

    End Sub

    ''' <summary>
    ''' Draws a right-aligned value on row y = 12 * Linea. With StringAlignment.Far and a point
    ''' origin the text ends at X, so X is the right edge of the column. Linea advances by one only
    ''' when NuevaLinea is True.
    ''' </summary>
    Private Sub ImprimirImportePOS58(ByVal e As PrintPageEventArgs, ByVal Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 0, Optional ByVal NuevaLinea As Boolean = True, Optional ByVal vTamaño As Decimal = 7, Optional ByVal vEstilo As FontStyle = FontStyle.Regular)

        Dim Fuente As New FontFamily("Ticketing")
        Dim tm As Integer = 12
        Dim Estilo As FontStyle = vEstilo
        Dim FuenteTexto As New Font(Fuente.Name, System.Convert.ToSingle(vTamaño), Estilo)
        Dim Alienacion As New StringFormat()
        Alienacion.Alignment = StringAlignment.Far
        e.Graphics.DrawString(Valor, FuenteTexto, Brushes.Black, X, (tm * Linea), Alienacion)
        Alienacion.Dispose()
        FuenteTexto.Dispose()
        Fuente.Dispose()


        If NuevaLinea = True Then
            Linea = Linea + 1
        End If
    End Sub

    ''' <summary>
    ''' Cuts the text to 35 characters and centers it horizontally on x = 90, on row y = 12 * Linea.
    ''' A 40-character line keeps its first 35.
    ''' </summary>
    Private Sub ImprimirCentradoPOS58(ByVal e As PrintPageEventArgs, ByVal Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 0, Optional ByVal NuevaLinea As Boolean = True, Optional ByVal vTamaño As Decimal = 7, Optional ByVal vEstilo As FontStyle = FontStyle.Regular)

        Dim Fuente As New FontFamily("Ticketing")
        Dim tm As Integer = 12
        Dim Estilo As FontStyle = vEstilo
        Dim FuenteTextoCentrado As New Font(Fuente.Name, System.Convert.ToSingle(vTamaño), Estilo)
        Dim Alienacion As New StringFormat()
        Alienacion.Alignment = StringAlignment.Center
        Alienacion.Trimming = StringTrimming.EllipsisWord

        If Valor.Length > 35 Then
            Valor = Valor.Substring(0, 35)

        End If

        e.Graphics.DrawString(Valor, FuenteTextoCentrado, Brushes.Black, 90, (tm * Linea), Alienacion)
        Alienacion.Dispose()
        FuenteTextoCentrado.Dispose()
        Fuente.Dispose()
        If NuevaLinea = True Then
            Linea = Linea + 1
        End If
    End Sub

    ''' <summary>
    ''' Left-aligned counterpart of the amount helper: text starts at X on row 12 * Linea. It serves
    ''' labels and the first column of rows whose other columns follow with NuevaLinea False.
    ''' </summary>
    Private Sub ImprimirTextoPOS58(ByVal e As PrintPageEventArgs, ByVal Valor As String, ByRef Linea As Integer, Optional ByVal X As Integer = 0, Optional ByVal NuevaLinea As Boolean = True, Optional ByVal vTamaño As Decimal = 7, Optional ByVal vEstilo As FontStyle = FontStyle.Regular)

        Dim Fuente As New FontFamily("Ticketing")
        Dim tm As Integer = 12
        Dim Estilo As FontStyle = vEstilo
        Dim FuenteTexto As New Font(Fuente.Name, System.Convert.ToSingle(vTamaño), Estilo)

        e.Graphics.DrawString(Valor, FuenteTexto, Brushes.Black, X, (tm * Linea))
        FuenteTexto.Dispose()
        Fuente.Dispose()

        If NuevaLinea = True Then
            Linea = Linea + 1
        End If
    End Sub

    ''' <summary>
    ''' Prints the sales ticket: license header, optional phone, number, date and time, client,
    ''' observation and state. Then come two rows per detail item, the total, each grouped payment
    ''' form and fixed footer lines. Rows(0) below requires a VTicket row for the transaction.
    ''' </summary>
    Private Sub TicketPOS58(ByVal e As PrintPageEventArgs)


        Dim dtTicket As DataTable = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)
        Dim dtDetalle As DataTable = CSistema.ExecuteToDataTable("Select * From VDetalleTicket Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID", "", 30, True, True, True)
        Dim dtFormaPago As DataTable = CSistema.ExecuteToDataTable("Select * From VFormaPagoAgrupado Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion, "", 30, True, True, True)

        Dim Linea As Integer = 1
        Dim Separador As String = "-----------------------------------------------------------------"

        Dim rzForsSoc As String = vgLicenciaOtorgadoRazonSocial
        ' The fantasy name replaces the legal name in the header whenever it is not empty.
        If vgLicenciaOtorgadoNombreFantasia <> "" Then rzForsSoc = vgLicenciaOtorgadoNombreFantasia

        ImprimirCentradoPOS58(e, rzForsSoc, Linea, , True, 8, FontStyle.Bold)
        ImprimirCentradoPOS58(e, "RUC: " & vgLicenciaOtorgadoRUC, Linea, , True, 7, FontStyle.Bold)
        ImprimirCentradoPOS58(e, vgLicenciaOtorgadoDireccion, Linea, , True, 7, FontStyle.Bold)

        ' The phone line is printed only when the TelefonoTicket setting is not empty.
        If vgConfiguracionesTPV("TelefonoTicket") <> "" Then ImprimirCentradoPOS58(e, "TEL: " & vgConfiguracionesTPV("TelefonoTicket"), Linea, , True, 7, FontStyle.Bold)

        ImprimirCentradoPOS58(e, Separador, Linea, , True, 7, FontStyle.Regular)

        Dim regTicket As DataRow = dtTicket.Rows(0)

        ImprimirTextoPOS58(e, "TICKET NRO: " & CSistema.FormatSeisDigito(regTicket("Numero")), Linea, , True, 7, FontStyle.Bold)

        'Fecha y Hora
        ImprimirTextoPOS58(e, "FECHA: " & regTicket("Fecha") & " -" & "HORA: " & regTicket("Hora"), Linea, , True, 7, FontStyle.Regular)

        Dim Cliente As String = regTicket("Cliente").ToString

        Dim NombreCliente As String = ""
        Dim NombreCliente2 As String = ""
        ' Clients over 24 characters are split word by word. A word joins the first line while
        ' that line's length plus the word's length is at most 24, the space not counted,
        ' otherwise it goes to the second line. ALMACEN CENTRAL DEL NORTE SA gives ALMACEN CENTRAL
        ' DEL NORTE (25 characters) and SA. A later short word can still join the first line after
        ' a longer one moved down.
        If Cliente.Length > 24 Then

            Dim Palabras() As String = Cliente.Split(" "c)
            Dim ii As Integer

            For ii = 0 To Palabras.Length - 1

                If ii = 0 Then
                    NombreCliente = Palabras(ii)

                Else

                    If NombreCliente.Length + Palabras(ii).ToString.Length <= 24 Then
                        NombreCliente = NombreCliente & " " & Palabras(ii)
                    Else
                        NombreCliente2 = NombreCliente2 & " " & Palabras(ii)
                    End If

                End If

            Next

            ImprimirTextoPOS58(e, "CLIENTE: " & NombreCliente, Linea, , True, 7, FontStyle.Regular)
            ' NombreCliente2 starts with a space from the concatenation, removed by Trim. If every
            ' word fit, an empty second line is still printed.
            ImprimirTextoPOS58(e, NombreCliente2.Trim, Linea, , True, 7, FontStyle.Regular)
        Else
            ImprimirTextoPOS58(e, "CLIENTE: " & regTicket("Cliente"), Linea, , True, 7, FontStyle.Regular)
        End If

        ' The observation line appears only when the field is not empty, in a smaller size 6 font.
        If regTicket("Observacion").ToString = "" Then

        Else
            ImprimirTextoPOS58(e, "OBS.: " & regTicket("Observacion"), Linea, , , 6, FontStyle.Regular)
        End If

        ' The state Pendiente is printed as Pendiente de Cobro. Any other state prints as stored.
        If regTicket("Estado").ToString = "Pendiente" Then
            ImprimirTextoPOS58(e, "Pendiente de Cobro", Linea, , , 7, FontStyle.Regular)
        Else
            ImprimirTextoPOS58(e, regTicket("Estado"), Linea, , , 7, FontStyle.Regular)
        End If

        ImprimirTextoPOS58(e, Separador, Linea, , , 7, FontStyle.Regular)

        Dim regTicket2 As DataRow = If(dtDetalle.Rows.Count > 0, dtDetalle.Rows(0), Nothing)

        ' The column header spans two rows, matching the item layout: description on one row, then
        ' code, quantity, unit price and subtotal.
        ImprimirTextoPOS58(e, "DESCRIPCION", Linea, , , 7, FontStyle.Bold)
        ImprimirTextoPOS58(e, "COD. BAR.   CANT.   PR.UNIT.    SUBTOTAL", Linea, , , 7, FontStyle.Bold)

        ImprimirTextoPOS58(e, Separador, Linea, , , 7, FontStyle.Regular)

        Dim CodigoBarra As String = ""

        For Each oRow As DataRow In dtDetalle.Rows

            ImprimirTextoPOS58(e, oRow("DescripcionTPV"), Linea, , , 7, FontStyle.Regular)

            CodigoBarra = oRow("CodigoBarra").ToString
            If CodigoBarra = "" Then CodigoBarra = oRow("Referencia").ToString
            ' Codes over 8 characters keep their last 7 behind a *, so 7891234567890 prints as
            ' *4567890. Codes of exactly 8 print whole.
            If CodigoBarra.Length > 8 Then CodigoBarra = "*" & CodigoBarra.Substring(CodigoBarra.Length - 7, 7)

            ' The code starts the item's second row with NuevaLinea False. The three amounts are
            ' right-aligned at X 75, 130 and 190 on the same row, and Linea advances once
            ' afterwards.
            ImprimirTextoPOS58(e, CodigoBarra, Linea, , False, 7, FontStyle.Regular)

            ImprimirImportePOS58(e, CSistema.FormatoNumero(oRow("Cantidad"), True, 2), Linea, 75, False, 7, FontStyle.Regular)
            ImprimirImportePOS58(e, CSistema.FormatoMoneda(oRow("PrecioUnitario"), False), Linea, 130, False, 7, FontStyle.Regular)
            ImprimirImportePOS58(e, CSistema.FormatoMoneda(oRow("Total"), False), Linea, 190, False, 7, FontStyle.Regular)

            Linea = Linea + 1
        Next

        ' The separator keeps the row, and the blank string drawn next on that same row is what
        ' moves Linea past it.
        ImprimirTextoPOS58(e, Separador, Linea, , False, 7, FontStyle.Regular)

        ImprimirTextoPOS58(e, " ", Linea, 5, , 7, FontStyle.Regular)

        ' Label and amount share one row, advanced by hand afterwards.
        ImprimirTextoPOS58(e, "TOTAL: ", Linea, , False, 8, FontStyle.Bold)
        ImprimirImportePOS58(e, CSistema.FormatoMoneda(regTicket("Total"), False), Linea, 190, False, 8, FontStyle.Bold)

        Linea = Linea + 1


        'FORMAS DE PAGO
        For Each nRow As DataRow In dtFormaPago.Rows

            ' The payment form is upper-cased with a colon added, so efectivo becomes EFECTIVO: .
            Dim FormaPago As String = nRow("FormaPago").ToString.ToUpper & ": "

            Dim Efectivo As String = CSistema.FormatoMoneda(nRow("Importe"), False)

            ' The label call advances Linea, so the amount is drawn at Linea - 1, the label's row.
            ' Because Linea - 1 is an expression, the ByRef parameter cannot change Linea. The
            ' increment below then leaves an empty row after each payment.
            ImprimirTextoPOS58(e, FormaPago, Linea, , , 7, FontStyle.Regular)
            ImprimirImportePOS58(e, Efectivo, Linea - 1, 190, False, 7, FontStyle.Regular)

            Linea = Linea + 1

        Next

        ' With payments, the separator goes on Linea - 1, the empty row after the last payment,
        ' without advancing Linea. With none, it is drawn on the current row and advances it.
        If dtFormaPago.Rows.Count = 0 Then
            ImprimirTextoPOS58(e, Separador, Linea, , , 7, FontStyle.Regular)
        Else
            ImprimirTextoPOS58(e, Separador, Linea - 1, , , 7, FontStyle.Regular)
        End If
        ' Each footer line is centered on its own row, and Linea advances after each.
        ImprimirCentradoPOS58(e, "Comprobante no valido para el IVA", Linea, 5, , 7, FontStyle.Regular)

        ImprimirCentradoPOS58(e, "### GRACIAS POR SU PREFERENCIA ###", Linea, , , 7, FontStyle.Regular)

        ImprimirTextoPOS58(e, Separador, Linea, 5, , 7, FontStyle.Regular)

    End Sub

End Class
