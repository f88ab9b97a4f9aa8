Partial Class frmConfiguracion
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.lklPLataformaCobranza = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.chkTecladoPOS = New DevExpress.XtraEditors.ToggleSwitch()
        Me.lblTecladoPOS = New DevExpress.XtraEditors.LabelControl()
        Me.chkBocaCobranza = New DevExpress.XtraEditors.ToggleSwitch()
        Me.lblBocaCobranza = New DevExpress.XtraEditors.LabelControl()
        Me.txtNotificarCalificacionesMenoresA = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl44 = New DevExpress.XtraEditors.LabelControl()
        Me.chkHabilitarNotificacionCliente = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl43 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl41 = New DevExpress.XtraEditors.LabelControl()
        Me.chkVentaPorMitadPrecioMaximo = New DevExpress.XtraEditors.ToggleSwitch()
        Me.chkBusquedaProductoEnLinea = New DevExpress.XtraEditors.ToggleSwitch()
        Me.lblBusquedaProductoEnLinea = New DevExpress.XtraEditors.LabelControl()
        Me.chkHabilitarVentaPorMitad = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.chkAgregarClientePorRuc = New DevExpress.XtraEditors.ToggleSwitch()
        Me.lblAgregarClientePorRuc = New DevExpress.XtraEditors.LabelControl()
        Me.chkHabilitarResolucionBaja = New DevExpress.XtraEditors.ToggleSwitch()
        Me.lblResolucionBaja = New DevExpress.XtraEditors.LabelControl()
        Me.chkHabilitarSugerenciaCliente = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.chkHabilitarSugerenciaCodigoBarra = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl = New DevExpress.XtraEditors.PanelControl()
        Me.cbxHabilitarBotones = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.LabelControl49 = New DevExpress.XtraEditors.LabelControl()
        Me.chkExigirCelular = New DevExpress.XtraEditors.ToggleSwitch()
        Me.lblExigirCelular = New DevExpress.XtraEditors.LabelControl()
        Me.txtMensajePieTicket = New DevExpress.XtraEditors.TextEdit()
        Me.chkHabilitarMensajeTicket = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.chkListaPredeterminada = New DevExpress.XtraEditors.ToggleSwitch()
        Me.lblListaPredeterminada = New DevExpress.XtraEditors.LabelControl()
        Me.chkGenerarTicketAutomaticamente = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.chkTicketExigirFacturaCierreCaja = New DevExpress.XtraEditors.ToggleSwitch()
        Me.chkExijirVendedor = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.chkMostrarBilletesFormaPago = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.chkHabilitgarDevolucion = New DevExpress.XtraEditors.ToggleSwitch()
        Me.chkHabilitarDescuento = New DevExpress.XtraEditors.ToggleSwitch()
        Me.chkPermitirTicketCredito = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.chkPermitirCambiarPrecio = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.chkControlarStock = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.chkPermitirTicketsinFactura = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cbxListaPredeterminada = New DevExpress.XtraEditors.LookUpEdit()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.chkCuadroDialogoAlImprimir = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl46 = New DevExpress.XtraEditors.LabelControl()
        Me.chkBloquearTicketImpreso = New DevExpress.XtraEditors.ToggleSwitch()
        Me.lblBloquearTicketImpreso = New DevExpress.XtraEditors.LabelControl()
        Me.btnSeleccionarImpresoraBar = New DevExpress.XtraEditors.SimpleButton()
        Me.txtImpresoraBar = New DevExpress.XtraEditors.TextEdit()
        Me.lblMismaImpresoraBar = New DevExpress.XtraEditors.LabelControl()
        Me.chkMismaImpresoraBar = New DevExpress.XtraEditors.ToggleSwitch()
        Me.lblImpresoraBar = New DevExpress.XtraEditors.LabelControl()
        Me.chkImprimirSistema = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.lblUsarImpresoraComanda = New DevExpress.XtraEditors.LabelControl()
        Me.chkUsarMismaImpresoraComanda = New DevExpress.XtraEditors.ToggleSwitch()
        Me.btnSeleccionarImpresoraComanda = New DevExpress.XtraEditors.SimpleButton()
        Me.txtImpresoraComanda = New DevExpress.XtraEditors.TextEdit()
        Me.lblImpresoraComanda = New DevExpress.XtraEditors.LabelControl()
        Me.chkImprimirDatosDeLaEmpresaEnTicket = New DevExpress.XtraEditors.ToggleSwitch()
        Me.lblImprimirDatosDeLaEmpresaEnTicket = New DevExpress.XtraEditors.LabelControl()
        Me.txtImpresoraFactura = New DevExpress.XtraEditors.TextEdit()
        Me.txtImpresoraTicket = New DevExpress.XtraEditors.TextEdit()
        Me.btnSeleccionarImpFactura = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSeleccionarImpTicket = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTelefonoTicket = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.chkUtilizarMismaImpresora = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.cbxFormatoTicket = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.chkImprimirTicketPendiente = New DevExpress.XtraEditors.ToggleSwitch()
        Me.lblImprimirTicketPendiente = New DevExpress.XtraEditors.LabelControl()
        Me.chkImpresionAutomaticaFactura = New DevExpress.XtraEditors.ToggleSwitch()
        Me.lblImpresionAutomaticaFactura = New DevExpress.XtraEditors.LabelControl()
        Me.chkImpresionAutomaticaTicket = New DevExpress.XtraEditors.ToggleSwitch()
        Me.lblImpresionAutomaticaTicket = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelControl45 = New DevExpress.XtraEditors.LabelControl()
        Me.chkAgruparProductoIgual = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.chkTicketMostrarObservacion = New DevExpress.XtraEditors.ToggleSwitch()
        Me.txtPrecisionBalanza = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.chkTicketMostrarMascota = New DevExpress.XtraEditors.ToggleSwitch()
        Me.txtTicketCantidadItems = New DevExpress.XtraEditors.SpinEdit()
        Me.lblCantidadItemsTicket = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.chkTicketMostrarPersonal = New DevExpress.XtraEditors.ToggleSwitch()
        Me.chkCantidadesconDecimales = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.chkTicketMostrarCodigo = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.chkTicketMostrarCodigoBarra = New DevExpress.XtraEditors.ToggleSwitch()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.lblMovimientoBloquearFecha = New DevExpress.XtraEditors.LabelControl()
        Me.chkMovimientoBloquearFecha = New DevExpress.XtraEditors.ToggleSwitch()
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.chkCompraMetodoCosteo = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl38 = New DevExpress.XtraEditors.LabelControl()
        Me.chkCompraGestionPrecio = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.tpKDS = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl47 = New DevExpress.XtraEditors.LabelControl()
        Me.chkKDSActivado = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl48 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtReporteLimiteImporteCaja = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.chkReporteAvisarSuperaImporte = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.chkReporteEnviarAperturaCaja = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.chkReporteEnviarCierreCaja = New DevExpress.XtraEditors.ToggleSwitch()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtReporteEmail = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabPage9 = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.LabelControl40 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDEToken = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl39 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDEURLBase = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.cbxMonedaSistema = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.HyperLinkEdit2 = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.btnEliminarLogo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAbrirLogo = New DevExpress.XtraEditors.SimpleButton()
        Me.picLogo = New DevExpress.XtraEditors.PictureEdit()
        Me.lblLogo = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl42 = New DevExpress.XtraEditors.LabelControl()
        Me.txtActividadEconomica = New DevExpress.XtraEditors.TextEdit()
        Me.HyperLinkEdit1 = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.txtNombreFantasia = New DevExpress.XtraEditors.TextEdit()
        Me.lklActualizarLicencia = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTelefono = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDireccion = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRUC = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRazonSocial = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabPage10 = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblTelefono = New DevExpress.XtraEditors.LabelControl()
        Me.txtTelefonoApp = New DevExpress.XtraEditors.TextEdit()
        Me.lblEmail = New DevExpress.XtraEditors.LabelControl()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.lblContraseña = New DevExpress.XtraEditors.LabelControl()
        Me.txtContraseña = New DevExpress.XtraEditors.TextEdit()
        Me.lblUsuario = New DevExpress.XtraEditors.LabelControl()
        Me.txtUsuario = New DevExpress.XtraEditors.TextEdit()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnGuardar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.lklPLataformaCobranza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTecladoPOS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBocaCobranza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNotificarCalificacionesMenoresA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkHabilitarNotificacionCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVentaPorMitadPrecioMaximo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBusquedaProductoEnLinea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkHabilitarVentaPorMitad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAgregarClientePorRuc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkHabilitarResolucionBaja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkHabilitarSugerenciaCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkHabilitarSugerenciaCodigoBarra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.PanelControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl.SuspendLayout()
        CType(Me.cbxHabilitarBotones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkExigirCelular.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMensajePieTicket.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkHabilitarMensajeTicket.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkListaPredeterminada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGenerarTicketAutomaticamente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTicketExigirFacturaCierreCaja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkExijirVendedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMostrarBilletesFormaPago.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkHabilitgarDevolucion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkHabilitarDescuento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPermitirTicketCredito.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPermitirCambiarPrecio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkControlarStock.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPermitirTicketsinFactura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxListaPredeterminada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage6.SuspendLayout()
        CType(Me.chkCuadroDialogoAlImprimir.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBloquearTicketImpreso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImpresoraBar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMismaImpresoraBar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkImprimirSistema.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUsarMismaImpresoraComanda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImpresoraComanda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkImprimirDatosDeLaEmpresaEnTicket.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImpresoraFactura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImpresoraTicket.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefonoTicket.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUtilizarMismaImpresora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxFormatoTicket.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkImprimirTicketPendiente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkImpresionAutomaticaFactura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkImpresionAutomaticaTicket.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.chkAgruparProductoIgual.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTicketMostrarObservacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrecisionBalanza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTicketMostrarMascota.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTicketCantidadItems.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTicketMostrarPersonal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCantidadesconDecimales.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTicketMostrarCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTicketMostrarCodigoBarra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.chkMovimientoBloquearFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage7.SuspendLayout()
        CType(Me.chkCompraMetodoCosteo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCompraGestionPrecio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpKDS.SuspendLayout()
        CType(Me.chkKDSActivado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage8.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.txtReporteLimiteImporteCaja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkReporteAvisarSuperaImporte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkReporteEnviarAperturaCaja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkReporteEnviarCierreCaja.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReporteEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage9.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.txtDEToken.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDEURLBase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.cbxMonedaSistema.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HyperLinkEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtActividadEconomica.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HyperLinkEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombreFantasia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lklActualizarLicencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefono.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRUC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRazonSocial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage10.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.txtTelefonoApp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContraseña.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsuario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.XtraTabControl1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 11.55172!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 88.44827!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1044, 788)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 23.75!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(1, 1)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(1042, 83)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "CONFIGURACION"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XtraTabControl1.Appearance.Options.UseBackColor = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(1, 84)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1042, 637)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage6, Me.XtraTabPage5, Me.XtraTabPage3, Me.XtraTabPage7, Me.tpKDS, Me.XtraTabPage8, Me.XtraTabPage9, Me.XtraTabPage4, Me.XtraTabPage10})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.PanelControl2)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1036, 609)
        Me.XtraTabPage1.Text = "General"
        '
        'PanelControl2
        '
        Me.PanelControl2.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelControl2.Appearance.Options.UseBackColor = True
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.lklPLataformaCobranza)
        Me.PanelControl2.Controls.Add(Me.chkTecladoPOS)
        Me.PanelControl2.Controls.Add(Me.lblTecladoPOS)
        Me.PanelControl2.Controls.Add(Me.chkBocaCobranza)
        Me.PanelControl2.Controls.Add(Me.lblBocaCobranza)
        Me.PanelControl2.Controls.Add(Me.txtNotificarCalificacionesMenoresA)
        Me.PanelControl2.Controls.Add(Me.LabelControl44)
        Me.PanelControl2.Controls.Add(Me.chkHabilitarNotificacionCliente)
        Me.PanelControl2.Controls.Add(Me.LabelControl43)
        Me.PanelControl2.Controls.Add(Me.LabelControl41)
        Me.PanelControl2.Controls.Add(Me.chkVentaPorMitadPrecioMaximo)
        Me.PanelControl2.Controls.Add(Me.chkBusquedaProductoEnLinea)
        Me.PanelControl2.Controls.Add(Me.lblBusquedaProductoEnLinea)
        Me.PanelControl2.Controls.Add(Me.chkHabilitarVentaPorMitad)
        Me.PanelControl2.Controls.Add(Me.LabelControl34)
        Me.PanelControl2.Controls.Add(Me.chkAgregarClientePorRuc)
        Me.PanelControl2.Controls.Add(Me.lblAgregarClientePorRuc)
        Me.PanelControl2.Controls.Add(Me.chkHabilitarResolucionBaja)
        Me.PanelControl2.Controls.Add(Me.lblResolucionBaja)
        Me.PanelControl2.Controls.Add(Me.chkHabilitarSugerenciaCliente)
        Me.PanelControl2.Controls.Add(Me.LabelControl15)
        Me.PanelControl2.Controls.Add(Me.chkHabilitarSugerenciaCodigoBarra)
        Me.PanelControl2.Controls.Add(Me.LabelControl13)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1036, 609)
        Me.PanelControl2.TabIndex = 0
        '
        'lklPLataformaCobranza
        '
        Me.lklPLataformaCobranza.EditValue = "Configurar"
        Me.lklPLataformaCobranza.Location = New System.Drawing.Point(518, 447)
        Me.lklPLataformaCobranza.Name = "lklPLataformaCobranza"
        Me.lklPLataformaCobranza.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lklPLataformaCobranza.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lklPLataformaCobranza.Properties.Appearance.Options.UseBackColor = True
        Me.lklPLataformaCobranza.Properties.Appearance.Options.UseFont = True
        Me.lklPLataformaCobranza.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lklPLataformaCobranza.Size = New System.Drawing.Size(110, 22)
        Me.lklPLataformaCobranza.TabIndex = 23
        Me.lklPLataformaCobranza.Visible = False
        '
        'chkTecladoPOS
        '
        Me.chkTecladoPOS.Location = New System.Drawing.Point(383, 503)
        Me.chkTecladoPOS.Name = "chkTecladoPOS"
        Me.chkTecladoPOS.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkTecladoPOS.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkTecladoPOS.Properties.Appearance.Options.UseFont = True
        Me.chkTecladoPOS.Properties.Appearance.Options.UseForeColor = True
        Me.chkTecladoPOS.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkTecladoPOS.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkTecladoPOS.Properties.OffText = "No"
        Me.chkTecladoPOS.Properties.OnText = "Si"
        Me.chkTecladoPOS.Size = New System.Drawing.Size(116, 30)
        Me.chkTecladoPOS.TabIndex = 21
        '
        'lblTecladoPOS
        '
        Me.lblTecladoPOS.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblTecladoPOS.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTecladoPOS.Location = New System.Drawing.Point(20, 509)
        Me.lblTecladoPOS.Name = "lblTecladoPOS"
        Me.lblTecladoPOS.Size = New System.Drawing.Size(102, 19)
        Me.lblTecladoPOS.TabIndex = 20
        Me.lblTecladoPOS.Text = "Teclado POS"
        Me.lblTecladoPOS.ToolTip = "Habilita la utilizacion de un teclado POS"
        '
        'chkBocaCobranza
        '
        Me.chkBocaCobranza.Location = New System.Drawing.Point(383, 443)
        Me.chkBocaCobranza.Name = "chkBocaCobranza"
        Me.chkBocaCobranza.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkBocaCobranza.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkBocaCobranza.Properties.Appearance.Options.UseFont = True
        Me.chkBocaCobranza.Properties.Appearance.Options.UseForeColor = True
        Me.chkBocaCobranza.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkBocaCobranza.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkBocaCobranza.Properties.OffText = "No"
        Me.chkBocaCobranza.Properties.OnText = "Si"
        Me.chkBocaCobranza.Size = New System.Drawing.Size(116, 30)
        Me.chkBocaCobranza.TabIndex = 19
        '
        'lblBocaCobranza
        '
        Me.lblBocaCobranza.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblBocaCobranza.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblBocaCobranza.Location = New System.Drawing.Point(20, 449)
        Me.lblBocaCobranza.Name = "lblBocaCobranza"
        Me.lblBocaCobranza.Size = New System.Drawing.Size(146, 19)
        Me.lblBocaCobranza.TabIndex = 18
        Me.lblBocaCobranza.Text = "Boca de Cobranza"
        Me.lblBocaCobranza.ToolTip = "Habilitar comercio como Boca de Cobranza"
        '
        'txtNotificarCalificacionesMenoresA
        '
        Me.txtNotificarCalificacionesMenoresA.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNotificarCalificacionesMenoresA.Location = New System.Drawing.Point(779, 381)
        Me.txtNotificarCalificacionesMenoresA.Margin = New System.Windows.Forms.Padding(0)
        Me.txtNotificarCalificacionesMenoresA.Name = "txtNotificarCalificacionesMenoresA"
        Me.txtNotificarCalificacionesMenoresA.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtNotificarCalificacionesMenoresA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNotificarCalificacionesMenoresA.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtNotificarCalificacionesMenoresA.Properties.Appearance.Options.UseBackColor = True
        Me.txtNotificarCalificacionesMenoresA.Properties.Appearance.Options.UseFont = True
        Me.txtNotificarCalificacionesMenoresA.Properties.Appearance.Options.UseForeColor = True
        Me.txtNotificarCalificacionesMenoresA.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNotificarCalificacionesMenoresA.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtNotificarCalificacionesMenoresA.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNotificarCalificacionesMenoresA.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.txtNotificarCalificacionesMenoresA.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.txtNotificarCalificacionesMenoresA.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtNotificarCalificacionesMenoresA.Properties.MaxValue = New Decimal(New Integer() {5, 0, 0, 0})
        Me.txtNotificarCalificacionesMenoresA.Size = New System.Drawing.Size(74, 24)
        Me.txtNotificarCalificacionesMenoresA.TabIndex = 17
        Me.txtNotificarCalificacionesMenoresA.Visible = False
        '
        'LabelControl44
        '
        Me.LabelControl44.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl44.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl44.Location = New System.Drawing.Point(518, 386)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(207, 19)
        Me.LabelControl44.TabIndex = 16
        Me.LabelControl44.Text = "Calificaciones menores a:"
        Me.LabelControl44.ToolTip = "Envia un SMS al cliente luego de su Facturacion, para su calificacion."
        Me.LabelControl44.Visible = False
        '
        'chkHabilitarNotificacionCliente
        '
        Me.chkHabilitarNotificacionCliente.Location = New System.Drawing.Point(383, 380)
        Me.chkHabilitarNotificacionCliente.Name = "chkHabilitarNotificacionCliente"
        Me.chkHabilitarNotificacionCliente.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkHabilitarNotificacionCliente.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkHabilitarNotificacionCliente.Properties.Appearance.Options.UseFont = True
        Me.chkHabilitarNotificacionCliente.Properties.Appearance.Options.UseForeColor = True
        Me.chkHabilitarNotificacionCliente.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkHabilitarNotificacionCliente.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkHabilitarNotificacionCliente.Properties.OffText = "No"
        Me.chkHabilitarNotificacionCliente.Properties.OnText = "Si"
        Me.chkHabilitarNotificacionCliente.Size = New System.Drawing.Size(116, 30)
        Me.chkHabilitarNotificacionCliente.TabIndex = 15
        '
        'LabelControl43
        '
        Me.LabelControl43.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl43.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl43.Location = New System.Drawing.Point(20, 386)
        Me.LabelControl43.Name = "LabelControl43"
        Me.LabelControl43.Size = New System.Drawing.Size(256, 19)
        Me.LabelControl43.TabIndex = 14
        Me.LabelControl43.Text = "Habilitar Notificacion a Cliente:"
        Me.LabelControl43.ToolTip = "Envia un SMS al cliente luego de su Facturacion, para su calificacion."
        '
        'LabelControl41
        '
        Me.LabelControl41.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl41.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl41.Location = New System.Drawing.Point(518, 270)
        Me.LabelControl41.Name = "LabelControl41"
        Me.LabelControl41.Size = New System.Drawing.Size(187, 19)
        Me.LabelControl41.TabIndex = 10
        Me.LabelControl41.Text = "Usar el precio Maximo:"
        '
        'chkVentaPorMitadPrecioMaximo
        '
        Me.chkVentaPorMitadPrecioMaximo.Location = New System.Drawing.Point(779, 264)
        Me.chkVentaPorMitadPrecioMaximo.Name = "chkVentaPorMitadPrecioMaximo"
        Me.chkVentaPorMitadPrecioMaximo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkVentaPorMitadPrecioMaximo.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkVentaPorMitadPrecioMaximo.Properties.Appearance.Options.UseFont = True
        Me.chkVentaPorMitadPrecioMaximo.Properties.Appearance.Options.UseForeColor = True
        Me.chkVentaPorMitadPrecioMaximo.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkVentaPorMitadPrecioMaximo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkVentaPorMitadPrecioMaximo.Properties.OffText = "No"
        Me.chkVentaPorMitadPrecioMaximo.Properties.OnText = "Si"
        Me.chkVentaPorMitadPrecioMaximo.Size = New System.Drawing.Size(116, 30)
        Me.chkVentaPorMitadPrecioMaximo.TabIndex = 11
        Me.chkVentaPorMitadPrecioMaximo.ToolTip = "Si se selecciona esta opcion, el sistema elegirá el precio mas alto " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "de los productos seleccionados." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'chkBusquedaProductoEnLinea
        '
        Me.chkBusquedaProductoEnLinea.Location = New System.Drawing.Point(383, 322)
        Me.chkBusquedaProductoEnLinea.Name = "chkBusquedaProductoEnLinea"
        Me.chkBusquedaProductoEnLinea.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkBusquedaProductoEnLinea.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkBusquedaProductoEnLinea.Properties.Appearance.Options.UseFont = True
        Me.chkBusquedaProductoEnLinea.Properties.Appearance.Options.UseForeColor = True
        Me.chkBusquedaProductoEnLinea.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkBusquedaProductoEnLinea.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkBusquedaProductoEnLinea.Properties.OffText = "No"
        Me.chkBusquedaProductoEnLinea.Properties.OnText = "Si"
        Me.chkBusquedaProductoEnLinea.Size = New System.Drawing.Size(116, 30)
        Me.chkBusquedaProductoEnLinea.TabIndex = 13
        '
        'lblBusquedaProductoEnLinea
        '
        Me.lblBusquedaProductoEnLinea.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblBusquedaProductoEnLinea.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblBusquedaProductoEnLinea.Location = New System.Drawing.Point(20, 328)
        Me.lblBusquedaProductoEnLinea.Name = "lblBusquedaProductoEnLinea"
        Me.lblBusquedaProductoEnLinea.Size = New System.Drawing.Size(264, 19)
        Me.lblBusquedaProductoEnLinea.TabIndex = 12
        Me.lblBusquedaProductoEnLinea.Text = "Busqueda de Productos en Linea"
        '
        'chkHabilitarVentaPorMitad
        '
        Me.chkHabilitarVentaPorMitad.Location = New System.Drawing.Point(383, 264)
        Me.chkHabilitarVentaPorMitad.Name = "chkHabilitarVentaPorMitad"
        Me.chkHabilitarVentaPorMitad.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkHabilitarVentaPorMitad.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkHabilitarVentaPorMitad.Properties.Appearance.Options.UseFont = True
        Me.chkHabilitarVentaPorMitad.Properties.Appearance.Options.UseForeColor = True
        Me.chkHabilitarVentaPorMitad.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkHabilitarVentaPorMitad.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkHabilitarVentaPorMitad.Properties.OffText = "No"
        Me.chkHabilitarVentaPorMitad.Properties.OnText = "Si"
        Me.chkHabilitarVentaPorMitad.Size = New System.Drawing.Size(116, 30)
        Me.chkHabilitarVentaPorMitad.TabIndex = 9
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl34.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl34.Location = New System.Drawing.Point(20, 270)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(206, 19)
        Me.LabelControl34.TabIndex = 8
        Me.LabelControl34.Text = "Habilitar venta por mitad"
        '
        'chkAgregarClientePorRuc
        '
        Me.chkAgregarClientePorRuc.Location = New System.Drawing.Point(383, 206)
        Me.chkAgregarClientePorRuc.Name = "chkAgregarClientePorRuc"
        Me.chkAgregarClientePorRuc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkAgregarClientePorRuc.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkAgregarClientePorRuc.Properties.Appearance.Options.UseFont = True
        Me.chkAgregarClientePorRuc.Properties.Appearance.Options.UseForeColor = True
        Me.chkAgregarClientePorRuc.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkAgregarClientePorRuc.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkAgregarClientePorRuc.Properties.OffText = "No"
        Me.chkAgregarClientePorRuc.Properties.OnText = "Si"
        Me.chkAgregarClientePorRuc.Size = New System.Drawing.Size(116, 30)
        Me.chkAgregarClientePorRuc.TabIndex = 7
        '
        'lblAgregarClientePorRuc
        '
        Me.lblAgregarClientePorRuc.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblAgregarClientePorRuc.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblAgregarClientePorRuc.Location = New System.Drawing.Point(20, 212)
        Me.lblAgregarClientePorRuc.Name = "lblAgregarClientePorRuc"
        Me.lblAgregarClientePorRuc.Size = New System.Drawing.Size(201, 19)
        Me.lblAgregarClientePorRuc.TabIndex = 6
        Me.lblAgregarClientePorRuc.Text = "Agregar Cliente por RUC"
        '
        'chkHabilitarResolucionBaja
        '
        Me.chkHabilitarResolucionBaja.Location = New System.Drawing.Point(383, 148)
        Me.chkHabilitarResolucionBaja.Name = "chkHabilitarResolucionBaja"
        Me.chkHabilitarResolucionBaja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkHabilitarResolucionBaja.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkHabilitarResolucionBaja.Properties.Appearance.Options.UseFont = True
        Me.chkHabilitarResolucionBaja.Properties.Appearance.Options.UseForeColor = True
        Me.chkHabilitarResolucionBaja.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkHabilitarResolucionBaja.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkHabilitarResolucionBaja.Properties.OffText = "No"
        Me.chkHabilitarResolucionBaja.Properties.OnText = "Si"
        Me.chkHabilitarResolucionBaja.Size = New System.Drawing.Size(116, 30)
        Me.chkHabilitarResolucionBaja.TabIndex = 5
        '
        'lblResolucionBaja
        '
        Me.lblResolucionBaja.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblResolucionBaja.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblResolucionBaja.Location = New System.Drawing.Point(20, 154)
        Me.lblResolucionBaja.Name = "lblResolucionBaja"
        Me.lblResolucionBaja.Size = New System.Drawing.Size(206, 19)
        Me.lblResolucionBaja.TabIndex = 4
        Me.lblResolucionBaja.Text = "Habilitar Resolución Baja"
        '
        'chkHabilitarSugerenciaCliente
        '
        Me.chkHabilitarSugerenciaCliente.Location = New System.Drawing.Point(383, 90)
        Me.chkHabilitarSugerenciaCliente.Name = "chkHabilitarSugerenciaCliente"
        Me.chkHabilitarSugerenciaCliente.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkHabilitarSugerenciaCliente.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkHabilitarSugerenciaCliente.Properties.Appearance.Options.UseFont = True
        Me.chkHabilitarSugerenciaCliente.Properties.Appearance.Options.UseForeColor = True
        Me.chkHabilitarSugerenciaCliente.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkHabilitarSugerenciaCliente.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkHabilitarSugerenciaCliente.Properties.OffText = "No"
        Me.chkHabilitarSugerenciaCliente.Properties.OnText = "Si"
        Me.chkHabilitarSugerenciaCliente.Size = New System.Drawing.Size(116, 30)
        Me.chkHabilitarSugerenciaCliente.TabIndex = 3
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

    End Class
