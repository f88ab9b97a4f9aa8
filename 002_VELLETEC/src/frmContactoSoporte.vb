''' <summary>
''' Shows how to reach the support of the program (developer, telephone, web, e-mail) and the
''' version in use, for the user who is registering.
''' </summary>
Public Class frmContactoSoporte

    Sub Inicializar()

        Me.KeyPreview = True
        lblMensaje.Text = "Para registrarse o por cualquier consulta comuniquese con el soporte de " & VGSoftwareDesarrollador & ":" & vbCrLf & vbCrLf & Replace(VGSoftwareDesarrolladorInfo, " - ", vbCrLf) & vbCrLf & vbCrLf & VGSoftwareNombre & " version " & VGSoftwareVersion

    End Sub

    Private Sub frmContactoSoporte_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick
        Select Case e.Button.Properties.Caption
            Case "Aceptar"
                Me.Close()
        End Select
    End Sub

    Private Sub frmContactoSoporte_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = vgKeyCerrar Or e.KeyCode = Keys.Enter Then
            Me.Close()
        End If
    End Sub

End Class
