' Password-change dialog for the logged-in user: on load it shows the session's user name and
' identifier and masks the three password boxes. Guardar checks that a new password was typed and
' matches the repeat, then sends the session IDs and the trimmed current and new passwords to the
' SpCambiarContraseña stored procedure. The form closes only when that call returns True.
Imports Newtonsoft.Json
Imports System.Data.SqlClient

Public Class frmCambiarUsuarioContraseña

    Dim CSistema As New CSistema

    Sub Inicializar()
        ' The accept button is a new Button with no Click handler, so pressing Enter does not run
        ' Guardar.
        Me.AcceptButton = New Button
        txtUsuario.EditValue = vgUsuario
        txtIdentificador.EditValue = vgUsuarioIdentificador

        txtContraseñaActual.Properties.UseSystemPasswordChar = True
        txtContraseñaActual.Properties.PasswordChar = "*"

        txtContraseñaNueva.Properties.UseSystemPasswordChar = True
        txtContraseñaNueva.Properties.PasswordChar = "*"

        txtRepetirContraseña.Properties.UseSystemPasswordChar = True
        txtRepetirContraseña.Properties.PasswordChar = "*"

        ' Normal casing keeps the passwords exactly as typed.
        txtContraseñaActual.Properties.CharacterCasing = CharacterCasing.Normal
        txtContraseñaNueva.Properties.CharacterCasing = CharacterCasing.Normal
        txtRepetirContraseña.Properties.CharacterCasing = CharacterCasing.Normal
    End Sub

    Sub Cambiar()

        If txtContraseñaNueva.Text.Length = 0 Then
            MessageBox.Show("Debe ingresar una contraseña", "Usuario", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtContraseñaNueva.Focus()
            txtContraseñaNueva.SelectAll()
            Exit Sub
        End If

        ' The two EditValue objects are compared, so "abc" against "abd" shows the warning and
        ' returns focus to the new-password box.
        If txtContraseñaNueva.EditValue <> txtRepetirContraseña.EditValue Then
            MessageBox.Show("La contraseña nueva no concuerda!", "Usuario", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtContraseñaNueva.Focus()
            txtContraseñaNueva.SelectAll()
            Exit Sub
        End If

        Dim Error_ As String = ""

        ' Starts as an empty array (upper bound -1), which the SetSQLParameter calls below fill.
        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@IDUsuario", vgIDUsuario, ParameterDirection.Input, 0, SqlDbType.VarChar)

        CSistema.SetSQLParameter(param, "@IDPerfil", vgIDPerfil, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@IDSucursal", vgIDSucursal, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@IDTerminal", vgIDTerminal, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@ContraseñaActual", txtContraseñaActual.Text.Trim, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@ContraseñaNueva", txtContraseñaNueva.Text.Trim, ParameterDirection.Input, 0, SqlDbType.VarChar)

        ' @Mensaje (size 200) and @Procesado are output parameters whose values are never read
        ' here; success depends only on the Boolean result and Error_.
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        Error_ = ""
        ' On False, Error_ holds the text to show, and the form stays open so the user can retry.
        If CSistema.ExecuteStoreProcedure(param, "SpCambiarContraseña", False, False, Error_, "", False, "") = False Then
            MessageBox.Show(Error_, "Usuario", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Me.Close()

    End Sub

    Private Sub frmCambiarUsuarioContraseña_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        ' Passes the form and key code to CSistema.SelectNextControl for field-to-field
        ' navigation.
        CSistema.SelectNextControl(Me, e.KeyCode)
    End Sub

    Private Sub frmCambiarUsuarioContraseña_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Cambiar()
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        ' Closes without calling the stored procedure.
        Me.Close()
    End Sub
End Class
