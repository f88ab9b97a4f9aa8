''' <summary>
''' Server settings of the main database (server, database, user, password), shown by
''' frmLogin.ConfigurarServidor. Probar tries the connection with FGProbar; Guardar, once the
''' connection works, puts it where the program reads it (vgNombreServidor, vgNombreBaseDatos,
''' vgNombreUsuarioBD, vgPasswordBD and VGCadenaConexion, built as CLicencia builds it).
''' </summary>
Public Class ocxConexionBaseDeDatos

    ''' <summary>
    ''' Inicializar runs from the Load handler, so the boxes open with the settings the program is
    ''' using now; Guardar writes them back to the same globals.
    ''' </summary>
    Sub Inicializar()

        txtServidor.Text = vgNombreServidor
        txtBaseDatos.Text = vgNombreBaseDatos
        txtUsuario.Text = vgNombreUsuarioBD
        txtPassword.Text = vgPasswordBD

    End Sub

    Function Probar(ByVal MostrarMensaje As Boolean) As Boolean

        ' Only the server and the database are required, because user and password may be empty.
        ' This warning is shown even when MostrarMensaje is False.
        If txtServidor.Text.Trim = "" Or txtBaseDatos.Text.Trim = "" Then
            MessageBox.Show("Ingrese el servidor y la base de datos!", "Conexion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If

        ' The password is passed untrimmed, so leading or trailing spaces count as part of it. The
        ' other three fields are trimmed the same way Guardar stores them.
        Return FGProbar(txtServidor.Text.Trim, txtUsuario.Text.Trim, txtPassword.Text, txtBaseDatos.Text.Trim, MostrarMensaje)

    End Function

    Sub Guardar()

        ' A failed test leaves every global unchanged and the form open. Probar(True) lets
        ' FGProbar report why it failed.
        If Probar(True) = False Then
            Exit Sub
        End If

        vgNombreServidor = txtServidor.Text.Trim
        vgNombreBaseDatos = txtBaseDatos.Text.Trim
        vgNombreUsuarioBD = txtUsuario.Text.Trim
        vgPasswordBD = txtPassword.Text
        ' For example, server SRV, database DB and user sa give "Data Source=SRV;Initial
        ' Catalog=DB;User Id=sa;Password=...;Connection Timeout=10".
        VGCadenaConexion = "Data Source=" & vgNombreServidor & ";Initial Catalog=" & vgNombreBaseDatos & ";User Id=" & vgNombreUsuarioBD & ";Password=" & vgPasswordBD & ";Connection Timeout=10"

        Cerrar()

    End Sub

    Sub Cerrar()

        ' Guardar and Cancelar both end here. When the control is not hosted in a form, nothing is
        ' closed.
        If Me.ParentForm IsNot Nothing Then
            Me.ParentForm.Close()
        End If

    End Sub

    Private Sub ocxConexionBaseDeDatos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnProbar_Click(sender As Object, e As EventArgs) Handles btnProbar.Click
        Probar(True)
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Guardar()
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Cerrar()
    End Sub

    Private Sub ocxConexionBaseDeDatos_KeyUp(sender As Object, e As KeyEventArgs) Handles txtServidor.KeyUp, txtBaseDatos.KeyUp, txtUsuario.KeyUp, txtPassword.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter moves to the next tab stop, including nested controls, and wraps from the
                ' last field to the first.
                Me.SelectNextControl(sender, True, True, True, True)
            ' Enter is tested first, so if vgKeyProcesar or vgKeyCerrar were Enter, it would still
            ' only move the focus.
            Case vgKeyProcesar
                Guardar()
            Case vgKeyCerrar
                Cerrar()
        End Select
    End Sub

End Class
