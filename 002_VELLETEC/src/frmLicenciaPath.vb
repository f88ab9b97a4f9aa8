''' <summary>
''' Lets the user pick a license file and copies it to vgLicenciaPath: the text box's button fills
''' in the path, Accept checks that the file exists and then copies it, and Cancel closes without
''' copying.
''' </summary>
Public Class frmLicenciaPath

    Private CArchivoInicio As CArchivoInicio = New CArchivoInicio()

    Private Sub txtArchivo_ButtonPressed(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtArchivo.ButtonPressed
        ' The dialog result is not checked, so FileName goes into the box whether or not the user
        ' confirmed a choice.
        OpenFileDialog1.ShowDialog()
        txtArchivo.Text = OpenFileDialog1.FileName
        txtArchivo.SelectAll()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' Stops before copying when the path is not an existing file, leaving the form open for
        ' correction.
        If Not My.Computer.FileSystem.FileExists(txtArchivo.Text) Then
            MessageBox.Show("El archivo no existe!",
                                        "Atencion",
                                        MessageBoxButtons.OK,
                                        MessageBoxIcon.Error)
            Return
        End If
        ' Overwrite is true, so any existing file at vgLicenciaPath is replaced.
        My.Computer.FileSystem.CopyFile(txtArchivo.Text, vgLicenciaPath, True)

        If Not My.Computer.FileSystem.FileExists(txtArchivo.Text) Then
            MessageBox.Show("El sistema no tiene acceso a la carpera del sistema <" & VGCarpetaAplicacion & "> Asignar los permisos correspondientes para continuar! ",
                                        "Atencion",
                                        MessageBoxButtons.OK,
                                        MessageBoxIcon.Error)
            End
        End If
        Me.Close()


    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

End Class
