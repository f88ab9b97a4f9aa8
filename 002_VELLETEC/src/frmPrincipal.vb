' Main menu form: it shows the session's deposit, branch, terminal and server, runs a live clock,
' and sends each button to a module form through FGMostrarFormulario. The Caja path is the most
' involved. It may ask for a print format, then asks for an open cash box, checks that today's
' exchange rate exists and finally hands the application over to the ticket form. Caja, Pedido and
' CerrarSesion can replace the application's MainForm before closing this form, so the program
' keeps running on the new window. The other options open their forms with this form as owner.
Imports DevExpress.XtraEditors
Public Class frmPrincipal

    'CLASES
    Dim CSistema As New CSistema

    'VARIABLES GLOBALES
    'FUNCIONES

    Public Sub Inicializar()

        ' Copies the session globals into the status labels. The Load handler calls this once.
        lblDeposito.Text = vgDeposito
        lblSucursal.Text = vgSucursal
        lblTerminal.Text = vgTerminal
        lblServidor.Text = vgNombreServidor

    End Sub

    Public Sub Caja()

        Dim Version As Integer = My.Application.Info.Version.ToString.Replace(".", "")
        If Version = 101930 Then
            Dim Archivo As New CArchivoInicio
            Dim Respuesta As String = Archivo.IniGet(VGArchivoINI, "FORMATO IMPRESION", "SELECCIONADO", "0")
            If Respuesta = "0" Then
                MessageBox.Show("Esta nueva version del Sistema necesita que seleccione nuevamente el formato de Impresion", "Impresora", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Dim frm As New frmSeleccionarFormatoImpresion
                FGMostrarFormulario(Me, frm, "Formato Impresion", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)
            End If
        End If

        Dim frmCajasAbiertas As New frmCajasAbiertas
        FGMostrarFormulario(Me, frmCajasAbiertas, "Seleccione la caja a ingresar", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, False)
        ' Closing the cash box chooser without a selection aborts the whole flow.
        If frmCajasAbiertas.Seleccionado = False Then Exit Sub

        ' Without a rate for today, the cotización form opens instead and the ticket is not shown.
        ' This call does not retry afterwards.
        If VerificarCotizacionDelDia() = False Then
            Dim frm As New frmCotizacion
            FGMostrarFormulario(Me, frm, "", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)
        Else

            ' The default instance, which the ticket controls and dialogs reach as frmTicket.
            Dim frm As frmTicket = My.Forms.frmTicket
            frm.IDTransaccionCaja = frmCajasAbiertas.IDTransaccion
            ' A cash box opened on another terminal is entered as a guest.
            If vgIDTerminal <> frmCajasAbiertas.IDTerminal Then
                frm.Invitado = True
            End If

            ' Making the ticket the main form before Me.Close keeps the application alive once
            ' this form closes. The ticket is shown with a fresh XtraForm as owner rather than
            ' this form, which is about to close.
            My.Application.ApplicationContext.MainForm = frm
            FGMostrarFormulario(New XtraForm, frm, "Ticket", FormBorderStyle.None, FormStartPosition.CenterScreen, False, False, False, True)
            Me.Close()

        End If

    End Sub
    ''' <summary>
    ''' Returns True without touching the database when vgLicenciaMonedaSistema is 0. Otherwise it
    ''' reads the most recent VCotizacion rate for vgIDEntidad dated today (a day DateDiff of 0),
    ''' caches it in vgCotizacionDelDia and returns True. A missing or non-numeric result returns
    ''' False and leaves the cached rate unchanged.
    ''' </summary>
    Public Function VerificarCotizacionDelDia() As Boolean

        VerificarCotizacionDelDia = False

        If vgLicenciaMonedaSistema = 0 Then
            VerificarCotizacionDelDia = True
            Exit Function
        End If

        Dim SQL As String = "Select Top(1) Cotizacion From VCotizacion Where IDEntidad=" & vgIDEntidad & " And DateDiff(dd, Fecha, GETDATE()) = 0 Order By Fecha Desc"
        Dim Cotizacion As Object = CSistema.ExecuteScalar(SQL, "", 10, True, True)

        If IsNumeric(Cotizacion) = False Then
            VerificarCotizacionDelDia = False
        Else
            vgCotizacionDelDia = CDec(Cotizacion)
            VerificarCotizacionDelDia = True
        End If

    End Function

    ''' <summary>
    ''' Shows the login form, then makes it the main form so that closing this menu does not end the
    ''' program.
    ''' </summary>
    Public Sub CerrarSesion()

        Dim frm As New frmLogin
        FGMostrarFormulario(New XtraForm, frm, "Login", FormBorderStyle.FixedToolWindow, FormStartPosition.CenterScreen, False, False, False, True)
        FGMostrarFormulario(New XtraForm, frm, "Login", FormBorderStyle.None, FormStartPosition.CenterScreen, False, False, False, True)
        My.Application.ApplicationContext.MainForm = frm
        Me.Close()

    End Sub

    Public Sub Opciones()

        Dim frm As New frmHerramientas
        frm.WindowState = FormWindowState.Maximized
        FGMostrarFormulario(Me, frm, "HERRAMIENTAS", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    Public Sub Administracion()

        Dim frm As New frmDatos
        frm.DesdePrincipal = True
        frm.WindowState = FormWindowState.Maximized
        FGMostrarFormulario(Me, frm, "DATOS", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    Public Sub Reportes()

        Dim frm As New frmReporte
        frm.WindowState = FormWindowState.Maximized
        FGMostrarFormulario(Me, frm, "Reportes", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub

    ''' <summary>
    ''' Hides the menu and makes frmPedido the main form while it is shown. If the show call reports
    ''' False, the menu becomes visible and main again; otherwise the menu closes and the order form
    ''' carries on alone.
    ''' </summary>
    Public Sub Pedido()

        Dim frm As New frmPedido
        Me.Visible = False
        My.Application.ApplicationContext.MainForm = frm
        If FGMostrarFormulario(Me, frm, "Reportes", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True) = False Then
            Me.Visible = True
            My.Application.ApplicationContext.MainForm = Me
        Else
            Me.Close()
        End If

    End Sub
    Public Sub CambiarContraseña()

        Dim frm As New frmCambiarUsuarioContraseña
        FGMostrarFormulario(Me, frm, "CAMBIAR CONTRASEÑA", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

    End Sub

    Public Sub AbrirNotificaciones()

        Dim frm As New frmNotificaciones
        FGMostrarFormulario(Me, frm, "Notificaciones", FormBorderStyle.None, FormStartPosition.Manual, True, False, False, True)

    End Sub

    Private Sub btnCaja_Click(sender As Object, e As EventArgs) Handles btnCaja.Click
        Caja()
    End Sub

    Private Sub btnAdministracion_Click(sender As Object, e As EventArgs) Handles btnAdministracion.Click
        Administracion()
    End Sub

    Private Sub btnPedido_Click(sender As Object, e As EventArgs) Handles btnPedido.Click
        ' With Ctrl held, btnPedido_Click_1 opens the kitchen monitor instead.
        If My.Computer.Keyboard.CtrlKeyDown = True Then Exit Sub
        Pedido()
    End Sub
    
    Private Sub btnSalir_Click(sender As System.Object, e As System.EventArgs) Handles btnSalir.Click
        ' After a Yes, End stops the process at once and skips the usual form closing sequence.
        If MessageBox.Show("Esta a punto de salir del sistema! Desea Continuar?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.No Then Exit Sub
        End
    End Sub

    Private Sub btnCambiarContraseña_Click(sender As System.Object, e As System.EventArgs) Handles btnCambiarContraseña.Click
        CambiarContraseña()
    End Sub
    
    Private Sub btnNotificaciones_Click(sender As Object, e As EventArgs) Handles btnNotificaciones.Click
        AbrirNotificaciones()
    End Sub
    
    ''' <summary>
    ''' Refreshes the date, hour and minute labels on every tick, with the month written as text
    ''' through CSistema.MesLetra. Exceptions are caught and ignored.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        'FECHA
        Try
            lblFecha.Text = CSistema.DosDigit(Date.Now.Day.ToString) & " - " & CSistema.MesLetra(Date.Now.Month) & " - " & CStr(Date.Now.Year)

            'HORA
            lblHora.Text = CSistema.DosDigit(Date.Now.Hour)

            'MINUTO
            lblMinutos.Text = CSistema.DosDigit(Date.Now.Minute)

            'SEGUNDO
            If lblSegundo.ForeColor = lblSegundo.Parent.BackColor Then
                ' Each tick swaps the seconds marker between the parent's back color, which hides
                ' it, and lblFecha's back color, so it blinks at the timer's rate.
                lblSegundo.ForeColor = lblFecha.BackColor
            Else
                lblSegundo.ForeColor = lblSegundo.Parent.BackColor
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub frmPrincipal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnReporte_Click(sender As System.Object, e As System.EventArgs) Handles btnReporte.Click
        Reportes()
    End Sub

    Private Sub btnConfiguracion_Click(sender As Object, e As EventArgs) Handles btnConfiguracion.Click
        Opciones()
    End Sub

    ''' <summary>
    ''' Both Click handlers run for btnPedido. This one shows the monitor's default instance
    ''' borderless and maximized, and the menu stays open behind it.
    ''' </summary>
    Private Sub btnPedido_Click_1(sender As System.Object, e As System.EventArgs) Handles btnPedido.Click
        If My.Computer.Keyboard.CtrlKeyDown = False Then Exit Sub
        frmComandaMonitor.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frmComandaMonitor.WindowState = FormWindowState.Maximized
        frmComandaMonitor.Show()
    End Sub

    Private Sub btnCerrarSesion_Click(sender As System.Object, e As System.EventArgs) Handles btnCerrarSesion.Click
        CerrarSesion()
    End Sub

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        ' Minimizes the menu without closing it, so the application and its clock keep running.
        Me.WindowState = FormWindowState.Minimized
    End Sub
End Class
