' Lets the user pick the ticket print format and saves the choice to the INI file and the global
' vgImpresoraTicketFormato. Guardar checks for a font family named "Ticketing" before saving, but
' only for the POS58 and POS80 formats. If the font is missing, InstalarTicketing downloads it
' with the update credentials and opens it in the Windows font viewer. The application then exits
' before anything is written, so the user must restart and save again. The CheckedChanged handlers
' only grey out the labels of the options that are not selected.
Imports System.Drawing.Text

Public Class frmSeleccionarFormatoImpresion
    Public Sub InstalarTicketing()
        Try
            ' The download address, user and password all come from the shared update settings
            ' globals.
            Dim rutaDescarga As String = vgActualizacionPath & "/Ticketing.ttf"
            Dim usuario As String = vgActualizacionUsuario
            Dim contrasena As String = vgActualizacionPassword
            ' The file is saved beside the executable so that fontview receives a local path it
            ' can open.
            Dim rutaLocal As String = System.IO.Path.Combine(Application.StartupPath, "Ticketing.ttf")

            Try
                ' Any failure while connecting or downloading falls to the exDescarga handler,
                ' which reports it and skips the viewer.
                Using clienteWeb As New System.Net.WebClient()
                    clienteWeb.Credentials = New System.Net.NetworkCredential(usuario, contrasena)
                    clienteWeb.DownloadFile(rutaDescarga, rutaLocal)
                End Using

                If System.IO.File.Exists(rutaLocal) Then
                    Try
                        Dim fontViewPath As String = System.IO.Path.Combine(Environment.SystemDirectory, "fontview.exe")
                        ' The path is wrapped in quotes so that a startup folder containing spaces
                        ' stays one argument. The viewer only displays the font, so it is still
                        ' not installed when this method returns.
                        System.Diagnostics.Process.Start(fontViewPath, """" & rutaLocal & """")
                    Catch ex As Exception
                        Try
                            Dim fontViewPath2 As String = System.IO.Path.Combine(Environment.SystemDirectory, "fontview.exe")
                            System.Diagnostics.Process.Start(fontViewPath2, """" & rutaLocal & """")
                        Catch ex2 As Exception
                            MessageBox.Show("No se pudo abrir fontview. Detalle: " & ex2.Message)
                        End Try
                    End Try
                Else
                    MessageBox.Show("No se encontró el archivo en: " & rutaLocal)
                End If
            Catch exDescarga As Exception
                MessageBox.Show("Error al descargar archivo Ticketing.ttf: " & exDescarga.Message)
            End Try
        Catch ex As Exception

        End Try
    End Sub

    Public Class FontHelper
        ''' <summary>
        ''' The name must match a whole family name, ignoring case, so "ticketing" matches
        ''' "Ticketing" but "Ticket" does not.
        ''' </summary>
        Public Shared Function IsFontFamilyInstalled(ByVal familyName As String) As Boolean
            Using col As New InstalledFontCollection()
                Return col.Families.Any(Function(f) String.Equals(f.Name, familyName, StringComparison.OrdinalIgnoreCase))
            End Using
        End Function
    End Class

    Public Sub Guardar()
        ' Only the two thermal formats depend on the Ticketing font. The generic, dot-matrix and
        ' no-printer formats skip the check.
        If rdbPOS80.Checked = True Or rdbPOS58.Checked = True Then
            Dim existe As Boolean = FontHelper.IsFontFamilyInstalled("Ticketing")
            If existe = False Then
                MessageBox.Show("Para el formato seleccionado es necesario instalar una fuente especifica! Click en OK para instalar. Debe volver a iniciar luego", "Fuente", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                InstalarTicketing()
                ' Exiting here ends the process before the INI writes below, so the previous
                ' format stays saved until the next run.
                Application.Exit()
                End
            End If
        End If

        Dim varArch As New CArchivoInicio
        ' This flag records that a format choice has been made at least once.
        varArch.IniWrite(VGArchivoINI, "FORMATO IMPRESION", "SELECCIONADO", "1")

        ' The radio buttons are exclusive, so at most one of these assignments applies, for
        ' example POS80 gives 2. If none is checked, the global keeps its previous value and that
        ' value is saved.
        If rdbGeneric.Checked = True Then vgImpresoraTicketFormato = 0
        If rdbPOS58.Checked = True Then vgImpresoraTicketFormato = 1
        If rdbPOS80.Checked = True Then vgImpresoraTicketFormato = 2
        If rdbMatricial.Checked = True Then vgImpresoraTicketFormato = 3
        ' -1 is no format, as the empty choice of frmConfiguracion: the ticket layouts draw nothing.
        If rdbSinImpresora.Checked = True Then vgImpresoraTicketFormato = -1
        ' The same code that the global now holds is persisted, so both agree once the form
        ' closes.
        varArch.IniWrite(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", vgImpresoraTicketFormato)
        Me.Close()
    End Sub

    ''' <summary>
    ''' The selected option's label turns black and the others turn silver. Only POS80 also enables
    ''' its picture.
    ''' </summary>
    Private Sub rdbPOS80_CheckedChanged(sender As Object, e As EventArgs) Handles rdbPOS80.CheckedChanged
        If rdbPOS80.Checked = True Then
            Label1.ForeColor = Color.Black
            PictureBox1.Enabled = True
        Else
            Label1.ForeColor = Color.Silver
            PictureBox1.Enabled = False
        End If
    End Sub

    Private Sub rdbPOS58_CheckedChanged(sender As Object, e As EventArgs) Handles rdbPOS58.CheckedChanged
        If rdbPOS58.Checked = True Then
            Label2.ForeColor = Color.Black
        Else
            Label2.ForeColor = Color.Silver
        End If
    End Sub

    Private Sub rdbMatricial_CheckedChanged(sender As Object, e As EventArgs) Handles rdbMatricial.CheckedChanged
        If rdbMatricial.Checked = True Then
            Label3.ForeColor = Color.Black
        Else
            Label3.ForeColor = Color.Silver
        End If
    End Sub

    Private Sub rdbGeneric_CheckedChanged(sender As Object, e As EventArgs) Handles rdbGeneric.CheckedChanged
        If rdbGeneric.Checked = True Then
            Label4.ForeColor = Color.Black
        Else
            Label4.ForeColor = Color.Silver
        End If
    End Sub

    Private Sub rdbSinImpresora_CheckedChanged(sender As Object, e As EventArgs) Handles rdbSinImpresora.CheckedChanged
        If rdbSinImpresora.Checked = True Then
            Label5.ForeColor = Color.Black
        Else
            Label5.ForeColor = Color.Silver
        End If
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Call Guardar()
    End Sub

    Private Sub btnCerrar_Click(sender As Object, e As EventArgs) Handles btnCerrar.Click
        ' Confirming closes the form without touching the INI, so the earlier format, if any,
        ' remains in effect.
        If MessageBox.Show("Si no guarda una configuracion, es posible que tenga problemas al imprimir los Tickets! Desea salir igualmente?", "Atencion", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning) = DialogResult.OK Then
            Me.Close()
        End If
    End Sub
End Class
