Partial Class frmGasto
    Inherits DevExpress.XtraEditors.XtraForm

    '''<summary>
    '''Método necesario para admitir el Diseñador. No se puede modificar
    '''el contenido del método con el editor de código.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGasto))
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ImprimirCodigoBarrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnAnular = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancelar = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnMovimientoStock = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNro = New DevExpress.XtraEditors.TextEdit()
        Me.btnAnterior = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSiguiente = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUltimo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNuevo = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtTotalIVA = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotal = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.dgvTotales = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtVencimiento = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cbxCondicion = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblFecha = New DevExpress.XtraEditors.LabelControl()
        Me.lkConcepto = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.cbxConcepto = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtObservacion = New DevExpress.XtraEditors.TextEdit()
        Me.txtFecha = New DevExpress.XtraEditors.DateEdit()
        Me.txtPlazo = New DevExpress.XtraEditors.SpinEdit()
        Me.lkComprobante = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.cbxTipoComprobante = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtComprobante = New DevExpress.XtraEditors.TextEdit()
        Me.cbxProveedor = New DevExpress.XtraEditors.LookUpEdit()
        Me.lklProveedor = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblRegistroAnulacion = New DevExpress.XtraEditors.LabelControl()
        Me.lblRegistro = New DevExpress.XtraEditors.LabelControl()
        Me.lblAnulado = New DevExpress.XtraEditors.LabelControl()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.btnGuardar = New DevExpress.XtraEditors.SimpleButton()
        Me.HyperLinkEdit1 = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.cbxSucursal = New DevExpress.XtraEditors.LookUpEdit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.txtNro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvTotales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVencimiento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVencimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxCondicion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lkConcepto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxConcepto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPlazo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lkComprobante.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxTipoComprobante.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComprobante.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxProveedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lklProveedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel4.SuspendLayout()
        CType(Me.HyperLinkEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImprimirCodigoBarrasToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(198, 26)
        '
        'ImprimirCodigoBarrasToolStripMenuItem
        '
        Me.ImprimirCodigoBarrasToolStripMenuItem.Name = "ImprimirCodigoBarrasToolStripMenuItem"
        Me.ImprimirCodigoBarrasToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ImprimirCodigoBarrasToolStripMenuItem.Text = "Imprimir Codigo Barras"
        '
        'btnAnular
        '
        Me.btnAnular.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnAnular.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAnular.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnAnular.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnular.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.btnAnular.Appearance.Options.UseBackColor = True
        Me.btnAnular.Appearance.Options.UseBorderColor = True
        Me.btnAnular.Appearance.Options.UseFont = True
        Me.btnAnular.Appearance.Options.UseForeColor = True
        Me.btnAnular.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnAnular.Image = CType(resources.GetObject("btnAnular.Image"), System.Drawing.Image)
        Me.btnAnular.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnAnular.Location = New System.Drawing.Point(257, 8)
        Me.btnAnular.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnAnular.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAnular.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnAnular.Name = "btnAnular"
        Me.btnAnular.Size = New System.Drawing.Size(101, 45)
        Me.btnAnular.TabIndex = 1
        Me.btnAnular.TabStop = False
        Me.btnAnular.Text = "ANULAR"
        '
        'btnCancelar
        '
        Me.btnCancelar.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnCancelar.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCancelar.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnCancelar.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.btnCancelar.Appearance.Options.UseBackColor = True
        Me.btnCancelar.Appearance.Options.UseBorderColor = True
        Me.btnCancelar.Appearance.Options.UseFont = True
        Me.btnCancelar.Appearance.Options.UseForeColor = True
        Me.btnCancelar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCancelar.Image = CType(resources.GetObject("btnCancelar.Image"), System.Drawing.Image)
        Me.btnCancelar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnCancelar.Location = New System.Drawing.Point(133, 8)
        Me.btnCancelar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnCancelar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCancelar.Margin = New System.Windows.Forms.Padding(20, 8, 3, 3)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(118, 45)
        Me.btnCancelar.TabIndex = 0
        Me.btnCancelar.TabStop = False
        Me.btnCancelar.Text = "CANCELAR"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.btnMovimientoStock)
        Me.FlowLayoutPanel1.Controls.Add(Me.txtNro)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnAnterior)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSiguiente)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnUltimo)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnNuevo)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(602, 55)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'btnMovimientoStock
        '
        Me.btnMovimientoStock.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnMovimientoStock.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnMovimientoStock.Appearance.Font = New System.Drawing.Font("Tahoma", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMovimientoStock.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnMovimientoStock.Appearance.Options.UseBackColor = True
        Me.btnMovimientoStock.Appearance.Options.UseFont = True
        Me.btnMovimientoStock.Appearance.Options.UseForeColor = True
        Me.btnMovimientoStock.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnMovimientoStock.Image = CType(resources.GetObject("btnMovimientoStock.Image"), System.Drawing.Image)
        Me.btnMovimientoStock.Location = New System.Drawing.Point(3, 7)
        Me.btnMovimientoStock.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnMovimientoStock.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnMovimientoStock.Margin = New System.Windows.Forms.Padding(3, 7, 1, 3)
        Me.btnMovimientoStock.Name = "btnMovimientoStock"
        Me.btnMovimientoStock.Size = New System.Drawing.Size(212, 46)
        Me.btnMovimientoStock.TabIndex = 0
        Me.btnMovimientoStock.TabStop = False
        Me.btnMovimientoStock.Text = "OPERACION:"
        '
        'txtNro
        '
        Me.txtNro.EditValue = "99999"
        Me.txtNro.Location = New System.Drawing.Point(219, 10)
        Me.txtNro.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.txtNro.Name = "txtNro"
        Me.txtNro.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtNro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNro.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.txtNro.Properties.Appearance.Options.UseBackColor = True
        Me.txtNro.Properties.Appearance.Options.UseFont = True
        Me.txtNro.Properties.Appearance.Options.UseForeColor = True
        Me.txtNro.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNro.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNro.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNro.Properties.AutoHeight = False
        Me.txtNro.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNro.Size = New System.Drawing.Size(84, 33)
        Me.txtNro.TabIndex = 1
        Me.txtNro.TabStop = False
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
        Me.btnAnterior.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnAnterior.Location = New System.Drawing.Point(309, 8)
        Me.btnAnterior.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAnterior.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAnterior.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnAnterior.Name = "btnAnterior"
        Me.btnAnterior.Size = New System.Drawing.Size(26, 46)
        Me.btnAnterior.TabIndex = 2
        Me.btnAnterior.TabStop = False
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
        Me.btnSiguiente.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnSiguiente.Location = New System.Drawing.Point(341, 8)
        Me.btnSiguiente.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSiguiente.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSiguiente.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnSiguiente.Name = "btnSiguiente"
        Me.btnSiguiente.Size = New System.Drawing.Size(26, 46)
        Me.btnSiguiente.TabIndex = 3
        Me.btnSiguiente.TabStop = False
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
        Me.btnUltimo.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnUltimo.Location = New System.Drawing.Point(373, 8)
        Me.btnUltimo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUltimo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnUltimo.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnUltimo.Name = "btnUltimo"
        Me.btnUltimo.Size = New System.Drawing.Size(33, 46)
        Me.btnUltimo.TabIndex = 4
        Me.btnUltimo.TabStop = False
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
        Me.btnNuevo.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnNuevo.Location = New System.Drawing.Point(412, 8)
        Me.btnNuevo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNuevo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnNuevo.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnNuevo.Name = "btnNuevo"
        Me.btnNuevo.Size = New System.Drawing.Size(46, 46)
        Me.btnNuevo.TabIndex = 5
        Me.btnNuevo.TabStop = False
        Me.btnNuevo.Text = "+"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(971, 517)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 62.60163!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.39837!))
        Me.TableLayoutPanel2.Controls.Add(Me.FlowLayoutPanel1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.FlowLayoutPanel3, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(4, 4)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(963, 55)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.btnAnular)
        Me.FlowLayoutPanel3.Controls.Add(Me.btnCancelar)
        Me.FlowLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel3.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(602, 0)
        Me.FlowLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(361, 55)
        Me.FlowLayoutPanel3.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.cbxSucursal)
        Me.Panel1.Controls.Add(Me.HyperLinkEdit1)
        Me.Panel1.Controls.Add(Me.txtTotalIVA)
        Me.Panel1.Controls.Add(Me.LabelControl12)
        Me.Panel1.Controls.Add(Me.txtTotal)
        Me.Panel1.Controls.Add(Me.LabelControl11)
        Me.Panel1.Controls.Add(Me.GridControl1)
        Me.Panel1.Controls.Add(Me.LabelControl10)
        Me.Panel1.Controls.Add(Me.LabelControl6)
        Me.Panel1.Controls.Add(Me.txtVencimiento)
        Me.Panel1.Controls.Add(Me.LabelControl3)
        Me.Panel1.Controls.Add(Me.cbxCondicion)
        Me.Panel1.Controls.Add(Me.lblFecha)
        Me.Panel1.Controls.Add(Me.lkConcepto)
        Me.Panel1.Controls.Add(Me.cbxConcepto)
        Me.Panel1.Controls.Add(Me.LabelControl7)
        Me.Panel1.Controls.Add(Me.txtObservacion)
        Me.Panel1.Controls.Add(Me.txtFecha)
        Me.Panel1.Controls.Add(Me.txtPlazo)
        Me.Panel1.Controls.Add(Me.lkComprobante)
        Me.Panel1.Controls.Add(Me.cbxTipoComprobante)
        Me.Panel1.Controls.Add(Me.txtComprobante)
        Me.Panel1.Controls.Add(Me.cbxProveedor)
        Me.Panel1.Controls.Add(Me.lklProveedor)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(1, 62)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(969, 358)
        Me.Panel1.TabIndex = 1
        '
        'txtTotalIVA
        '
        Me.txtTotalIVA.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold)
        Me.txtTotalIVA.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtTotalIVA.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalIVA.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.txtTotalIVA.Location = New System.Drawing.Point(781, 317)
        Me.txtTotalIVA.Margin = New System.Windows.Forms.Padding(0)
        Me.txtTotalIVA.Name = "txtTotalIVA"
        Me.txtTotalIVA.Size = New System.Drawing.Size(177, 29)
        Me.txtTotalIVA.TabIndex = 48
        Me.txtTotalIVA.Text = "000.000.000"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl12.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl12.Location = New System.Drawing.Point(675, 317)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.ShowLineShadow = False
        Me.LabelControl12.Size = New System.Drawing.Size(106, 29)
        Me.LabelControl12.TabIndex = 47
        Me.LabelControl12.Text = "TOTAL IVA:"
        '
        'txtTotal
        '
        Me.txtTotal.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotal.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.txtTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.txtTotal.Location = New System.Drawing.Point(781, 288)
        Me.txtTotal.Margin = New System.Windows.Forms.Padding(0)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(177, 29)
        Me.txtTotal.TabIndex = 46
        Me.txtTotal.Text = "000.000.000"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl11.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.Location = New System.Drawing.Point(675, 288)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.ShowLineShadow = False
        Me.LabelControl11.Size = New System.Drawing.Size(106, 29)
        Me.LabelControl11.TabIndex = 45
        Me.LabelControl11.Text = "TOTAL:"
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(558, 146)
        Me.GridControl1.MainView = Me.dgvTotales
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(400, 139)
        Me.GridControl1.TabIndex = 17
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvTotales})
        '
        'dgvTotales
        '
        Me.dgvTotales.GridControl = Me.GridControl1
        Me.dgvTotales.Name = "dgvTotales"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl10.Location = New System.Drawing.Point(338, 119)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(87, 19)
        Me.LabelControl10.TabIndex = 15
        Me.LabelControl10.Text = "Obs.:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Location = New System.Drawing.Point(538, 75)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(123, 19)
        Me.LabelControl6.TabIndex = 9
        Me.LabelControl6.Text = "Vencimiento:"
        '
        'txtVencimiento
        '
        Me.txtVencimiento.EditValue = "01-01-2016"
        Me.txtVencimiento.Location = New System.Drawing.Point(661, 74)
        Me.txtVencimiento.Name = "txtVencimiento"
        Me.txtVencimiento.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtVencimiento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVencimiento.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtVencimiento.Properties.Appearance.Options.UseBackColor = True
        Me.txtVencimiento.Properties.Appearance.Options.UseFont = True
        Me.txtVencimiento.Properties.Appearance.Options.UseForeColor = True
        Me.txtVencimiento.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtVencimiento.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtVencimiento.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtVencimiento.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtVencimiento.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtVencimiento.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtVencimiento.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.txtVencimiento.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtVencimiento.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtVencimiento.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVencimiento.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtVencimiento.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtVencimiento.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtVencimiento.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtVencimiento.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtVencimiento.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtVencimiento.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtVencimiento.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtVencimiento.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtVencimiento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtVencimiento.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtVencimiento.Size = New System.Drawing.Size(114, 24)
        Me.txtVencimiento.TabIndex = 10
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Location = New System.Drawing.Point(338, 75)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(87, 19)
        Me.LabelControl3.TabIndex = 7
        Me.LabelControl3.Text = "Condicion:"
        '
        'cbxCondicion
        '
        Me.cbxCondicion.Location = New System.Drawing.Point(425, 72)
        Me.cbxCondicion.Name = "cbxCondicion"
        Me.cbxCondicion.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbxCondicion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxCondicion.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxCondicion.Properties.Appearance.Options.UseBackColor = True
        Me.cbxCondicion.Properties.Appearance.Options.UseFont = True
        Me.cbxCondicion.Properties.Appearance.Options.UseForeColor = True
        Me.cbxCondicion.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.cbxCondicion.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxCondicion.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cbxCondicion.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbxCondicion.Properties.AppearanceDropDown.BackColor = System.Drawing.Color.White
        Me.cbxCondicion.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxCondicion.Properties.AppearanceDropDown.Options.UseBackColor = True
        Me.cbxCondicion.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbxCondicion.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.cbxCondicion.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxCondicion.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cbxCondicion.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbxCondicion.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.cbxCondicion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxCondicion.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cbxCondicion.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbxCondicion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxCondicion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxCondicion.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.cbxCondicion.Properties.NullText = "[Vacío]"
        Me.cbxCondicion.Size = New System.Drawing.Size(82, 24)
        Me.cbxCondicion.TabIndex = 8
        '
        'lblFecha
        '
        Me.lblFecha.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFecha.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblFecha.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblFecha.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFecha.Location = New System.Drawing.Point(20, 75)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New System.Drawing.Size(97, 19)
        Me.lblFecha.TabIndex = 5
        Me.lblFecha.Text = "Fecha:"
        '
        'lkConcepto
        '
        Me.lkConcepto.EditValue = "Concepto:"
        Me.lkConcepto.Location = New System.Drawing.Point(20, 116)
        Me.lkConcepto.Name = "lkConcepto"
        Me.lkConcepto.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lkConcepto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkConcepto.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.lkConcepto.Properties.Appearance.Options.UseBackColor = True
        Me.lkConcepto.Properties.Appearance.Options.UseFont = True
        Me.lkConcepto.Properties.Appearance.Options.UseForeColor = True
        Me.lkConcepto.Properties.Appearance.Options.UseTextOptions = True
        Me.lkConcepto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lkConcepto.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lkConcepto.Properties.StartLinkOnClickingEmptySpace = False
        Me.lkConcepto.Size = New System.Drawing.Size(97, 24)
        Me.lkConcepto.TabIndex = 13
        Me.lkConcepto.TabStop = False
        '
        'cbxConcepto
        '
        Me.cbxConcepto.EditValue = ""
        Me.cbxConcepto.Location = New System.Drawing.Point(134, 116)
        Me.cbxConcepto.Margin = New System.Windows.Forms.Padding(0)
        Me.cbxConcepto.Name = "cbxConcepto"
        Me.cbxConcepto.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbxConcepto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxConcepto.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.cbxConcepto.Properties.Appearance.Options.UseBackColor = True
        Me.cbxConcepto.Properties.Appearance.Options.UseFont = True
        Me.cbxConcepto.Properties.Appearance.Options.UseForeColor = True
        Me.cbxConcepto.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxConcepto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxConcepto.Size = New System.Drawing.Size(204, 24)
        Me.cbxConcepto.TabIndex = 14
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.Location = New System.Drawing.Point(781, 75)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(54, 19)
        Me.LabelControl7.TabIndex = 11
        Me.LabelControl7.Text = "Plazo:"
        '
        'txtObservacion
        '
        Me.txtObservacion.Location = New System.Drawing.Point(425, 116)
        Me.txtObservacion.Name = "txtObservacion"
        Me.txtObservacion.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtObservacion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObservacion.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtObservacion.Properties.Appearance.Options.UseBackColor = True
        Me.txtObservacion.Properties.Appearance.Options.UseFont = True
        Me.txtObservacion.Properties.Appearance.Options.UseForeColor = True
        Me.txtObservacion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtObservacion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtObservacion.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtObservacion.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtObservacion.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtObservacion.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtObservacion.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtObservacion.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtObservacion.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.txtObservacion.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtObservacion.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtObservacion.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObservacion.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtObservacion.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtObservacion.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtObservacion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtObservacion.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtObservacion.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtObservacion.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtObservacion.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtObservacion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtObservacion.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.txtObservacion.Size = New System.Drawing.Size(533, 24)
        Me.txtObservacion.TabIndex = 16
        '
        'txtFecha
        '
        Me.txtFecha.EditValue = "01-01-2016"
        Me.txtFecha.Location = New System.Drawing.Point(134, 74)
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtFecha.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFecha.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtFecha.Properties.Appearance.Options.UseBackColor = True
        Me.txtFecha.Properties.Appearance.Options.UseFont = True
        Me.txtFecha.Properties.Appearance.Options.UseForeColor = True
        Me.txtFecha.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtFecha.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtFecha.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtFecha.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFecha.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFecha.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFecha.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.txtFecha.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtFecha.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtFecha.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtFecha.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFecha.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFecha.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtFecha.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtFecha.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtFecha.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFecha.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFecha.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFecha.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtFecha.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFecha.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFecha.Size = New System.Drawing.Size(204, 24)
        Me.txtFecha.TabIndex = 6
        '
        'txtPlazo
        '
        Me.txtPlazo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPlazo.Location = New System.Drawing.Point(839, 72)
        Me.txtPlazo.Name = "txtPlazo"
        Me.txtPlazo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtPlazo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlazo.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtPlazo.Properties.Appearance.Options.UseBackColor = True
        Me.txtPlazo.Properties.Appearance.Options.UseFont = True
        Me.txtPlazo.Properties.Appearance.Options.UseForeColor = True
        Me.txtPlazo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPlazo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtPlazo.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtPlazo.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtPlazo.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtPlazo.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtPlazo.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtPlazo.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtPlazo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.txtPlazo.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtPlazo.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtPlazo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPlazo.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtPlazo.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtPlazo.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtPlazo.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtPlazo.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtPlazo.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtPlazo.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtPlazo.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtPlazo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtPlazo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtPlazo.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.txtPlazo.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.txtPlazo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtPlazo.Size = New System.Drawing.Size(119, 24)
        Me.txtPlazo.TabIndex = 12
        '
        'lkComprobante
        '
        Me.lkComprobante.EditValue = "Comprobante:"
        Me.lkComprobante.Location = New System.Drawing.Point(538, 30)
        Me.lkComprobante.Name = "lkComprobante"
        Me.lkComprobante.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lkComprobante.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkComprobante.Properties.Appearance.Options.UseBackColor = True
        Me.lkComprobante.Properties.Appearance.Options.UseFont = True
        Me.lkComprobante.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lkComprobante.Size = New System.Drawing.Size(123, 24)
        Me.lkComprobante.TabIndex = 2
        Me.lkComprobante.TabStop = False
        '
        'cbxTipoComprobante
        '
        Me.cbxTipoComprobante.Location = New System.Drawing.Point(661, 30)
        Me.cbxTipoComprobante.Name = "cbxTipoComprobante"
        Me.cbxTipoComprobante.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbxTipoComprobante.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxTipoComprobante.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxTipoComprobante.Properties.Appearance.Options.UseBackColor = True
        Me.cbxTipoComprobante.Properties.Appearance.Options.UseFont = True
        Me.cbxTipoComprobante.Properties.Appearance.Options.UseForeColor = True
        Me.cbxTipoComprobante.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.cbxTipoComprobante.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxTipoComprobante.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxTipoComprobante.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cbxTipoComprobante.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbxTipoComprobante.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cbxTipoComprobante.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.cbxTipoComprobante.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxTipoComprobante.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxTipoComprobante.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cbxTipoComprobante.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbxTipoComprobante.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cbxTipoComprobante.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.cbxTipoComprobante.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxTipoComprobante.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxTipoComprobante.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cbxTipoComprobante.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbxTipoComprobante.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cbxTipoComprobante.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxTipoComprobante.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxTipoComprobante.Size = New System.Drawing.Size(79, 24)
        Me.cbxTipoComprobante.TabIndex = 3
        '
        'txtComprobante
        '
        Me.txtComprobante.EditValue = "001-001-1234567"
        Me.txtComprobante.Location = New System.Drawing.Point(746, 30)
        Me.txtComprobante.Name = "txtComprobante"
        Me.txtComprobante.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtComprobante.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComprobante.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtComprobante.Properties.Appearance.Options.UseBackColor = True
        Me.txtComprobante.Properties.Appearance.Options.UseFont = True
        Me.txtComprobante.Properties.Appearance.Options.UseForeColor = True
        Me.txtComprobante.Properties.Appearance.Options.UseTextOptions = True
        Me.txtComprobante.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtComprobante.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtComprobante.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtComprobante.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtComprobante.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtComprobante.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtComprobante.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtComprobante.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.txtComprobante.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtComprobante.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtComprobante.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtComprobante.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtComprobante.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtComprobante.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtComprobante.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtComprobante.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtComprobante.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtComprobante.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtComprobante.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtComprobante.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtComprobante.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.txtComprobante.Size = New System.Drawing.Size(212, 24)
        Me.txtComprobante.TabIndex = 4
        '
        'cbxProveedor
        '
        Me.cbxProveedor.Location = New System.Drawing.Point(134, 30)
        Me.cbxProveedor.Name = "cbxProveedor"
        Me.cbxProveedor.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbxProveedor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxProveedor.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxProveedor.Properties.Appearance.Options.UseBackColor = True
        Me.cbxProveedor.Properties.Appearance.Options.UseFont = True
        Me.cbxProveedor.Properties.Appearance.Options.UseForeColor = True
        Me.cbxProveedor.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.cbxProveedor.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxProveedor.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxProveedor.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cbxProveedor.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbxProveedor.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cbxProveedor.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.cbxProveedor.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxProveedor.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxProveedor.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cbxProveedor.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbxProveedor.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cbxProveedor.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.cbxProveedor.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxProveedor.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxProveedor.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cbxProveedor.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbxProveedor.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cbxProveedor.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxProveedor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxProveedor.Size = New System.Drawing.Size(398, 24)
        Me.cbxProveedor.TabIndex = 1
        '
        'lklProveedor
        '
        Me.lklProveedor.EditValue = "Proveedor:"
        Me.lklProveedor.Location = New System.Drawing.Point(20, 30)
        Me.lklProveedor.Name = "lklProveedor"
        Me.lklProveedor.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lklProveedor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lklProveedor.Properties.Appearance.Options.UseBackColor = True
        Me.lklProveedor.Properties.Appearance.Options.UseFont = True
        Me.lklProveedor.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lklProveedor.Size = New System.Drawing.Size(97, 24)
        Me.lklProveedor.TabIndex = 0
        Me.lklProveedor.TabStop = False
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 474.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.FlowLayoutPanel2, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.FlowLayoutPanel4, 1, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(1, 420)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(969, 96)
        Me.TableLayoutPanel3.TabIndex = 2
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlowLayoutPanel2.Controls.Add(Me.lblRegistroAnulacion)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblRegistro)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblAnulado)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(474, 96)
        Me.FlowLayoutPanel2.TabIndex = 0
        '
        'lblRegistroAnulacion
        '
        Me.lblRegistroAnulacion.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistroAnulacion.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblRegistroAnulacion.Location = New System.Drawing.Point(5, 15)
        Me.lblRegistroAnulacion.Margin = New System.Windows.Forms.Padding(5, 15, 0, 0)
        Me.lblRegistroAnulacion.Name = "lblRegistroAnulacion"
        Me.lblRegistroAnulacion.Size = New System.Drawing.Size(206, 13)
        Me.lblRegistroAnulacion.TabIndex = 0
        Me.lblRegistroAnulacion.Text = "Anulado: admin -27/10/2016    15:02"
        '
        'lblRegistro
        '
        Me.lblRegistro.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistro.Appearance.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.lblRegistro.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRegistro.Location = New System.Drawing.Point(221, 15)
        Me.lblRegistro.Margin = New System.Windows.Forms.Padding(10, 15, 60, 0)
        Me.lblRegistro.Name = "lblRegistro"
        Me.lblRegistro.Size = New System.Drawing.Size(176, 13)
        Me.lblRegistro.TabIndex = 1
        Me.lblRegistro.Text = "admin - 27/10/2016   14:32"
        '
        'lblAnulado
        '
        Me.lblAnulado.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblAnulado.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnulado.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblAnulado.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblAnulado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblAnulado.Location = New System.Drawing.Point(10, 38)
        Me.lblAnulado.Margin = New System.Windows.Forms.Padding(10, 10, 0, 0)
        Me.lblAnulado.Name = "lblAnulado"
        Me.lblAnulado.Size = New System.Drawing.Size(125, 25)
        Me.lblAnulado.TabIndex = 2
        Me.lblAnulado.Text = "ANULADO"
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlowLayoutPanel4.Controls.Add(Me.btnSalir)
        Me.FlowLayoutPanel4.Controls.Add(Me.btnGuardar)
        Me.FlowLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel4.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(474, 0)
        Me.FlowLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(495, 96)
        Me.FlowLayoutPanel4.TabIndex = 1
        '
        'btnSalir
        '
        Me.btnSalir.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnSalir.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnSalir.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnSalir.Appearance.Options.UseBackColor = True
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Appearance.Options.UseForeColor = True
        Me.btnSalir.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSalir.Image = CType(resources.GetObject("btnSalir.Image"), System.Drawing.Image)
        Me.btnSalir.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnSalir.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.btnSalir.Location = New System.Drawing.Point(277, 0)
        Me.btnSalir.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnSalir.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSalir.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(218, 96)
        Me.btnSalir.TabIndex = 1
        Me.btnSalir.TabStop = False
        Me.btnSalir.Text = "SALIR"
        '
        'btnGuardar
        '
        Me.btnGuardar.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnGuardar.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnGuardar.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnGuardar.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnGuardar.Appearance.Options.UseBackColor = True
        Me.btnGuardar.Appearance.Options.UseFont = True
        Me.btnGuardar.Appearance.Options.UseForeColor = True
        Me.btnGuardar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnGuardar.Image = CType(resources.GetObject("btnGuardar.Image"), System.Drawing.Image)
        Me.btnGuardar.Location = New System.Drawing.Point(36, 0)
        Me.btnGuardar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnGuardar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnGuardar.Margin = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(231, 96)
        Me.btnGuardar.TabIndex = 0
        Me.btnGuardar.TabStop = False
        Me.btnGuardar.Text = "GUARDAR"
        '
        'HyperLinkEdit1
        '
        Me.HyperLinkEdit1.EditValue = "Sucursal:"
        Me.HyperLinkEdit1.Location = New System.Drawing.Point(20, 167)
        Me.HyperLinkEdit1.Name = "HyperLinkEdit1"
        Me.HyperLinkEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.HyperLinkEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HyperLinkEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(31, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(163, Byte), Integer))
        Me.HyperLinkEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.HyperLinkEdit1.Properties.Appearance.Options.UseFont = True
        Me.HyperLinkEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.HyperLinkEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.HyperLinkEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.HyperLinkEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HyperLinkEdit1.Properties.StartLinkOnClickingEmptySpace = False
        Me.HyperLinkEdit1.Size = New System.Drawing.Size(97, 24)
        Me.HyperLinkEdit1.TabIndex = 49
        Me.HyperLinkEdit1.TabStop = False
        '
        'cbxSucursal
        '
        Me.cbxSucursal.EditValue = ""
        Me.cbxSucursal.Location = New System.Drawing.Point(134, 167)
        Me.cbxSucursal.Margin = New System.Windows.Forms.Padding(0)
        Me.cbxSucursal.Name = "cbxSucursal"
        Me.cbxSucursal.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbxSucursal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxSucursal.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.cbxSucursal.Properties.Appearance.Options.UseBackColor = True
        Me.cbxSucursal.Properties.Appearance.Options.UseFont = True
        Me.cbxSucursal.Properties.Appearance.Options.UseForeColor = True
        Me.cbxSucursal.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxSucursal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxSucursal.Size = New System.Drawing.Size(204, 24)
        Me.cbxSucursal.TabIndex = 50
        '
        'frmGasto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(971, 517)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frmGasto"
        Me.Text = "frmGasto"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.txtNro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvTotales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVencimiento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVencimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxCondicion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lkConcepto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxConcepto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPlazo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lkComprobante.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxTipoComprobante.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComprobante.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxProveedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lklProveedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        Me.FlowLayoutPanel4.ResumeLayout(False)
        CType(Me.HyperLinkEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
