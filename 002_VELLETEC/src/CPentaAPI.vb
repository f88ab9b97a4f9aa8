' Reads one sale record for the current IDTransaccion through the stored procedure SpViewPentaAPI
' and posts it as JSON to URLBase, either as an invoice (Factura) or as a cancellation that also
' carries an "anulado" field (FacturaAnular). Both methods follow the same path: query the
' database, take the first row, build the JSON body by hand around Contrato, send it with the
' Bearer Token over TLS 1.2, read the reply, wrap it in brackets and parse it with
' GetDataTableFromJsonString. Set IDTransaccion before calling either method, because it is
' written straight into the SQL text. Exceptions are shown in a message box and are not rethrown.
Imports System.Text
Imports System.Net.ServicePointManager
Imports System.Net
Imports Newtonsoft.Json  'Para instalar hay que ejecutar Install-Package Newtonsoft.Json en la Consola de Acministracion de Paquetes
Imports Newtonsoft.Json.Linq
Imports System.IO

Public Class CPentaAPI

    ''' <summary>
    ''' Each CPentaAPI object has its own CSistema, which runs the stored procedure and returns its
    ''' result as a DataTable.
    ''' </summary>
    Dim CSistema As New CSistema
    ''' <summary>
    ''' Defaults to 0. It is concatenated into the SQL of both sending methods.
    ''' </summary>
    Property IDTransaccion As Integer
    ''' <summary>
    ''' Sent as the top-level "contrato" field of every request body.
    ''' </summary>
    Property Contrato As String = "YOUR_CONTRACT_ID"
    ''' <summary>
    ''' Sent as the Bearer value of the Authorization header.
    ''' </summary>
    Property Token As String = "YOUR_API_TOKEN"
    Property URLBase As String = "https://ventas.example/api/contrato/ventas"

    Sub Inicializar()

        Dim Contrato As String = "YOUR_CONTRACT_ID"
        Dim Token As String = "YOUR_API_TOKEN"
        Dim URL As String = "https://ventas.example/api/contrato/ventas"

    End Sub

    Sub Factura()

        Try

            ' Numbers go into the command as text. For example, vgIDEntidad=1 and
            ' IDTransaccion=250 give "Exec SpViewPentaAPI @IDEntidad=1, @IDTransaccion=250,
            ' @Tipo='FACTURA'".
            Dim SQL As String = "Exec SpViewPentaAPI @IDEntidad=" & vgIDEntidad & ", @IDTransaccion=" & IDTransaccion & ", @Tipo='FACTURA'"
            Dim DataTable As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

            ' When the query returns Nothing or no rows, the method exits silently: no request is
            ' sent and no message is shown.
            If DataTable Is Nothing Then
                Exit Sub
            End If

            If DataTable.Rows.Count = 0 Then
                Exit Sub
            End If

            ' Only the first row is sent. Any further rows are ignored.
            Dim Row As DataRow = DataTable.Rows(0)

            'TLS 1.2
            System.Net.ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

            ' The TLS 1.2 setting above goes through ServicePointManager, so it applies to the
            ' whole process and to every later HttpWebRequest, not only this one.
            Dim request As System.Net.HttpWebRequest = WebRequest.Create(URLBase)
            request.Method = "POST"
            request.ContentType = "application/json"
            request.Accept = "*/*"
            request.Headers("Authorization") = "Bearer " & Token
            request.KeepAlive = True
            ' The current Windows user's default credentials are attached in addition to the
            ' Bearer token.
            request.Credentials = System.Net.CredentialCache.DefaultCredentials

            Dim Sentencia As String = ""
            Dim Parametros As String = ""

            ' Builds a "ventas" array holding a single object. Every value is inserted with
            ' ToString inside quotes, so amounts also travel as JSON strings: a Total of 110000 is
            ' sent as "110000". Fecha uses whatever ToString gives for the column's type and the
            ' current culture.
            Parametros = """ventas"": [" & vbCrLf
            Parametros = Parametros & "        {" & vbCrLf
            Parametros = Parametros & "            ""comprobante"": """ & Row("Comprobante").ToString & """," & vbCrLf
            Parametros = Parametros & "            ""fecha"": """ & Row("Fecha").ToString & """," & vbCrLf
            Parametros = Parametros & "            ""tipo"": ""FACT""," & vbCrLf
            Parametros = Parametros & "            ""moneda"": ""GS""," & vbCrLf
            Parametros = Parametros & "            ""gravadas10"": """ & Row("Gravada10").ToString & """," & vbCrLf
            Parametros = Parametros & "            ""gravadas5"": """ & Row("Gravada5").ToString & """," & vbCrLf
            Parametros = Parametros & "            ""exentas"": """ & Row("Exenta").ToString & """," & vbCrLf
            Parametros = Parametros & "            ""total"": """ & Row("Total").ToString & """," & vbCrLf
            Parametros = Parametros & "            ""cliente"": """ & Row("Cliente").ToString & """," & vbCrLf
            Parametros = Parametros & "            ""ruc"": """ & Row("RUC").ToString & """" & vbCrLf
            Parametros = Parametros & "        }" & vbCrLf
            Parametros = Parametros & "    ]" & vbCrLf

            ' The result has the shape {"contrato":"…","fecha":"…", "ventas": [ { … } ] }. The
            ' same Fecha appears at the top level and inside the sale.
            Sentencia = "{""contrato"":""" & Me.Contrato & """,""fecha"":""" & Row("Fecha").ToString & """, " & Parametros & "}"

            ' ContentLength must be the UTF-8 byte count, not the string length. For example,
            ' "Peña" is 4 characters but 5 bytes.
            Dim buf() As Byte = System.Text.Encoding.UTF8.GetBytes(Sentencia)
            request.ContentLength = buf.Length
            ' The body must be fully written and the stream closed before GetResponse is called.
            Dim reqst As System.IO.Stream = request.GetRequestStream()
            reqst.Write(buf, 0, buf.Length)
            reqst.Close()

            Dim responsestream As System.IO.Stream
            Dim response As HttpWebResponse

            ' For a non-success HTTP status, GetResponse throws a WebException, which ends in the
            ' warning message below.
            response = request.GetResponse()

            responsestream = response.GetResponseStream()

            Dim reader As StreamReader = New StreamReader(responsestream)
            Dim jsonResponse As String = reader.ReadToEnd

            reader.Close()
            responsestream.Close()
            response.Close()

            ' Wrapping the reply in brackets turns a single JSON object into an array, which is
            ' the shape DeserializeObject(Of DataTable) expects. For example, {"ok":true} becomes
            ' [{"ok":true}], a table with one row and one column.
            jsonResponse = "[" & jsonResponse & "]"

            ' Only a Nothing result is treated as a failure. The contents of the table are not
            ' examined.
            Dim DataTableRespueta As DataTable = GetDataTableFromJsonString(jsonResponse)

            'Validar la respuesta
            If DataTableRespueta Is Nothing Then
                MessageBox.Show("Se produjo un error en la validacion", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

        Catch ex As Exception
            ' ex.Message is appended directly after the "!" with no space.
            MessageBox.Show("Error al solicitar la informacion!" & ex.Message & ". Consulte con Informatica", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    Sub FacturaAnular()

        Try

            Dim SQL As String = "Exec SpViewPentaAPI @IDEntidad=" & vgIDEntidad & ", @IDTransaccion=" & IDTransaccion & ", @Tipo='ANULACION'"
            Dim DataTable As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

            If DataTable Is Nothing Then
                Exit Sub
            End If

            If DataTable.Rows.Count = 0 Then
                Exit Sub
            End If

            Dim Row As DataRow = DataTable.Rows(0)

            'TLS 1.2
            System.Net.ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12

            Dim request As System.Net.HttpWebRequest = WebRequest.Create(URLBase)
            request.Method = "POST"
            request.ContentType = "application/json"
            request.Accept = "*/*"
            request.Headers("Authorization") = "Bearer " & Token
            request.KeepAlive = True
            request.Credentials = System.Net.CredentialCache.DefaultCredentials

            Dim Sentencia As String = ""
            Dim Parametros As String = ""

            Parametros = """ventas"": [" & vbCrLf
            Parametros = Parametros & "        {" & vbCrLf
            Parametros = Parametros & "            ""comprobante"": """ & Row("Comprobante").ToString & """," & vbCrLf
            Parametros = Parametros & "            ""fecha"": """ & Row("Fecha").ToString & """," & vbCrLf
            Parametros = Parametros & "            ""tipo"": ""FACT""," & vbCrLf
            Parametros = Parametros & "            ""moneda"": ""GS""," & vbCrLf
            Parametros = Parametros & "            ""gravadas10"": """ & Row("Gravada10").ToString & """," & vbCrLf
            Parametros = Parametros & "            ""gravadas5"": """ & Row("Gravada5").ToString & """," & vbCrLf
            Parametros = Parametros & "            ""exentas"": """ & Row("Exenta").ToString & """," & vbCrLf
            Parametros = Parametros & "            ""total"": """ & Row("Total").ToString & """," & vbCrLf
            Parametros = Parametros & "            ""cliente"": """ & Row("Cliente").ToString & """," & vbCrLf
            Parametros = Parametros & "            ""ruc"": """ & Row("RUC").ToString & """," & vbCrLf
            ' Because "anulado" is now the last property, the "ruc" line above ends with a comma
            ' and this line does not.
            Parametros = Parametros & "            ""anulado"": """ & Row("Anulado").ToString & """" & vbCrLf
            Parametros = Parametros & "        }" & vbCrLf
            Parametros = Parametros & "    ]" & vbCrLf

            Sentencia = "{""contrato"":""" & Me.Contrato & """,""fecha"":""" & Row("Fecha").ToString & """, " & Parametros & "}"

            Dim buf() As Byte = System.Text.Encoding.UTF8.GetBytes(Sentencia)
            request.ContentLength = buf.Length
            Dim reqst As System.IO.Stream = request.GetRequestStream()
            reqst.Write(buf, 0, buf.Length)
            reqst.Close()

            Dim responsestream As System.IO.Stream
            Dim response As HttpWebResponse

            response = request.GetResponse()

            responsestream = response.GetResponseStream()

            Dim reader As StreamReader = New StreamReader(responsestream)
            Dim jsonResponse As String = reader.ReadToEnd

            reader.Close()
            responsestream.Close()
            response.Close()

            jsonResponse = "[" & jsonResponse & "]"

            Dim DataTableRespueta As DataTable = GetDataTableFromJsonString(jsonResponse)

            'Validar la respuesta
            If DataTableRespueta Is Nothing Then
                MessageBox.Show("Se produjo un error en la validacion", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

        Catch ex As Exception
            MessageBox.Show("Error al solicitar la informacion!" & ex.Message & ". Consulte con Informatica", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub


    ''' <summary>
    ''' If deserialization throws, the exception is swallowed and the empty DataTable created below
    ''' is returned. Callers therefore receive an empty table rather than Nothing for unparsable
    ''' text.
    ''' </summary>
    Function GetDataTableFromJsonString(json As String) As DataTable

        Dim dt As New DataTable
        Try
            dt = JsonConvert.DeserializeObject(Of DataTable)(json)
        Catch ex As Exception

        End Try
        Return dt
    End Function

End Class
