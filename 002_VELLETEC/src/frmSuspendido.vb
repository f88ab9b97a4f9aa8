''' <summary>
''' Tells the user that the licence of the company is suspended. CLicencia.InfoLicencia2 shows it
''' and then refuses the start; this form only shows the licence data already loaded.
''' </summary>
Public Class frmSuspendido

    Sub Inicializar()

        Me.KeyPreview = True

        Dim Mensaje As String = "La licencia otorgada a " & vgLicenciaOtorgadoRazonSocial & " se encuentra suspendida"

        If vgLicenciaSuspendidoFecha <> Date.MinValue Then
            Mensaje = Mensaje & " desde el " & vgLicenciaSuspendidoFecha.ToShortDateString
        End If

        lblMensaje.Text = Mensaje & "." & vbCrLf & vbCrLf & "Comuniquese con " & VGSoftwareDesarrollador & " para reactivarla." & vbCrLf & VGSoftwareDesarrolladorInfo

    End Sub

    Private Sub frmSuspendido_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick
        Select Case e.Button.Properties.Caption
            Case "Aceptar"
                Me.Close()
        End Select
    End Sub

    Private Sub frmSuspendido_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = vgKeyCerrar Or e.KeyCode = Keys.Enter Then
            Me.Close()
        End If
    End Sub

End Class
