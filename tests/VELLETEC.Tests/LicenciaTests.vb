' Tests the licensing flow while the license server rejects every request: the fallback server,
' license requests, registration, choosing a license file, the license screen and terminal checks
' in the database. The constructor and Dispose delete the license file, and Dispose also deletes
' its ".cred" companion, so each test starts with no license on disk. The tests check the results
' through global license variables, form state, files on disk and the recorded Mensajes.
Imports System.IO

''' <summary>
''' El servidor de licencias rechaza todo y no hay clave: estas pruebas recorren el rechazo y, tras
''' el, lo que la licencia concedida deja (la informacion mostrada, las terminales de la base de datos).
''' </summary>
Public Class LicenciaTests
    Implements IDisposable

    Public Sub New()
        Preparar()
        File.Delete(vgLicenciaPath)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CerrarFormularios()
        File.Delete(vgLicenciaPath)
        File.Delete(Path.ChangeExtension(vgLicenciaPath, ".cred"))
    End Sub

    'InfoLicencia2 reintenta sin fin mientras el servidor rechaza; se prueba su primer paso
    <Fact>
    Public Sub ConexionDeLicenciasRechazadaPasaAlServidorDeReserva()
        ' EstablecerConn can change the server name global, so it is saved here and put back in
        ' Finally.
        Dim Servidor = vgNombreServidorLicencia
        Try
            Call New CLicencia().EstablecerConn()
            Assert.Contains("Data Source=licencias.example,3315;Initial Catalog=VELLETECLicencia;User Id=velleteccheck;", VGCadenaConexionLicencia)
        Finally
            vgNombreServidorLicencia = Servidor
        End Try
    End Sub

    'Sin licencia el inicio abre la solicitud, que sin servicio se cierra sin licencia
    <Fact>
    Public Sub SolicitudDeLicenciaRechazadaNoDejaArchivo()
        Dim frm As New frmSolicitarLicencia
        frm.Show()
        ' With no reachable service, Show closes the form at once and shows a single connection
        ' message.
        Assert.True(frm.IsDisposed)
        Assert.Contains("No se puede conectar al servicio de licenciamiento", Assert.Single(Mensajes))

        frm = New frmSolicitarLicencia
        frm.txtUsuario.Text = "80000001-5"
        frm.txtCodigo.Text = "ABCDE"
        frm.Guardar()
        ' Made-up user and code are rejected: not processed and no license file written.
        Assert.False(frm.Procesado)
        Assert.Contains(Mensajes, Function(m) m.Contains("Los datos no son correctos"))
        Assert.False(File.Exists(vgLicenciaPath))
    End Sub

    'El RUC de prueba lleva su digito verificador en el padron Producto
    <Fact>
    Public Sub RegistroCompletaLaRazonSocialPorRucYSinServidorNoRegistra()
        Dim Padron = "Data Source=127.0.0.1,1433;Initial Catalog=Producto;User Id=sa;Password=x"
        ' Deletes first so a rerun does not duplicate the client, then inserts it with its check
        ' digit into the Producto catalog.
        Using cn As New SqlClient.SqlConnection(Padron), cmd As New SqlClient.SqlCommand("Delete From Cliente Where Ruc='4444444-3'; Insert Into Cliente(Ruc, RazonSocial) Values('4444444-3', 'REGISTRO PRUEBA S.A.')", cn)
            cn.Open()
            cmd.ExecuteNonQuery()
        End Using
        Dim frm As New frmRegistro
        frm.Show()
        frm.txtContacto.Select()
        frm.txtRUC.EditValue = "4444444"
        frm.Seleccionar()
        frm.ListarSugerencias()
        ' Typing only the number, without the check digit, is completed to "4444444-3" and brings
        ' in the company name.
        Assert.Equal("4444444-3", frm.txtRUC.Text)
        Assert.Equal("REGISTRO PRUEBA S.A.", frm.txtRazonSocial.EditValue)

        frm.chkTerminos.Checked = True
        ' Clears earlier messages so Single sees only the one from Aceptar, which names the
        ' rejected user.
        Mensajes.Clear()
        frm.btnAceptar.PerformClick()
        Assert.False(frm.Seleccionado)
        Assert.Contains("velleteccheck", Assert.Single(Mensajes))
        Assert.False(File.Exists(Path.ChangeExtension(vgLicenciaPath, ".cred")))
    End Sub

    <Fact>
    Public Sub ArchivoDeLicenciaElegidoSeCopiaJuntoAlPrograma()
        Dim Origen = Path.GetTempFileName
        File.WriteAllText(Origen, "LICENCIA")
        Dim frm As New frmLicenciaPath
        frm.Show()
        ' A path that does not exist is refused with a message, and the form stays open.
        frm.txtArchivo.Text = Origen & ".no"
        frm.btnAceptar.PerformClick()
        Assert.Contains("no existe", Assert.Single(Mensajes))
        Assert.False(frm.IsDisposed)

        frm.txtArchivo.Text = Origen
        frm.btnAceptar.PerformClick()
        ' An existing file is copied to vgLicenciaPath and the form closes.
        Assert.Equal("LICENCIA", File.ReadAllText(vgLicenciaPath))
        Assert.True(frm.IsDisposed)
        File.Delete(Origen)
    End Sub

    <Fact>
    Public Sub InformacionDeLaLicenciaMuestraLoOtorgado()
        vgLicenciaOtorgadoRazonSocial = "EMPRESA DEMO"
        ' The extra hour keeps the day count at 10 whole days.
        vgLicenciaOtorgadoFechaFin = Now.AddDays(10).AddHours(1)
        ' Not activated, so the pending-activation item is shown and the activated item is hidden.
        vgLicenciaActivado = False
        Dim frm As New frmLicencia
        frm.Show()
        Assert.Equal("EMPRESA DEMO", frm.txtEmpresa.EditValue)
        Assert.Equal(10L, frm.txtDias.EditValue)
        Assert.Equal(DevExpress.XtraLayout.Utils.LayoutVisibility.Always, frm.lcPendienteActivacion.Visibility)
        Assert.Equal(DevExpress.XtraLayout.Utils.LayoutVisibility.Never, frm.lcActivado.Visibility)
    End Sub

    <Fact>
    Public Sub ActualizarLicenciaDesdeConfiguracionAbreLaLicencia()
        IniciarSesion()
        Dim conf As New frmConfiguracion
        conf.Show()
        Dialogos.Add("frmLicencia", Nothing)
        Mensajes.Clear()
        ' OnOpenLink is not public, so reflection invokes it to simulate clicking the link. The
        ' recorded message shows that frmLicencia was opened.
        conf.lklActualizarLicencia.GetType.GetMethod("OnOpenLink", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(conf.lklActualizarLicencia, {New DevExpress.XtraEditors.Controls.OpenLinkEventArgs("")})
        Assert.Equal({"Abierto: frmLicencia"}, Mensajes)
    End Sub

    'La terminal en la base de datos
    <Fact>
    Public Sub TerminalRegistradaCargaSuDepositoYLaOtraSePregunta()
        vgIDDeposito = 0
        vgTerminal = ""
        ' This machine's hardware code is registered, which loads deposit 1 and the terminal name
        ' into the globals.
        Assert.True(New CLicencia().TerminalHabilitadaBD(New CInfoHardware().CODIGO))
        Assert.Equal(1, vgIDDeposito)
        Assert.Equal("TERMINAL 1", vgTerminal)

        ' An unknown terminal triggers a question; answering No returns False with one "not
        ' registered" message.
        Respuesta = DialogResult.No
        Assert.False(New CLicencia().TerminalHabilitadaBD("OTRA TERMINAL"))
        Assert.Contains("no esta registrada", Assert.Single(Mensajes))
    End Sub

    'El archivo de licencia sin clave valida no habilita otra terminal ni una fecha vencida
    <Fact>
    Public Sub ArchivoDeLicenciaDeOtraTerminalYVencidoNoHabilita()
        ' License text with another terminal and past dates but no valid key; both checks return
        ' False, with a key message first and an expiry message second.
        File.WriteAllText(vgLicenciaPath, "Terminales=OTRA&FECHA INICIO=01/01/2000&FECHA FIN=01/01/2001")
        Dim CLicencia As New CLicencia
        Assert.False(CLicencia.TerminalHabilitada(New CInfoHardware))
        Assert.False(CLicencia.FechaCaducada())
        Assert.Equal(2, Mensajes.Count)
        Assert.Contains("Clave Incorrecta", Mensajes(0))
        Assert.Contains("caducado", Mensajes(1))
    End Sub

End Class
