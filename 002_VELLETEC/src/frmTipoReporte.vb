''' <summary>
''' Offers a choice of summary or detailed report; loading clears both flags, and each button sets
''' its own flag and then closes, leaving the caller to read them.
''' </summary>
Public Class frmTipoReporte

    Public Sub Inicializar()
        CargarInformacion()
    End Sub


    Sub CargarInformacion()
        ' Closing the form without pressing either button therefore leaves both flags False.
        Resumido = False
        Detallado = False
    End Sub


    Public Property Resumido As Boolean
    Public Property Detallado As Boolean

    Private Sub frmTipoReporte_Load(sender As Object, e As EventArgs) Handles Me.Load
        Inicializar()
    End Sub

    Private Sub btnResumido_Click(sender As Object, e As EventArgs) Handles btnResumido.Click
        Resumido = True
        Me.Close()
    End Sub

    Private Sub btnDetallado_Click(sender As Object, e As EventArgs) Handles btnDetallado.Click
        Detallado = True
        Me.Close()
    End Sub

End Class
