Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Globalization
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' The electronic document (DE) of a sale or credit note with an electronic stamp.
''' GenerarArchivo builds it from the database (VVenta / VDetalleVenta or VNotaCredito /
''' VDetalleNotaCredito, the customer, the point of issue and the entity), writes it as a JSON file
''' and keeps it in DocumentoElectronico. EnviarDE and the other requests go as JSON to the
''' e-invoicing service at DEURLBase with DEToken (vgConfiguracionesTPV); every answer is kept with
''' the document, whose state (DEEnviado, DEAprobado, CDC ...) frmFacturacionElectronica lists.
''' KuDE prints or previews the document's printed form.
''' </summary>
Public Class CDE

    Enum ENUMKudeOperacion
        Imprimir
        Visualizar
    End Enum

    Dim CSistema As New CSistema

    Property IDTransaccion As Integer
    ''' <summary>Owner of the print dialog and of the preview.</summary>
    Property FormPadre As Form
    ''' <summary>The last answer of the service (or why there was none).</summary>
    Property Mensaje As String = ""

    ' The KuDE being printed, its stored row and the first item of the next page.
    Dim Documento As JObject
    Dim Registro As DataRow
    Dim ItemSiguiente As Integer

#Region "Generar"

    Sub GenerarArchivo()

        Dim DE As JObject = Construir()
        If DE Is Nothing Then
            Exit Sub
        End If

        Dim Texto As String = DE.ToString(Formatting.Indented)
        Dim Comprobante As String = DE("establecimiento").ToString & "-" & DE("punto").ToString & "-" & DE("numero").ToString

        If Guardar("GENERAR", "@Documento", DE("documento").ToString, "@Comprobante", Comprobante,
                   "@Fecha", CSistema.FormatoFechaBaseDatos(CDate(DE("fecha")), True, True),
                   "@RazonSocial", DE("receptor")("razonSocial").ToString,
                   "@Total", CDec(DE("totales")("total")).ToString(CultureInfo.InvariantCulture), "@Archivo", Texto) Then
            Escribir(DE("documento").ToString, Comprobante, Texto)
        End If

    End Sub

    ''' <summary>
    ''' The document of the transaction, read from the sale's or the credit note's views; Nothing
    ''' (with Mensaje) when it is neither.
    ''' </summary>
    Private Function Construir() As JObject

        Dim Tipo As Integer = 1
        Dim Nombre As String = "FACTURA"
        Dim VistaDetalle As String = "VDetalleVenta"
        Dim Cabecera As DataRow = Fila("VVenta")

        If Cabecera Is Nothing Then
            Tipo = 5
            Nombre = "NOTA DE CREDITO"
            VistaDetalle = "VDetalleNotaCredito"
            Cabecera = Fila("VNotaCredito")
        End If

        If Cabecera Is Nothing Then
            Mensaje = "No se encontro la factura o nota de credito " & IDTransaccion & "!"
            Return Nothing
        End If

        Dim Punto As DataRow = Fila("VPuntoExpedicion", "ID", Campo(Cabecera, "IDPuntoExpedicion"))
        Dim Entidad As DataRow = Fila("VEntidad", "IDEntidad", vgIDEntidad)
        Dim Cliente As DataRow = Fila("VCliente", "ID", Campo(Cabecera, "IDCliente"))

        If Punto Is Nothing Or Entidad Is Nothing Then
            Mensaje = "No se encontro el punto de expedicion o la entidad del documento!"
            Return Nothing
        End If

        ' 001-003-0000012, or the point's references and the number alone.
        Dim Partes() As String = Campo(Cabecera, "Comprobante", "NroComprobante").Split("-"c)
        If Partes.Length <> 3 Then
            Partes = {Campo(Punto, "ReferenciaSucursal"), Campo(Punto, "ReferenciaPunto"), Campo(Cabecera, "Numero", "NroComprobante")}
        End If

        Dim DE As New JObject
        DE("tipoDocumento") = Tipo
        DE("documento") = Nombre
        DE("timbrado") = If(Campo(Cabecera, "Timbrado") <> "", Campo(Cabecera, "Timbrado"), Campo(Punto, "Timbrado"))
        DE("inicioVigencia") = CDate(Punto("InicioVigencia")).ToString("yyyy-MM-dd")
        DE("establecimiento") = Val(Partes(0)).ToString("000")
        DE("punto") = Val(Partes(1)).ToString("000")
        DE("numero") = Val(Partes(2)).ToString("0000000")
        DE("fecha") = CDate(Campo(Cabecera, "FechaEmision", "FechaTransaccion", "Fecha")).ToString("yyyy-MM-ddTHH:mm:ss")
        DE("condicion") = If(Campo(Cabecera, "Credito") = "True", "CREDITO", "CONTADO")
        DE("moneda") = "PYG"

        DE("emisor") = New JObject From {
            {"ruc", Campo(Entidad, "RUC")}, {"razonSocial", Campo(Entidad, "RazonSocial")},
            {"nombreFantasia", Campo(Entidad, "NombreFantasia")}, {"direccion", If(Campo(Punto, "Direccion") <> "", Campo(Punto, "Direccion"), Campo(Entidad, "Direccion"))},
            {"telefono", Campo(Entidad, "Telefono")}, {"actividadEconomica", vgConfiguracionesTPV("ActividadEconomica").ToString}}

        ' The document's own customer data first, then the customer's record.
        DE("receptor") = New JObject From {
            {"ruc", Dato(Cabecera, Cliente, "RUC")}, {"razonSocial", Dato(Cabecera, Cliente, "Cliente", "RazonSocial")},
            {"direccion", Dato(Cabecera, Cliente, "Direccion")}, {"telefono", Dato(Cabecera, Cliente, "Telefono")},
            {"email", Dato(Cabecera, Cliente, "Email")}}

        ' Items; the tax rate of each follows from its tax and its total.
        Dim Items As New JArray
        Dim Totales As New Dictionary(Of Integer, Decimal()) From {{0, {0D, 0D}}, {5, {0D, 0D}}, {10, {0D, 0D}}}

        For Each Linea As DataRow In Tabla(VistaDetalle, "IDTransaccion", IDTransaccion, "ID").Rows

            Dim Cantidad As Decimal = Numero(Linea, "Cantidad")
            Dim Total As Decimal = Numero(Linea, "Total")
            Dim IVA As Decimal = Numero(Linea, "TotalImpuesto")
            Dim Precio As Decimal = Numero(Linea, "PrecioUnitario", "P. Uni.", "Precio")
            If Precio = 0 And Cantidad <> 0 Then Precio = Math.Round(Total / Cantidad, 2)
            Dim Tasa As Integer = If(IVA = 0 Or Total = IVA, 0, If(IVA / (Total - IVA) > 0.075D, 10, 5))

            Items.Add(New JObject From {
                {"codigo", Campo(Linea, "CodigoBarra", "Referencia", "Codigo", "IDProducto")},
                {"descripcion", Campo(Linea, "Producto", "Descripcion")}, {"cantidad", Cantidad},
                {"precioUnitario", Precio}, {"descuento", Math.Max(0, Math.Round(Cantidad * Precio - Total, 2))},
                {"total", Total}, {"iva", Tasa}, {"totalIVA", IVA}})

            Totales(Tasa)(0) += Total
            Totales(Tasa)(1) += IVA

        Next

        DE("items") = Items
        DE("totales") = New JObject From {
            {"exenta", Totales(0)(0)}, {"total5", Totales(5)(0)}, {"iva5", Totales(5)(1)},
            {"total10", Totales(10)(0)}, {"iva10", Totales(10)(1)}, {"totalIVA", Totales(5)(1) + Totales(10)(1)},
            {"total", Totales(0)(0) + Totales(5)(0) + Totales(10)(0)}}

        ' A credit note names the invoice it corrects (and its code, when it is electronic).
        If Tipo = 5 Then
            Dim Factura As DataRow = Nothing
            If IsNumeric(Campo(Cabecera, "IDTransaccionVenta")) Then
                Factura = Fila("VDEComprobante", "IDTransaccion", Campo(Cabecera, "IDTransaccionVenta"))
            End If
            DE("documentoAsociado") = New JObject From {
                {"comprobante", Campo(Cabecera, "Factura")}, {"fecha", Campo(Cabecera, "FacturaFecha")},
                {"cdc", If(Factura Is Nothing, "", Factura("CDC").ToString)}}
        End If

        Return DE

    End Function

    ''' <summary>
    ''' Writes the document to the program's DocumentosElectronicos folder and returns the file's path.
    ''' </summary>
    Private Function Escribir(Nombre As String, Comprobante As String, Texto As String) As String

        Dim Carpeta As String = VGCarpetaAplicacion & "\DocumentosElectronicos\"
        Directory.CreateDirectory(Carpeta)
        Dim Archivo As String = Carpeta & Nombre.Replace(" ", "") & "_" & Comprobante & ".json"
        File.WriteAllText(Archivo, Texto, New UTF8Encoding(False))
        Return Archivo

    End Function

