''' <summary>
''' Dialog form that collects an email address for the calling code to read after it closes.
''' Accepting with an empty text box only shows an error and keeps the form open. Otherwise it
''' stores the address in Mail and sets Procesado to True before closing. Cancelling, or closing any
''' other way, leaves Procesado False.
''' </summary>
Public Class frmFacturacionElectronicaReenviarMail
    Public Property Mail As String
    Public Property Procesado As Boolean = False

    Public Sub Procesar()
        If txtMail.Text = "" Then
            MessageBox.Show("Favor complete la el motivo para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Me.Mail = txtMail.EditValue
        Me.Procesado = True
        Me.Close()
    End Sub

    Public Sub Cancelar()
        Me.Procesado = False
        Me.Close()
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Procesar()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Cancelar()
    End Sub
End Class
