' Registers the current machine as a terminal of the entity in vgIDEntidad. On load, Inicializar
' shows the license figures, proposes the next terminal ID and fills the name and key from
' CInfoHardware. It then loads the deposit list. Accept runs Procesar, which stops if the hardware
' key is already stored as an activation code; otherwise it calls SpTerminal with operation INS.
' The deposit link opens the branch and deposit form and reloads the list afterwards.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls

Public Class frmAccesoTerminal

    'CLASES
    Dim CSistema As New CSistema
    Dim CArchivoInicio As New CArchivoInicio
    Dim CInfoHardware As New CInfoHardware

    'PROPIEDADES
    Public Property CadenaConexion As String
    ''' <summary>
    ''' Set to True only after SpTerminal reports success, so code holding this form can tell a
    ''' completed registration from a cancel.
    ''' </summary>
    Public Property Procesado As Boolean
    Public Property EsconderAdministrarSucursal As Boolean

    Public Sub Inicializar()

        Dim CLicencia As New CLicencia

        txtUsuario.Properties.CharacterCasing = CharacterCasing.Normal
        txtContraseña.Properties.CharacterCasing = CharacterCasing.Normal
        txtContraseña.Properties.UseSystemPasswordChar = True
        txtContraseña.Properties.PasswordChar = "*"c

        'LICENCIA
        txtCantidadActual.EditValue = CInt(CSistema.ExecuteScalar("Select Count(*) From VTerminal Where IDEntidad=" & vgIDEntidad & " ", CadenaConexion, 10, True, True))
        ' The current terminal count for the entity is shown next to the licensed maximum for
        ' comparison; nothing here blocks registration when the count reaches it.
        txtCantidadMaxima.EditValue = vgLicenciaOtorgadoTerminales

        txtEmpresa.EditValue = vgLicenciaOtorgadoRazonSocial
        txtRUC.EditValue = vgLicenciaOtorgadoRUC

        'TERMINAL
        'ID
        txtID.EditValue = CInt(CSistema.ExecuteScalar("Select IsNull((Select Max(ID)+1 From VTerminal Where IDEntidad=" & vgIDEntidad & "), '1')", CadenaConexion, 10, True, True))

        'Descripcion
        txtDescripcion.EditValue = CInfoHardware.NAME

        'Key
        txtKey.EditValue = CInfoHardware.CODIGO

        ' Credentials are cleared on every initialization, so reopening the form never shows
        ' earlier input.
        txtContraseña.ResetText()
        txtUsuario.ResetText()

        If EsconderAdministrarSucursal = True Then
            lklSucursalDeposito.Visible = False
        End If

        CargarSucDep()

    End Sub

    Private Sub CargarSucDep()
        Try
            ' The combo takes ID as its value and the Suc-Dep text as its display, ordered by that
            ' text. A query error is shown in a message box rather than thrown, so loading
            ' continues.
            CSistema.SqlToComboBox(cbxDeposito, "Select ID, 'Deposito'=[Suc-Dep] From VDeposito Where IDEntidad=" & vgIDEntidad & " Order By 2", CadenaConexion, True)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub Procesar()

        'Verificar si el Codigo de Activacion ya esta procesado
        If CStr(CSistema.ExecuteScalar("Select IsNull((Select CodigoActivacion From VTerminal Where IDEntidad=" & vgIDEntidad & " And CodigoActivacion='" & Replace(txtKey.EditValue.Trim, "'", "''") & "'), '')", CadenaConexion, 10, True, True)) = txtKey.EditValue.Trim Then
            ' The lookup returns the stored code or '' when there is none. A match means this key
            ' is already registered, so the form closes without inserting. A blank key also
            ' matches the '' fallback.
            MessageBox.Show("Registro procesado!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
            Exit Sub
        End If

        'Variables
        Dim IDTerminal As Integer

        ' The ID was computed at load as Max(ID)+1, or 1 when the entity has no terminals. For
        ' example, a highest ID of 7 gives 8.
        IDTerminal = txtID.EditValue

        Dim SQL As String

        ' The upper bound of -1 makes the array start empty; each SetSQLParameter call below adds
        ' one parameter.
        Dim Param(-1) As SqlParameter
        CSistema.SetSQLParameter(Param, "@IDEntidad", vgIDEntidad, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(Param, "@ID", IDTerminal, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(Param, "@IDDeposito", cbxDeposito.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(Param, "@Descripcion", txtDescripcion.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(Param, "@Impresora", "", ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(Param, "@CodigoActivacion", txtKey.EditValue.Trim, ParameterDirection.Input)
        CSistema.SetSQLParameter(Param, "@Operacion", "INS", ParameterDirection.Input, 0, SqlDbType.VarChar)
        ' @Mensaje and @Procesado are output parameters that the procedure fills in.
        CSistema.SetSQLParameter(Param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(Param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        SQL = ""

        'Ejecutamos
        If CSistema.ExecuteStoreProcedure(Param, "SpTerminal", False, True, SQL, "", False, CadenaConexion) = True Then
            Procesado = True
            Me.Close()
        End If

    End Sub

    Public Sub MostrarSucursalDeposito()
        Dim frm As New frmSucursalDeposito

        FGMostrarFormulario(Me, frm, "Sucursales y Depositos", Windows.Forms.FormBorderStyle.SizableToolWindow, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

        ' Reloading after the deposit form has been shown brings in deposits added or changed
        ' there.
        CargarSucDep()
    End Sub

    Private Sub frmAccesoTerminal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Procesar()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub lklSucursalDeposito_OpenLink(ByVal sender As System.Object, ByVal e As OpenLinkEventArgs) Handles lklSucursalDeposito.OpenLink
        MostrarSucursalDeposito()
    End Sub
End Class
