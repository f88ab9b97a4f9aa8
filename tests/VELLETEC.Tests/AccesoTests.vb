' Drives login, terminal registration, branch and warehouse, user, profile, password and
' connection screens against a database reached through SqlClient. It presses buttons or calls
' form methods directly, then checks results with Valor queries and with the messages collected in
' Mensajes. Every test starts with Preparar and a blank vgUsuario. Dispose closes the forms and
' deletes users of entity 1 whose name starts with prueba. Rows that tests create under other
' names are deleted in their own Finally blocks. Dialog answers come from Respuesta and Dialogos.
Imports System.Data.SqlClient

Public Class AccesoTests
    Implements IDisposable

    Public Sub New()
        Preparar()
        ' vgUsuario is blanked so login tests can tell whether a login set it.
        vgUsuario = ""
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CerrarFormularios()
        Ejecutar("Delete From Usuario Where IDEntidad=1 And Usuario Like 'prueba%'")
    End Sub

    ''' <summary>
    ''' Fills both fields and calls Login directly. The form is returned so callers can check
    ''' whether it was disposed, which happens on success.
    ''' </summary>
    Private Function Entrar(Usuario As String, Contraseña As String) As frmLogin
        Dim frm As New frmLogin
        frm.Show()
        frm.txtUsuario.EditValue = Usuario
        frm.txtContraseña.EditValue = Contraseña
        frm.Login()
        Return frm
    End Function

    ''' <summary>
    ''' Returns Nothing when no main form is open; tests use that to mean nobody is logged in.
    ''' </summary>
    Private Function Principal() As frmPrincipal
        Return Application.OpenForms.OfType(Of frmPrincipal).FirstOrDefault
    End Function

    Private Function NuevoUsuario(Usuario As String) As Integer
        ' The next ID is Max(ID)+1 within entity 1. The user gets the SHA2 hash of 12345 and
        ' profile 2, the starting point that the password tests change or check.
        Dim ID As Integer = Valor("Select Max(ID)+1 From Usuario Where IDEntidad=1")
        Ejecutar("Insert Into Usuario(IDEntidad, ID, Nombre, Usuario, Password, IDPerfil) Values(1, @ID, 'PRUEBA', @Usuario, SHA2('12345', 256), 2)",
                 New SqlParameter("@ID", ID), New SqlParameter("@Usuario", Usuario))
        Return ID
    End Function

    <Fact>
    Public Sub LoginConUsuarioDemoAbreElPrincipal()
        ' A successful login sets vgUsuario, disposes the login form, opens the main form, stores
        ' the user under INICIO/USUARIO in the ini, and leaves vgIDSucursal matching the TPV
        ' configuration.
        Dim frm = Entrar("admin", "12345")
        Assert.Equal("admin", vgUsuario)
        Assert.True(frm.IsDisposed)
        Assert.NotNull(Principal)
        Assert.Equal("admin", New CArchivoInicio().IniGet(VGArchivoINI, "INICIO", "USUARIO", ""))
        Assert.Equal(vgIDSucursal, vgConfiguracionesTPV("IDSucursal"))
    End Sub

    <Fact>
    Public Sub LoginConContraseñaErradaOVaciaMuestraElMensajeYNoEntra()
        ' A wrong password and then an empty one each give one message; the second mentions
        ' contraseña. The login form stays open and no main form appears.
        Dim frm = Entrar("admin", "99999")
        Assert.Equal("", vgUsuario)
        Assert.False(frm.IsDisposed)
        frm.txtContraseña.EditValue = Nothing
        frm.Login()
        Assert.Equal(2, Mensajes.Count)
        Assert.Contains("contraseña", Mensajes(1))
        Assert.Null(Principal)
    End Sub

    <Fact>
    Public Sub AccesoAutomaticoEntraComoAdminAlMostrarse()
        ' The flag lives in the shared database, so Finally switches it back even when an assert
        ' fails. DoEvents lets the shown form's pending events run before the checks.
        Ejecutar("Update Entidad Set AccesoAutomatico=1 Where IDEntidad=1")
        Try
            Dim frm As New frmLogin
            frm.Show()
            Application.DoEvents()
            Assert.Equal("admin", vgUsuario)
            Assert.NotNull(Principal)
        Finally
            Ejecutar("Update Entidad Set AccesoAutomatico=0 Where IDEntidad=1")
        End Try
    End Sub

    <Fact>
    Public Sub TerminalNoRegistradaAbreElAltaYLaGuarda()
        ' A different activation code makes terminal 1 not match this machine, and login reports
        ' opening frmAccesoTerminal. The test then drives its own frmAccesoTerminal.
        Ejecutar("Update Terminal Set CodigoActivacion='OTRA' Where IDEntidad=1 And ID=1")
        Dialogos.Add("frmAccesoTerminal", Nothing)
        Dim login As New frmLogin
        login.Show()
        Assert.Contains("Abierto: frmAccesoTerminal", Mensajes)

        Dim frm As New frmAccesoTerminal
        frm.Show()
        frm.txtDescripcion.EditValue = "TERMINAL PRUEBA"
        frm.cbxDeposito.EditValue = 1
        frm.btnAceptar.PerformClick()
        Try
            Assert.True(frm.Procesado)
            ' The saved row is looked up by the trimmed CInfoHardware code.
            Assert.Equal("TERMINAL PRUEBA", Valor("Select Descripcion From Terminal Where IDEntidad=1 And CodigoActivacion=@C", New SqlParameter("@C", New CInfoHardware().CODIGO.Trim)))

            ' A second accept for the same machine reports the record as processed, but the
            ' terminal count must not change.
            Dim Terminales = CInt(Valor("Select Count(*) From Terminal Where IDEntidad=1"))
            Dim otra As New frmAccesoTerminal
            otra.Show()
            otra.btnAceptar.PerformClick()
            Assert.Contains("Registro procesado", Mensajes.Last)
            Assert.Equal(Terminales, CInt(Valor("Select Count(*) From Terminal Where IDEntidad=1")))
        Finally
            ' Preparar runs again after cleanup because this test changed terminal 1's activation
            ' code.
            Ejecutar("Delete From Terminal Where IDEntidad=1 And Descripcion='TERMINAL PRUEBA'")
            Preparar()
        End Try
    End Sub

    <Fact>
    Public Sub SucursalYDepositoNuevosSeGuardanDesdeLaMismaPantalla()
        Dim frm As New frmSucursalDeposito
        frm.Show()
        Try
            ' Pulsar presses a button of the button group by its caption.
            Pulsar(frm.btnBotones, "Nuevo")
            frm.txtSucursalDescripcion.EditValue = "SUCURSAL PRUEBA"
            frm.txtSucursalCodigo.EditValue = "SP"
            Pulsar(frm.btnBotones, "Guardar")
            Dim IDSucursal = Valor("Select ID From Sucursal Where IDEntidad=1 And Descripcion='SUCURSAL PRUEBA'")
            Assert.NotNull(IDSucursal)

            ' The deposit's branch list is refreshed so the new branch can be chosen in
            ' cbxDepositoSucursal.
            frm.btnDepositoActualizarSucursal.PerformClick()
            Pulsar(frm.btnDepositoBotones, "Nuevo")
            frm.txtDepositoDescripcion.EditValue = "DEPOSITO PRUEBA"
            frm.cbxDepositoSucursal.EditValue = IDSucursal
            Pulsar(frm.btnDepositoBotones, "Guardar")
            Assert.Equal(IDSucursal, Valor("Select IDSucursal From Deposito Where IDEntidad=1 And Descripcion='DEPOSITO PRUEBA'"))
            Assert.Empty(Mensajes)
        Finally
            Ejecutar("Delete From Deposito Where IDEntidad=1 And Descripcion='DEPOSITO PRUEBA'")
            ' ConfiguracionesTPV rows are deleted before the branch, because the subquery finds
            ' their IDSucursal through the branch row.
            Ejecutar("Delete From ConfiguracionesTPV Where IDEntidad=1 And IDSucursal In (Select ID From Sucursal Where IDEntidad=1 And Descripcion='SUCURSAL PRUEBA')")
            Ejecutar("Delete From Sucursal Where IDEntidad=1 And Descripcion='SUCURSAL PRUEBA'")
        End Try
    End Sub

    <Fact>
    Public Sub SucursalSinCodigoNoSeGuarda()
        Dim frm As New frmSucursalDeposito
        frm.Show()
        Pulsar(frm.btnBotones, "Nuevo")
        frm.txtSucursalDescripcion.EditValue = "SUCURSAL PRUEBA"
        Pulsar(frm.btnBotones, "Guardar")
        ' Without a code, exactly one message mentioning codigo appears and no row is saved, so no
        ' cleanup is needed.
        Assert.Contains("codigo", Assert.Single(Mensajes))
        Assert.Equal(0, CInt(Valor("Select Count(*) From Sucursal Where IDEntidad=1 And Descripcion='SUCURSAL PRUEBA'")))
    End Sub

    <Fact>
    Public Sub CambiarContraseñaGuardaLaNueva()
        ' vgIDUsuario points the form at the user whose password it changes.
        vgIDUsuario = NuevoUsuario("prueba05")
        Dim frm As New frmCambiarUsuarioContraseña
        frm.Show()
        frm.txtContraseñaActual.EditValue = "12345"
        frm.txtContraseñaNueva.EditValue = "nueva"
        frm.txtRepetirContraseña.EditValue = "nueva"
        frm.btnGuardar.PerformClick()
        Assert.True(frm.IsDisposed)
        Assert.Equal(1, CInt(Valor("Select Count(*) From Usuario Where IDEntidad=1 And Usuario='prueba05' And Password=SHA2('nueva', 256)")))
    End Sub

    <Fact>
    Public Sub CambiarContraseñaRechazaLaActualErradaYLaRepeticionDistinta()
        vgIDUsuario = NuevoUsuario("prueba05b")
        Dim frm As New frmCambiarUsuarioContraseña
        frm.Show()
        frm.txtContraseñaActual.EditValue = "99999"
        frm.txtContraseñaNueva.EditValue = "nueva"
        frm.txtRepetirContraseña.EditValue = "otra"
        ' The first press fails on the mismatched repetition, the second on the wrong current
        ' password. The form stays open and the stored hash is still that of 12345.
        frm.btnGuardar.PerformClick()
        frm.txtRepetirContraseña.EditValue = "nueva"
        frm.btnGuardar.PerformClick()
        Assert.False(frm.IsDisposed)
        Assert.Equal(2, Mensajes.Count)
        Assert.Contains("no concuerda", Mensajes(0))
        Assert.Contains("actual no es correcta", Mensajes(1))
        Assert.Equal(1, CInt(Valor("Select Count(*) From Usuario Where IDEntidad=1 And Usuario='prueba05b' And Password=SHA2('12345', 256)")))
    End Sub

    <Fact>
    Public Sub CerrarSesionVuelveAlLogin()
        Entrar("admin", "12345")
        Principal.btnCerrarSesion.PerformClick()
        ' DoEvents lets the main form close and the login form reappear before the checks.
        Application.DoEvents()
        Assert.Null(Principal)
        Assert.Contains(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is frmLogin AndAlso f.Visible)
    End Sub

    'El Si termina el programa con End; se prueba el No
    <Fact>
    Public Sub SalirPreguntaYConNoSeQueda()
        Entrar("admin", "12345")
        ' Respuesta answers the exit confirmation with No, so the main form must stay open.
        Respuesta = DialogResult.No
        Principal.btnSalir.PerformClick()
        Assert.Contains("salir del sistema", Assert.Single(Mensajes))
        Assert.NotNull(Principal)
    End Sub

    <Fact>
    Public Sub UsuarioNuevoSeGuardaYSuContraseñaSeReestablece()
        Dim frm As New frmUsuario
        frm.Show()
        Pulsar(frm.btnBotones, "Nuevo")
        frm.txtNombre.EditValue = "USUARIO PRUEBA"
        frm.txtUsuario.EditValue = "prueba08"
        frm.cbxPerfil.EditValue = 2
        Pulsar(frm.btnBotones, "Guardar")
        Assert.Equal(2, CInt(Valor("Select IDPerfil From Usuario Where IDEntidad=1 And Usuario='prueba08'")))

        ' The password is overwritten with 'x' so that the reset shows in the database. Respuesta
        ' Yes confirms the reset, and the row is found by user name because grid order is not
        ' fixed.
        Ejecutar("Update Usuario Set Password='x' Where IDEntidad=1 And Usuario='prueba08'")
        Respuesta = DialogResult.Yes
        frm.dgv.FocusedRowHandle = Enumerable.Range(0, frm.dgv.RowCount).First(Function(i) frm.dgv.GetRowCellValue(i, "Usuario") = "prueba08")
        frm.ReestablecerContraseña()
        Assert.Equal(1, CInt(Valor("Select Count(*) From Usuario Where IDEntidad=1 And Usuario='prueba08' And Password=SHA2('12345', 256)")))
    End Sub

    <Fact>
    Public Sub UsuarioRepetidoNoSeGuarda()
        Dim frm As New frmUsuario
        frm.Show()
        Pulsar(frm.btnBotones, "Nuevo")
        frm.txtNombre.EditValue = "OTRO ADMIN"
        ' A duplicate "admin" gives a message containing "ya existe", and the count of admin users
        ' stays 1.
        frm.txtUsuario.EditValue = "admin"
        frm.cbxPerfil.EditValue = 1
        Pulsar(frm.btnBotones, "Guardar")
        Assert.Contains(Mensajes, Function(m) m.Contains("ya existe"))
        Assert.Equal(1, CInt(Valor("Select Count(*) From Usuario Where IDEntidad=1 And Usuario='admin'")))
    End Sub

    <Fact>
    Public Sub PerfilNuevoSeGuardaYSusAccesosSeNieganPorControl()
        Dim frm As New frmPerfil
        frm.Show()
        Pulsar(frm.btnBotones, "Nuevo")
        frm.txtDescripcion.EditValue = "PERFIL PRUEBA"
        Pulsar(frm.btnBotones, "Guardar")
        Dim IDPerfil = Valor("Select ID From Perfil Where IDEntidad=1 And Descripcion='PERFIL PRUEBA'")
        Try
            Assert.NotNull(IDPerfil)
            Dim acceso As New frmAccesoPerfil
            acceso.Show()
            acceso.cbxPerfil.EditValue = IDPerfil
            ' Turning off the first ocxPerfil's switch writes Habilitar=0 for that control at
            ' once, with no save button pressed.
            acceso.cbxFormulario.EditValue = 5
            Dim primero = acceso.OcxHabilitarPerfiles1.FlowLayoutPanel1.Controls.OfType(Of ocxPerfil).First
            primero.chkHabilitar.IsOn = False
            Assert.Equal(0, CInt(Valor("Select Habilitar From AccesoPerfilTPV Where IDEntidad=1 And IDPerfil=@P And IDFormulario=5 And IDControl=@C",
                                       New SqlParameter("@P", IDPerfil), New SqlParameter("@C", primero.ID))))
        Finally
            ' If(IDPerfil, 0) keeps the parameter non-null when the profile was never saved.
            Ejecutar("Delete From AccesoPerfilTPV Where IDEntidad=1 And IDPerfil=@P", New SqlParameter("@P", If(IDPerfil, 0)))
            Ejecutar("Delete From Perfil Where IDEntidad=1 And Descripcion='PERFIL PRUEBA'")
        End Try
    End Sub

    'Sin camino en la interfaz: frmLogin.ConfigurarServidor no tiene quien lo llame
    <Fact>
    Public Sub ConexionDelServidorSeGuardaSoloSiConecta()
        ' The database credentials are kept because saving the control can change them. They are
        ' restored before Preparar runs again.
        Dim Usuario = vgNombreUsuarioBD, Password = vgPasswordBD
        Dim frm As New Form
        Dim ocx As New ocxConexionBaseDeDatos
        frm.Controls.Add(ocx)
        frm.Show()
        ' With the wrong password there is one "No se pudo conectar" message, and
        ' vgNombreBaseDatos stays VELLETEC.
        ocx.txtServidor.Text = "127.0.0.1,1433"
        ocx.txtUsuario.Text = "sa"
        ocx.txtPassword.Text = "x"
        ocx.txtBaseDatos.Text = "VELLETECLicencia"
        ocx.btnGuardar.PerformClick()
        Assert.Contains("No se pudo conectar", Assert.Single(Mensajes))
        Assert.Equal("VELLETEC", vgNombreBaseDatos)

        ' Only the database name changes on the second save. vgCadenaConexion is read before the
        ' credentials are restored and Preparar runs, and the host form is expected to be disposed
        ' after this save.
        ocx.txtBaseDatos.Text = "Producto"
        ocx.btnGuardar.PerformClick()
        Dim Cadena = vgCadenaConexion
        vgNombreUsuarioBD = Usuario
        vgPasswordBD = Password
        Preparar()
        Assert.Contains("Initial Catalog=Producto;", Cadena)
        Assert.True(frm.IsDisposed)
    End Sub

End Class
