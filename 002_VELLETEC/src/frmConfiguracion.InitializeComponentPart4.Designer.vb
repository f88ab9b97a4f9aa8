Partial Class frmConfiguracion
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfiguracion))
        '
        'chkTicketMostrarPersonal
        '
        Me.chkTicketMostrarPersonal.Name = "chkTicketMostrarPersonal"
        Me.chkTicketMostrarPersonal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkTicketMostrarPersonal.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkTicketMostrarPersonal.Properties.Appearance.Options.UseFont = True
        Me.chkTicketMostrarPersonal.Properties.Appearance.Options.UseForeColor = True
        Me.chkTicketMostrarPersonal.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkTicketMostrarPersonal.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkTicketMostrarPersonal.Properties.OffText = "No"
        Me.chkTicketMostrarPersonal.Properties.OnText = "Si"
        Me.chkTicketMostrarPersonal.Size = New System.Drawing.Size(116, 30)
        Me.chkTicketMostrarPersonal.TabIndex = 9
        '
        'chkCantidadesconDecimales
        '
        Me.chkCantidadesconDecimales.Location = New System.Drawing.Point(382, 78)
        Me.chkCantidadesconDecimales.Name = "chkCantidadesconDecimales"
        Me.chkCantidadesconDecimales.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkCantidadesconDecimales.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkCantidadesconDecimales.Properties.Appearance.Options.UseFont = True
        Me.chkCantidadesconDecimales.Properties.Appearance.Options.UseForeColor = True
        Me.chkCantidadesconDecimales.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkCantidadesconDecimales.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCantidadesconDecimales.Properties.OffText = "No"
        Me.chkCantidadesconDecimales.Properties.OnText = "Si"
        Me.chkCantidadesconDecimales.Size = New System.Drawing.Size(116, 30)
        Me.chkCantidadesconDecimales.TabIndex = 3
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl10.Location = New System.Drawing.Point(21, 84)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(216, 19)
        Me.LabelControl10.TabIndex = 2
        Me.LabelControl10.Text = "Cantidades con decimales:"
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl24.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl24.Location = New System.Drawing.Point(21, 136)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(238, 19)
        Me.LabelControl24.TabIndex = 4
        Me.LabelControl24.Text = "Mostrar Codigo del Producto:"
        '
        'chkTicketMostrarCodigo
        '
        Me.chkTicketMostrarCodigo.Location = New System.Drawing.Point(382, 130)
        Me.chkTicketMostrarCodigo.Name = "chkTicketMostrarCodigo"
        Me.chkTicketMostrarCodigo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkTicketMostrarCodigo.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkTicketMostrarCodigo.Properties.Appearance.Options.UseFont = True
        Me.chkTicketMostrarCodigo.Properties.Appearance.Options.UseForeColor = True
        Me.chkTicketMostrarCodigo.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkTicketMostrarCodigo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkTicketMostrarCodigo.Properties.OffText = "No"
        Me.chkTicketMostrarCodigo.Properties.OnText = "Si"
        Me.chkTicketMostrarCodigo.Size = New System.Drawing.Size(116, 30)
        Me.chkTicketMostrarCodigo.TabIndex = 5
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl23.Location = New System.Drawing.Point(21, 185)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(205, 19)
        Me.LabelControl23.TabIndex = 6
        Me.LabelControl23.Text = "Mostrar Codigo de Barra:"
        '
        'chkTicketMostrarCodigoBarra
        '
        Me.chkTicketMostrarCodigoBarra.Location = New System.Drawing.Point(382, 182)
        Me.chkTicketMostrarCodigoBarra.Name = "chkTicketMostrarCodigoBarra"
        Me.chkTicketMostrarCodigoBarra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkTicketMostrarCodigoBarra.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkTicketMostrarCodigoBarra.Properties.Appearance.Options.UseFont = True
        Me.chkTicketMostrarCodigoBarra.Properties.Appearance.Options.UseForeColor = True
        Me.chkTicketMostrarCodigoBarra.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkTicketMostrarCodigoBarra.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkTicketMostrarCodigoBarra.Properties.OffText = "No"
        Me.chkTicketMostrarCodigoBarra.Properties.OnText = "Si"
        Me.chkTicketMostrarCodigoBarra.Size = New System.Drawing.Size(116, 30)
        Me.chkTicketMostrarCodigoBarra.TabIndex = 7
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.PanelControl3)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1036, 609)
        Me.XtraTabPage3.Text = "Movimiento de Stock"
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.Controls.Add(Me.lblMovimientoBloquearFecha)
        Me.PanelControl3.Controls.Add(Me.chkMovimientoBloquearFecha)
        Me.PanelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl3.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(1036, 609)
        Me.PanelControl3.TabIndex = 21
        '
        'lblMovimientoBloquearFecha
        '
        Me.lblMovimientoBloquearFecha.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblMovimientoBloquearFecha.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblMovimientoBloquearFecha.Location = New System.Drawing.Point(20, 32)
        Me.lblMovimientoBloquearFecha.Name = "lblMovimientoBloquearFecha"
        Me.lblMovimientoBloquearFecha.Size = New System.Drawing.Size(125, 19)
        Me.lblMovimientoBloquearFecha.TabIndex = 19
        Me.lblMovimientoBloquearFecha.Text = "Bloquear Fecha"
        '
        'chkMovimientoBloquearFecha
        '
        Me.chkMovimientoBloquearFecha.Location = New System.Drawing.Point(383, 26)
        Me.chkMovimientoBloquearFecha.Name = "chkMovimientoBloquearFecha"
        Me.chkMovimientoBloquearFecha.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkMovimientoBloquearFecha.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkMovimientoBloquearFecha.Properties.Appearance.Options.UseFont = True
        Me.chkMovimientoBloquearFecha.Properties.Appearance.Options.UseForeColor = True
        Me.chkMovimientoBloquearFecha.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkMovimientoBloquearFecha.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkMovimientoBloquearFecha.Properties.OffText = "No"
        Me.chkMovimientoBloquearFecha.Properties.OnText = "Si"
        Me.chkMovimientoBloquearFecha.Size = New System.Drawing.Size(116, 30)
        Me.chkMovimientoBloquearFecha.TabIndex = 20
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Controls.Add(Me.chkCompraMetodoCosteo)
        Me.XtraTabPage7.Controls.Add(Me.LabelControl38)
        Me.XtraTabPage7.Controls.Add(Me.chkCompraGestionPrecio)
        Me.XtraTabPage7.Controls.Add(Me.LabelControl33)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(1036, 609)
        Me.XtraTabPage7.Text = "Compras"
        '
        'chkCompraMetodoCosteo
        '
        Me.chkCompraMetodoCosteo.Location = New System.Drawing.Point(383, 78)
        Me.chkCompraMetodoCosteo.Name = "chkCompraMetodoCosteo"
        Me.chkCompraMetodoCosteo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkCompraMetodoCosteo.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkCompraMetodoCosteo.Properties.Appearance.Options.UseFont = True
        Me.chkCompraMetodoCosteo.Properties.Appearance.Options.UseForeColor = True
        Me.chkCompraMetodoCosteo.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkCompraMetodoCosteo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCompraMetodoCosteo.Properties.OffText = "Costo Promedio"
        Me.chkCompraMetodoCosteo.Properties.OnText = "Ultimo Costo"
        Me.chkCompraMetodoCosteo.Size = New System.Drawing.Size(220, 30)
        Me.chkCompraMetodoCosteo.TabIndex = 3
        '
        'LabelControl38
        '
        Me.LabelControl38.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl38.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl38.Location = New System.Drawing.Point(21, 84)
        Me.LabelControl38.Name = "LabelControl38"
        Me.LabelControl38.Size = New System.Drawing.Size(153, 19)
        Me.LabelControl38.TabIndex = 2
        Me.LabelControl38.Text = "Metodo de Costeo:"
        '
        'chkCompraGestionPrecio
        '
        Me.chkCompraGestionPrecio.Location = New System.Drawing.Point(383, 26)
        Me.chkCompraGestionPrecio.Name = "chkCompraGestionPrecio"
        Me.chkCompraGestionPrecio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkCompraGestionPrecio.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkCompraGestionPrecio.Properties.Appearance.Options.UseFont = True
        Me.chkCompraGestionPrecio.Properties.Appearance.Options.UseForeColor = True
        Me.chkCompraGestionPrecio.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkCompraGestionPrecio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkCompraGestionPrecio.Properties.OffText = "No"
        Me.chkCompraGestionPrecio.Properties.OnText = "Si"
        Me.chkCompraGestionPrecio.Size = New System.Drawing.Size(116, 30)
        Me.chkCompraGestionPrecio.TabIndex = 1
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl33.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl33.Location = New System.Drawing.Point(20, 32)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(328, 19)
        Me.LabelControl33.TabIndex = 0
        Me.LabelControl33.Text = "Habilitar Gestion de Precio de Producto:"
        '
        'tpKDS
        '
        Me.tpKDS.Controls.Add(Me.LabelControl47)
        Me.tpKDS.Controls.Add(Me.chkKDSActivado)
        Me.tpKDS.Controls.Add(Me.LabelControl48)
        Me.tpKDS.Name = "tpKDS"
        Me.tpKDS.Size = New System.Drawing.Size(1036, 609)
        Me.tpKDS.Text = "KDS"
        '
        'LabelControl47
        '
        Me.LabelControl47.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle))
        Me.LabelControl47.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.LabelControl47.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl47.Location = New System.Drawing.Point(505, 28)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(356, 26)
        Me.LabelControl47.TabIndex = 6
        Me.LabelControl47.Text = "* Al activar el KDS, se suprime la opcion de Impresion de Comanda, asi tambien la " & _
    "opcion de Agrupar se va a desahilitar."
        '
        'chkKDSActivado
        '
        Me.chkKDSActivado.Location = New System.Drawing.Point(383, 26)
        Me.chkKDSActivado.Name = "chkKDSActivado"
        Me.chkKDSActivado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkKDSActivado.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkKDSActivado.Properties.Appearance.Options.UseFont = True
        Me.chkKDSActivado.Properties.Appearance.Options.UseForeColor = True
        Me.chkKDSActivado.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkKDSActivado.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkKDSActivado.Properties.OffText = "No"
        Me.chkKDSActivado.Properties.OnText = "Si"
        Me.chkKDSActivado.Size = New System.Drawing.Size(116, 30)
        Me.chkKDSActivado.TabIndex = 5
        '
        'LabelControl48
        '
        Me.LabelControl48.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl48.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl48.Location = New System.Drawing.Point(20, 32)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(96, 19)
        Me.LabelControl48.TabIndex = 4
        Me.LabelControl48.Text = "Activar KDS"
        '
        'XtraTabPage8
        '
        Me.XtraTabPage8.Appearance.PageClient.BackColor = System.Drawing.Color.Maroon
        Me.XtraTabPage8.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage8.Controls.Add(Me.Panel2)
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.Size = New System.Drawing.Size(1036, 609)
        Me.XtraTabPage8.Text = "Reporte via Email"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Controls.Add(Me.txtReporteLimiteImporteCaja)
        Me.Panel2.Controls.Add(Me.LabelControl37)
        Me.Panel2.Controls.Add(Me.chkReporteAvisarSuperaImporte)
        Me.Panel2.Controls.Add(Me.LabelControl9)
        Me.Panel2.Controls.Add(Me.chkReporteEnviarAperturaCaja)
        Me.Panel2.Controls.Add(Me.LabelControl6)
        Me.Panel2.Controls.Add(Me.chkReporteEnviarCierreCaja)
        Me.Panel2.Controls.Add(Me.LabelControl5)
        Me.Panel2.Controls.Add(Me.txtReporteEmail)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1036, 609)
        Me.Panel2.TabIndex = 4
        '
        'txtReporteLimiteImporteCaja
        '
        Me.txtReporteLimiteImporteCaja.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtReporteLimiteImporteCaja.Location = New System.Drawing.Point(511, 134)
        Me.txtReporteLimiteImporteCaja.Margin = New System.Windows.Forms.Padding(0)
        Me.txtReporteLimiteImporteCaja.Name = "txtReporteLimiteImporteCaja"
        Me.txtReporteLimiteImporteCaja.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtReporteLimiteImporteCaja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReporteLimiteImporteCaja.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtReporteLimiteImporteCaja.Properties.Appearance.Options.UseBackColor = True
        Me.txtReporteLimiteImporteCaja.Properties.Appearance.Options.UseFont = True
        Me.txtReporteLimiteImporteCaja.Properties.Appearance.Options.UseForeColor = True
        Me.txtReporteLimiteImporteCaja.Properties.Appearance.Options.UseTextOptions = True
        Me.txtReporteLimiteImporteCaja.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtReporteLimiteImporteCaja.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtReporteLimiteImporteCaja.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtReporteLimiteImporteCaja.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtReporteLimiteImporteCaja.Properties.Mask.BeepOnError = True
        Me.txtReporteLimiteImporteCaja.Properties.Mask.EditMask = "n0"
        Me.txtReporteLimiteImporteCaja.Size = New System.Drawing.Size(167, 24)
        Me.txtReporteLimiteImporteCaja.TabIndex = 6
        '
        'LabelControl37
        '
        Me.LabelControl37.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl37.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl37.Location = New System.Drawing.Point(20, 136)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(283, 19)
        Me.LabelControl37.TabIndex = 4
        Me.LabelControl37.Text = "Avisar si la caja supera el importe:"
        '
        'chkReporteAvisarSuperaImporte
        '
        Me.chkReporteAvisarSuperaImporte.Location = New System.Drawing.Point(383, 130)
        Me.chkReporteAvisarSuperaImporte.Name = "chkReporteAvisarSuperaImporte"
        Me.chkReporteAvisarSuperaImporte.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkReporteAvisarSuperaImporte.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkReporteAvisarSuperaImporte.Properties.Appearance.Options.UseFont = True
        Me.chkReporteAvisarSuperaImporte.Properties.Appearance.Options.UseForeColor = True
        Me.chkReporteAvisarSuperaImporte.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkReporteAvisarSuperaImporte.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkReporteAvisarSuperaImporte.Properties.OffText = "No"
        Me.chkReporteAvisarSuperaImporte.Properties.OnText = "Si"
        Me.chkReporteAvisarSuperaImporte.Size = New System.Drawing.Size(116, 30)
        Me.chkReporteAvisarSuperaImporte.TabIndex = 5
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl9.Location = New System.Drawing.Point(20, 85)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(202, 19)
        Me.LabelControl9.TabIndex = 2
        Me.LabelControl9.Text = "Enviar Apertura de Caja:"
        '
        'chkReporteEnviarAperturaCaja
        '
        Me.chkReporteEnviarAperturaCaja.Location = New System.Drawing.Point(383, 79)
        Me.chkReporteEnviarAperturaCaja.Name = "chkReporteEnviarAperturaCaja"
        Me.chkReporteEnviarAperturaCaja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkReporteEnviarAperturaCaja.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkReporteEnviarAperturaCaja.Properties.Appearance.Options.UseFont = True
        Me.chkReporteEnviarAperturaCaja.Properties.Appearance.Options.UseForeColor = True
        Me.chkReporteEnviarAperturaCaja.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkReporteEnviarAperturaCaja.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkReporteEnviarAperturaCaja.Properties.OffText = "No"
        Me.chkReporteEnviarAperturaCaja.Properties.OnText = "Si"
        Me.chkReporteEnviarAperturaCaja.Size = New System.Drawing.Size(116, 30)
        Me.chkReporteEnviarAperturaCaja.TabIndex = 3
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl6.Location = New System.Drawing.Point(20, 38)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(179, 19)
        Me.LabelControl6.TabIndex = 0
        Me.LabelControl6.Text = "Enviar Cierre de Caja:"
        '
        'chkReporteEnviarCierreCaja
        '
        Me.chkReporteEnviarCierreCaja.Location = New System.Drawing.Point(383, 32)
        Me.chkReporteEnviarCierreCaja.Name = "chkReporteEnviarCierreCaja"
        Me.chkReporteEnviarCierreCaja.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkReporteEnviarCierreCaja.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkReporteEnviarCierreCaja.Properties.Appearance.Options.UseFont = True
        Me.chkReporteEnviarCierreCaja.Properties.Appearance.Options.UseForeColor = True
        Me.chkReporteEnviarCierreCaja.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkReporteEnviarCierreCaja.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkReporteEnviarCierreCaja.Properties.OffText = "No"
        Me.chkReporteEnviarCierreCaja.Properties.OnText = "Si"
        Me.chkReporteEnviarCierreCaja.Size = New System.Drawing.Size(116, 30)
        Me.chkReporteEnviarCierreCaja.TabIndex = 1
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl5.Location = New System.Drawing.Point(20, 184)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(144, 19)
        Me.LabelControl5.TabIndex = 7
        Me.LabelControl5.Text = "Email a Reportar:"
        '
        'txtReporteEmail
        '
        Me.txtReporteEmail.EditValue = ""
        Me.txtReporteEmail.Location = New System.Drawing.Point(385, 181)
        Me.txtReporteEmail.Name = "txtReporteEmail"
        Me.txtReporteEmail.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtReporteEmail.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtReporteEmail.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtReporteEmail.Properties.Appearance.Options.UseBackColor = True
        Me.txtReporteEmail.Properties.Appearance.Options.UseFont = True
        Me.txtReporteEmail.Properties.Appearance.Options.UseForeColor = True
        Me.txtReporteEmail.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtReporteEmail.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.txtReporteEmail.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtReporteEmail.Size = New System.Drawing.Size(293, 26)
        Me.txtReporteEmail.TabIndex = 8
        '
        'XtraTabPage9
        '
        Me.XtraTabPage9.Controls.Add(Me.Panel3)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(1036, 609)
        Me.XtraTabPage9.Text = "Facturacion Electronica"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.Controls.Add(Me.LabelControl40)
        Me.Panel3.Controls.Add(Me.txtDEToken)
        Me.Panel3.Controls.Add(Me.LabelControl39)
        Me.Panel3.Controls.Add(Me.txtDEURLBase)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1036, 609)
        Me.Panel3.TabIndex = 4
        '
        'LabelControl40
        '
        Me.LabelControl40.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl40.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl40.Location = New System.Drawing.Point(20, 85)
        Me.LabelControl40.Name = "LabelControl40"
        Me.LabelControl40.Size = New System.Drawing.Size(57, 19)
        Me.LabelControl40.TabIndex = 2
        Me.LabelControl40.Text = "Token:"
        '
        'txtDEToken
        '
        Me.txtDEToken.EditValue = ""
        Me.txtDEToken.Location = New System.Drawing.Point(209, 81)
        Me.txtDEToken.Name = "txtDEToken"
        Me.txtDEToken.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtDEToken.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtDEToken.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtDEToken.Properties.Appearance.Options.UseBackColor = True
        Me.txtDEToken.Properties.Appearance.Options.UseFont = True
        Me.txtDEToken.Properties.Appearance.Options.UseForeColor = True
        Me.txtDEToken.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtDEToken.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.txtDEToken.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDEToken.Size = New System.Drawing.Size(442, 26)
        Me.txtDEToken.TabIndex = 3
        '
        'LabelControl39
        '
        Me.LabelControl39.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl39.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl39.Location = New System.Drawing.Point(20, 38)
        Me.LabelControl39.Name = "LabelControl39"
        Me.LabelControl39.Size = New System.Drawing.Size(39, 19)
        Me.LabelControl39.TabIndex = 0
        Me.LabelControl39.Text = "URL:"
        '
        'txtDEURLBase
        '
        Me.txtDEURLBase.EditValue = ""
        Me.txtDEURLBase.Location = New System.Drawing.Point(209, 34)
        Me.txtDEURLBase.Name = "txtDEURLBase"
        Me.txtDEURLBase.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtDEURLBase.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtDEURLBase.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtDEURLBase.Properties.Appearance.Options.UseBackColor = True
        Me.txtDEURLBase.Properties.Appearance.Options.UseFont = True
        Me.txtDEURLBase.Properties.Appearance.Options.UseForeColor = True
        Me.txtDEURLBase.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtDEURLBase.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.txtDEURLBase.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtDEURLBase.Size = New System.Drawing.Size(442, 26)
        Me.txtDEURLBase.TabIndex = 1
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.PanelControl4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(1036, 609)
        Me.XtraTabPage4.Text = "Licencia"
        '
        'PanelControl4
        '
        Me.PanelControl4.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PanelControl4.Appearance.Options.UseBackColor = True
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.cbxMonedaSistema)
        Me.PanelControl4.Controls.Add(Me.HyperLinkEdit2)
        Me.PanelControl4.Controls.Add(Me.btnEliminarLogo)
        Me.PanelControl4.Controls.Add(Me.btnAbrirLogo)
        Me.PanelControl4.Controls.Add(Me.picLogo)
        Me.PanelControl4.Controls.Add(Me.lblLogo)
        Me.PanelControl4.Controls.Add(Me.LabelControl42)
        Me.PanelControl4.Controls.Add(Me.txtActividadEconomica)
        Me.PanelControl4.Controls.Add(Me.HyperLinkEdit1)
        Me.PanelControl4.Controls.Add(Me.LabelControl22)
        Me.PanelControl4.Controls.Add(Me.txtNombreFantasia)
        Me.PanelControl4.Controls.Add(Me.lklActualizarLicencia)
        Me.PanelControl4.Controls.Add(Me.LabelControl21)
        Me.PanelControl4.Controls.Add(Me.txtTelefono)
        Me.PanelControl4.Controls.Add(Me.LabelControl20)
        Me.PanelControl4.Controls.Add(Me.txtDireccion)
        Me.PanelControl4.Controls.Add(Me.LabelControl18)
        Me.PanelControl4.Controls.Add(Me.txtRUC)
        Me.PanelControl4.Controls.Add(Me.LabelControl19)
        Me.PanelControl4.Controls.Add(Me.txtRazonSocial)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl4.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(1036, 609)
        Me.PanelControl4.TabIndex = 0
        '
        'cbxMonedaSistema
        '
        Me.cbxMonedaSistema.Enabled = False
        Me.cbxMonedaSistema.Location = New System.Drawing.Point(688, 364)
        Me.cbxMonedaSistema.Name = "cbxMonedaSistema"
        Me.cbxMonedaSistema.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxMonedaSistema.Properties.Appearance.Options.UseFont = True
        Me.cbxMonedaSistema.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxMonedaSistema.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxMonedaSistema.Size = New System.Drawing.Size(76, 24)
        Me.cbxMonedaSistema.TabIndex = 18
        '
        'HyperLinkEdit2
        '
        Me.HyperLinkEdit2.EditValue = "Moneda del Sistema"
        Me.HyperLinkEdit2.Location = New System.Drawing.Point(770, 363)
        Me.HyperLinkEdit2.Name = "HyperLinkEdit2"
        Me.HyperLinkEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.HyperLinkEdit2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.HyperLinkEdit2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.HyperLinkEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.HyperLinkEdit2.Properties.Appearance.Options.UseFont = True
        Me.HyperLinkEdit2.Properties.Appearance.Options.UseForeColor = True
        Me.HyperLinkEdit2.Properties.Appearance.Options.UseTextOptions = True
        Me.HyperLinkEdit2.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.HyperLinkEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.HyperLinkEdit2.Size = New System.Drawing.Size(177, 26)
        Me.HyperLinkEdit2.TabIndex = 19
        '
        'btnEliminarLogo
        '
        Me.btnEliminarLogo.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnEliminarLogo.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnEliminarLogo.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnEliminarLogo.Appearance.Options.UseBackColor = True
        Me.btnEliminarLogo.Appearance.Options.UseFont = True
        Me.btnEliminarLogo.Appearance.Options.UseForeColor = True
        Me.btnEliminarLogo.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnEliminarLogo.Image = CType(resources.GetObject("btnEliminarLogo.Image"), System.Drawing.Image)
        Me.btnEliminarLogo.Location = New System.Drawing.Point(917, 5)
        Me.btnEliminarLogo.Margin = New System.Windows.Forms.Padding(1)
        Me.btnEliminarLogo.Name = "btnEliminarLogo"
        Me.btnEliminarLogo.Size = New System.Drawing.Size(25, 23)
        Me.btnEliminarLogo.TabIndex = 15
        '
        'btnAbrirLogo
        '
        Me.btnAbrirLogo.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAbrirLogo.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnAbrirLogo.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnAbrirLogo.Appearance.Options.UseBackColor = True
        Me.btnAbrirLogo.Appearance.Options.UseFont = True
        Me.btnAbrirLogo.Appearance.Options.UseForeColor = True
        Me.btnAbrirLogo.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnAbrirLogo.Image = CType(resources.GetObject("btnAbrirLogo.Image"), System.Drawing.Image)
        Me.btnAbrirLogo.Location = New System.Drawing.Point(892, 5)
        Me.btnAbrirLogo.Margin = New System.Windows.Forms.Padding(1)
        Me.btnAbrirLogo.Name = "btnAbrirLogo"
        Me.btnAbrirLogo.Size = New System.Drawing.Size(25, 23)
        Me.btnAbrirLogo.TabIndex = 14
        '
        'picLogo
        '
        Me.picLogo.Location = New System.Drawing.Point(847, 32)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.picLogo.Size = New System.Drawing.Size(100, 81)
        Me.picLogo.TabIndex = 16
        '
        'lblLogo
        '
        Me.lblLogo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblLogo.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblLogo.Location = New System.Drawing.Point(847, 7)
        Me.lblLogo.Name = "lblLogo"
        Me.lblLogo.Size = New System.Drawing.Size(45, 19)
        Me.lblLogo.TabIndex = 13
        Me.lblLogo.Text = "Logo:"
        '
        'LabelControl42
        '
        Me.LabelControl42.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl42.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl42.Location = New System.Drawing.Point(20, 282)
        Me.LabelControl42.Name = "LabelControl42"
        Me.LabelControl42.Size = New System.Drawing.Size(129, 19)
        Me.LabelControl42.TabIndex = 10
        Me.LabelControl42.Text = "Act. Economica:"
        '
        'txtActividadEconomica
        '
        Me.txtActividadEconomica.EditValue = ""
        Me.txtActividadEconomica.Location = New System.Drawing.Point(209, 278)
        Me.txtActividadEconomica.Name = "txtActividadEconomica"
        Me.txtActividadEconomica.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtActividadEconomica.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtActividadEconomica.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtActividadEconomica.Properties.Appearance.Options.UseBackColor = True
        Me.txtActividadEconomica.Properties.Appearance.Options.UseFont = True
        Me.txtActividadEconomica.Properties.Appearance.Options.UseForeColor = True
        Me.txtActividadEconomica.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtActividadEconomica.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.txtActividadEconomica.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtActividadEconomica.Size = New System.Drawing.Size(738, 26)
        Me.txtActividadEconomica.TabIndex = 11
        '
        'HyperLinkEdit1
        '
        Me.HyperLinkEdit1.EditValue = "Cambiar"
        Me.HyperLinkEdit1.Location = New System.Drawing.Point(688, 78)
        Me.HyperLinkEdit1.Name = "HyperLinkEdit1"
        Me.HyperLinkEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.HyperLinkEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.HyperLinkEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.HyperLinkEdit1.Properties.Appearance.Options.UseFont = True
        Me.HyperLinkEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.HyperLinkEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.HyperLinkEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HyperLinkEdit1.Size = New System.Drawing.Size(71, 22)
        Me.HyperLinkEdit1.TabIndex = 12
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))

    End Sub

End Class
