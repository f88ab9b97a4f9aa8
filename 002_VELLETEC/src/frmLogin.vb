' Login window for the TPV program, which checks a user against the database and opens the main
' form. Inicializar runs on Load and fills the labels, the depot combo, the remembered user name
' and the terminal check. EntrarAutomatico runs on Shown and may call Login with fixed
' credentials. Login sends everything to SpAcceso, loads the branch's TPV configuration, fills the
' global session variables and hands the application over to frmPrincipal. The user and depot are
' written to the INI file both on a successful login and whenever the form closes.
Imports System.Net
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.ButtonPanel
Imports DevExpress.XtraBars.Docking2010
Public Class frmLogin

    'CLASES
    Dim CSistema As New CSistema
    Dim CArchivoInicio As New CArchivoInicio
    Dim CInfoHardware As New CInfoHardware

    Public Sub Inicializar()

        Try

            'CLASES
            CSistema = New CSistema
            CArchivoInicio = New CArchivoInicio

            ' AcceptButton gets a new Button that is never added to the form's controls. Enter in
            ' the password box reaches Login through ManejarTecla instead.
            Me.AcceptButton = New Button

            Me.Text = "Bienvenidos a TPV"

            'VARIABLES
            'Textbox
            txtUsuario.AutoSize = False
            txtUsuario.Height = 22

            txtContraseña.AutoSize = False
            txtContraseña.Height = 22

            'Label
            lblInfoDesarrollador.Text = VGSoftwareDesarrolladorInfo

            txtTerminal.EditValue = vgTerminal

            lblInfoSistema.Text = VGSoftwareNombre & " - v." & VGSoftwareVersion & " - Últ. Actualización: " & VGSoftwareUltimaActualizacion

            lblLicenciaOtorgada.Text = vgLicenciaOtorgado

            'Sucursales
            CSistema.SqlToComboBox(cbxSucursalDeposito, "Select ID, [Suc-Dep], IDSucursal From VDeposito Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)
            cbxSucursalDeposito.Properties.BestFitMode = DevExpress.XtraEditors.Controls.BestFitMode.BestFit

            txtUsuario.Text = CArchivoInicio.IniGet(VGArchivoINI, "INICIO", "USUARIO", "")
            ' The combo is preselected from vgIDDeposito and then locked, so the depot sent to
            ' SpAcceso is always the configured one.
            CSistema.CargarValorEnControl(vgIDDeposito, cbxSucursalDeposito)
            cbxSucursalDeposito.Properties.ReadOnly = True

            ' Both comparisons treat Nothing as an empty string. Focus jumps to the password only
            ' when a user name was restored from the INI file.
            If txtUsuario.Text <> "" OrElse txtUsuario.Text <> Nothing Then
                txtContraseña.Select()
                txtContraseña.Focus()
            End If

            ' When the terminal is not registered, frmAccesoTerminal opens modally, and loading
            ' resumes after it closes.
            If CInfoHardware.TerminalHabilitadaBD("") = False Then
                MessageBox.Show("Esta terminal no esta habilitada en la Base de Datos! Agreguelo para continuar", "Terminal", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Dim frm As New frmAccesoTerminal
                frm.Text = "Agregar terminal"
                frm.StartPosition = FormStartPosition.CenterScreen
                frm.ShowDialog()

            End If

            Me.Icon = My.Resources.tpv

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Public Sub Login()

        ' Only a Nothing EditValue is rejected here; any other value is passed on for SpAcceso to
        ' judge.
        If txtUsuario.EditValue Is Nothing = True Then
            MessageBox.Show("Ingrese un nombre de usuario", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        If txtContraseña.EditValue Is Nothing = True Then
            MessageBox.Show("Ingrese una contraseña", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Try

            'Procesar
            Dim SQL As String = "Exec SpAcceso "

            CSistema.ConcatenarParametro(SQL, "@IDEntidad", vgIDEntidad, False)
            CSistema.ConcatenarParametro(SQL, "@Usuario", txtUsuario.EditValue, False)
            CSistema.ConcatenarParametro(SQL, "@Password", txtContraseña.EditValue, False)
            CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal, False)
            CSistema.ConcatenarParametro(SQL, "@IDDeposito", cbxSucursalDeposito.EditValue, False)
            CSistema.ConcatenarParametro(SQL, "@Version", VGSoftwareVersion, False)
            CSistema.ConcatenarParametro(SQL, "@IP", vgIP, False)


            Dim Row As DataRow = Nothing
            ' Row is read after this call, so this overload is what supplies it. A False return
            ' ends the attempt with no further message here.
            If CSistema.ExecuteToDataTable(Row, SQL, "", 10) = False Then
                Exit Sub
            End If

            ' SpAcceso reports a rejection through Procesado and Mensaje rather than an error, so
            ' its message is shown and focus returns to the user name.
            If CBool(Row("Procesado")) = False Then
                MessageBox.Show(CStr(Row("Mensaje")), "Atención", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtUsuario.Focus()
                txtUsuario.SelectAll()
                Exit Sub
            End If

            ' The branch comes from SpAcceso's IDSucursal, not from the combo's third column.
            Dim dtConfiguracion As DataTable = CSistema.ExecuteToDataTable("Select * From VConfiguracionesTPV Where IDEntidad=" & vgIDEntidad & " And IDSucursal=" & CInt(Row("IDSucursal")), "", 30, True, True, True)
            If dtConfiguracion Is Nothing OrElse dtConfiguracion.Rows.Count = 0 Then
                MessageBox.Show("No existe una configuración de TPV para esta sucursal", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            'Informaciones Varias
            vgIDUsuario = Row("ID").ToString
            vgUsuario = Row("Usuario").ToString
            vgIDPerfil = Row("IDPerfil").ToString
            vgUsuarioIdentificador = Row("Identificador").ToString
            vgIDDeposito = CInt(Row("IDDeposito"))
            vgIDSucursal = CInt(Row("IDSucursal"))
            vgDeposito = CStr(Row("Deposito"))
            vgSucursal = CStr(Row("Sucursal"))

            'Almacenamos el usuario
            CArchivoInicio.IniWrite(VGArchivoINI, "INICIO", "USUARIO", txtUsuario.Text)
            CArchivoInicio.IniWrite(VGArchivoINI, "INICIO", "DEPOSITO", CStr(cbxSucursalDeposito.EditValue))

            vgConfiguracionesTPV = dtConfiguracion.Rows(0)

            ' The login form is hidden before the main form shows. MainForm is moved to
            ' frmPrincipal before Me.Close, so closing this form does not end the application.
            Dim frm As New frmPrincipal
            Me.Visible = False

            FGMostrarFormulario(New XtraForm, frm, "Principal", FormBorderStyle.None, FormStartPosition.CenterScreen, False, False, False, True)
            My.Application.ApplicationContext.MainForm = frm

            Me.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    'Acceso automático para demo
    Public Sub EntrarAutomatico()

        ' The stored procedure decides whether automatic entry applies; a Nothing table, an empty
        ' table or Procesado False all leave the form waiting for manual input.
        Dim SQL As String = "Exec SpAccesoAutomatico @IDEntidad=" & vgIDEntidad

        Dim dt As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim oRow As DataRow = dt.Rows(0)

        If oRow("Procesado") = False Then
            Exit Sub
        End If

        ' Fixed credentials are placed in the editors, so the normal Login path and its checks
        ' still run.
        txtUsuario.EditValue = "admin"
        txtContraseña.EditValue = "12345"
        Login()

    End Sub

    Sub ConfigurarServidor()

        Dim frm As New System.Windows.Forms.Form
        Dim ConfiguracionSQL As New ocxConexionBaseDeDatos

        frm.Controls.Add(ConfiguracionSQL)
        ConfiguracionSQL.Dock = DockStyle.Fill
        frm.Text = "Configuración de Datos"
        frm.StartPosition = FormStartPosition.CenterScreen
        ' The window size is the control's size plus fixed margins, so a 400×300 control gives a
        ' 448×346 form.
        frm.Size = New System.Drawing.Size(ConfiguracionSQL.Width + 48, ConfiguracionSQL.Height + 46)
        frm.MaximizeBox = False
        frm.ShowDialog()
    End Sub

    Private Shared Function GetIPAddress() As String
        Dim current As String = ""

        ' crear un webrequest para obtenr mi ip
        Dim myRequest As WebRequest = WebRequest.Create("http://checkip.dyndns.org/")

        ' usar el webrequest para crear un WebResponse OBJETO que contiene 
        '  la informacion sobre mi conexion hacia el sitio web (checkip)
        Using myResponse As WebResponse = myRequest.GetResponse()

            '  leer el stram de response y crear una nueva lectura de stream 
            Using sr As New StreamReader(myResponse.GetResponseStream())

                '  leer la linea de texto que incluye nuestra IP actual.
                current = sr.ReadToEnd()
            End Using
        End Using

        '  ahora se agrega un indice al inicio del string y el fin del string 
        Dim iStartPos As Integer = current.IndexOf("Address: ") + 9
        ' "Address: " is nine characters long, so iStartPos lands on the first character after it.
        ' The Substring then takes everything up to the last "</body>".
        Dim iEndPos As Integer = current.LastIndexOf("</body>")

        ' ya se extrae la IP del string current
        current = current.Substring(iStartPos, iEndPos - iStartPos)

        Return current

    End Function

    ''' <summary>
    ''' This runs for every close, including the one at the end of a successful Login, so the user
    ''' and depot are then written twice.
    ''' </summary>
    Private Sub frmLogin_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Almacenamos el usuario
        CArchivoInicio.IniWrite(VGArchivoINI, "INICIO", "USUARIO", txtUsuario.Text)
        CArchivoInicio.IniWrite(VGArchivoINI, "INICIO", "DEPOSITO", CStr(cbxSucursalDeposito.EditValue))

    End Sub

    Private Sub frmLogin_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Inicializar()

    End Sub

    ''' <summary>
    ''' Buttons are matched by caption text, so renaming a caption in the designer stops its action.
    ''' </summary>
    Private Sub WindowsUIButtonPanel1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        Select Case DirectCast(e.Button, IBaseButton).Properties.Caption

            Case "Aceptar"

                Login()
                Exit Sub

            Case "Cerrar"

                Me.Close()
                Exit Sub

        End Select

    End Sub

    Public Sub ManejarTecla(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtContraseña.KeyUp

        ' This fires on KeyUp in the password box only, so pressing Enter in the user box does not
        ' log in.
        If e.KeyCode = Keys.Enter Then
            Login()
        End If

        If e.KeyCode = Keys.Escape Then
            ' Closing here still runs frmLogin_FormClosing, which saves the current user name.
            Me.Close()
        End If

    End Sub

    Private Sub HyperLinkEdit1_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs)

        ' GetIPAddress makes a blocking web request to an external service and parses its HTML
        ' reply.
        GetIPAddress()

    End Sub

    Private Sub frmLogin_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Shown fires after Load, so Inicializar has already filled the combo and globals before
        ' automatic entry is tried.
        EntrarAutomatico()
    End Sub


End Class
