' Checks a remote HTTP or FTP folder for a newer version of the running application. If the user
' agrees, it downloads a separate updater executable, starts it with a pipe-delimited argument
' string and exits. The remote update.txt is split on pipes, and its first field is a dotted
' version compared numerically with the current one. The Key marker is stripped from the command
' line and also handed to the updater. When the program starts with that marker present, it
' deletes the updater file instead of checking again.
Imports System.IO
Imports System.Net
Imports System.Windows.Forms

Public Class AutoUpdate
    ''' <summary>
    ''' Its presence in the command line is how esActualizar recognizes a start that follows an
    ''' update, and it is passed to the updater as the fourth field.
    ''' </summary>
    Private Const Key As String = "&**#@!"
    Private Const sfile As String = "update.txt"
    Private Const autoUpdaterFileName As String = "AutoUpdate.exe"
    ''' <summary>
    ''' Set on each call from the RemotePath prefix and read again later in the same call to choose
    ''' how the updater is downloaded.
    ''' </summary>
    Private Shared esFTP As Boolean
    ''' <summary>
    ''' Devuelve True Si se esta actualizando y false si no se está actualizando
    ''' </summary>
    ''' <param name="VersionRevision">Version Actual del programa a actualizar</param>
    ''' <param name="AvisaQueNoHayActualizacion">True: para avisar en mensaje si no se cuenta con v++</param>
    ''' <param name="ExibeMensajeError">True:lanza mensaje de error al hacer o no la actualizacion</param>
    ''' <param name="RemotePath">Conexion donde se aloja la v++</param>
    ''' <param name="User">Usuario</param>
    ''' <param name="Password">Contraseña</param>
    ''' <param name="CommandLine">Commando y opciones pasadas al programa</param>
    Public Shared Function esActualizar(ByRef CommandLine As String, RemotePath As String, User As String, Password As String, VersionRevision As String, AvisaQueNoHayActualizacion As Boolean, ExibeMensajeError As Boolean) As Boolean
        Dim RemotePathAL As String
        RemotePathAL = CStr(IIf(RemotePath.EndsWith("/"), RemotePath, RemotePath & "/"))
        ' The caller receives the command line without the marker, even on the early-return path
        ' below.
        CommandLine = Replace(Command, Key, "")

        If InStr(Command, Key) > 0 Then                             ' después de reiniciar borrar el autoupdate
            Try
                ' Any failure, such as the file still being locked, is ignored so the application
                ' keeps starting normally.
                System.IO.File.Delete(String.Format("{0}\{1}", Application.StartupPath, autoUpdaterFileName))
            Catch ex As Exception

            End Try
            Return False
        End If
        esActualizar = False
        Try
            ' The check is case-sensitive, so a path beginning with "FTP" takes the HTTP route.
            esFTP = RemotePath.StartsWith("ftp")

            Dim sResponse As [String]
            Dim request As HttpWebRequest
            Dim response As HttpWebResponse
            Dim responseStream As Stream
            If esFTP Then
                Dim requestFTP As FtpWebRequest
                Dim responseFTP As FtpWebResponse
                requestFTP = DirectCast(FtpWebRequest.Create(RemotePathAL & sfile), FtpWebRequest)
                requestFTP.KeepAlive = True
                requestFTP.Method = WebRequestMethods.Ftp.DownloadFile
                requestFTP.Credentials = New System.Net.NetworkCredential(User, Password)
                responseFTP = DirectCast(requestFTP.GetResponse(), FtpWebResponse)
                responseStream = responseFTP.GetResponseStream
            Else
                request = DirectCast(WebRequest.Create(RemotePathAL & sfile), HttpWebRequest)
                ' Only the HTTP request gets an explicit 15-second timeout.
                request.Timeout = 15000
                response = DirectCast(request.GetResponse(), HttpWebResponse)
                responseStream = response.GetResponseStream
            End If

            Dim sr As StreamReader = New StreamReader(responseStream)
            sResponse = sr.ReadToEnd()
            sr.Close()
            ' An empty update.txt means nothing to do; Exit Try leaves the result False.
            If sResponse <> "" Then
                Dim ArregloData As String()
                ' Field 0 is the published version and field 1 is forwarded to the updater; a file
                ' without a pipe makes the index 1 access throw, which the general handler
                ' reports.
                ArregloData = Split(sResponse, "|")

                ' Example: remote "2.10" against current "2.9" compares 10 with 9, returns 1, and
                ' the prompt is shown.
                If CompararVersiones(ArregloData(0), VersionRevision) > 0 Then
                    If MessageBox.Show("Una nueva versión de " & Application.ProductName & " (" & ArregloData(0).ToString & ") esta disponible." & ControlChars.CrLf & "¿Desea descargarlo? Si acepta la aplicación se reiniciará. ", "Actualización", MessageBoxButtons.YesNo, _
                                         MessageBoxIcon.Information, MessageBoxDefaultButton.Button1,
                                        _
                                    MessageBoxOptions.ServiceNotification) = DialogResult.Yes Then


                        ' Ten pipe-separated fields whose order the updater relies on; the
                        ' original command line comes last, so any pipes it contains add further
                        ' fields.
                        Dim parametrosUpdater As String = String.Format("{0}|{1}|{2}|{3}|{4}|{5}|{6}|{7}|{8}|{9}",
                            Application.ExecutablePath,
                            RemotePathAL,
                            ArregloData(1),
                            Key,
                            Application.StartupPath,
                            Application.ProductName,
                            ArregloData(0),
                            User, Password,
                            Command())

                        If esFTP Then
                            DownloadFTP(Application.StartupPath, autoUpdaterFileName, RemotePathAL, User, Password)
                        Else
                            Using webclient As WebClient = New WebClient()
                                ' WebClient creates or overwrites the updater in the startup
                                ' folder.
                                webclient.DownloadFile(String.Format("{0}\{1}", RemotePath, autoUpdaterFileName), String.Format("{0}\{1}", Application.StartupPath, autoUpdaterFileName))
                            End Using
                        End If
                        ' The updater must already be on disk before it is started; after Exit,
                        ' True tells the caller to stop its own work.
                        Process.Start(String.Format("{0}\{1}", Application.StartupPath, autoUpdaterFileName), parametrosUpdater)
                        Application.Exit()
                        esActualizar = True
                    End If
                Else
                    If AvisaQueNoHayActualizacion Then _
                    MessageBox.Show("Ya está utilizando la última versión disponible (" + MVariablesGlobales.VGSoftwareVersion + ")", "Actualizado", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                Exit Try
            End If
        Catch wEx As WebException
            ' Covers unreachable servers, rejected credentials and a missing update.txt, for both
            ' FTP and HTTP.
            esActualizar = False
            If ExibeMensajeError Then MessageBox.Show("Servidor de actualización inaccesible." & ControlChars.Cr & _
             "Compruebe el estado de su conexión o que la cuenta sea válida.", "Error", MessageBoxButtons.OK, _
                   MessageBoxIcon.Exclamation)
        Catch ex As Exception
            esActualizar = False
            If ExibeMensajeError Then MessageBox.Show(ex.Message, "Error al actualizar.", MessageBoxButtons.OK, _
             MessageBoxIcon.Exclamation)
        End Try
    End Function

    ''' <summary>
    ''' Creates or truncates filePath\fileName before the request is sent. It then copies the FTP
    ''' response in binary mode through a 2048-byte buffer until Read returns 0.
    ''' </summary>
    Private Shared Sub DownloadFTP(filePath As String,
    fileName As String,
    RemotePath As String,
    User As String,
    Password As String)
        Dim request As FtpWebRequest = Nothing
        Dim responseStream As Stream = Nothing
        Dim net As FileStream = Nothing
        Dim response As FtpWebResponse = Nothing
        Try
            net = New FileStream(String.Format("{0}\{1}", filePath, fileName), FileMode.Create)
            request = DirectCast(WebRequest.Create(New Uri(RemotePath & fileName)), FtpWebRequest)
            request.Method = WebRequestMethods.Ftp.DownloadFile
            request.UseBinary = True
            request.Credentials = New System.Net.NetworkCredential(User, Password)
            response = DirectCast(request.GetResponse(), FtpWebResponse)
            responseStream = response.GetResponseStream()
            Dim size As Long = response.ContentLength
            Dim buffer As Byte() = New Byte(2047) {}
            Dim readCount As Integer = responseStream.Read(buffer, 0, 2048)
            Do While readCount > 0

                net.Write(buffer, 0, readCount)
                readCount = responseStream.Read(buffer, 0, 2048)

            Loop
            responseStream.Close()
            net.Close()
            response.Close()
        Catch ex As Exception
            If responseStream IsNot Nothing Then
                responseStream.Close()
                responseStream.Dispose()
            End If
            If net IsNot Nothing Then net.Close()
            If response IsNot Nothing Then response.Close()
            ' Rethrows only the message. esActualizar catches it in its general handler and shows
            ' it if ExibeMensajeError is set.
            Throw New Exception(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns a negative, zero or positive value by comparing dot-separated parts as integers from
    ''' left to right.
    ''' </summary>
    Private Shared Function CompararVersiones(a As String, b As String) As Integer
        Dim pa As String() = a.Trim().Split("."c)
        Dim pb As String() = b.Trim().Split("."c)
        For i As Integer = 0 To Math.Max(pa.Length, pb.Length) - 1
            ' Missing parts count as 0, so "1.2" equals "1.2.0". A non-numeric part makes CInt
            ' throw, and esActualizar reports that error.
            Dim va As Integer = If(i < pa.Length, CInt(pa(i)), 0)
            Dim vb As Integer = If(i < pb.Length, CInt(pb(i)), 0)
            If va <> vb Then Return va.CompareTo(vb)
        Next
        Return 0
    End Function

End Class
