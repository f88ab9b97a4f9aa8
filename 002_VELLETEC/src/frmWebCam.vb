''' <summary>
''' Takes a picture for a product or a pet and returns it as Imagen. The camera is a device that
''' this build cannot drive: as a plain stand-in, Capturar takes the picture from an image file
''' the user picks instead of from the camera. Aceptar returns it; Cancelar returns none.
''' </summary>
Public Class frmWebCam

    Public Property Imagen As Image

    Sub Inicializar()
        Me.KeyPreview = True
    End Sub

    Sub Capturar()

        Dim Dialogo As New OpenFileDialog
        Dialogo.Filter = "Imagenes|*.jpg;*.jpeg;*.png;*.bmp;*.gif|Todos|*.*"
        Dialogo.CheckFileExists = True

        If Dialogo.ShowDialog(Me) <> DialogResult.OK Then
            Exit Sub
        End If

        Try
            ' A copy, so the file is not kept open.
            Using Archivo As Image = Image.FromFile(Dialogo.FileName)
                pbxImagen.Image = New Bitmap(Archivo)
            End Using
        Catch ex As Exception
            MessageBox.Show("No se pudo abrir la imagen: " & ex.Message, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Sub Aceptar()

        If pbxImagen.Image Is Nothing Then
            MessageBox.Show("Primero capture una imagen!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Imagen = pbxImagen.Image
        Me.Close()

    End Sub

    Sub Cancelar()
        Imagen = Nothing
        Me.Close()
    End Sub

    Private Sub frmWebCam_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick
        Select Case e.Button.Properties.Caption
            Case "Capturar"
                Capturar()
            Case "Aceptar"
                Aceptar()
            Case "Cancelar"
                Cancelar()
        End Select
    End Sub

    Private Sub frmWebCam_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case vgKeyProcesar
                Aceptar()
            Case vgKeyCerrar
                Cancelar()
        End Select
    End Sub

End Class
