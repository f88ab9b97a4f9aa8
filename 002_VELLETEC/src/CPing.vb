' Pings Servidor asynchronously and reports the result through RoundtripTime, then raises
' PingCompleted so callers know when to read it. Each Consultar call creates its own Ping, which
' PingResult handles and then disposes.
Imports System.Net.NetworkInformation

Public Class CPing


    Property Servidor As String
    Property Cadencia As Integer = 5 'Segundos
    Property RoundtripTime As Integer
    Private myPing As Ping = Nothing
    ''' <summary>
    ''' Milliseconds passed to SendAsync; a slower reply arrives with a non-Success status, giving
    ''' -1.
    ''' </summary>
    Private timeout As Integer = 4000
    Dim buffer() As Byte = {0, 10, 20, 30, 40, 50, 60, 70, 80, 90, 100, 110, 120, 130, 140, 150, 160, 170, 180, 190, 200}

    Public Event PingCompleted()

    Public Sub Consultar()

        Try

            myPing = New Ping()
            AddHandler myPing.PingCompleted, AddressOf PingResult
            myPing.SendAsync(Servidor, timeout, buffer, Servidor)

        Catch ex As Exception

            ' 9999 marks a send that could not start, unlike the -1 that PingResult sets.
            RoundtripTime = 9999
            RaiseEvent PingCompleted()

        End Try

    End Sub

    Private Sub PingResult(ByVal sender As Object, ByVal e As PingCompletedEventArgs)


        ' -1 covers both an error during the ping and any reply status other than Success.
        If (Not e.Error Is Nothing) Then

            Console.WriteLine("Error: " & e.Error.Message)

            RoundtripTime = -1
            RaiseEvent PingCompleted()

        Else
            RoundtripTime = e.Reply.RoundtripTime.ToString
            If (e.Reply.Status = IPStatus.Success) Then
                RoundtripTime = e.Reply.RoundtripTime.ToString
            Else
                RoundtripTime = -1
            End If
            RaiseEvent PingCompleted()
        End If


        ' sender is the Ping created in Consultar, so detaching and disposing it leaves no handler
        ' behind.
        Dim pinger As Ping = CType(sender, Ping)
        RemoveHandler pinger.PingCompleted, AddressOf PingResult 'Quitar el evento
        pinger.Dispose() 'Liberar recursos
        pinger = Nothing

    End Sub


End Class
