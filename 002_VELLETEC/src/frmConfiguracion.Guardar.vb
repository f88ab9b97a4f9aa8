' Saves the point-of-sale settings screen. Guardar gathers the setting controls into parameters
' for the SpConfiguracionesTPV procedure. On success it stores the logo, reloads
' vgConfiguracionesTPV for the current entity and branch, and writes the terminal's printer
' options to the INI file. GuardarApp runs before that procedure call, so the app account and the
' chosen currency take effect even when the procedure reports failure. The printer buttons update
' session globals through SeleccionarImpresora: ticket and invoice printers reach the INI file at
' once, while comanda and bar printers are written only by a successful Guardar.
' ConfigurarPlataformaCobranza saves its own changes, and the logo buttons only change picLogo
' until the next save.
Imports System.Data.SqlClient

Partial Public Class frmConfiguracion
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub Guardar()

        ' An empty ticket phone falls back to the licence phone, so the value sent as
        ' @TelefonoTicket also shows in the field after saving.
        If txtTelefonoTicket.EditValue.ToString = "" Then txtTelefonoTicket.EditValue = vgLicenciaOtorgadoTelefono

        ' This runs before any parameter is built, so @AgruparProductoIgual further down is always
        ' sent as False while KDS is on, whatever the user toggled.
        If chkKDSActivado.EditValue = True Then
            chkAgruparProductoIgual.EditValue = False
        End If

        'SetSQLParameters
        Dim param() As SqlParameter = {}

        CSistema.SetSQLParameter(param, "@HabilitarSugerenciasdeCodigodeBarras", chkHabilitarSugerenciaCodigoBarra.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@HabilitarSugerenciaCliente", chkHabilitarSugerenciaCliente.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@TelefonoTicket", txtTelefonoTicket.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@HabilitarResolucionBaja", chkHabilitarResolucionBaja.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@BusquedaProductoEnLinea", chkBusquedaProductoEnLinea.EditValue, ParameterDirection.Input)
        ' These switches pass their IsOn state as the text "True" or "False" through the overload
        ' that takes no direction argument, unlike the EditValue parameters around them.
        CSistema.SetSQLParameter(param, "@HabilitarVentaPorMitad", chkHabilitarVentaPorMitad.IsOn.ToString)
        CSistema.SetSQLParameter(param, "@VentaPorMitadPrecioMaximo", chkVentaPorMitadPrecioMaximo.IsOn.ToString)

        'Tipo de Notificacion
        CSistema.SetSQLParameter(param, "@HabilitarNotificacionCliente", chkHabilitarNotificacionCliente.EditValue, ParameterDirection.Input)
        ' The rating threshold is passed as the editor holds it, with no numeric check here.
        CSistema.SetSQLParameter(param, "@NotificarCalificacionesMenoresA", txtNotificarCalificacionesMenoresA.EditValue, ParameterDirection.Input)

        CSistema.SetSQLParameter(param, "@BocaCobranza", chkBocaCobranza.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@TecladoPOS", chkTecladoPOS.EditValue, ParameterDirection.Input)

        CSistema.SetSQLParameter(param, "@ImprimirDatoEmpresaTicket", chkImprimirDatosDeLaEmpresaEnTicket.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@TicketControlarStock", chkControlarStock.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@PermitirTicketsinFactura", chkPermitirTicketsinFactura.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@TicketCambiarPrecio", chkPermitirCambiarPrecio.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@HabilitarFacturaCredito", chkPermitirTicketCredito.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@HabilitarTicketCredito", chkPermitirTicketCredito.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@ExijirVendedor", chkExijirVendedor.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@ExigirCelular", chkExigirCelular.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@HabilitarDescuentos", chkHabilitarDescuento.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@HabilitarDevoluciones", chkHabilitgarDevolucion.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@ImpresionAutomaticaTicket", chkImpresionAutomaticaTicket.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@ImpresionAutomaticaFactura", chkImpresionAutomaticaFactura.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@ImpresionTicketPendiente", chkImprimirTicketPendiente.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@MostrarBilletesFormaPago", chkMostrarBilletesFormaPago.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@TicketExigirFacturaCierreCaja", chkTicketExigirFacturaCierreCaja.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@GenerarTicketAutomaticamente", chkGenerarTicketAutomaticamente.EditValue, ParameterDirection.Input)

        CSistema.SetSQLParameter(param, "@UtilizarMismaImpresora", chkUtilizarMismaImpresora.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@UtilizarMismaImpresoraBar", chkMismaImpresoraBar.EditValue, ParameterDirection.Input)

        'Precio por defecto al insertar producto
        CSistema.SetSQLParameter(param, "@ListaPredeterminada", chkListaPredeterminada.IsOn.ToString)

        'AgregarClientePorRuc
        CSistema.SetSQLParameter(param, "@AgregarClientePorRuc", chkAgregarClientePorRuc.IsOn.ToString)
        'ImprimirSistema
        CSistema.SetSQLParameter(param, "@ImprimirSistema", chkImprimirSistema.IsOn.ToString)

        ' The footer message is sent as text even when @HabilitarMensajeTicket is off, so the
        ' stored text survives turning the option off and on again.
        CSistema.SetSQLParameter(param, "@MensajeTicket", txtMensajePieTicket.EditValue.ToString)

        CSistema.SetSQLParameter(param, "@HabilitarMensajeTicket", chkHabilitarMensajeTicket.EditValue, ParameterDirection.Input)

        CSistema.SetSQLParameter(param, "@BloquearTicketImpreso", chkBloquearTicketImpreso.EditValue, ParameterDirection.Input)

        ' @ListaSeleccionada is added only when the default-list switch is on and the combo holds
        ' a value; otherwise the parameter is left out of the call entirely.
        If chkListaPredeterminada.IsOn = True Then
            If cbxListaPredeterminada.EditValue Is Nothing = False Then
                CSistema.SetSQLParameter(param, "@ListaSeleccionada", cbxListaPredeterminada.EditValue.ToString)
            End If

        End If
        CSistema.SetSQLParameter(param, "@CantidadesconDecimales", chkCantidadesconDecimales.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@TicketCantidadDetalle", txtTicketCantidadItems.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@TicketMostrarCodigo", chkTicketMostrarCodigo.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@TicketMostrarCodigoBarra", chkTicketMostrarCodigoBarra.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@TicketMostrarPersonal", chkTicketMostrarPersonal.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@TicketMostrarObservacion", chkTicketMostrarObservacion.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@TicketMostrarMascota", chkTicketMostrarMascota.EditValue, ParameterDirection.Input)

        ' A non-numeric scale precision, such as an empty field or "abc", is replaced by 4. A
        ' valid entry such as "3" is passed as the text "3", while the fallback is passed as the
        ' integer 4.
        If IsNumeric(txtPrecisionBalanza.EditValue) = True Then
            CSistema.SetSQLParameter(param, "@PrecisionBalanza", txtPrecisionBalanza.EditValue.ToString)
        Else
            CSistema.SetSQLParameter(param, "@PrecisionBalanza", 4)
        End If

        CSistema.SetSQLParameter(param, "@AgruparProductoIgual", chkAgruparProductoIgual.EditValue, ParameterDirection.Input)

        CSistema.SetSQLParameter(param, "@MovimientoBloquearFecha", chkMovimientoBloquearFecha.EditValue, ParameterDirection.Input)

        'Costo
        CSistema.SetSQLParameter(param, "@CompraGestionPrecio", chkCompraGestionPrecio.EditValue, ParameterDirection.Input)
        ' One switch drives two exclusive flags: on sends @CompraUltimoCosto=True and
        ' @CompraCostoPromedio=False, and off sends the reverse, so exactly one costing method is
        ' ever True.
        If chkCompraMetodoCosteo.IsOn = True Then
            CSistema.SetSQLParameter(param, "@CompraUltimoCosto", True)
            CSistema.SetSQLParameter(param, "@CompraCostoPromedio", False)
        Else
            CSistema.SetSQLParameter(param, "@CompraUltimoCosto", False)
            CSistema.SetSQLParameter(param, "@CompraCostoPromedio", True)
        End If

        'KDS Activado
        CSistema.SetSQLParameter(param, "@KDSActivado", chkKDSActivado.EditValue, ParameterDirection.Input)

        'Reportes
        CSistema.SetSQLParameter(param, "@ReporteEnviarCierreCaja", chkReporteEnviarCierreCaja.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@ReporteEnviarAperturaCaja", chkReporteEnviarAperturaCaja.EditValue, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@ReporteAvisarSuperaImporte", chkReporteAvisarSuperaImporte.EditValue, ParameterDirection.Input)
        ' The cash limit goes through CSistema.FormatoNumeroBaseDatos with 2 decimals when
        ' numeric; anything else, including an empty field, is sent as "0".
        If IsNumeric(txtReporteLimiteImporteCaja.EditValue) = True Then
            CSistema.SetSQLParameter(param, "@ReporteLimiteImporteCaja", CSistema.FormatoNumeroBaseDatos(txtReporteLimiteImporteCaja.EditValue.ToString, False, 2))
        Else
            CSistema.SetSQLParameter(param, "@ReporteLimiteImporteCaja", "0")
        End If
        CSistema.SetSQLParameter(param, "@NombreFantasia", txtNombreFantasia.EditValue.ToString)
        CSistema.SetSQLParameter(param, "@ReporteEmail", txtReporteEmail.EditValue.ToString)

        'DEURLBase
        If txtDEURLBase.EditValue Is Nothing = False Then
            CSistema.SetSQLParameter(param, "@DEURLBase", txtDEURLBase.EditValue.ToString)
        End If
        'DEToken
        If txtDEToken.EditValue Is Nothing = False Then
            CSistema.SetSQLParameter(param, "@DEToken", txtDEToken.EditValue.ToString)
        End If

        'ActividadEconomica
        CSistema.SetSQLParameter(param, "@ActividadEconomica", txtActividadEconomica.EditValue.ToString)

        ' The branch, user and terminal come from session globals, which scope the save to the
        ' logged-in context rather than to anything on the form.
        CSistema.SetSQLParameter(param, "@IDSucursal", vgIDSucursal)
        CSistema.SetSQLParameter(param, "@IDUsuario", vgIDUsuario)
        CSistema.SetSQLParameter(param, "@IDTerminal", vgIDTerminal)

        'Actualizar
        'Guardar Vatiables
        GuardarApp()

        ' @Mensaje is declared with size 200 so the procedure can return its text; by this point
        ' GuardarApp has already saved the app account, whatever the procedure does next.
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200)
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output)

        ' Receives the procedure's message, which is shown only when the call reports failure.
        Dim Mensaje As String = ""

        'Procesamos y retornamos resultado
        If CSistema.ExecuteStoreProcedure(param, "SpConfiguracionesTPV", False, False, Mensaje, "") = False Then
            ' On failure the logo, the reload of vgConfiguracionesTPV, the INI writes and
            ' GuardarBotonesHabilitados are all skipped, so the session keeps its previous
            ' settings.
            MessageBox.Show(Mensaje, "Usuario", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else

            'Guardar Logo
            GuardarLogo()

            'Cargar Variables Globales
            vgConfiguracionesTPV = CSistema.ExecuteToDataTable("Select TOP 1 * From VConfiguracionesTPV Where IDEntidad=" & vgIDEntidad & " And IDSucursal=" & vgIDSucursal)(0)

            'Escribir en el Archivo INI
            CArchivoInicio.IniWrite(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", cbxFormatoTicket.SelectedIndex)
            ' The global is updated along with the INI file so the current session uses the new
            ' ticket format without reading the file again.
            vgImpresoraTicketFormato = cbxFormatoTicket.SelectedIndex

            ' The comanda printer is written from vgImpresoraComanda, which
            ' btnSeleccionarImpresoraComanda_Click sets, so a printer picked there reaches the INI
            ' file only here.
            CArchivoInicio.IniWrite(VGArchivoINI, "IMPRESORAS", "MISMA IMPRESORA COMANDA", chkUsarMismaImpresoraComanda.IsOn)
            CArchivoInicio.IniWrite(VGArchivoINI, "IMPRESORAS", "COMANDA", vgImpresoraComanda)

            ' The bar printer follows the same pattern as the comanda: the switch comes from the
            ' form and the name comes from vgImpresoraBar.
            CArchivoInicio.IniWrite(VGArchivoINI, "IMPRESORAS", "MISMA IMPRESORA BAR", chkMismaImpresoraBar.IsOn)
            CArchivoInicio.IniWrite(VGArchivoINI, "IMPRESORAS", "BAR", vgImpresoraBar)

            ' The print-dialog option goes to both the INI file and vgCuadroDialogoAlImprimir so
            ' the two stay in step.
            CArchivoInicio.IniWrite(VGArchivoINI, "IMPRESORAS", "CUADRO DIALOGO", chkCuadroDialogoAlImprimir.IsOn)
            vgCuadroDialogoAlImprimir = chkCuadroDialogoAlImprimir.IsOn

            ' Runs last and only after the procedure succeeds.
            GuardarBotonesHabilitados()

        End If

    End Sub

    ''' <summary>
    ''' Saves the app account of the App tab where CargarInformacionApp reads it (the licence
    ''' database), and applies a system currency chosen after "Moneda del Sistema" to this session.
    ''' </summary>
    Sub GuardarApp()

        ' The currency combo is enabled only after HyperLinkEdit2 unlocks it, so a currency left
        ' untouched on a locked combo is never applied; a non-numeric value is ignored as well.
        If cbxMonedaSistema.Enabled = True AndAlso IsNumeric(cbxMonedaSistema.EditValue) Then
            vgLicenciaMonedaSistema = cbxMonedaSistema.EditValue
        End If

        ' Without an app user there is no account to save.
        If txtUsuario.Text.Trim = "" Then
            ' The currency step above still runs when this early exit is taken.
            Exit Sub
        End If

        ' The user, phone and email are trimmed, but the password is sent exactly as typed, so
        ' leading or trailing spaces are kept.
        Dim param() As SqlParameter = {New SqlParameter("@IDEntidad", SqlDbType.Int) With {.Value = vgIDEntidad},
                                       New SqlParameter("@Operacion", SqlDbType.VarChar) With {.Value = "GUARDARCONFIGURACION"},
                                       New SqlParameter("@UsuarioApp", SqlDbType.VarChar) With {.Value = txtUsuario.Text.Trim},
                                       New SqlParameter("@ContraseñaApp", SqlDbType.VarChar) With {.Value = txtContraseña.Text},
                                       New SqlParameter("@TelefonoApp", SqlDbType.VarChar) With {.Value = txtTelefonoApp.Text.Trim},
                                       New SqlParameter("@EmailApp", SqlDbType.VarChar) With {.Value = txtEmail.Text.Trim}}
        ' Runs against VGCadenaConexionLicenciaApp rather than the main database, and the returned
        ' table is not used.
        CSistema.ExecuteToDataTable("SPViewApp", param, VGCadenaConexionLicenciaApp, True)

    End Sub

    ''' <summary>
    ''' Stores picLogo with this branch's settings, or clears it when the logo was removed.
    ''' </summary>
    Sub GuardarLogo()

        ' Starting from DBNull means a removed logo clears the Logo column instead of keeping the
        ' old image.
        Dim Logo As Object = DBNull.Value
        If picLogo.Image IsNot Nothing Then
            Logo = CSistema.Image2Bytes(picLogo.Image)
        End If

        Dim param() As SqlParameter = {New SqlParameter("@Logo", SqlDbType.Image) With {.Value = Logo},
                                       New SqlParameter("@IDEntidad", SqlDbType.Int) With {.Value = vgIDEntidad},
                                       New SqlParameter("@IDSucursal", SqlDbType.Int) With {.Value = vgIDSucursal}}
        ' This is an update only, so it changes nothing if the entity and branch have no
        ' ConfiguracionesTPV row.
        CSistema.ExecuteToDataTable("Update ConfiguracionesTPV Set Logo=@Logo Where IDEntidad=@IDEntidad And IDSucursal=@IDSucursal", param)

    End Sub

    ''' <summary>
    ''' "Configurar" of Boca de Cobranza: each collection platform with its switch (ocxPlataformaCobranza
    ''' without Seleccion); on closing, the ones switched on become the entity's platforms
    ''' (PlataformaCobranzaEntidad), which frmBocaCobranza offers.
    ''' </summary>
    Sub ConfigurarPlataformaCobranza()

        Dim param() As SqlParameter = {New SqlParameter("@IDEntidad", SqlDbType.Int) With {.Value = vgIDEntidad}}
        ' Activo counts the matching PlataformaCobranzaEntidad rows for each platform, so any
        ' count above zero marks the platform as already linked to this entity.
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select PC.IDPlataformaCobranza, PC.Imagen, (Select Count(*) From PlataformaCobranzaEntidad PCE Where PCE.IDEntidad=@IDEntidad And PCE.IDPlataformaCobranza=PC.IDPlataformaCobranza) As Activo From PlataformaCobranza PC Order By 1", param)
        ' If the query returns Nothing, the window is not built and no links are touched.
        If dt Is Nothing Then
            Exit Sub
        End If

        ' The window is built in code: a scrolling flow panel that holds one tile per platform.
        Dim frm As New DevExpress.XtraEditors.XtraForm
        Dim Panel As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True}
        frm.Controls.Add(Panel)
        frm.Size = New Size(560, 320)

        For Each oRow As DataRow In dt.Rows
            Dim ocx As New ocxPlataformaCobranza
            ocx.IDPlataformaCobranza = oRow("IDPlataformaCobranza")
            ocx.Size = New Size(100, 120)
            ' For example, a platform with one link row gets Activo=True, and a platform with none
            ' gets False.
            ocx.Activo = oRow("Activo") > 0
            If IsDBNull(oRow("Imagen")) = False Then
                ' Images are scaled to 90x80 so they fit in the 100x120 tile; a platform without
                ' an image gets no Imagen.
                ocx.Imagen = CSistema.RedimensionarImagen(CSistema.Bytes2Image(oRow("Imagen")), 90, 80)
            End If
            Panel.Controls.Add(ocx)
            ' Cargar is called after the ID, Activo and Imagen are set and the tile is in the
            ' panel, so it can read those values.
            ocx.Cargar()
        Next

        ' The save loop below runs after this call returns and reads each tile's final Activo
        ' state.
        FGMostrarFormulario(Me, frm, "Plataformas de Cobranza", FormBorderStyle.FixedToolWindow, FormStartPosition.CenterScreen, True, False, False, False)

        ' Every platform is first deleted and then inserted again if it is on, so saving twice
        ' never duplicates a link. For example, a platform switched off only loses its row, and
        ' one switched on ends with exactly one row.
        For Each ocx As ocxPlataformaCobranza In Panel.Controls
            Dim p() As SqlParameter = {New SqlParameter("@IDEntidad", SqlDbType.Int) With {.Value = vgIDEntidad},
                                       New SqlParameter("@IDPlataformaCobranza", SqlDbType.Int) With {.Value = ocx.IDPlataformaCobranza}}
            CSistema.ExecuteToDataTable("Delete From PlataformaCobranzaEntidad Where IDEntidad=@IDEntidad And IDPlataformaCobranza=@IDPlataformaCobranza", p)
            If ocx.Activo = True Then
                CSistema.ExecuteToDataTable("Insert Into PlataformaCobranzaEntidad (IDEntidad, IDPlataformaCobranza) Values (@IDEntidad, @IDPlataformaCobranza)", p)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Lets the user pick an installed printer; cancelling keeps Actual.
    ''' </summary>
    Function SeleccionarImpresora(ByVal Actual As String) As String

        Dim frm As New frmSeleccionarImpresoras
        frm.Impresora = Actual
        ' The chooser starts from Actual, so the current printer is shown as the selection.
        FGMostrarFormulario(Me, frm, "Seleccionar Impresora", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        ' Procesado stays False when the user closes without confirming, and the caller then keeps
        ' its existing printer.
        If frm.Procesado = False Then
            Return Actual
        End If

        Return frm.Impresora

    End Function

    ''' <summary>
    ''' Inicializar runs on load, so the controls hold their stored values before the user edits
    ''' them.
    ''' </summary>
    Private Sub frmConfiguracion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click
        Guardar()
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enter moves focus to the next control, F8 saves in the same way as btnGuardar, and Escape
    ''' closes without saving.
    ''' </summary>
    Private Sub frmConfiguracion_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                CSistema.SelectNextControl(Me, e.KeyCode)
            Case Keys.F8
                Guardar()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    ' Ticket and invoice printers are written to the INI file at once, as frmHerramientas did;
    ' Guardar writes the comanda and bar printers from their globals.
    Private Sub btnSeleccionarImpTicket_Click(sender As Object, e As EventArgs) Handles btnSeleccionarImpTicket.Click
        ' The global, the text box and the INI entry are updated together; when the chooser is
        ' cancelled, the same printer is written back unchanged.
        vgImpresoraTicket = SeleccionarImpresora(vgImpresoraTicket)
        txtImpresoraTicket.EditValue = vgImpresoraTicket
        CArchivoInicio.IniWrite(VGArchivoINI, "IMPRESORAS", "TICKET", vgImpresoraTicket)
    End Sub

    Private Sub btnSeleccionarImpFactura_Click(sender As Object, e As EventArgs) Handles btnSeleccionarImpFactura.Click
        vgImpresoraFactura = SeleccionarImpresora(vgImpresoraFactura)
        txtImpresoraFactura.EditValue = vgImpresoraFactura
        CArchivoInicio.IniWrite(VGArchivoINI, "IMPRESORAS", "FACTURA", vgImpresoraFactura)
    End Sub

    ''' <summary>
    ''' Only the global and the text box change here; Guardar writes this printer to the INI file,
    ''' and only if the procedure succeeds.
    ''' </summary>
    Private Sub btnSeleccionarImpresoraComanda_Click(sender As Object, e As EventArgs) Handles btnSeleccionarImpresoraComanda.Click
        vgImpresoraComanda = SeleccionarImpresora(vgImpresoraComanda)
        txtImpresoraComanda.EditValue = vgImpresoraComanda
    End Sub

    Private Sub btnSeleccionarImpresoraBar_Click(sender As Object, e As EventArgs) Handles btnSeleccionarImpresoraBar.Click
        vgImpresoraBar = SeleccionarImpresora(vgImpresoraBar)
        txtImpresoraBar.EditValue = vgImpresoraBar
    End Sub

    Private Sub btnAbrirLogo_Click(sender As Object, e As EventArgs) Handles btnAbrirLogo.Click

        Dim Dialogo As New OpenFileDialog
        Dialogo.Filter = "Imagenes|*.bmp;*.jpg;*.jpeg;*.png;*.gif|Todos|*.*"
        ' Cancelling the file dialog leaves the current logo unchanged.
        If Dialogo.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If

        ' A copy at most 300x300 is kept, so the file is not held open.
        Using Archivo As New IO.FileStream(Dialogo.FileName, IO.FileMode.Open, IO.FileAccess.Read)
            picLogo.Image = frmProducto.ResizeImage(Image.FromStream(Archivo), New Size(300, 300), True)
        End Using

    End Sub

    Private Sub btnEliminarLogo_Click(sender As Object, e As EventArgs) Handles btnEliminarLogo.Click
        ' Only the picture is cleared; GuardarLogo stores the removal as DBNull on the next
        ' successful Guardar.
        picLogo.Image = Nothing
    End Sub

    ' "Cambiar" unlocks the trade name, saved as @NombreFantasia.
    Private Sub HyperLinkEdit1_OpenLink(sender As Object, e As EventArgs) Handles HyperLinkEdit1.Click, HyperLinkEdit1.OpenLink
        txtNombreFantasia.Properties.ReadOnly = False
        txtNombreFantasia.Focus()
    End Sub

    Private Sub HyperLinkEdit2_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HyperLinkEdit2.OpenLink
        ' Enabling the combo is the condition GuardarApp checks before it applies the chosen
        ' system currency.
        cbxMonedaSistema.Enabled = True
        cbxMonedaSistema.Focus()
    End Sub

    Private Sub lklActualizarLicencia_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles lklActualizarLicencia.OpenLink
        Dim frm As New frmLicencia
        FGMostrarFormulario(Me, frm, "Licencia", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, True, True)
    End Sub

    Private Sub lklPLataformaCobranza_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles lklPLataformaCobranza.OpenLink
        ConfigurarPlataformaCobranza()
    End Sub

    ''' <summary>
    ''' Each of the listed switches calls Bloquear whenever it is toggled, including chkKDSActivado
    ''' and chkAgruparProductoIgual, which Guardar also ties together.
    ''' </summary>
    Private Sub chk_Toggled(sender As Object, e As EventArgs) Handles chkAgruparProductoIgual.Toggled, chkBocaCobranza.Toggled, chkHabilitarNotificacionCliente.Toggled, chkHabilitarVentaPorMitad.Toggled, chkListaPredeterminada.Toggled, chkMismaImpresoraBar.Toggled, chkUsarMismaImpresoraComanda.Toggled, chkUtilizarMismaImpresora.Toggled, chkHabilitarMensajeTicket.Toggled, chkKDSActivado.Toggled
        Bloquear()
    End Sub

End Class
