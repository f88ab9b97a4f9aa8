''' <summary>
''' Looks a product (a bar code or a description) up on the web: Buscar opens the search in the
''' system's web browser.
''' </summary>
Public Class frmBusquedaWeb

    ''' <summary>
    ''' The escaped search text is appended after q=.
    ''' </summary>
    Const URLBusqueda As String = "https://www.google.com/search?q="

    Sub Inicializar()

        Me.KeyPreview = True
        txtBusqueda.Focus()

    End Sub

    Sub Buscar()

        If txtBusqueda.Text.Trim = "" Then
            MessageBox.Show("Ingrese un codigo de barra o una descripcion para buscar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtBusqueda.Focus()
            Exit Sub
        End If

        Try
            ' EscapeDataString keeps spaces and symbols inside the query: "leche 1 L" becomes
            ' leche%201%20L; any failure to start the browser is caught and shown.
            Process.Start(URLBusqueda & Uri.EscapeDataString(txtBusqueda.Text.Trim))
        Catch ex As Exception
            MessageBox.Show("No se pudo abrir el navegador: " & ex.Message, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub frmBusquedaWeb_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick
        Select Case e.Button.Properties.Caption
            Case "Buscar"
                Buscar()
            Case "Cerrar"
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' With KeyPreview set, Enter searches from any control; the key in vgKeyCerrar closes the
    ''' form.
    ''' </summary>
    Private Sub frmBusquedaWeb_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                Buscar()
            Case vgKeyCerrar
                Me.Close()
        End Select
    End Sub

End Class
