Partial Class frmConfiguracion
    Inherits DevExpress.XtraEditors.XtraForm
    
    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl15.Location = New System.Drawing.Point(20, 96)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(266, 19)
        Me.LabelControl15.TabIndex = 2
        Me.LabelControl15.Text = "Habilitar sugerencias de Cliente:"
        '
        'chkHabilitarSugerenciaCodigoBarra
        '
        Me.chkHabilitarSugerenciaCodigoBarra.Location = New System.Drawing.Point(383, 32)
        Me.chkHabilitarSugerenciaCodigoBarra.Name = "chkHabilitarSugerenciaCodigoBarra"
        Me.chkHabilitarSugerenciaCodigoBarra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkHabilitarSugerenciaCodigoBarra.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkHabilitarSugerenciaCodigoBarra.Properties.Appearance.Options.UseFont = True
        Me.chkHabilitarSugerenciaCodigoBarra.Properties.Appearance.Options.UseForeColor = True
        Me.chkHabilitarSugerenciaCodigoBarra.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkHabilitarSugerenciaCodigoBarra.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkHabilitarSugerenciaCodigoBarra.Properties.OffText = "No"
        Me.chkHabilitarSugerenciaCodigoBarra.Properties.OnText = "Si"
        Me.chkHabilitarSugerenciaCodigoBarra.Size = New System.Drawing.Size(116, 30)
        Me.chkHabilitarSugerenciaCodigoBarra.TabIndex = 1
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl13.Location = New System.Drawing.Point(20, 38)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(294, 19)
        Me.LabelControl13.TabIndex = 0
        Me.LabelControl13.Text = "Habilitar sugerencias de Cod. Barra:"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.PanelControl)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1036, 609)
        Me.XtraTabPage2.Text = "Ticket"
        '
        'PanelControl
        '
        Me.PanelControl.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelControl.Appearance.Options.UseBackColor = True
        Me.PanelControl.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl.Controls.Add(Me.cbxHabilitarBotones)
        Me.PanelControl.Controls.Add(Me.LabelControl49)
        Me.PanelControl.Controls.Add(Me.chkExigirCelular)
        Me.PanelControl.Controls.Add(Me.lblExigirCelular)
        Me.PanelControl.Controls.Add(Me.txtMensajePieTicket)
        Me.PanelControl.Controls.Add(Me.chkHabilitarMensajeTicket)
        Me.PanelControl.Controls.Add(Me.LabelControl36)
        Me.PanelControl.Controls.Add(Me.chkListaPredeterminada)
        Me.PanelControl.Controls.Add(Me.lblListaPredeterminada)
        Me.PanelControl.Controls.Add(Me.chkGenerarTicketAutomaticamente)
        Me.PanelControl.Controls.Add(Me.LabelControl27)
        Me.PanelControl.Controls.Add(Me.LabelControl17)
        Me.PanelControl.Controls.Add(Me.chkTicketExigirFacturaCierreCaja)
        Me.PanelControl.Controls.Add(Me.chkExijirVendedor)
        Me.PanelControl.Controls.Add(Me.LabelControl16)
        Me.PanelControl.Controls.Add(Me.chkMostrarBilletesFormaPago)
        Me.PanelControl.Controls.Add(Me.LabelControl12)
        Me.PanelControl.Controls.Add(Me.chkHabilitgarDevolucion)
        Me.PanelControl.Controls.Add(Me.chkHabilitarDescuento)
        Me.PanelControl.Controls.Add(Me.chkPermitirTicketCredito)
        Me.PanelControl.Controls.Add(Me.LabelControl11)
        Me.PanelControl.Controls.Add(Me.LabelControl8)
        Me.PanelControl.Controls.Add(Me.LabelControl7)
        Me.PanelControl.Controls.Add(Me.chkPermitirCambiarPrecio)
        Me.PanelControl.Controls.Add(Me.LabelControl3)
        Me.PanelControl.Controls.Add(Me.chkControlarStock)
        Me.PanelControl.Controls.Add(Me.LabelControl2)
        Me.PanelControl.Controls.Add(Me.chkPermitirTicketsinFactura)
        Me.PanelControl.Controls.Add(Me.LabelControl1)
        Me.PanelControl.Controls.Add(Me.cbxListaPredeterminada)
        Me.PanelControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl.Name = "PanelControl"
        Me.PanelControl.Size = New System.Drawing.Size(1036, 609)
        Me.PanelControl.TabIndex = 0
        '
        'cbxHabilitarBotones
        '
        Me.cbxHabilitarBotones.EditValue = ", , , , , , "
        Me.cbxHabilitarBotones.Location = New System.Drawing.Point(385, 393)
        Me.cbxHabilitarBotones.Name = "cbxHabilitarBotones"
        Me.cbxHabilitarBotones.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxHabilitarBotones.Properties.Appearance.Options.UseFont = True
        Me.cbxHabilitarBotones.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxHabilitarBotones.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxHabilitarBotones.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.CheckedListBoxItem() {New DevExpress.XtraEditors.Controls.CheckedListBoxItem(Nothing, "Vendedor", System.Windows.Forms.CheckState.Checked), New DevExpress.XtraEditors.Controls.CheckedListBoxItem(Nothing, "Delivery", System.Windows.Forms.CheckState.Checked), New DevExpress.XtraEditors.Controls.CheckedListBoxItem(Nothing, "Mesa", System.Windows.Forms.CheckState.Checked), New DevExpress.XtraEditors.Controls.CheckedListBoxItem(Nothing, "Lista Precio", System.Windows.Forms.CheckState.Checked), New DevExpress.XtraEditors.Controls.CheckedListBoxItem(Nothing, "Datos", System.Windows.Forms.CheckState.Checked), New DevExpress.XtraEditors.Controls.CheckedListBoxItem(Nothing, "Reportes", System.Windows.Forms.CheckState.Checked), New DevExpress.XtraEditors.Controls.CheckedListBoxItem(Nothing, "Opciones", System.Windows.Forms.CheckState.Checked)})
        Me.cbxHabilitarBotones.Size = New System.Drawing.Size(147, 24)
        Me.cbxHabilitarBotones.TabIndex = 30
        '
        'LabelControl49
        '
        Me.LabelControl49.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl49.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl49.Location = New System.Drawing.Point(20, 396)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(266, 19)
        Me.LabelControl49.TabIndex = 28
        Me.LabelControl49.Text = "Habilitar / Deshabilitar Botones:"
        '
        'chkExigirCelular
        '
        Me.chkExigirCelular.Location = New System.Drawing.Point(383, 337)
        Me.chkExigirCelular.Name = "chkExigirCelular"
        Me.chkExigirCelular.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkExigirCelular.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkExigirCelular.Properties.Appearance.Options.UseFont = True
        Me.chkExigirCelular.Properties.Appearance.Options.UseForeColor = True
        Me.chkExigirCelular.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkExigirCelular.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkExigirCelular.Properties.OffText = "No"
        Me.chkExigirCelular.Properties.OnText = "Si"
        Me.chkExigirCelular.Size = New System.Drawing.Size(116, 30)
        Me.chkExigirCelular.TabIndex = 13
        '
        'lblExigirCelular
        '
        Me.lblExigirCelular.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblExigirCelular.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblExigirCelular.Location = New System.Drawing.Point(20, 343)
        Me.lblExigirCelular.Name = "lblExigirCelular"
        Me.lblExigirCelular.Size = New System.Drawing.Size(268, 19)
        Me.lblExigirCelular.TabIndex = 12
        Me.lblExigirCelular.Text = "Exigir Nro de Celular al Facturar:"
        '
        'txtMensajePieTicket
        '
        Me.txtMensajePieTicket.EditValue = ""
        Me.txtMensajePieTicket.Location = New System.Drawing.Point(554, 368)
        Me.txtMensajePieTicket.Name = "txtMensajePieTicket"
        Me.txtMensajePieTicket.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtMensajePieTicket.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtMensajePieTicket.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtMensajePieTicket.Properties.Appearance.Options.UseBackColor = True
        Me.txtMensajePieTicket.Properties.Appearance.Options.UseFont = True
        Me.txtMensajePieTicket.Properties.Appearance.Options.UseForeColor = True
        Me.txtMensajePieTicket.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtMensajePieTicket.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.txtMensajePieTicket.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtMensajePieTicket.Properties.ReadOnly = True
        Me.txtMensajePieTicket.Size = New System.Drawing.Size(350, 26)
        Me.txtMensajePieTicket.TabIndex = 27
        '
        'chkHabilitarMensajeTicket
        '
        Me.chkHabilitarMensajeTicket.Location = New System.Drawing.Point(939, 337)
        Me.chkHabilitarMensajeTicket.Name = "chkHabilitarMensajeTicket"
        Me.chkHabilitarMensajeTicket.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkHabilitarMensajeTicket.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkHabilitarMensajeTicket.Properties.Appearance.Options.UseFont = True
        Me.chkHabilitarMensajeTicket.Properties.Appearance.Options.UseForeColor = True
        Me.chkHabilitarMensajeTicket.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkHabilitarMensajeTicket.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkHabilitarMensajeTicket.Properties.OffText = "No"
        Me.chkHabilitarMensajeTicket.Properties.OnText = "Si"
        Me.chkHabilitarMensajeTicket.Size = New System.Drawing.Size(116, 30)
        Me.chkHabilitarMensajeTicket.TabIndex = 26
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl36.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl36.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl36.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl36.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl36.Location = New System.Drawing.Point(554, 343)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(324, 19)
        Me.LabelControl36.TabIndex = 25
        Me.LabelControl36.Text = "Mensaje en pie de Ticket:"
        '
        'chkListaPredeterminada
        '
        Me.chkListaPredeterminada.Location = New System.Drawing.Point(939, 236)
        Me.chkListaPredeterminada.Name = "chkListaPredeterminada"
        Me.chkListaPredeterminada.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkListaPredeterminada.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkListaPredeterminada.Properties.Appearance.Options.UseFont = True
        Me.chkListaPredeterminada.Properties.Appearance.Options.UseForeColor = True
        Me.chkListaPredeterminada.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkListaPredeterminada.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkListaPredeterminada.Properties.OffText = "No"
        Me.chkListaPredeterminada.Properties.OnText = "Si"
        Me.chkListaPredeterminada.Size = New System.Drawing.Size(116, 30)
        Me.chkListaPredeterminada.TabIndex = 23
        '
        'lblListaPredeterminada
        '
        Me.lblListaPredeterminada.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblListaPredeterminada.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblListaPredeterminada.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblListaPredeterminada.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblListaPredeterminada.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblListaPredeterminada.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblListaPredeterminada.Location = New System.Drawing.Point(554, 239)
        Me.lblListaPredeterminada.Name = "lblListaPredeterminada"
        Me.lblListaPredeterminada.Size = New System.Drawing.Size(379, 45)
        Me.lblListaPredeterminada.TabIndex = 22
        Me.lblListaPredeterminada.Text = "Establecer lista predeterminada para esta sucursal:"
        '
        'chkGenerarTicketAutomaticamente
        '
        Me.chkGenerarTicketAutomaticamente.Location = New System.Drawing.Point(383, 32)
        Me.chkGenerarTicketAutomaticamente.Name = "chkGenerarTicketAutomaticamente"
        Me.chkGenerarTicketAutomaticamente.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkGenerarTicketAutomaticamente.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkGenerarTicketAutomaticamente.Properties.Appearance.Options.UseFont = True
        Me.chkGenerarTicketAutomaticamente.Properties.Appearance.Options.UseForeColor = True
        Me.chkGenerarTicketAutomaticamente.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkGenerarTicketAutomaticamente.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkGenerarTicketAutomaticamente.Properties.OffText = "No"
        Me.chkGenerarTicketAutomaticamente.Properties.OnText = "Si"
        Me.chkGenerarTicketAutomaticamente.Size = New System.Drawing.Size(116, 30)
        Me.chkGenerarTicketAutomaticamente.TabIndex = 1
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl27.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl27.Location = New System.Drawing.Point(20, 38)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(273, 19)
        Me.LabelControl27.TabIndex = 0
        Me.LabelControl27.Text = "Generar Ticket Automaticamente"
        Me.LabelControl27.ToolTip = "Genera un nuevo ticket automaticamente luego de cobrar el nro actual"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl17.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl17.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.LabelControl17.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl17.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl17.Location = New System.Drawing.Point(554, 185)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(379, 45)
        Me.LabelControl17.TabIndex = 20
        Me.LabelControl17.Text = "Exigir Factura para todos los ticket en el cierre de caja:"
        '
        'chkTicketExigirFacturaCierreCaja
        '
        Me.chkTicketExigirFacturaCierreCaja.Location = New System.Drawing.Point(939, 185)
        Me.chkTicketExigirFacturaCierreCaja.Name = "chkTicketExigirFacturaCierreCaja"
        Me.chkTicketExigirFacturaCierreCaja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkTicketExigirFacturaCierreCaja.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkTicketExigirFacturaCierreCaja.Properties.Appearance.Options.UseFont = True
        Me.chkTicketExigirFacturaCierreCaja.Properties.Appearance.Options.UseForeColor = True
        Me.chkTicketExigirFacturaCierreCaja.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkTicketExigirFacturaCierreCaja.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkTicketExigirFacturaCierreCaja.Properties.OffText = "No"
        Me.chkTicketExigirFacturaCierreCaja.Properties.OnText = "Si"
        Me.chkTicketExigirFacturaCierreCaja.Size = New System.Drawing.Size(116, 30)
        Me.chkTicketExigirFacturaCierreCaja.TabIndex = 21
        '
        'chkExijirVendedor
        '
        Me.chkExijirVendedor.Location = New System.Drawing.Point(383, 287)
        Me.chkExijirVendedor.Name = "chkExijirVendedor"
        Me.chkExijirVendedor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkExijirVendedor.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkExijirVendedor.Properties.Appearance.Options.UseFont = True
        Me.chkExijirVendedor.Properties.Appearance.Options.UseForeColor = True
        Me.chkExijirVendedor.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkExijirVendedor.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkExijirVendedor.Properties.OffText = "No"
        Me.chkExijirVendedor.Properties.OnText = "Si"
        Me.chkExijirVendedor.Size = New System.Drawing.Size(116, 30)
        Me.chkExijirVendedor.TabIndex = 11
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl16.Location = New System.Drawing.Point(20, 293)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(136, 19)
        Me.LabelControl16.TabIndex = 10
        Me.LabelControl16.Text = "Exigir Vendedor:"
        '
        'chkMostrarBilletesFormaPago
        '
        Me.chkMostrarBilletesFormaPago.Location = New System.Drawing.Point(939, 134)
        Me.chkMostrarBilletesFormaPago.Name = "chkMostrarBilletesFormaPago"
        Me.chkMostrarBilletesFormaPago.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkMostrarBilletesFormaPago.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkMostrarBilletesFormaPago.Properties.Appearance.Options.UseFont = True
        Me.chkMostrarBilletesFormaPago.Properties.Appearance.Options.UseForeColor = True
        Me.chkMostrarBilletesFormaPago.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkMostrarBilletesFormaPago.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkMostrarBilletesFormaPago.Properties.OffText = "No"
        Me.chkMostrarBilletesFormaPago.Properties.OnText = "Si"
        Me.chkMostrarBilletesFormaPago.Size = New System.Drawing.Size(116, 30)
        Me.chkMostrarBilletesFormaPago.TabIndex = 19
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl12.Location = New System.Drawing.Point(554, 140)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(283, 19)
        Me.LabelControl12.TabIndex = 18
        Me.LabelControl12.Text = "Mostrar Billetes en forma de pago:"
        '
        'chkHabilitgarDevolucion
        '
        Me.chkHabilitgarDevolucion.Location = New System.Drawing.Point(939, 83)
        Me.chkHabilitgarDevolucion.Name = "chkHabilitgarDevolucion"
        Me.chkHabilitgarDevolucion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkHabilitgarDevolucion.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkHabilitgarDevolucion.Properties.Appearance.Options.UseFont = True
        Me.chkHabilitgarDevolucion.Properties.Appearance.Options.UseForeColor = True
        Me.chkHabilitgarDevolucion.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkHabilitgarDevolucion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkHabilitgarDevolucion.Properties.OffText = "No"
        Me.chkHabilitgarDevolucion.Properties.OnText = "Si"
        Me.chkHabilitgarDevolucion.Size = New System.Drawing.Size(116, 30)
        Me.chkHabilitgarDevolucion.TabIndex = 17
        '
        'chkHabilitarDescuento
        '
        Me.chkHabilitarDescuento.Location = New System.Drawing.Point(939, 27)
        Me.chkHabilitarDescuento.Name = "chkHabilitarDescuento"
        Me.chkHabilitarDescuento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkHabilitarDescuento.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkHabilitarDescuento.Properties.Appearance.Options.UseFont = True
        Me.chkHabilitarDescuento.Properties.Appearance.Options.UseForeColor = True
        Me.chkHabilitarDescuento.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkHabilitarDescuento.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkHabilitarDescuento.Properties.OffText = "No"
        Me.chkHabilitarDescuento.Properties.OnText = "Si"
        Me.chkHabilitarDescuento.Size = New System.Drawing.Size(116, 30)
        Me.chkHabilitarDescuento.TabIndex = 15
        '
        'chkPermitirTicketCredito
        '
        Me.chkPermitirTicketCredito.Location = New System.Drawing.Point(383, 236)
        Me.chkPermitirTicketCredito.Name = "chkPermitirTicketCredito"
        Me.chkPermitirTicketCredito.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkPermitirTicketCredito.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkPermitirTicketCredito.Properties.Appearance.Options.UseFont = True
        Me.chkPermitirTicketCredito.Properties.Appearance.Options.UseForeColor = True
        Me.chkPermitirTicketCredito.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkPermitirTicketCredito.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkPermitirTicketCredito.Properties.OffText = "No"
        Me.chkPermitirTicketCredito.Properties.OnText = "Si"
        Me.chkPermitirTicketCredito.Size = New System.Drawing.Size(116, 30)
        Me.chkPermitirTicketCredito.TabIndex = 9
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl11.Location = New System.Drawing.Point(22, 242)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(231, 19)
        Me.LabelControl11.TabIndex = 8
        Me.LabelControl11.Text = "Se permite Ticket a Credito:"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl8.Location = New System.Drawing.Point(554, 89)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(189, 19)
        Me.LabelControl8.TabIndex = 16
        Me.LabelControl8.Text = "Habilitar Devoluciones:"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl7.Location = New System.Drawing.Point(554, 33)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(175, 19)
        Me.LabelControl7.TabIndex = 14
        Me.LabelControl7.Text = "Habilitar Descuentos:"
        '
        'chkPermitirCambiarPrecio
        '
        Me.chkPermitirCambiarPrecio.Location = New System.Drawing.Point(383, 185)
        Me.chkPermitirCambiarPrecio.Name = "chkPermitirCambiarPrecio"
        Me.chkPermitirCambiarPrecio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkPermitirCambiarPrecio.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkPermitirCambiarPrecio.Properties.Appearance.Options.UseFont = True
        Me.chkPermitirCambiarPrecio.Properties.Appearance.Options.UseForeColor = True
        Me.chkPermitirCambiarPrecio.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkPermitirCambiarPrecio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkPermitirCambiarPrecio.Properties.OffText = "No"
        Me.chkPermitirCambiarPrecio.Properties.OnText = "Si"
        Me.chkPermitirCambiarPrecio.Size = New System.Drawing.Size(116, 30)
        Me.chkPermitirCambiarPrecio.TabIndex = 7
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl3.Location = New System.Drawing.Point(22, 191)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(221, 19)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "Se permite cambiar Precio:"
        '
        'chkControlarStock
        '
        Me.chkControlarStock.Location = New System.Drawing.Point(383, 83)
        Me.chkControlarStock.Name = "chkControlarStock"
        Me.chkControlarStock.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkControlarStock.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkControlarStock.Properties.Appearance.Options.UseFont = True
        Me.chkControlarStock.Properties.Appearance.Options.UseForeColor = True
        Me.chkControlarStock.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkControlarStock.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkControlarStock.Properties.OffText = "No"
        Me.chkControlarStock.Properties.OnText = "Si"
        Me.chkControlarStock.Size = New System.Drawing.Size(116, 30)
        Me.chkControlarStock.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl2.Location = New System.Drawing.Point(22, 89)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(312, 19)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Bloquear venta con stock en negativo:"
        '
        'chkPermitirTicketsinFactura
        '
        Me.chkPermitirTicketsinFactura.Location = New System.Drawing.Point(383, 134)
        Me.chkPermitirTicketsinFactura.Name = "chkPermitirTicketsinFactura"
        Me.chkPermitirTicketsinFactura.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkPermitirTicketsinFactura.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkPermitirTicketsinFactura.Properties.Appearance.Options.UseFont = True
        Me.chkPermitirTicketsinFactura.Properties.Appearance.Options.UseForeColor = True
        Me.chkPermitirTicketsinFactura.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkPermitirTicketsinFactura.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkPermitirTicketsinFactura.Properties.OffText = "No"
        Me.chkPermitirTicketsinFactura.Properties.OnText = "Si"
        Me.chkPermitirTicketsinFactura.Size = New System.Drawing.Size(116, 30)
        Me.chkPermitirTicketsinFactura.TabIndex = 5
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl1.Location = New System.Drawing.Point(22, 140)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(300, 19)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "Se permite crear Tickets sin Factura:"
        '
        'cbxListaPredeterminada
        '
        Me.cbxListaPredeterminada.Location = New System.Drawing.Point(554, 290)
        Me.cbxListaPredeterminada.Name = "cbxListaPredeterminada"
        Me.cbxListaPredeterminada.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxListaPredeterminada.Properties.Appearance.Options.UseFont = True
        Me.cbxListaPredeterminada.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxListaPredeterminada.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxListaPredeterminada.Size = New System.Drawing.Size(350, 24)
        Me.cbxListaPredeterminada.TabIndex = 24
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.chkCuadroDialogoAlImprimir)
        Me.XtraTabPage6.Controls.Add(Me.LabelControl46)
        Me.XtraTabPage6.Controls.Add(Me.chkBloquearTicketImpreso)
        Me.XtraTabPage6.Controls.Add(Me.lblBloquearTicketImpreso)
        Me.XtraTabPage6.Controls.Add(Me.btnSeleccionarImpresoraBar)
        Me.XtraTabPage6.Controls.Add(Me.txtImpresoraBar)
        Me.XtraTabPage6.Controls.Add(Me.lblMismaImpresoraBar)
        Me.XtraTabPage6.Controls.Add(Me.chkMismaImpresoraBar)
        Me.XtraTabPage6.Controls.Add(Me.lblImpresoraBar)
        Me.XtraTabPage6.Controls.Add(Me.chkImprimirSistema)
        Me.XtraTabPage6.Controls.Add(Me.LabelControl35)
        Me.XtraTabPage6.Controls.Add(Me.lblUsarImpresoraComanda)
        Me.XtraTabPage6.Controls.Add(Me.chkUsarMismaImpresoraComanda)
        Me.XtraTabPage6.Controls.Add(Me.btnSeleccionarImpresoraComanda)
        Me.XtraTabPage6.Controls.Add(Me.txtImpresoraComanda)
        Me.XtraTabPage6.Controls.Add(Me.lblImpresoraComanda)
        Me.XtraTabPage6.Controls.Add(Me.chkImprimirDatosDeLaEmpresaEnTicket)
        Me.XtraTabPage6.Controls.Add(Me.lblImprimirDatosDeLaEmpresaEnTicket)
        Me.XtraTabPage6.Controls.Add(Me.txtImpresoraFactura)
        Me.XtraTabPage6.Controls.Add(Me.txtImpresoraTicket)
        Me.XtraTabPage6.Controls.Add(Me.btnSeleccionarImpFactura)
        Me.XtraTabPage6.Controls.Add(Me.btnSeleccionarImpTicket)
        Me.XtraTabPage6.Controls.Add(Me.LabelControl14)
        Me.XtraTabPage6.Controls.Add(Me.txtTelefonoTicket)
        Me.XtraTabPage6.Controls.Add(Me.LabelControl32)
        Me.XtraTabPage6.Controls.Add(Me.LabelControl31)
        Me.XtraTabPage6.Controls.Add(Me.LabelControl30)
        Me.XtraTabPage6.Controls.Add(Me.chkUtilizarMismaImpresora)
        Me.XtraTabPage6.Controls.Add(Me.LabelControl26)
        Me.XtraTabPage6.Controls.Add(Me.cbxFormatoTicket)
        Me.XtraTabPage6.Controls.Add(Me.chkImprimirTicketPendiente)
        Me.XtraTabPage6.Controls.Add(Me.lblImprimirTicketPendiente)
        Me.XtraTabPage6.Controls.Add(Me.chkImpresionAutomaticaFactura)
        Me.XtraTabPage6.Controls.Add(Me.lblImpresionAutomaticaFactura)
        Me.XtraTabPage6.Controls.Add(Me.chkImpresionAutomaticaTicket)
        Me.XtraTabPage6.Controls.Add(Me.lblImpresionAutomaticaTicket)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(1036, 609)
        Me.XtraTabPage6.Text = "Impresion"
        '
        'chkCuadroDialogoAlImprimir
        '
        Me.chkCuadroDialogoAlImprimir.Location = New System.Drawing.Point(250, 29)
        Me.chkCuadroDialogoAlImprimir.Name = "chkCuadroDialogoAlImprimir"
        Me.chkCuadroDialogoAlImprimir.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkCuadroDialogoAlImprimir.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkCuadroDialogoAlImprimir.Properties.Appearance.Options.UseFont = True
        Me.chkCuadroDialogoAlImprimir.Properties.Appearance.Options.UseForeColor = True
        Me.chkCuadroDialogoAlImprimir.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkCuadroDialogoAlImprimir.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCuadroDialogoAlImprimir.Properties.OffText = "No"
        Me.chkCuadroDialogoAlImprimir.Properties.OnText = "Si"
        Me.chkCuadroDialogoAlImprimir.Size = New System.Drawing.Size(116, 30)
        Me.chkCuadroDialogoAlImprimir.TabIndex = 1
        '
        'LabelControl46
        '
        Me.LabelControl46.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl46.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl46.Location = New System.Drawing.Point(16, 35)
        Me.LabelControl46.Name = "LabelControl46"
        Me.LabelControl46.Size = New System.Drawing.Size(232, 19)
        Me.LabelControl46.TabIndex = 0
        Me.LabelControl46.Text = "Mostrar Dialogo al Imprimir:"
        '
        'chkBloquearTicketImpreso
        '
        Me.chkBloquearTicketImpreso.Location = New System.Drawing.Point(779, 318)
        Me.chkBloquearTicketImpreso.Name = "chkBloquearTicketImpreso"
        Me.chkBloquearTicketImpreso.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkBloquearTicketImpreso.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkBloquearTicketImpreso.Properties.Appearance.Options.UseFont = True
        Me.chkBloquearTicketImpreso.Properties.Appearance.Options.UseForeColor = True
        Me.chkBloquearTicketImpreso.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkBloquearTicketImpreso.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkBloquearTicketImpreso.Properties.OffText = "No"
        Me.chkBloquearTicketImpreso.Properties.OnText = "Si"
        Me.chkBloquearTicketImpreso.Size = New System.Drawing.Size(116, 30)
        Me.chkBloquearTicketImpreso.TabIndex = 32
        '
        'lblBloquearTicketImpreso
        '
        Me.lblBloquearTicketImpreso.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblBloquearTicketImpreso.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblBloquearTicketImpreso.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblBloquearTicketImpreso.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblBloquearTicketImpreso.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblBloquearTicketImpreso.Location = New System.Drawing.Point(518, 324)
        Me.lblBloquearTicketImpreso.Name = "lblBloquearTicketImpreso"
        Me.lblBloquearTicketImpreso.Size = New System.Drawing.Size(223, 19)
        Me.lblBloquearTicketImpreso.TabIndex = 31
        Me.lblBloquearTicketImpreso.Text = "Bloquear Tickets Impresos:"
        '
        'btnSeleccionarImpresoraBar
        '
        Me.btnSeleccionarImpresoraBar.Location = New System.Drawing.Point(476, 559)
        Me.btnSeleccionarImpresoraBar.Name = "btnSeleccionarImpresoraBar"
        Me.btnSeleccionarImpresoraBar.Size = New System.Drawing.Size(23, 28)
        Me.btnSeleccionarImpresoraBar.TabIndex = 33
        Me.btnSeleccionarImpresoraBar.Text = "..."
        '
        'txtImpresoraBar
        '
        Me.txtImpresoraBar.EditValue = ""
        Me.txtImpresoraBar.Location = New System.Drawing.Point(252, 561)
        Me.txtImpresoraBar.Name = "txtImpresoraBar"
        Me.txtImpresoraBar.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtImpresoraBar.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtImpresoraBar.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtImpresoraBar.Properties.Appearance.Options.UseBackColor = True
        Me.txtImpresoraBar.Properties.Appearance.Options.UseFont = True

    End Sub
End Class
