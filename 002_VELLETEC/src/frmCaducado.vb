''' <summary>
''' Tells the user that the licence of the company has expired. CLicencia.InfoLicencia2 shows it
''' when the licence end date is past; this form only shows the licence data already loaded.
''' </summary>
Public Class frmCaducado

    Sub Inicializar()

        Me.KeyPreview = True

        lblMensaje.Text = "La licencia otorgada a " & vgLicenciaOtorgadoRazonSocial & " vencio el " & vgLicenciaOtorgadoFechaFin.ToShortDateString & "." & vbCrLf & vbCrLf & "Comuniquese con " & VGSoftwareDesarrollador & " para renovarla." & vbCrLf & VGSoftwareDesarrolladorInfo

    End Sub

    Private Sub frmCaducado_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick
        Select Case e.Button.Properties.Caption
            Case "Aceptar"
                Me.Close()
        End Select
    End Sub

    Private Sub frmCaducado_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If e.KeyCode = vgKeyCerrar Or e.KeyCode = Keys.Enter Then
            Me.Close()
        End If
    End Sub

End Class
