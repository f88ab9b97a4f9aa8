''' <summary>
''' Holds one toggle row; its ID is the control key.
''' </summary>
Public Class ocxPerfil

    Property ID As Integer

    Private Sub chkHabilitar_Toggled(sender As Object, e As EventArgs) Handles chkHabilitar.Toggled

    End Sub
End Class
