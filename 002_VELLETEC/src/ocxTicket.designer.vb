Partial Class ocxTicket
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Control Designer
    'It can be modified using the Control Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxTicket))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        ToolTipItem2 = New DevExpress.Utils.ToolTipItem()
        Me.lblCliente = New DevExpress.XtraEditors.LabelControl()
        Me.txtTicket = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblVendedor = New DevExpress.XtraEditors.LabelControl()
        Me.lblMesa = New DevExpress.XtraEditors.LabelControl()
        Me.lblDelivery = New DevExpress.XtraEditors.LabelControl()
        Me.btnVendedor = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMesa = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.txtFecha = New DevExpress.XtraEditors.TextEdit()
        Me.txtHora = New DevExpress.XtraEditors.TextEdit()
        Me.txtUsuario = New DevExpress.XtraEditors.TextEdit()
        Me.txtTerminal = New DevExpress.XtraEditors.TextEdit()
        Me.lblEstado = New DevExpress.XtraEditors.TextEdit()
        Me.btnActualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNC = New DevExpress.XtraEditors.TextEdit()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnTicket = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAnterior = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSiguiente = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUltimo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNuevo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCliente = New DevExpress.XtraEditors.SimpleButton()
        Me.btnListaPrecio = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCaja = New DevExpress.XtraEditors.SimpleButton()
        Me.lblListaPrecio = New DevExpress.XtraEditors.LabelControl()
        Me.lblCaja = New DevExpress.XtraEditors.LabelControl()
        Me.btnDatos = New DevExpress.XtraEditors.SimpleButton()
        Me.btnHerramientas = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFactura = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelivery = New DevExpress.XtraEditors.SimpleButton()
        Me.lblFactura = New DevExpress.XtraEditors.LabelControl()
        Me.btnReportes = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtTicket.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.txtFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsuario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTerminal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblCliente
        '
        Me.lblCliente.Appearance.Font = New System.Drawing.Font("Tahoma", 7.5!)
        Me.lblCliente.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblCliente.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblCliente.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCliente.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCliente.Location = New System.Drawing.Point(1190, 67)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Size = New System.Drawing.Size(94, 20)
        Me.lblCliente.TabIndex = 15
        Me.lblCliente.Text = "XXX"
        '
        'txtTicket
        '
        Me.txtTicket.EditValue = "999999"
        Me.txtTicket.Location = New System.Drawing.Point(145, 10)
        Me.txtTicket.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.txtTicket.Name = "txtTicket"
        Me.txtTicket.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtTicket.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTicket.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.txtTicket.Properties.Appearance.Options.UseBackColor = True
        Me.txtTicket.Properties.Appearance.Options.UseFont = True
        Me.txtTicket.Properties.Appearance.Options.UseForeColor = True
        Me.txtTicket.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTicket.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtTicket.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtTicket.Properties.AutoHeight = False
        Me.txtTicket.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtTicket.Size = New System.Drawing.Size(113, 33)
        Me.txtTicket.TabIndex = 1
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.ControlAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.LayoutControlItem17.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem17.Location = New System.Drawing.Point(704, 59)
        Me.LayoutControlItem17.Name = "LayoutControlItem7"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(76, 64)
        Me.LayoutControlItem17.Text = "LayoutControlItem7"
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextToControlDistance = 0
        Me.LayoutControlItem17.TextVisible = False
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.CustomizationFormText = "LayoutControlItem14"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(725, 59)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(95, 42)
        Me.LayoutControlItem14.Text = "LayoutControlItem14"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(50, 20)
        Me.LayoutControlItem14.TextToControlDistance = 5
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(724, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(66, 82)
        Me.EmptySpaceItem3.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(724, 0)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(66, 82)
        Me.EmptySpaceItem4.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.ColumnCount = 12
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 452.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 85.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 87.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 87.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 87.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 87.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblVendedor, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblMesa, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblDelivery, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnVendedor, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnMesa, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCliente, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnListaPrecio, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCaja, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCliente, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblListaPrecio, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCaja, 8, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnDatos, 10, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnHerramientas, 9, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnFactura, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnDelivery, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblFactura, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnReportes, 11, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1725, 90)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'lblVendedor
        '
        Me.lblVendedor.Appearance.Font = New System.Drawing.Font("Tahoma", 7.5!)
        Me.lblVendedor.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblVendedor.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblVendedor.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblVendedor.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblVendedor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVendedor.Location = New System.Drawing.Point(874, 67)
        Me.lblVendedor.Name = "lblVendedor"
        Me.lblVendedor.Size = New System.Drawing.Size(55, 20)
        Me.lblVendedor.TabIndex = 19
        Me.lblVendedor.Text = "---"
        '
        'lblMesa
        '
        Me.lblMesa.Appearance.Font = New System.Drawing.Font("Tahoma", 7.5!)
        Me.lblMesa.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblMesa.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMesa.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblMesa.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblMesa.Location = New System.Drawing.Point(1025, 67)
        Me.lblMesa.Name = "lblMesa"
        Me.lblMesa.Size = New System.Drawing.Size(74, 20)
        Me.lblMesa.TabIndex = 13
        Me.lblMesa.Text = "---"
        '
        'lblDelivery
        '
        Me.lblDelivery.Appearance.Font = New System.Drawing.Font("Tahoma", 7.5!)
        Me.lblDelivery.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblDelivery.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblDelivery.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblDelivery.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblDelivery.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblDelivery.Location = New System.Drawing.Point(935, 67)
        Me.lblDelivery.Name = "lblDelivery"
        Me.lblDelivery.Size = New System.Drawing.Size(84, 20)
        Me.lblDelivery.TabIndex = 12
        Me.lblDelivery.Text = "---"
        '
        'btnVendedor
        '
        Me.btnVendedor.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnVendedor.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnVendedor.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnVendedor.Appearance.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Bold)
        Me.btnVendedor.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnVendedor.Appearance.Options.UseBackColor = True
        Me.btnVendedor.Appearance.Options.UseBorderColor = True
        Me.btnVendedor.Appearance.Options.UseFont = True
        Me.btnVendedor.Appearance.Options.UseForeColor = True
        Me.btnVendedor.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnVendedor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnVendedor.Image = CType(resources.GetObject("btnVendedor.Image"), System.Drawing.Image)
        Me.btnVendedor.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnVendedor.Location = New System.Drawing.Point(874, 3)
        Me.btnVendedor.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnVendedor.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnVendedor.Name = "btnVendedor"
        Me.btnVendedor.Size = New System.Drawing.Size(55, 58)
        Me.btnVendedor.TabIndex = 1
        Me.btnVendedor.Text = "VENDEDOR"
        '
        'btnMesa
        '
        Me.btnMesa.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnMesa.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnMesa.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnMesa.Appearance.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Bold)
        Me.btnMesa.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnMesa.Appearance.Options.UseBackColor = True
        Me.btnMesa.Appearance.Options.UseBorderColor = True
        Me.btnMesa.Appearance.Options.UseFont = True
        Me.btnMesa.Appearance.Options.UseForeColor = True
        Me.btnMesa.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnMesa.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMesa.Image = CType(resources.GetObject("btnMesa.Image"), System.Drawing.Image)
        Me.btnMesa.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnMesa.Location = New System.Drawing.Point(1025, 3)
        Me.btnMesa.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnMesa.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnMesa.Name = "btnMesa"
        Me.btnMesa.Size = New System.Drawing.Size(74, 58)
        Me.btnMesa.TabIndex = 3
        Me.btnMesa.Text = "MESA"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.txtFecha)
        Me.FlowLayoutPanel2.Controls.Add(Me.txtHora)
        Me.FlowLayoutPanel2.Controls.Add(Me.txtUsuario)
        Me.FlowLayoutPanel2.Controls.Add(Me.txtTerminal)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblEstado)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnActualizar)
        Me.FlowLayoutPanel2.Controls.Add(Me.txtNC)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 64)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(452, 26)
        Me.FlowLayoutPanel2.TabIndex = 10
        '
        'txtFecha
        '
        Me.txtFecha.EditValue = "01-01-2016"
        Me.txtFecha.Location = New System.Drawing.Point(3, 3)
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtFecha.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFecha.Properties.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.txtFecha.Properties.Appearance.Options.UseBackColor = True
        Me.txtFecha.Properties.Appearance.Options.UseFont = True
        Me.txtFecha.Properties.Appearance.Options.UseForeColor = True
        Me.txtFecha.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFecha.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtFecha.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtFecha.Size = New System.Drawing.Size(74, 18)
        Me.txtFecha.TabIndex = 0
        '
        'txtHora
        '
        Me.txtHora.EditValue = "00:00:00"
        Me.txtHora.Location = New System.Drawing.Point(83, 3)
        Me.txtHora.Name = "txtHora"
        Me.txtHora.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtHora.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHora.Properties.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.txtHora.Properties.Appearance.Options.UseBackColor = True
        Me.txtHora.Properties.Appearance.Options.UseFont = True
        Me.txtHora.Properties.Appearance.Options.UseForeColor = True
        Me.txtHora.Properties.Appearance.Options.UseTextOptions = True
        Me.txtHora.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtHora.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtHora.Size = New System.Drawing.Size(56, 18)
        Me.txtHora.TabIndex = 1
        '
        'txtUsuario
        '
        Me.txtUsuario.EditValue = "admin"
        Me.txtUsuario.Location = New System.Drawing.Point(145, 3)
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtUsuario.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsuario.Properties.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.txtUsuario.Properties.Appearance.Options.UseBackColor = True
        Me.txtUsuario.Properties.Appearance.Options.UseFont = True
        Me.txtUsuario.Properties.Appearance.Options.UseForeColor = True
        Me.txtUsuario.Properties.Appearance.Options.UseTextOptions = True
        Me.txtUsuario.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtUsuario.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtUsuario.Size = New System.Drawing.Size(76, 18)
        Me.txtUsuario.TabIndex = 2
        '
        'txtTerminal
        '
        Me.txtTerminal.EditValue = "---"
        Me.txtTerminal.Location = New System.Drawing.Point(227, 3)
        Me.txtTerminal.Name = "txtTerminal"
        Me.txtTerminal.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtTerminal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTerminal.Properties.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.txtTerminal.Properties.Appearance.Options.UseBackColor = True
        Me.txtTerminal.Properties.Appearance.Options.UseFont = True
        Me.txtTerminal.Properties.Appearance.Options.UseForeColor = True
        Me.txtTerminal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTerminal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtTerminal.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtTerminal.Size = New System.Drawing.Size(76, 18)
        Me.txtTerminal.TabIndex = 4
        '
        'lblEstado
        '
        Me.lblEstado.EditValue = "---"
        Me.lblEstado.Location = New System.Drawing.Point(309, 3)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblEstado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstado.Properties.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblEstado.Properties.Appearance.Options.UseBackColor = True
        Me.lblEstado.Properties.Appearance.Options.UseFont = True
        Me.lblEstado.Properties.Appearance.Options.UseForeColor = True
        Me.lblEstado.Properties.Appearance.Options.UseTextOptions = True
        Me.lblEstado.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEstado.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblEstado.Size = New System.Drawing.Size(82, 18)
        Me.lblEstado.TabIndex = 3
        '
        'btnActualizar
        '
        Me.btnActualizar.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnActualizar.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnActualizar.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnActualizar.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnActualizar.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnActualizar.Appearance.Options.UseBackColor = True
        Me.btnActualizar.Appearance.Options.UseBorderColor = True
        Me.btnActualizar.Appearance.Options.UseFont = True
        Me.btnActualizar.Appearance.Options.UseForeColor = True
        Me.btnActualizar.Image = CType(resources.GetObject("btnActualizar.Image"), System.Drawing.Image)
        Me.btnActualizar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnActualizar.Location = New System.Drawing.Point(397, 5)
        Me.btnActualizar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnActualizar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnActualizar.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.btnActualizar.Name = "btnActualizar"
        Me.btnActualizar.Size = New System.Drawing.Size(16, 16)
        Me.btnActualizar.TabIndex = 6
        Me.btnActualizar.Text = "+"
        '
        'txtNC
        '
        Me.txtNC.EditValue = "NC"
        Me.txtNC.Location = New System.Drawing.Point(419, 3)
        Me.txtNC.Name = "txtNC"
        Me.txtNC.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtNC.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNC.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtNC.Properties.Appearance.Options.UseBackColor = True
        Me.txtNC.Properties.Appearance.Options.UseFont = True
        Me.txtNC.Properties.Appearance.Options.UseForeColor = True
        Me.txtNC.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNC.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNC.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNC.Size = New System.Drawing.Size(22, 18)
        ToolTipTitleItem1.Appearance.Image = CType(resources.GetObject("resource.Image"), System.Drawing.Image)
        ToolTipTitleItem1.Appearance.Options.UseImage = True
        ToolTipTitleItem1.Image = CType(resources.GetObject("ToolTipTitleItem1.Image"), System.Drawing.Image)
        ToolTipTitleItem1.Text = "Nota de Credito"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Factura anulada por Nota de Credito"
        SuperToolTip1.Items.Add(ToolTipItem2)
        Me.txtNC.SuperTip = SuperToolTip1
        Me.txtNC.TabIndex = 5
        Me.txtNC.Visible = False
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.FlowLayoutPanel1.Controls.Add(Me.btnTicket)
        Me.FlowLayoutPanel1.Controls.Add(Me.txtTicket)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnAnterior)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSiguiente)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnUltimo)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnNuevo)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(452, 64)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'btnTicket
        '
        Me.btnTicket.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnTicket.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnTicket.Appearance.Font = New System.Drawing.Font("Tahoma", 21.7!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTicket.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnTicket.Appearance.Options.UseBackColor = True
        Me.btnTicket.Appearance.Options.UseFont = True
        Me.btnTicket.Appearance.Options.UseForeColor = True
        Me.btnTicket.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnTicket.Image = CType(resources.GetObject("btnTicket.Image"), System.Drawing.Image)
        Me.btnTicket.Location = New System.Drawing.Point(3, 7)
        Me.btnTicket.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnTicket.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnTicket.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.btnTicket.Name = "btnTicket"
        Me.btnTicket.Size = New System.Drawing.Size(136, 47)
        Me.btnTicket.TabIndex = 0
        Me.btnTicket.Text = "TICKET"
        '
        'btnAnterior
        '
        Me.btnAnterior.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnAnterior.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnAnterior.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnAnterior.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnterior.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnAnterior.Appearance.Options.UseBackColor = True
        Me.btnAnterior.Appearance.Options.UseBorderColor = True
        Me.btnAnterior.Appearance.Options.UseFont = True
        Me.btnAnterior.Appearance.Options.UseForeColor = True
        Me.btnAnterior.Image = CType(resources.GetObject("btnAnterior.Image"), System.Drawing.Image)
        Me.btnAnterior.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnAnterior.Location = New System.Drawing.Point(264, 8)
        Me.btnAnterior.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAnterior.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAnterior.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnAnterior.Name = "btnAnterior"
        Me.btnAnterior.Size = New System.Drawing.Size(26, 46)
        Me.btnAnterior.TabIndex = 2
        Me.btnAnterior.Text = "<"
        '
        'btnSiguiente
        '
        Me.btnSiguiente.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnSiguiente.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnSiguiente.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnSiguiente.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSiguiente.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnSiguiente.Appearance.Options.UseBackColor = True
        Me.btnSiguiente.Appearance.Options.UseBorderColor = True
        Me.btnSiguiente.Appearance.Options.UseFont = True
        Me.btnSiguiente.Appearance.Options.UseForeColor = True
        Me.btnSiguiente.Image = CType(resources.GetObject("btnSiguiente.Image"), System.Drawing.Image)
        Me.btnSiguiente.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnSiguiente.Location = New System.Drawing.Point(296, 8)
        Me.btnSiguiente.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSiguiente.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSiguiente.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnSiguiente.Name = "btnSiguiente"
        Me.btnSiguiente.Size = New System.Drawing.Size(26, 46)
        Me.btnSiguiente.TabIndex = 3
        Me.btnSiguiente.Text = ">"
        '
        'btnUltimo
        '
        Me.btnUltimo.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnUltimo.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnUltimo.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnUltimo.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUltimo.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnUltimo.Appearance.Options.UseBackColor = True
        Me.btnUltimo.Appearance.Options.UseBorderColor = True
        Me.btnUltimo.Appearance.Options.UseFont = True
        Me.btnUltimo.Appearance.Options.UseForeColor = True
        Me.btnUltimo.Image = CType(resources.GetObject("btnUltimo.Image"), System.Drawing.Image)
        Me.btnUltimo.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnUltimo.Location = New System.Drawing.Point(328, 8)
        Me.btnUltimo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUltimo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnUltimo.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnUltimo.Name = "btnUltimo"
        Me.btnUltimo.Size = New System.Drawing.Size(33, 46)
        Me.btnUltimo.TabIndex = 4
        Me.btnUltimo.Text = ">l"
        '
        'btnNuevo
        '
        Me.btnNuevo.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnNuevo.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnNuevo.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnNuevo.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNuevo.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnNuevo.Appearance.Options.UseBackColor = True
        Me.btnNuevo.Appearance.Options.UseBorderColor = True
        Me.btnNuevo.Appearance.Options.UseFont = True
        Me.btnNuevo.Appearance.Options.UseForeColor = True
        Me.btnNuevo.Image = CType(resources.GetObject("btnNuevo.Image"), System.Drawing.Image)
        Me.btnNuevo.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnNuevo.Location = New System.Drawing.Point(367, 8)
        Me.btnNuevo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNuevo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnNuevo.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnNuevo.Name = "btnNuevo"
        Me.btnNuevo.Size = New System.Drawing.Size(46, 46)
        Me.btnNuevo.TabIndex = 5
        Me.btnNuevo.Text = "+"
        '
        'btnCliente
        '
        Me.btnCliente.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnCliente.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCliente.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnCliente.Appearance.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Bold)
        Me.btnCliente.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnCliente.Appearance.Options.UseBackColor = True
        Me.btnCliente.Appearance.Options.UseBorderColor = True
        Me.btnCliente.Appearance.Options.UseFont = True
        Me.btnCliente.Appearance.Options.UseForeColor = True
        Me.btnCliente.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCliente.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCliente.Image = CType(resources.GetObject("btnCliente.Image"), System.Drawing.Image)
        Me.btnCliente.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnCliente.Location = New System.Drawing.Point(1190, 3)
        Me.btnCliente.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnCliente.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCliente.Name = "btnCliente"
        Me.btnCliente.Size = New System.Drawing.Size(94, 58)
        Me.btnCliente.TabIndex = 5
        Me.btnCliente.Text = "CLIENTE"
        '
        'btnListaPrecio
        '
        Me.btnListaPrecio.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnListaPrecio.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnListaPrecio.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnListaPrecio.Appearance.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Bold)
        Me.btnListaPrecio.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnListaPrecio.Appearance.Options.UseBackColor = True
        Me.btnListaPrecio.Appearance.Options.UseBorderColor = True
        Me.btnListaPrecio.Appearance.Options.UseFont = True
        Me.btnListaPrecio.Appearance.Options.UseForeColor = True
        Me.btnListaPrecio.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnListaPrecio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnListaPrecio.Image = CType(resources.GetObject("btnListaPrecio.Image"), System.Drawing.Image)
        Me.btnListaPrecio.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnListaPrecio.Location = New System.Drawing.Point(1290, 3)
        Me.btnListaPrecio.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnListaPrecio.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnListaPrecio.Name = "btnListaPrecio"
        Me.btnListaPrecio.Size = New System.Drawing.Size(84, 58)
        Me.btnListaPrecio.TabIndex = 6
        Me.btnListaPrecio.Text = "L. PRECIO"
        '
        'btnCaja
        '
        Me.btnCaja.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnCaja.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCaja.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnCaja.Appearance.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Bold)
        Me.btnCaja.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnCaja.Appearance.Options.UseBackColor = True
        Me.btnCaja.Appearance.Options.UseBorderColor = True
        Me.btnCaja.Appearance.Options.UseFont = True
        Me.btnCaja.Appearance.Options.UseForeColor = True
        Me.btnCaja.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCaja.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCaja.Image = CType(resources.GetObject("btnCaja.Image"), System.Drawing.Image)
        Me.btnCaja.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnCaja.Location = New System.Drawing.Point(1380, 3)
        Me.btnCaja.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnCaja.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCaja.Name = "btnCaja"
        Me.btnCaja.Size = New System.Drawing.Size(81, 58)
        Me.btnCaja.TabIndex = 7
        Me.btnCaja.Text = "CAJA"
        '
        'lblListaPrecio
        '
        Me.lblListaPrecio.Appearance.Font = New System.Drawing.Font("Tahoma", 7.5!)
        Me.lblListaPrecio.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblListaPrecio.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblListaPrecio.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblListaPrecio.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblListaPrecio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblListaPrecio.Location = New System.Drawing.Point(1290, 67)
        Me.lblListaPrecio.Name = "lblListaPrecio"
        Me.lblListaPrecio.Size = New System.Drawing.Size(84, 20)
        Me.lblListaPrecio.TabIndex = 16
        Me.lblListaPrecio.Text = "---"
        '
        'lblCaja
        '
        Me.lblCaja.Appearance.Font = New System.Drawing.Font("Tahoma", 7.5!)
        Me.lblCaja.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblCaja.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblCaja.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblCaja.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCaja.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCaja.Location = New System.Drawing.Point(1380, 67)
        Me.lblCaja.Name = "lblCaja"
        Me.lblCaja.Size = New System.Drawing.Size(81, 20)
        Me.lblCaja.TabIndex = 17
        Me.lblCaja.Text = "---"
        '
        'btnDatos
        '
        Me.btnDatos.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnDatos.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDatos.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnDatos.Appearance.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Bold)
        Me.btnDatos.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnDatos.Appearance.Options.UseBackColor = True
        Me.btnDatos.Appearance.Options.UseBorderColor = True
        Me.btnDatos.Appearance.Options.UseFont = True
        Me.btnDatos.Appearance.Options.UseForeColor = True
        Me.btnDatos.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnDatos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDatos.Image = CType(resources.GetObject("btnDatos.Image"), System.Drawing.Image)
        Me.btnDatos.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnDatos.Location = New System.Drawing.Point(1554, 3)
        Me.btnDatos.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnDatos.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDatos.Name = "btnDatos"
        Me.btnDatos.Size = New System.Drawing.Size(81, 58)
        Me.btnDatos.TabIndex = 9
        Me.btnDatos.Text = "DATOS"
        '
        'btnHerramientas
        '
        Me.btnHerramientas.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnHerramientas.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnHerramientas.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnHerramientas.Appearance.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Bold)
        Me.btnHerramientas.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnHerramientas.Appearance.Options.UseBackColor = True
        Me.btnHerramientas.Appearance.Options.UseBorderColor = True
        Me.btnHerramientas.Appearance.Options.UseFont = True
        Me.btnHerramientas.Appearance.Options.UseForeColor = True
        Me.btnHerramientas.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnHerramientas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnHerramientas.Image = CType(resources.GetObject("btnHerramientas.Image"), System.Drawing.Image)
        Me.btnHerramientas.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnHerramientas.Location = New System.Drawing.Point(1467, 3)
        Me.btnHerramientas.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnHerramientas.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnHerramientas.Name = "btnHerramientas"
        Me.btnHerramientas.Size = New System.Drawing.Size(81, 58)
        Me.btnHerramientas.TabIndex = 8
        Me.btnHerramientas.Text = "OPCIONES"
        '
        'btnFactura
        '
        Me.btnFactura.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnFactura.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnFactura.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnFactura.Appearance.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Bold)
        Me.btnFactura.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnFactura.Appearance.Options.UseBackColor = True
        Me.btnFactura.Appearance.Options.UseBorderColor = True
        Me.btnFactura.Appearance.Options.UseFont = True
        Me.btnFactura.Appearance.Options.UseForeColor = True
        Me.btnFactura.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnFactura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnFactura.Image = CType(resources.GetObject("btnFactura.Image"), System.Drawing.Image)
        Me.btnFactura.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnFactura.Location = New System.Drawing.Point(1105, 3)
        Me.btnFactura.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnFactura.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnFactura.Name = "btnFactura"
        Me.btnFactura.Size = New System.Drawing.Size(79, 58)
        Me.btnFactura.TabIndex = 4
        Me.btnFactura.Text = "FACTURA"
        '
        'btnDelivery
        '
        Me.btnDelivery.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnDelivery.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDelivery.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnDelivery.Appearance.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Bold)
        Me.btnDelivery.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnDelivery.Appearance.Options.UseBackColor = True
        Me.btnDelivery.Appearance.Options.UseBorderColor = True
        Me.btnDelivery.Appearance.Options.UseFont = True
        Me.btnDelivery.Appearance.Options.UseForeColor = True
        Me.btnDelivery.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnDelivery.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDelivery.Image = CType(resources.GetObject("btnDelivery.Image"), System.Drawing.Image)
        Me.btnDelivery.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnDelivery.Location = New System.Drawing.Point(935, 3)
        Me.btnDelivery.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnDelivery.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDelivery.Name = "btnDelivery"
        Me.btnDelivery.Size = New System.Drawing.Size(84, 58)
        Me.btnDelivery.TabIndex = 2
        Me.btnDelivery.Text = "DELIVERY"
        '
        'lblFactura
        '
        Me.lblFactura.Appearance.Font = New System.Drawing.Font("Tahoma", 7.5!)
        Me.lblFactura.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblFactura.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblFactura.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.lblFactura.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFactura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFactura.Location = New System.Drawing.Point(1105, 67)
        Me.lblFactura.Name = "lblFactura"
        Me.lblFactura.Size = New System.Drawing.Size(79, 20)
        Me.lblFactura.TabIndex = 14
        Me.lblFactura.Text = "---"
        '
        'btnReportes
        '
        Me.btnReportes.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnReportes.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnReportes.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnReportes.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.btnReportes.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnReportes.Appearance.Options.UseBackColor = True
        Me.btnReportes.Appearance.Options.UseBorderColor = True
        Me.btnReportes.Appearance.Options.UseFont = True
        Me.btnReportes.Appearance.Options.UseForeColor = True
        Me.btnReportes.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnReportes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnReportes.Image = CType(resources.GetObject("btnReportes.Image"), System.Drawing.Image)
        Me.btnReportes.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnReportes.Location = New System.Drawing.Point(1641, 3)
        Me.btnReportes.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnReportes.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnReportes.Name = "btnReportes"
        Me.btnReportes.Size = New System.Drawing.Size(81, 58)
        Me.btnReportes.TabIndex = 18
        Me.btnReportes.Text = "REPORTES"
        '
        'ocxTicket
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "ocxTicket"
        Me.Size = New System.Drawing.Size(1725, 90)
        CType(Me.txtTicket.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        CType(Me.txtFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsuario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTerminal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
