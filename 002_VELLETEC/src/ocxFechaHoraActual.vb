''' <summary>
''' Shows the current date and time in two labels, refreshed by a timer that the constructor starts.
''' On each tick the date label gets the two-digit day, a three-letter month code and the year, and
''' the time label gets the zero-padded hour and minute. The separator between hour and minute
''' switches between a colon and a space on every tick, so the colon blinks. TimerStart and
''' TimerStop turn the refresh on and off.
''' </summary>
Public Class ocxFechaHoraActual
    ''' <summary>
    ''' Pads numeric text below 10 with a leading zero, so "7" becomes "07" and "12" stays "12".
    ''' Non-numeric text gives "00".
    ''' </summary>
    Public Function DosDigit(ByVal valor As String) As String
        Dim DosDig As String = "00"
        If Not IsNumeric(valor) Then
            DosDig = "00"
        Else
            If CDec(valor) < 10 Then
                DosDig = "0" & valor
            Else
                DosDig = valor
            End If
        End If

        Return DosDig
    End Function

    Public Sub TimerStart()
        Timer1.Enabled = True
    End Sub

    Public Sub TimerStop()
        Timer1.Enabled = False
    End Sub

    Public Function Mes(ByVal vMes As Integer) As String
        ' Any month outside 1 to 12 keeps "---".
        Mes = "---"
        Select Case vMes
            Case 1
                Mes = "ENE"
            Case 2
                Mes = "FEB"
            Case 3
                Mes = "MAR"
            Case 4
                Mes = "ABR"
            Case 5
                Mes = "MAY"
            Case 6
                Mes = "JUN"
            Case 7
                Mes = "JUL"
            Case 8
                Mes = "AGO"
            Case 9
                Mes = "SEP"
            Case 10
                Mes = "OCT"
            Case 11
                Mes = "NOV"
            Case 12
                Mes = "DIC"
        End Select
    End Function

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        lblFecha.Text = DosDigit(Date.Now.Day.ToString) & " - " & Mes(Date.Now.Month) & " - " & Date.Now.Year

        ' The separator shown on the last tick decides the next one, so the time alternates
        ' between "09:05" and "09 05".
        If lblHora.Text.ToString.Contains(":") = False Then
            lblHora.Text = DosDigit(Date.Now.Hour.ToString) & ":" & DosDigit(Date.Now.Minute)
        Else
            lblHora.Text = DosDigit(Date.Now.Hour.ToString) & " " & DosDigit(Date.Now.Minute)
        End If
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Until the first tick, the labels keep the text set by the designer.
        TimerStart()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
