Namespace My

    Partial Friend Class MyApplication

        'LICENCIA: sin licencia valida no se abre ningun formulario
        Private Sub MyApplication_Startup(sender As Object, e As ApplicationServices.StartupEventArgs) Handles Me.Startup
            Dim CLicencia As New CLicencia
            If CLicencia.InfoLicencia() = False Then
                e.Cancel = True
            End If
        End Sub

    End Class

End Namespace