#End Region

#Region "Servicio"

    ''' <summary>
    ''' Sends the document (generated first, and again after a rejection) and keeps the service's
    ''' answer. True when the service approved it.
    ''' </summary>
    Function EnviarDE(MostrarMensaje As Boolean) As Boolean

        Dim Estado As DataRow = Fila("VDEComprobante")
        If Estado Is Nothing OrElse CBool(Estado("DERechazado")) = True Then
            GenerarArchivo()
            Estado = Fila("VDEComprobante")
        End If

        Dim Aprobado As Boolean = False

        If Estado Is Nothing Then
            ' Mensaje says why it wasn't generated.
        ElseIf CBool(Estado("DEInutilizado")) = True Then
            Mensaje = "El numero del documento fue inutilizado!"
        ElseIf CBool(Estado("DEAprobado")) = True Then
            Mensaje = "El documento ya fue aprobado!"
            Aprobado = True
        Else
            Aprobado = Registrar("ENVIO", Solicitar("enviar", Leer(Estado("Archivo").ToString)))
        End If

        If MostrarMensaje = True Then
            Avisar(Aprobado)
        End If

        Return Aprobado

    End Function

    Sub ConsultarEstado()

        Dim Cuerpo As JObject = Identificacion()
        If Cuerpo Is Nothing Then
            Avisar(False)
            Exit Sub
        End If

        Avisar(Registrar("CONSULTA", Solicitar("consultar", Cuerpo)))

    End Sub

    ''' <summary>
    ''' Cancels an approved document; it is then voided in the system too.
    ''' </summary>
    Sub Anular(Motivo As String)

        Dim Cuerpo As JObject = Identificacion(True)
        If Cuerpo Is Nothing Then
            Avisar(False)
            Exit Sub
        End If

        Cuerpo("motivo") = Motivo
        Dim Procesado As Boolean = Registrar("CANCELACION", Solicitar("cancelar", Cuerpo))
        If Procesado = True Then
            AnularDocumento(Motivo)
        End If
        Avisar(Procesado)

    End Sub

    ''' <summary>
    ''' Voids the number range of a document that was never sent (from its number to its number);
    ''' the document is then voided in the system too.
    ''' </summary>
    Sub Inutilizar(Motivo As String)

        Dim Estado As DataRow = Fila("VDEComprobante")
        If Estado Is Nothing Then
            GenerarArchivo()
            Estado = Fila("VDEComprobante")
        End If

        If Estado Is Nothing Then
            Avisar(False)
            Exit Sub
        End If

        Dim DE As JObject = Leer(Estado("Archivo").ToString)
        Dim Cuerpo As New JObject From {
            {"tipoDocumento", DE("tipoDocumento")}, {"timbrado", DE("timbrado")}, {"establecimiento", DE("establecimiento")},
            {"punto", DE("punto")}, {"desde", DE("numero")}, {"hasta", DE("numero")}, {"motivo", Motivo}}

        Dim Procesado As Boolean = Registrar("INUTILIZACION", Solicitar("inutilizar", Cuerpo))
        If Procesado = True Then
            AnularDocumento(Motivo)
        End If
        Avisar(Procesado)

    End Sub

    Sub ReenviarMail(Mail As String)

        Dim Cuerpo As JObject = Identificacion(True)
        If Cuerpo Is Nothing Then
            Avisar(False)
            Exit Sub
        End If

        Cuerpo("email") = Mail
        Avisar(Registrar("REENVIO MAIL", Solicitar("reenviar", Cuerpo)))

    End Sub

    ''' <summary>
    ''' What identifies the stored document to the service: its CDC, or, before it has one, its
    ''' stamp and number. With ConCDC, Nothing (and Mensaje) when it has no CDC yet.
    ''' </summary>
    Private Function Identificacion(Optional ConCDC As Boolean = False) As JObject

        Dim Estado As DataRow = Fila("VDEComprobante")

        If Estado Is Nothing Then
            Mensaje = "El documento electronico no fue generado!"
            Return Nothing
        End If

        If Estado("CDC").ToString <> "" Then
            Return New JObject From {{"cdc", Estado("CDC").ToString}}
        End If

        If ConCDC = True Then
            Mensaje = "El documento no fue aprobado por el servicio (no tiene CDC)!"
            Return Nothing
        End If

        Dim DE As JObject = Leer(Estado("Archivo").ToString)
        Return New JObject From {
            {"tipoDocumento", DE("tipoDocumento")}, {"timbrado", DE("timbrado")}, {"establecimiento", DE("establecimiento")},
            {"punto", DE("punto")}, {"numero", DE("numero")}}

    End Function

    ''' <summary>
    ''' Posts Cuerpo as JSON to DEURLBase + "de/" + Servicio with the DEToken and returns the answer
    ''' ({"ok", "estado", "codigo", "mensaje", "cdc"}); a refusal's body is the answer too.
    ''' </summary>
    Private Function Solicitar(Servicio As String, Cuerpo As JObject) As JObject

        Try

            Dim URL As String = vgConfiguracionesTPV("DEURLBase").ToString.Trim
            If URL = "" Then
                Return New JObject From {{"ok", False}, {"mensaje", "No se configuro la URL del servicio de documentos electronicos!"}}
            End If
            If URL.EndsWith("/") = False Then URL &= "/"

            Dim request As HttpWebRequest = WebRequest.Create(URL & "de/" & Servicio)
            request.Method = "POST"
            request.ContentType = "application/json"
            request.Accept = "application/json"
            request.Headers("Authorization") = "Bearer " & vgConfiguracionesTPV("DEToken").ToString.Trim
            request.Timeout = 30000

            Dim buf() As Byte = Encoding.UTF8.GetBytes(Cuerpo.ToString(Formatting.None))
            request.ContentLength = buf.Length
            Using reqst As Stream = request.GetRequestStream()
                reqst.Write(buf, 0, buf.Length)
            End Using

            Dim response As WebResponse
            Try
                response = request.GetResponse()
            Catch ex As WebException When ex.Response IsNot Nothing
                response = ex.Response
            End Try

            Using reader As New StreamReader(response.GetResponseStream(), Encoding.UTF8)
                Dim Respuesta As JObject = Leer(reader.ReadToEnd)
                response.Close()
                Return Respuesta
            End Using

        Catch ex As Exception
            Return New JObject From {{"ok", False}, {"mensaje", "No se pudo comunicar con el servicio de documentos electronicos: " & ex.Message}}
        End Try

    End Function

    ''' <summary>
    ''' Keeps the answer with the document (the document takes the state the service reports) and
    ''' returns whether the service accepted the request.
    ''' </summary>
    Private Function Registrar(Operacion As String, Respuesta As JObject) As Boolean

        Dim Aceptado As Boolean = Respuesta.Value(Of Boolean?)("ok").GetValueOrDefault(False)
        Mensaje = Respuesta.Value(Of String)("mensaje") & ""

        Guardar("RESPUESTA", "@Evento", Operacion, "@Resultado", If(Aceptado, "ACEPTADO", "RECHAZADO"),
                "@Estado", Respuesta.Value(Of String)("estado") & "", "@Codigo", Respuesta.Value(Of String)("codigo") & "",
                "@CDC", Respuesta.Value(Of String)("cdc") & "", "@Respuesta", Mensaje)

        Return Aceptado

    End Function

    ''' <summary>
    ''' Voids the document in the system once the service cancelled or voided it: the invoice as
    ''' SpVenta ANULAR does for a printed one, the credit note as SpNotaCredito DEL.
    ''' </summary>
    Private Sub AnularDocumento(Motivo As String)

        Dim Estado As DataRow = Fila("VDEComprobante")
        If Estado Is Nothing Then
            Exit Sub
        End If

        Dim Factura As Boolean = Estado("Documento").ToString = "FACTURA"
        Dim Parametros(-1) As SqlParameter
        CSistema.SetSQLParameter(Parametros, "@IDEntidad", vgIDEntidad.ToString)
        CSistema.SetSQLParameter(Parametros, "@IDTransaccion", IDTransaccion.ToString)
        CSistema.SetSQLParameter(Parametros, "@Operacion", If(Factura, "ANULAR", "DEL"))
        If Factura = True Then
            CSistema.SetSQLParameter(Parametros, "@FechaAnulado", CSistema.FormatoFechaBaseDatos(Today, True, False))
            CSistema.SetSQLParameter(Parametros, "@Observacion", Motivo)
        End If
        CSistema.SetSQLParameter(Parametros, "@IDUsuario", vgIDUsuario.ToString)
        CSistema.SetSQLParameter(Parametros, "@IDSucursal", vgIDSucursal.ToString)
        CSistema.SetSQLParameter(Parametros, "@IDDeposito", vgIDDeposito.ToString)
        CSistema.SetSQLParameter(Parametros, "@IDTerminal", vgIDTerminal.ToString)

        Dim dt As DataTable = CSistema.ExecuteToDataTable(If(Factura, "SpVenta", "SpNotaCredito"), Parametros, "", True)
        If dt IsNot Nothing AndAlso dt.Rows.Count > 0 AndAlso CBool(dt.Rows(0)("Procesado")) = False Then
            MessageBox.Show(dt.Rows(0)("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub Avisar(Procesado As Boolean)
        MessageBox.Show(Mensaje, "Documento Electronico", MessageBoxButtons.OK, If(Procesado, MessageBoxIcon.Information, MessageBoxIcon.Error))
    End Sub

#End Region

#Region "Archivo y KuDE"

    ''' <summary>
    ''' Shows the document's file (written again from the stored document when it isn't on this
    ''' machine).
    ''' </summary>
    Sub VerArchivo(Padre As Form)

        Dim Estado As DataRow = Fila("VDEComprobante")
        If Estado Is Nothing Then
            GenerarArchivo()
            Estado = Fila("VDEComprobante")
        End If

        If Estado Is Nothing Then
            Avisar(False)
            Exit Sub
        End If

        Dim Archivo As String = Escribir(Estado("Documento").ToString, Estado("Comprobante").ToString, Estado("Archivo").ToString)

        Dim frm As New Form With {.Text = Archivo, .Size = New Size(800, 600), .StartPosition = FormStartPosition.CenterScreen, .ShowIcon = False}
        Dim txt As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False,
                                     .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9),
                                     .Text = File.ReadAllText(Archivo).Replace(vbCrLf, vbLf).Replace(vbLf, vbCrLf)}
        frm.Controls.Add(txt)
        txt.Select(0, 0)
        frm.ShowDialog(Padre)

    End Sub

    ''' <summary>
    ''' The KuDE, the printed form of the document: to the default printer (after the print dialog
    ''' when vgCuadroDialogoAlImprimir) or in a preview.
    ''' </summary>
    Sub KuDE(Operacion As ENUMKudeOperacion)

        Registro = Fila("VDEComprobante")
        If Registro Is Nothing Then
            GenerarArchivo()
            Registro = Fila("VDEComprobante")
        End If

        If Registro Is Nothing Then
            Avisar(False)
            Exit Sub
        End If

        Documento = Leer(Registro("Archivo").ToString)
        ItemSiguiente = 0

        Dim pd As New PrintDocument
        pd.DocumentName = "KuDE " & Registro("Documento").ToString & " " & Registro("Comprobante").ToString
        AddHandler pd.PrintPage, AddressOf DibujarPagina
        AddHandler pd.BeginPrint, Sub() ItemSiguiente = 0

        If Operacion = ENUMKudeOperacion.Visualizar Then
            Dim ppd As New PrintPreviewDialog With {.Document = pd, .Size = Screen.PrimaryScreen.WorkingArea.Size, .WindowState = FormWindowState.Maximized}
            ppd.ShowDialog(FormPadre)
            Exit Sub
        End If

        If vgCuadroDialogoAlImprimir = True Then
            Dim dlg As New PrintDialog With {.Document = pd}
            If dlg.ShowDialog(FormPadre) <> DialogResult.OK Then
                Exit Sub
            End If
        End If

        pd.Print()

    End Sub

    Private Sub DibujarPagina(sender As Object, e As PrintPageEventArgs)

        ' Drawn in hundredths of an inch on the preview and in points on the printer, where Mono's
        ' printing places text by points; the margins come in hundredths of an inch.
        Dim g As Graphics = e.Graphics
        Dim k As Single = 1
        If CType(sender, PrintDocument).PrintController.IsPreview = False Then
            g.PageUnit = GraphicsUnit.Point
            k = 0.72F
        End If
        Dim m As New RectangleF(e.MarginBounds.X * k, e.MarginBounds.Y * k, e.MarginBounds.Width * k, e.MarginBounds.Height * k)
        Dim Normal As New Font("Arial", 8)
        Dim Negrita As New Font("Arial", 8, FontStyle.Bold)
        Dim Titulo As New Font("Arial", 11, FontStyle.Bold)
        Dim Alto As Single = Normal.GetHeight(g) + 2
        Dim Izquierda As New StringFormat With {.FormatFlags = StringFormatFlags.NoWrap, .Trimming = StringTrimming.EllipsisCharacter}
        Dim Derecha As New StringFormat(Izquierda) With {.Alignment = StringAlignment.Far}
        Dim y As Single = m.Top

        Dim Emisor As JObject = Documento("emisor")
        Dim Receptor As JObject = Documento("receptor")
        Dim Comprobante As String = Documento("establecimiento").ToString & "-" & Documento("punto").ToString & "-" & Documento("numero").ToString

        ' Header: the issuer on the left, the stamp and number on the right.
        Dim Mitad As Single = m.Left + m.Width * 0.52F
        g.DrawRectangle(Pens.Black, m.Left, y, m.Width, Alto * 7)
        g.DrawLine(Pens.Black, Mitad, y, Mitad, y + Alto * 7)
        g.DrawString(Emisor("razonSocial").ToString, Titulo, Brushes.Black, m.Left + 4, y + 4)
        Dim Lineas() As String = {Emisor("nombreFantasia").ToString, Emisor("actividadEconomica").ToString,
                                  Emisor("direccion").ToString, "Tel.: " & Emisor("telefono").ToString}
        For i As Integer = 0 To Lineas.Length - 1
            g.DrawString(Lineas(i), Normal, Brushes.Black, m.Left + 4, y + 6 + Alto * (i + 2))
        Next
        Lineas = {"TIMBRADO N° " & Documento("timbrado").ToString, "Inicio de vigencia: " & Documento("inicioVigencia").ToString,
                  "RUC: " & Emisor("ruc").ToString, "KuDE de " & Documento("documento").ToString & " ELECTRONICA", "N° " & Comprobante}
        For i As Integer = 0 To Lineas.Length - 1
            g.DrawString(Lineas(i), If(i >= 3, Negrita, Normal), Brushes.Black, New RectangleF(Mitad + 4, y + 4 + Alto * (i + 0.5F), m.Right - Mitad - 6, Alto))
        Next
        y += Alto * 7 + 6

        ' The customer and the conditions of the sale.
        Lineas = {"Fecha de emision: " & CDate(Documento("fecha")).ToString("dd/MM/yyyy HH:mm"),
                  "Condicion de venta: " & Documento("condicion").ToString,
                  "Nombre o Razon Social: " & Receptor("razonSocial").ToString, "RUC / Documento: " & Receptor("ruc").ToString,
                  "Direccion: " & Receptor("direccion").ToString & "   Tel.: " & Receptor("telefono").ToString,
                  "Correo electronico: " & Receptor("email").ToString}
        If Documento("documentoAsociado") IsNot Nothing Then
            Lineas = Lineas.Concat({"Documento asociado: " & Documento("documentoAsociado")("comprobante").ToString,
                                    "CDC del documento asociado: " & Documento("documentoAsociado")("cdc").ToString}).ToArray
        End If
        g.DrawRectangle(Pens.Black, m.Left, y, m.Width, Alto * Lineas.Length + 4)
        For Each Linea As String In Lineas
            g.DrawString(Linea, Normal, Brushes.Black, m.Left + 4, y + 2)
            y += Alto
        Next
        y += 10

        ' Items: code, description, quantity, price, discount and the value under its tax rate.
        Dim Columnas() As Single = {0, 0.15F, 0.45F, 0.52F, 0.62F, 0.69F, 0.8F, 0.9F, 1}
        Dim Encabezado() As String = {"Codigo", "Descripcion", "Cant.", "Precio", "Desc.", "Exentas", "5%", "10%"}
        Dim x = Function(i As Integer) m.Left + m.Width * Columnas(i)
        Dim Celda = Function(i As Integer) New RectangleF(x(i) + 2, y, x(i + 1) - x(i) - 4, Alto)
        g.FillRectangle(Brushes.Gainsboro, m.Left, y, m.Width, Alto)
        For i As Integer = 0 To Encabezado.Length - 1
            g.DrawString(Encabezado(i), Negrita, Brushes.Black, Celda(i), If(i < 2, Izquierda, Derecha))
        Next
        y += Alto + 2

        Dim Items As JArray = Documento("items")
        Dim Pie As Single = m.Bottom - Alto * 13
        While ItemSiguiente < Items.Count
            If y + Alto > Pie Then
                g.DrawString("Continua en la pagina siguiente...", Normal, Brushes.Black, m.Left, y + 4)
                e.HasMorePages = True
                Exit Sub
            End If
            Dim Item As JObject = Items(ItemSiguiente)
            Dim Valores() As String = {Item("codigo").ToString, Item("descripcion").ToString, Importe(Item("cantidad")),
                                       Importe(Item("precioUnitario")), Importe(Item("descuento")), "", "", ""}
            Valores({0, 5, 10}.ToList.IndexOf(CInt(Item("iva"))) + 5) = Importe(Item("total"))
            For i As Integer = 0 To Valores.Length - 1
                g.DrawString(Valores(i), Normal, Brushes.Black, Celda(i), If(i < 2, Izquierda, Derecha))
            Next
            y += Alto
            ItemSiguiente += 1
        End While

        ' Totals, tax and the document's code, on the last page.
        Dim Totales As JObject = Documento("totales")
        y = Math.Max(y + 4, Pie)
        g.DrawLine(Pens.Black, m.Left, y, m.Right, y)
        y += 2
        Dim Filas(,) As String = {{"SUBTOTAL", Importe(Totales("exenta")), Importe(Totales("total5")), Importe(Totales("total10"))},
                                  {"TOTAL DE LA OPERACION", "", "", Importe(Totales("total"))},
                                  {"LIQUIDACION IVA", "", Importe(Totales("iva5")), Importe(Totales("iva10"))},
                                  {"TOTAL IVA", "", "", Importe(Totales("totalIVA"))}}
        For f As Integer = 0 To Filas.GetLength(0) - 1
            g.DrawString(Filas(f, 0), Negrita, Brushes.Black, m.Left + 2, y)
            For c As Integer = 1 To 3
                g.DrawString(Filas(f, c), Negrita, Brushes.Black, Celda(c + 4), Derecha)
            Next
            y += Alto
        Next
        y += Alto

        Dim CDC As String = Registro("CDC").ToString
        Dim Grupos As String = String.Join(" ", Enumerable.Range(0, (CDC.Length + 3) \ 4).Select(Function(i) CDC.Substring(i * 4, Math.Min(4, CDC.Length - i * 4))))
        g.DrawRectangle(Pens.Black, m.Left, y, m.Width, Alto * 4)
        g.DrawString("Consulte la validez de este documento electronico con el numero de CDC:", Normal, Brushes.Black, m.Left + 4, y + 4)
        g.DrawString(If(CDC = "", "(sin CDC)", Grupos), Titulo, Brushes.Black, m.Left + 4, y + 4 + Alto)
        g.DrawString("ESTADO: " & Registro("Estado").ToString & If(CBool(Registro("DEAprobado")) = False Or CBool(Registro("DECancelado")) = True, " - SIN VALIDEZ FISCAL", ""),
                     Negrita, Brushes.Black, m.Left + 4, y + 4 + Alto * 2.5F)

        e.HasMorePages = False

    End Sub

    Private Function Importe(Valor As JToken) As String
        Return CDec(Valor).ToString("#,##0.##", CultureInfo.GetCultureInfo("es-ES"))
    End Function

#End Region

#Region "Datos"

    ''' <summary>
    ''' The rows of a view with IDEntidad and Campo = Valor (this transaction by default), as
    ''' parameters, ordered by Orden when given.
    ''' </summary>
    Private Function Tabla(Vista As String, Optional Campo As String = "IDTransaccion", Optional Valor As Object = Nothing, Optional Orden As String = "") As DataTable

        Dim Parametros(-1) As SqlParameter
        CSistema.SetSQLParameter(Parametros, "@IDEntidad", vgIDEntidad.ToString)
        CSistema.SetSQLParameter(Parametros, "@Valor", If(Valor, IDTransaccion).ToString)

        Dim SQL As String = "Select * From " & Vista & " Where IDEntidad=@IDEntidad And " & Campo & "=@Valor"
        If Orden <> "" Then SQL &= " Order By " & Orden

        Return CSistema.ExecuteToDataTable(SQL, Parametros)

    End Function

    Private Function Fila(Vista As String, Optional Campo As String = "IDTransaccion", Optional Valor As Object = Nothing) As DataRow

        Dim dt As DataTable = Tabla(Vista, Campo, Valor)
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            Return Nothing
        End If
        Return dt.Rows(0)

    End Function

    ''' <summary>The first of the named columns that the row has and holds a value, as text.</summary>
    Private Function Campo(Row As DataRow, ParamArray Nombres() As String) As String

        If Row Is Nothing Then
            Return ""
        End If

        For Each Nombre As String In Nombres
            If Row.Table.Columns.Contains(Nombre) AndAlso Not IsDBNull(Row(Nombre)) AndAlso Row(Nombre).ToString.Trim <> "" Then
                Return Row(Nombre).ToString.Trim
            End If
        Next

        Return ""

    End Function

    ''' <summary>From the document's header, else from the customer's record.</summary>
    Private Function Dato(Cabecera As DataRow, Cliente As DataRow, ParamArray Nombres() As String) As String
        Dim Valor As String = Campo(Cabecera, Nombres)
        Return If(Valor <> "", Valor, Campo(Cliente, Nombres))
    End Function

    ''' <summary>A JSON object, its dates kept as the text they are written in.</summary>
    Private Function Leer(Texto As String) As JObject
        Return JObject.Load(New JsonTextReader(New StringReader(Texto)) With {.DateParseHandling = DateParseHandling.None})
    End Function

    Private Function Numero(Row As DataRow, ParamArray Nombres() As String) As Decimal
        Dim Valor As String = Campo(Row, Nombres)
        Return If(IsNumeric(Valor), CDec(Valor), 0D)
    End Function

    ''' <summary>
    ''' SpDocumentoElectronico with this transaction, the operation and the given name / value
    ''' pairs; True when it reports Procesado (otherwise Mensaje says why).
    ''' </summary>
    Private Function Guardar(Operacion As String, ParamArray Valores() As String) As Boolean

        Dim Parametros(-1) As SqlParameter
        CSistema.SetSQLParameter(Parametros, "@IDEntidad", vgIDEntidad.ToString)
        CSistema.SetSQLParameter(Parametros, "@IDTransaccion", IDTransaccion.ToString)
        CSistema.SetSQLParameter(Parametros, "@Operacion", Operacion)
        For i As Integer = 0 To Valores.Length - 2 Step 2
            CSistema.SetSQLParameter(Parametros, Valores(i), Valores(i + 1))
        Next

        Dim dt As DataTable = CSistema.ExecuteToDataTable("SpDocumentoElectronico", Parametros, "", True)
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            Mensaje = "No se pudo guardar el documento electronico!"
            Return False
        End If

        If CBool(dt.Rows(0)("Procesado")) = False Then
            Mensaje = dt.Rows(0)("Mensaje").ToString
            Return False
        End If

        Return True

    End Function

#End Region

End Class
