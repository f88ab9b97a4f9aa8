''' <summary>
''' Global routines of the program: showing a form, testing a database connection, keeping the
''' licence account's credentials and the short "saved" notice.
''' </summary>
Module MFuncionesGlobales

    ''' <summary>
    ''' Shows frm titled "VGSoftwareNombre :: Nombre" with the given border and position, the
    ''' program's icon and a shadow. Enter is bound to a button that is never added, so it presses
    ''' none of the form's buttons. KeyPreview lets the form's own KeyUp handler (Enter, F8, Esc)
    ''' see the keys typed in its controls; the lookup forms whose controls handle those keys
    ''' themselves are shown with False. With ShowDialog the call returns once the form is closed.
    ''' </summary>
    Public Function FGMostrarFormulario(ByVal Padre As Form, ByVal frm As DevExpress.XtraEditors.XtraForm, ByVal Nombre As String, Optional ByVal Estilo As FormBorderStyle = FormBorderStyle.Sizable, Optional ByVal Localizacion As FormStartPosition = FormStartPosition.CenterScreen, Optional ByVal ShowDialog As Boolean = False, Optional ByVal AjustarTamañoCompleto As Boolean = False, Optional ByVal SelectNextControl As Boolean = True, Optional ByVal KeyPreview As Boolean = True) As Boolean

        FGMostrarFormulario = False

        frm.Text = VGSoftwareNombre & " :: " & Nombre
        frm.FormBorderStyle = Estilo
        frm.MinimizeBox = True
        frm.StartPosition = Localizacion
        frm.AcceptButton = New Button
        frm.Icon = My.Resources.tpv
        frm.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        If KeyPreview = True Then
            frm.KeyPreview = True
        End If

        If Padre.IsMdiContainer = True Then
            frm.MdiParent = Padre
        End If

        If AjustarTamañoCompleto = True Then
            frm.Size = New System.Drawing.Size(Padre.Size.Width, Padre.Size.Height)
        End If

        If ShowDialog = True Then
            frm.ShowDialog(Padre)
        Else
            frm.Show()
        End If

        frm.BringToFront()

        FGMostrarFormulario = True

    End Function

    ''' <summary>
    ''' Opens and closes a connection with the same connection string the program then uses. True
    ''' when it opens; with MostrarMensaje the result is also shown to the user.
    ''' </summary>
    Public Function FGProbar(ByVal Servidor As String, ByVal Usuario As String, ByVal Password As String, ByVal BaseDatos As String, ByVal MostrarMensaje As Boolean) As Boolean

        Dim Conexion As String = "Data Source=" & Servidor & ";Initial Catalog=" & BaseDatos & ";User Id=" & Usuario & ";Password=" & Password & ";Connection Timeout=10"

        Try
            Using cn As New SqlClient.SqlConnection(Conexion)
                cn.Open()
            End Using
        Catch ex As Exception
            If MostrarMensaje = True Then
                MessageBox.Show("No se pudo conectar al servidor: " & ex.Message, "Conexion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            Return False
        End Try

        If MostrarMensaje = True Then
            MessageBox.Show("Conexion correcta!", "Conexion", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Return True

    End Function

    ''' <summary>
    ''' Keeps the licence account's user and company code in a file beside the licence file, with
    ''' the extension .cred, replacing an earlier one.
    ''' </summary>
    Public Sub FGCrearArchivoCredenciales(ByVal Usuario As String, ByVal Codigo As String)

        Try
            System.IO.File.WriteAllLines(System.IO.Path.ChangeExtension(vgLicenciaPath, ".cred"), {"Usuario=" & Usuario, "Codigo=" & Codigo})
        Catch ex As Exception
            MessageBox.Show("No se pudo guardar el archivo de credenciales", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Shows frmMensajeGuardado, which shows Titulo and Texto and closes itself after two seconds.
    ''' </summary>
    Public Sub FGMensajeGuardado(ByVal Texto As String, ByVal Titulo As String)

        Dim frm As New frmMensajeGuardado
        frm.Texto = Texto
        frm.Titulo = Titulo
        frm.ShowDialog()

    End Sub

End Module
