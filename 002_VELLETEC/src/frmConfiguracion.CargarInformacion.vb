' Fills the configuration form from three sources: the branch's TPV settings row in
' VConfiguracionesTPV, the local INI file for printers and ticket buttons, and a separate app
' connection for app credentials. CargarInformacion drives the load: it queries the settings,
' fills both combos, copies columns into controls, then sets company data, printer settings, app
' data and the button checklist, in that order. GuardarBotonesHabilitados is the write side of
' BotonesHabilitados, using the same INI section and keys. Many values also pass through
' module-level vg variables, which this file both reads and assigns.
Imports DevExpress.XtraEditors

Partial Public Class frmConfiguracion
    Inherits DevExpress.XtraEditors.XtraForm

    Sub CargarInformacion()

        Dim dt As New DataTable

        ' Only the first row of this result is used; if no row matches the entity and branch,
        ' every settings control keeps its designer value, and CargarLogo and
        ' SeleccionarMonedaSistema are not called.
        dt = CSistema.ExecuteToDataTable("Select * From VConfiguracionesTPV Where IDEntidad=" & vgIDEntidad & " And IDSucursal=" & vgIDSucursal, "", 30, True, True, True)

        ' The price-list combo is filled before the row is copied, so the later ListaSeleccionada
        ' value has items to match.
        CSistema.SqlToComboBox(cbxListaPredeterminada, "Select ID, Descripcion From VListaPrecio Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)

        ' The currency combo is filled here too, so it has items before SeleccionarMonedaSistema
        ' sets its value.
        CSistema.SqlToComboBox(cbxMonedaSistema, "Select IDMonedaSistema, Codigo, Bandera From VMonedaSistema Order By 1", "Bandera", "")

        If dt.Rows.Count > 0 Then

            Dim oRow As DataRow = dt.Rows(0)

            ' Each call pairs a column of the settings row with one control; column and control
            ' names differ in places (TicketControlarStock feeds chkControlarStock,
            ' TicketCantidadDetalle feeds txtTicketCantidadItems), so trace a setting by its
            ' column string.
            CSistema.CargarRowEnControl(oRow, "HabilitarSugerenciasdeCodigodeBarras", chkHabilitarSugerenciaCodigoBarra, False)
            CSistema.CargarRowEnControl(oRow, "HabilitarSugerenciaCliente", chkHabilitarSugerenciaCliente, False)
            CSistema.CargarRowEnControl(oRow, "TelefonoTicket", txtTelefonoTicket, False)
            CSistema.CargarRowEnControl(oRow, "HabilitarResolucionBaja", chkHabilitarResolucionBaja, False)
            CSistema.CargarRowEnControl(oRow, "BusquedaProductoEnLinea", chkBusquedaProductoEnLinea, False)
            CSistema.CargarRowEnControl(oRow, "HabilitarVentaPorMitad", chkHabilitarVentaPorMitad, False)
            CSistema.CargarRowEnControl(oRow, "VentaPorMitadPrecioMaximo", chkVentaPorMitadPrecioMaximo, False)
            CSistema.CargarRowEnControl(oRow, "NotificarCalificacionesMenoresA", txtNotificarCalificacionesMenoresA, False)
            CSistema.CargarRowEnControl(oRow, "BocaCobranza", chkBocaCobranza, False)
            CSistema.CargarRowEnControl(oRow, "TecladoPOS", chkTecladoPOS, False)

            CSistema.CargarRowEnControl(oRow, "TicketControlarStock", chkControlarStock, False)
            CSistema.CargarRowEnControl(oRow, "PermitirTicketsinFactura", chkPermitirTicketsinFactura, False)
            CSistema.CargarRowEnControl(oRow, "TicketCambiarPrecio", chkPermitirCambiarPrecio, False)
            CSistema.CargarRowEnControl(oRow, "HabilitarTicketCredito", chkPermitirTicketCredito, False)
            CSistema.CargarRowEnControl(oRow, "ExijirVendedor", chkExijirVendedor, False)
            CSistema.CargarRowEnControl(oRow, "ExigirCelular", chkExigirCelular, False)

            CSistema.CargarRowEnControl(oRow, "HabilitarDescuentos", chkHabilitarDescuento, False)
            CSistema.CargarRowEnControl(oRow, "HabilitarDevoluciones", chkHabilitgarDevolucion, False)

            CSistema.CargarRowEnControl(oRow, "MostrarBilletesFormaPago", chkMostrarBilletesFormaPago, False)
            CSistema.CargarRowEnControl(oRow, "TicketExigirFacturaCierreCaja", chkTicketExigirFacturaCierreCaja, False)

            CSistema.CargarRowEnControl(oRow, "GenerarTicketAutomaticamente", chkGenerarTicketAutomaticamente, False)
            CSistema.CargarRowEnControl(oRow, "UtilizarMismaImpresora", chkUtilizarMismaImpresora, False)
            CSistema.CargarRowEnControl(oRow, "UtilizarMismaImpresoraBar", chkMismaImpresoraBar, False)

            'AGREGAR CHECKS
            CSistema.CargarRowEnControl(oRow, "ListaPredeterminada", chkListaPredeterminada, False)
            CSistema.CargarRowEnControl(oRow, "ListaSeleccionada", cbxListaPredeterminada, False)

            'SUGERENCIA DE CLIENTE

            CSistema.CargarRowEnControl(oRow, "AgregarClientePorRuc", chkAgregarClientePorRuc, False)

            CSistema.CargarRowEnControl(oRow, "HabilitarMensajeTicket", chkHabilitarMensajeTicket, False)
            CSistema.CargarRowEnControl(oRow, "MensajeTicket", txtMensajePieTicket, False)
            CSistema.CargarRowEnControl(oRow, "ImpresionAutomaticaTicket", chkImpresionAutomaticaTicket, False)
            CSistema.CargarRowEnControl(oRow, "ImpresionAutomaticaFactura", chkImpresionAutomaticaFactura, False)

            CSistema.CargarRowEnControl(oRow, "ImpresionTicketPendiente", chkImprimirTicketPendiente, False)
            CSistema.CargarRowEnControl(oRow, "ImprimirDatoEmpresaTicket", chkImprimirDatosDeLaEmpresaEnTicket, False)
            CSistema.CargarRowEnControl(oRow, "ImprimirSistema", chkImprimirSistema, False)
            CSistema.CargarRowEnControl(oRow, "BloquearTicketImpreso", chkBloquearTicketImpreso, False)

            CSistema.CargarRowEnControl(oRow, "CantidadesconDecimales", chkCantidadesconDecimales, False)

            CSistema.CargarRowEnControl(oRow, "TicketCantidadDetalle", txtTicketCantidadItems, False)

            CSistema.CargarRowEnControl(oRow, "TicketMostrarCodigo", chkTicketMostrarCodigo, False)
            CSistema.CargarRowEnControl(oRow, "TicketMostrarCodigoBarra", chkTicketMostrarCodigoBarra, False)
            CSistema.CargarRowEnControl(oRow, "TicketMostrarPersonal", chkTicketMostrarPersonal, False)
            CSistema.CargarRowEnControl(oRow, "TicketMostrarObservacion", chkTicketMostrarObservacion, False)
            CSistema.CargarRowEnControl(oRow, "TicketMostrarMascota", chkTicketMostrarMascota, False)

            CSistema.CargarRowEnControl(oRow, "PrecisionBalanza", txtPrecisionBalanza, False)

            CSistema.CargarRowEnControl(oRow, "AgruparProductoIgual", chkAgruparProductoIgual, False)
            CSistema.CargarRowEnControl(oRow, "MovimientoBloquearFecha", chkMovimientoBloquearFecha, False)

            CSistema.CargarRowEnControl(oRow, "CompraGestionPrecio", chkCompraGestionPrecio, False)
            ' CompraUltimoCosto is mapped by hand: NULL and False both leave the costing switch
            ' off, True turns it on. The implicit Boolean conversion throws if the column holds a
            ' value that cannot be converted.
            If (Not IsDBNull(oRow("CompraUltimoCosto"))) Then
                Dim Dato As Boolean = oRow("CompraUltimoCosto")
                If Dato = True Then
                    chkCompraMetodoCosteo.IsOn = True
                Else
                    chkCompraMetodoCosteo.IsOn = False
                End If
            Else
                chkCompraMetodoCosteo.IsOn = False
            End If

            CSistema.CargarRowEnControl(oRow, "KDSActivado", chkKDSActivado, False)

            CSistema.CargarRowEnControl(oRow, "ReporteEnviarCierreCaja", chkReporteEnviarCierreCaja, False)
            CSistema.CargarRowEnControl(oRow, "ReporteEnviarAperturaCaja", chkReporteEnviarAperturaCaja, False)
            CSistema.CargarRowEnControl(oRow, "ReporteAvisarSuperaImporte", chkReporteAvisarSuperaImporte, False)
            CSistema.CargarRowEnControl(oRow, "ReporteLimiteImporteCaja", txtReporteLimiteImporteCaja, False)
            CSistema.CargarRowEnControl(oRow, "ReporteEmail", txtReporteEmail, False)

            CSistema.CargarRowEnControl(oRow, "DEURLBase", txtDEURLBase, False)
            CSistema.CargarRowEnControl(oRow, "DEToken", txtDEToken, False)
            CSistema.CargarRowEnControl(oRow, "ActividadEconomica", txtActividadEconomica, False)
            CSistema.CargarRowEnControl(oRow, "HabilitarNotificacionCliente", chkHabilitarNotificacionCliente, False)

            ' The logo comes from a second, parameterized query on the same view, and only when a
            ' settings row exists.
            CargarLogo()

            SeleccionarMonedaSistema()

        End If

        ' Runs whether or not a settings row was found; an empty ticket phone falls back to the
        ' licence phone. EditValue must not be Nothing here, because ToString is called on it
        ' directly.
        If txtTelefonoTicket.EditValue.ToString = "" Then
            txtTelefonoTicket.EditValue = vgLicenciaOtorgadoTelefono
        End If

        ' These defaults write into the shared vgConfiguracionesTPV row, not into the form
        ' controls, so the switches loaded above are unchanged; only NULL columns of that row are
        ' replaced.
        If IsDBNull(vgConfiguracionesTPV("UtilizarMismaImpresora")) = True Then
            vgConfiguracionesTPV("UtilizarMismaImpresora") = True
        End If

        If IsDBNull(vgConfiguracionesTPV("UtilizarMismaImpresoraBar")) = True Then
            vgConfiguracionesTPV("UtilizarMismaImpresoraBar") = True
        End If

        If IsDBNull(vgConfiguracionesTPV("ListaSeleccionada")) = True Then
            vgConfiguracionesTPV("ListaSeleccionada") = True
        End If

        If IsDBNull(vgConfiguracionesTPV("ImprimirSistema")) = True Then
            vgConfiguracionesTPV("ImprimirSistema") = True
        End If

        If IsDBNull(vgConfiguracionesTPV("HabilitarMensajeTicket")) = True Then
            vgConfiguracionesTPV("HabilitarMensajeTicket") = True
        End If

        ' Company identity comes from the licence variables, except the trade name, which is read
        ' from the database first.
        txtRazonSocial.EditValue = vgLicenciaOtorgadoRazonSocial

        Dim NombreFantasia As String = ""

        Try
            ' A Nothing result compares equal to "" in VB and falls back to the licence name; a
            ' DBNull result cannot convert to String, so it lands in the Catch, which falls back
            ' to the same name.
            NombreFantasia = CSistema.ExecuteScalar("Select NombreFantasia From VEntidad Where IDEntidad=" & vgIDEntidad, "", 10, True, True)

            If NombreFantasia = "" Then
                NombreFantasia = vgLicenciaOtorgadoNombreFantasia
            End If
        Catch ex As Exception
            NombreFantasia = vgLicenciaOtorgadoNombreFantasia
        End Try

        txtNombreFantasia.EditValue = NombreFantasia
        txtRUC.EditValue = vgLicenciaOtorgadoRUC
        txtDireccion.EditValue = vgLicenciaOtorgadoDireccion
        txtTelefono.EditValue = vgLicenciaOtorgadoTelefono

        'IMPRESORAS
        cbxFormatoTicket.Properties.Items.Add("GENERIC")
        cbxFormatoTicket.Properties.Items.Add("POS 58")
        cbxFormatoTicket.Properties.Items.Add("POS 80")
        cbxFormatoTicket.Properties.Items.Add("MATRICIAL 80")

        ' The INI holds the format as an index into the four items just added: the default "2"
        ' selects POS 80, 0 is GENERIC and 3 is MATRICIAL 80. Changing the item order changes what
        ' stored indexes mean.
        vgImpresoraTicketFormato = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET FORMATO", "2")
        cbxFormatoTicket.SelectedIndex = vgImpresoraTicketFormato

        txtImpresoraTicket.EditValue = vgImpresoraTicket
        ' The INI value replaces the global, so the text box ends up showing what the file holds,
        ' empty when the key is missing.
        vgImpresoraTicket = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "TICKET", "")
        txtImpresoraTicket.EditValue = vgImpresoraTicket

        txtImpresoraFactura.EditValue = vgImpresoraFactura
        ' Same pattern as the ticket printer: the file value wins and a missing key gives an empty
        ' name.
        vgImpresoraFactura = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "FACTURA", "")
        txtImpresoraFactura.EditValue = vgImpresoraFactura

        ' The INI keeps "True" or "False" text that is converted for the switch; a missing key
        ' defaults to sharing the printer, and any other text fails conversion.
        vgUtilizarMismaImpresoraParaComanda = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "MISMA IMPRESORA COMANDA", "True")
        vgImpresoraComanda = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "COMANDA", "")
        chkUsarMismaImpresoraComanda.IsOn = vgUtilizarMismaImpresoraParaComanda
        txtImpresoraComanda.EditValue = vgImpresoraComanda

        vgUtilizarMismaImpresoraParaBar = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "MISMA IMPRESORA BAR", "True")
        vgImpresoraBar = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "BAR", "")
        chkMismaImpresoraBar.IsOn = vgUtilizarMismaImpresoraParaBar
        txtImpresoraBar.EditValue = vgImpresoraBar

        ' Without the key, printing does not show a dialog, since the default is "False".
        vgCuadroDialogoAlImprimir = CArchivoInicio.IniGet(VGArchivoINI, "IMPRESORAS", "CUADRO DIALOGO", "False")
        chkCuadroDialogoAlImprimir.IsOn = vgCuadroDialogoAlImprimir


        ' App credentials use a different connection string, so a failure or empty result there
        ' only leaves the app fields as they are.
        CargarInformacionApp()


        ' Runs last, after the INI printer keys, and depends only on the checklist's designer
        ' items.
        BotonesHabilitados()

    End Sub

    ''' <summary>
    ''' Each checklist item's Description is its key under the TICKET BOTONES section, so item order
    ''' does not matter, but renaming a description loses its saved state. A missing key defaults to
    ''' "True", leaving the button checked.
    ''' </summary>
    Sub BotonesHabilitados()

        ' Cargar Botones Habilitados
        For Each itm As DevExpress.XtraEditors.Controls.CheckedListBoxItem In cbxHabilitarBotones.Properties.Items

            Dim Desc As String = itm.Description.ToString
            Dim Habilitado As Boolean = CArchivoInicio.IniGet(VGArchivoINI, "TICKET BOTONES", Desc, "True")

            If Habilitado = True Then
                itm.CheckState = CheckState.Checked
            Else
                itm.CheckState = CheckState.Unchecked
            End If

        Next

    End Sub

    ''' <summary>
    ''' Writes Boolean.ToString ("True" or "False"), the same text BotonesHabilitados reads back;
    ''' any state other than Checked, including Indeterminate, is saved as False.
    ''' </summary>
    Sub GuardarBotonesHabilitados()

        'GUARDAR BOTONES HABILITADOS
        For Each itm As DevExpress.XtraEditors.Controls.CheckedListBoxItem In cbxHabilitarBotones.Properties.Items
            Dim Desc As String = itm.Description.ToString
            Dim Checked As Boolean = False

            If itm.CheckState = CheckState.Checked Then
                Checked = True
            End If

            CArchivoInicio.IniWrite(VGArchivoINI, "TICKET BOTONES", Desc, Checked.ToString)

        Next

    End Sub

    ''' <summary>
    ''' Loads the app user, password, phone and email via SPViewApp with the OBTENERCONFIGURACION
    ''' operation, keyed only by vgIDEntidad, not by branch.
    ''' </summary>
    Sub CargarInformacionApp()

        Dim dtGeneral As DataTable
        dtGeneral = CSistema.ExecuteToDataTable("Exec SPViewApp @IDEntidad=" & vgIDEntidad & ", @Operacion='OBTENERCONFIGURACION'", VGCadenaConexionLicenciaApp, 30, True, True, False)

        ' A Nothing table or zero rows both exit early, leaving the four app fields untouched.
        If dtGeneral Is Nothing Then
            Exit Sub
        End If

        If dtGeneral.Rows.Count = 0 Then
            Exit Sub
        End If


        Dim oRow As DataRow = dtGeneral.Rows(0)

        CSistema.CargarRowEnControl(oRow, "UsuarioApp", txtUsuario, False)
        CSistema.CargarRowEnControl(oRow, "ContraseñaApp", txtContraseña, False)
        CSistema.CargarRowEnControl(oRow, "TelefonoApp", txtTelefonoApp, False)
        CSistema.CargarRowEnControl(oRow, "EmailApp", txtEmail, False)

    End Sub

    ''' <summary>
    ''' The logo is kept with this branch's settings (ConfiguracionesTPV.Logo); GuardarLogo writes it.
    ''' </summary>
    Sub CargarLogo()

        ' Both keys are sent as Int parameters instead of being concatenated into the query text,
        ' unlike the settings query in CargarInformacion.
        Dim param() As SqlClient.SqlParameter = {New SqlClient.SqlParameter("@IDEntidad", SqlDbType.Int) With {.Value = vgIDEntidad},
                                                New SqlClient.SqlParameter("@IDSucursal", SqlDbType.Int) With {.Value = vgIDSucursal}}
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select Logo From VConfiguracionesTPV Where IDEntidad=@IDEntidad And IDSucursal=@IDSucursal", param)

        ' The image is cleared first, so a branch with no row or a NULL logo never shows a
        ' previously loaded picture.
        picLogo.Image = Nothing
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            Exit Sub
        End If

        ' Only a non-NULL Logo column is converted; its bytes go to Bytes2Image as read from the
        ' row.
        If IsDBNull(dt.Rows(0)("Logo")) = False Then
            picLogo.Image = CSistema.Bytes2Image(dt.Rows(0)("Logo"))
        End If

    End Sub

    ''' <summary>
    ''' Shows the system currency (vgLicenciaMonedaSistema); 0 leaves the combo empty.
    ''' </summary>
    Sub SeleccionarMonedaSistema()
        cbxMonedaSistema.EditValue = vgLicenciaMonedaSistema
    End Sub

End Class
