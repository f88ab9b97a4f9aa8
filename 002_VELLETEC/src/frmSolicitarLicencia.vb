' Obtains a license from a remote licensing database and stores it on this machine. On load the
' form tests the licensing connection and closes itself if it is unreachable. Accepting looks up
' the license by user and code, writes it to the local license file, saves the credentials, sets
' Procesado and closes. The hyperlink opens a registration form whose returned user and code go
' through that same save path. Callers read Procesado after the form closes to learn whether a
' license was obtained.
Imports System.IO
Imports DevExpress.XtraEditors
Public Class frmSolicitarLicencia
    Dim CSistema As New CSistema
    ''' <summary>
    ''' Built from the global license settings when the form is created, so those globals must be
    ''' set first. The 5-second timeout keeps an offline attempt short.
    ''' </summary>
    Dim vConexion As String = "Data Source=" & vgNombreServidorLicencia & ";Initial Catalog=" & vgNombreBaseDatosLicencia & ";Persist Security Info=True;User ID=" & vgNombreUsuarioBDLicencia & ";Password=" & vgPasswordBDLicencia & "; Connection Timeout=5"

    ''' <summary>
    ''' Stays False until a save or terminal registration succeeds, so closing by any other path
    ''' reports failure.
    ''' </summary>
    Private ProcesadoValue As Boolean

    Property Procesado As Boolean
        Get
            Return ProcesadoValue
        End Get
        Set(value As Boolean)
            ProcesadoValue = value
        End Set
    End Property

    Public Property Ciudad As String

    Sub Inicializar()

        Procesado = False

        ' An unreachable service closes the form at once with Procesado left False.
        If FGProbar(vgNombreServidorLicencia, vgNombreUsuarioBDLicencia, vgPasswordBDLicencia, vgNombreBaseDatosLicencia, False) = False Then
            XtraMessageBox.Show("No se puede conectar al servicio de licenciamiento! Tiene que estar conectado a Internet para este proceso.", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Procesado = False
            Me.Close()
        End If

    End Sub

    Sub Guardar()

        ' The IsNull wrapper returns an empty string instead of no row when nothing matches, so a
        ' single check covers wrong credentials. Doubling apostrophes keeps the typed text inside
        ' the SQL literal.
        Dim SQL As String = "Select IsNull((Select Top(1) Licencia From Empresa Where Usuario='" & txtUsuario.Text.Trim.Replace("'", "''") & "' And [Password]='" & txtCodigo.Text.Trim.Replace("'", "''") & "'), '')"
        Dim Licencia As String = CSistema.ExecuteScalar(SQL, vConexion, 10, True, True)

        'Controlamos las licencias
        If Licencia = "" Then
            XtraMessageBox.Show("Los datos no son correctos ", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim Path As String = vgLicenciaPath

        'Primero, borramos el archivo
        Try
            ' The writer below opens in append mode, so deleting first keeps the file to just the
            ' new license line.
            If File.Exists(Path) = True Then
                File.Delete(Path)
            End If
            Dim objWriter As New System.IO.StreamWriter(Path, True)
            objWriter.WriteLine(Licencia)
            objWriter.Close()
        Catch ex As Exception
            ' On a write error the credentials file is not created and the form stays open for
            ' another try.
            XtraMessageBox.Show("No se pudo guardar la licencia localmente", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        'Creamos y guardamos el archivo con las credenciales
        FGCrearArchivoCredenciales(txtUsuario.Text.Trim, txtCodigo.Text.Trim)

        'Procesado?
        Procesado = True

        'Salir
        Me.Close()

    End Sub
    Sub Guardar2()

        ' Registers this machine's hardware code as a terminal of the company that matches the
        ' user and code.
        Dim SQL As String = "Select * From Empresa Where Usuario='" & txtUsuario.Text.Trim.Replace("'", "''") & "' And [Password]='" & txtCodigo.Text.Trim.Replace("'", "''") & "'"
        Dim dtEmpresa As DataTable = CSistema.ExecuteToDataTable(SQL, vConexion, 30, True, True, True)

        'Controlamos las licencias
        If dtEmpresa.Rows.Count = 0 Then
            XtraMessageBox.Show("Los datos no son correctos ", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim CInfoHardware As New CInfoHardware

        'Verificar ID
        SQL = "Select * From Terminal Where Codigo='" & CInfoHardware.CODIGO & "'"
        Dim dtVerificar As DataTable = CSistema.ExecuteToDataTable(SQL, vConexion, 30, True, True, True)
        ' A hardware code already present in Terminal counts as registered.
        If dtVerificar.Rows.Count > 0 Then
            Procesado = True
            Me.Close()
        End If

        'Registrar SQL
        SQL = "Exec SPRegistrarTerminal "
        ' The company ID comes from the first matching row.
        CSistema.ConcatenarParametro(SQL, "@IDEmpresa", dtEmpresa.Rows(0)("ID"), False)
        CSistema.ConcatenarParametro(SQL, "@Codigo", CInfoHardware.CODIGO, False)

        'Consultamos y obtenemos el detalle
        Dim dt As DataTable = CSistema.ExecuteToDataTable(SQL, vConexion, 30, True, True, True)

        'Controlatamos el error.
        If dt Is Nothing Then
            ' A Nothing result leaves the form open with no message.
            Exit Sub
        End If

        'Control del error
        If dt.Rows(0).Item("Procesado") = False Then
            XtraMessageBox.Show(dt.Rows(0).Item("Mensaje"), "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Procesado = True

        'Salir
        Me.Close()

    End Sub

    Sub Cancelar()
        Procesado = False
        Me.Close()
    End Sub

    Sub Registrar()

        'Mostrar pedido
        Dim frm As New frmRegistro
        ' The registration form's Seleccionado value is read afterward to decide whether to
        ' continue.
        FGMostrarFormulario(Me, frm, "Resgistrarse", Windows.Forms.FormBorderStyle.FixedToolWindow, FormStartPosition.CenterScreen, True, True, False, True)

        'Salimos?
        If frm.Seleccionado = False Then
            Exit Sub
        End If

        txtUsuario.Text = frm.Usuario
        txtCodigo.Text = frm.Codigo
        ' Keeps the city entered at registration so the caller can read it.
        Ciudad = frm.Ciudad
        'Usamos usuario y clave para guardar, ya que el nombre de la empresa ya puede ser modificado
        Guardar()

    End Sub

    Private Sub btnAceptar_Click(sender As System.Object, e As System.EventArgs) Handles btnAceptar.Click
        Guardar()
    End Sub

    Private Sub frmSolicitarLicencia_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'Inicializar
        Inicializar()

    End Sub

    Private Sub frmRegistrarTerminal_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        ' Passes each released key to SelectNextControl so the keyboard can move between fields.
        CSistema.SelectNextControl(Me, e.KeyCode)

    End Sub

    Private Sub btnCancelar_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelar.Click
        Cancelar()
    End Sub

    Private Sub HyperLinkEdit1_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles HyperLinkEdit1.ButtonClick
    End Sub

    Private Sub HyperLinkEdit1_Click(sender As System.Object, e As System.EventArgs) Handles HyperLinkEdit1.Click
    End Sub

    Private Sub HyperLinkEdit1_OpenLink(sender As System.Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HyperLinkEdit1.OpenLink
        ' Opening the link starts registration, which on success saves the license and closes this
        ' form.
        Registrar()
    End Sub
End Class
