Partial Class frmOrdenPago
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOrdenPago))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnAnular = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancelar = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnOperacion = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNro = New DevExpress.XtraEditors.TextEdit()
        Me.btnAnterior = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSiguiente = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUltimo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNuevo = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtFecha = New DevExpress.XtraEditors.DateEdit()
        Me.lblFecha = New DevExpress.XtraEditors.LabelControl()
        Me.lklProveedor = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.cbxProveedor = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtObservacion = New DevExpress.XtraEditors.TextEdit()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnOpcionesDetalles = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.dgvComprobantes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCantidadTotal = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotal = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblApagar = New DevExpress.XtraEditors.LabelControl()
        Me.tpcFormaPago = New DevExpress.XtraTab.XtraTabControl()
        Me.tpChequeEfectivo = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtVencimientoCheque = New DevExpress.XtraEditors.DateEdit()
        Me.lblVencimiento = New DevExpress.XtraEditors.LabelControl()
        Me.lblNumero = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumeroCheque = New DevExpress.XtraEditors.TextEdit()
        Me.chkDiferido = New DevExpress.XtraEditors.CheckEdit()
        Me.lblImporteCheque = New DevExpress.XtraEditors.LabelControl()
        Me.txtImporteCheque = New DevExpress.XtraEditors.SpinEdit()
        Me.txtFechaCheque = New DevExpress.XtraEditors.DateEdit()
        Me.lblFechaCheque = New DevExpress.XtraEditors.LabelControl()
        Me.lblCuenta = New DevExpress.XtraEditors.LabelControl()
        Me.cbxCuenta = New DevExpress.XtraEditors.LookUpEdit()
        Me.tpEfectivo = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.lblImporteEfectivo = New DevExpress.XtraEditors.LabelControl()
        Me.txtImporteEfectivo = New DevExpress.XtraEditors.SpinEdit()
        Me.tpDocumentos = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblImporteDocumento = New DevExpress.XtraEditors.LabelControl()
        Me.txtImporteDocumento = New DevExpress.XtraEditors.SpinEdit()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.txtTotalSaldo = New DevExpress.XtraEditors.SpinEdit()
        Me.lblSaldo = New DevExpress.XtraEditors.LabelControl()
        Me.txtResultado = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalDocumentos = New DevExpress.XtraEditors.SpinEdit()
        Me.lblDocumentos = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalEfectivo = New DevExpress.XtraEditors.SpinEdit()
        Me.lblEfectivo = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalCheque = New DevExpress.XtraEditors.SpinEdit()
        Me.lblCheque = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel5 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.btnGuardar = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblAnulado = New DevExpress.XtraEditors.LabelControl()
        Me.lblRegistroAnulacion = New DevExpress.XtraEditors.LabelControl()
        Me.lblRegistro = New DevExpress.XtraEditors.LabelControl()
        Me.btnMovimientoStock = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.txtNro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.txtFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lklProveedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxProveedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvComprobantes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.tpcFormaPago, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpcFormaPago.SuspendLayout()
        Me.tpChequeEfectivo.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.txtVencimientoCheque.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVencimientoCheque.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroCheque.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDiferido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteCheque.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaCheque.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaCheque.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxCuenta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpEfectivo.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporteEfectivo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpDocumentos.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.txtImporteDocumento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.txtTotalSaldo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtResultado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalDocumentos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalEfectivo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalCheque.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.FlowLayoutPanel5.SuspendLayout()
        Me.FlowLayoutPanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel4, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.tpcFormaPago, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel2, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel6, 0, 5)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 205.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 77.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(963, 694)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 57.98755!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 42.01245!))
        Me.TableLayoutPanel2.Controls.Add(Me.FlowLayoutPanel3, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.FlowLayoutPanel1, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(963, 58)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.btnAnular)
        Me.FlowLayoutPanel3.Controls.Add(Me.btnCancelar)
        Me.FlowLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel3.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(558, 0)
        Me.FlowLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(405, 58)
        Me.FlowLayoutPanel3.TabIndex = 1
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
        Me.btnAnular.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnAnular.Location = New System.Drawing.Point(301, 8)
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
        Me.btnCancelar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnCancelar.Location = New System.Drawing.Point(177, 8)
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
        Me.FlowLayoutPanel1.Controls.Add(Me.btnOperacion)
        Me.FlowLayoutPanel1.Controls.Add(Me.txtNro)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnAnterior)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSiguiente)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnUltimo)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnNuevo)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(558, 58)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'btnOperacion
        '
        Me.btnOperacion.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnOperacion.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnOperacion.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOperacion.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnOperacion.Appearance.Options.UseBackColor = True
        Me.btnOperacion.Appearance.Options.UseFont = True
        Me.btnOperacion.Appearance.Options.UseForeColor = True
        Me.btnOperacion.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnOperacion.Image = CType(resources.GetObject("btnOperacion.Image"), System.Drawing.Image)
        Me.btnOperacion.Location = New System.Drawing.Point(3, 7)
        Me.btnOperacion.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnOperacion.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnOperacion.Margin = New System.Windows.Forms.Padding(3, 7, 1, 3)
        Me.btnOperacion.Name = "btnOperacion"
        Me.btnOperacion.Size = New System.Drawing.Size(220, 46)
        Me.btnOperacion.TabIndex = 0
        Me.btnOperacion.TabStop = False
        Me.btnOperacion.Text = "OPERACION:"
        '
        'txtNro
        '
        Me.txtNro.EditValue = "99999"
        Me.txtNro.Location = New System.Drawing.Point(227, 10)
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
        Me.btnAnterior.Location = New System.Drawing.Point(317, 8)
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
        Me.btnSiguiente.Location = New System.Drawing.Point(349, 8)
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
        Me.btnUltimo.Location = New System.Drawing.Point(381, 8)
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
        Me.btnNuevo.Location = New System.Drawing.Point(420, 8)
        Me.btnNuevo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNuevo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnNuevo.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnNuevo.Name = "btnNuevo"
        Me.btnNuevo.Size = New System.Drawing.Size(46, 46)
        Me.btnNuevo.TabIndex = 5
        Me.btnNuevo.TabStop = False
        Me.btnNuevo.Text = "+"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 4
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 111.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 144.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.txtFecha, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lblFecha, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lklProveedor, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.cbxProveedor, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelControl10, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.txtObservacion, 1, 3)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 58)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 5
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 11.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(963, 93)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'txtFecha
        '
        Me.txtFecha.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFecha.EditValue = "01-01-2016"
        Me.txtFecha.Location = New System.Drawing.Point(822, 16)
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
        Me.txtFecha.Size = New System.Drawing.Size(138, 24)
        Me.txtFecha.TabIndex = 3
        '
        'lblFecha
        '
        Me.lblFecha.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFecha.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblFecha.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblFecha.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFecha.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblFecha.Location = New System.Drawing.Point(758, 16)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New System.Drawing.Size(58, 19)
        Me.lblFecha.TabIndex = 2
        Me.lblFecha.Text = "Fecha:"
        '
        'lklProveedor
        '
        Me.lklProveedor.Dock = System.Windows.Forms.DockStyle.Right
        Me.lklProveedor.EditValue = "Proveedor:"
        Me.lklProveedor.Location = New System.Drawing.Point(11, 16)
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
        'cbxProveedor
        '
        Me.cbxProveedor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProveedor.Location = New System.Drawing.Point(114, 16)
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
        Me.cbxProveedor.Size = New System.Drawing.Size(638, 24)
        Me.cbxProveedor.TabIndex = 1
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl10.Location = New System.Drawing.Point(3, 55)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(105, 22)
        Me.LabelControl10.TabIndex = 4
        Me.LabelControl10.Text = "Observacion:"
        '
        'txtObservacion
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.txtObservacion, 3)
        Me.txtObservacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtObservacion.Location = New System.Drawing.Point(114, 55)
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
        Me.txtObservacion.Size = New System.Drawing.Size(846, 24)
        Me.txtObservacion.TabIndex = 5
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 274.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.btnOpcionesDetalles, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.GridControl1, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel5, 1, 1)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 151)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(963, 185)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'btnOpcionesDetalles
        '
        Me.btnOpcionesDetalles.AllowGlyphSkinning = True
        Me.btnOpcionesDetalles.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnOpcionesDetalles.ButtonInterval = 30
        Me.btnOpcionesDetalles.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("AGREGAR", CType(resources.GetObject("btnOpcionesDetalles.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1), New DevExpress.XtraBars.Docking2010.WindowsUIButton("ELIMINAR", CType(resources.GetObject("btnOpcionesDetalles.Buttons1"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1)})
        Me.btnOpcionesDetalles.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOpcionesDetalles.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnOpcionesDetalles.Location = New System.Drawing.Point(1, 117)
        Me.btnOpcionesDetalles.Margin = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.btnOpcionesDetalles.Name = "btnOpcionesDetalles"
        Me.btnOpcionesDetalles.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.btnOpcionesDetalles.Size = New System.Drawing.Size(172, 64)
        Me.btnOpcionesDetalles.TabIndex = 1
        Me.btnOpcionesDetalles.TabStop = False
        Me.btnOpcionesDetalles.Text = "WindowsUIButtonPanel1"
        '
        'GridControl1
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.GridControl1, 2)
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(3, 3)
        Me.GridControl1.MainView = Me.dgvComprobantes
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(957, 111)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvComprobantes})
        '
        'dgvComprobantes
        '
        Me.dgvComprobantes.GridControl = Me.GridControl1
        Me.dgvComprobantes.Name = "dgvComprobantes"
        Me.dgvComprobantes.OptionsView.ShowGroupPanel = False
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 5
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 205.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 161.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.LabelControl1, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.txtCantidadTotal, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelControl3, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.lblTotal, 4, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelControl4, 3, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.lblApagar, 4, 1)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(274, 117)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(689, 68)
        Me.TableLayoutPanel5.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.LabelControl1.Location = New System.Drawing.Point(140, 0)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(205, 34)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "CANTIDAD:"
        '
        'txtCantidadTotal
        '
        Me.txtCantidadTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold)
        Me.txtCantidadTotal.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtCantidadTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCantidadTotal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.txtCantidadTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCantidadTotal.Location = New System.Drawing.Point(345, 0)
        Me.txtCantidadTotal.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCantidadTotal.Name = "txtCantidadTotal"
        Me.txtCantidadTotal.Size = New System.Drawing.Size(53, 34)
        Me.txtCantidadTotal.TabIndex = 1
        Me.txtCantidadTotal.Text = "0"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl3.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.LabelControl3.Location = New System.Drawing.Point(398, 0)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(130, 34)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "TOTAL:"
        '
        'lblTotal
        '
        Me.lblTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold)
        Me.lblTotal.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTotal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTotal.Location = New System.Drawing.Point(528, 0)
        Me.lblTotal.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(161, 34)
        Me.lblTotal.TabIndex = 3
        Me.lblTotal.Text = "0"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl4.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.LabelControl4.Location = New System.Drawing.Point(398, 34)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(130, 34)
        Me.LabelControl4.TabIndex = 4
        Me.LabelControl4.Text = "A PAGAR:"
        '
        'lblApagar
        '
        Me.lblApagar.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold)
        Me.lblApagar.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblApagar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblApagar.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblApagar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblApagar.Location = New System.Drawing.Point(528, 34)
        Me.lblApagar.Margin = New System.Windows.Forms.Padding(0)
        Me.lblApagar.Name = "lblApagar"
        Me.lblApagar.Size = New System.Drawing.Size(161, 34)
        Me.lblApagar.TabIndex = 5
        Me.lblApagar.Text = "0"
        '
        'tpcFormaPago
        '
        Me.tpcFormaPago.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tpcFormaPago.Appearance.Options.UseBackColor = True
        Me.tpcFormaPago.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.tpcFormaPago.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tpcFormaPago.Location = New System.Drawing.Point(0, 336)
        Me.tpcFormaPago.Margin = New System.Windows.Forms.Padding(0)
        Me.tpcFormaPago.Name = "tpcFormaPago"
        Me.tpcFormaPago.SelectedTabPage = Me.tpChequeEfectivo
        Me.tpcFormaPago.Size = New System.Drawing.Size(963, 205)
        Me.tpcFormaPago.TabIndex = 2
        Me.tpcFormaPago.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpEfectivo, Me.tpChequeEfectivo, Me.tpDocumentos})
        '
        'tpChequeEfectivo
        '
        Me.tpChequeEfectivo.Appearance.PageClient.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tpChequeEfectivo.Appearance.PageClient.Options.UseBackColor = True
        Me.tpChequeEfectivo.Controls.Add(Me.Panel1)
        Me.tpChequeEfectivo.Name = "tpChequeEfectivo"
        Me.tpChequeEfectivo.Size = New System.Drawing.Size(955, 175)
        Me.tpChequeEfectivo.Text = "CHEQUE"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.txtVencimientoCheque)
        Me.Panel1.Controls.Add(Me.lblVencimiento)
        Me.Panel1.Controls.Add(Me.lblNumero)
        Me.Panel1.Controls.Add(Me.txtNumeroCheque)
        Me.Panel1.Controls.Add(Me.chkDiferido)
        Me.Panel1.Controls.Add(Me.lblImporteCheque)
        Me.Panel1.Controls.Add(Me.txtImporteCheque)
        Me.Panel1.Controls.Add(Me.txtFechaCheque)
        Me.Panel1.Controls.Add(Me.lblFechaCheque)
        Me.Panel1.Controls.Add(Me.lblCuenta)
        Me.Panel1.Controls.Add(Me.cbxCuenta)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(955, 175)
        Me.Panel1.TabIndex = 0
        '
        'txtVencimientoCheque
        '
        Me.txtVencimientoCheque.EditValue = "01-01-2016"
        Me.txtVencimientoCheque.Location = New System.Drawing.Point(313, 58)
        Me.txtVencimientoCheque.Name = "txtVencimientoCheque"
        Me.txtVencimientoCheque.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtVencimientoCheque.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVencimientoCheque.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtVencimientoCheque.Properties.Appearance.Options.UseBackColor = True
        Me.txtVencimientoCheque.Properties.Appearance.Options.UseFont = True
        Me.txtVencimientoCheque.Properties.Appearance.Options.UseForeColor = True
        Me.txtVencimientoCheque.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtVencimientoCheque.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtVencimientoCheque.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtVencimientoCheque.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtVencimientoCheque.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtVencimientoCheque.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtVencimientoCheque.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.txtVencimientoCheque.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtVencimientoCheque.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtVencimientoCheque.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVencimientoCheque.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtVencimientoCheque.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtVencimientoCheque.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtVencimientoCheque.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtVencimientoCheque.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtVencimientoCheque.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtVencimientoCheque.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtVencimientoCheque.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtVencimientoCheque.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtVencimientoCheque.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtVencimientoCheque.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtVencimientoCheque.Size = New System.Drawing.Size(161, 24)
        Me.txtVencimientoCheque.TabIndex = 15
        '
        'lblVencimiento
        '
        Me.lblVencimiento.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVencimiento.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblVencimiento.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblVencimiento.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblVencimiento.Location = New System.Drawing.Point(197, 58)
        Me.lblVencimiento.Name = "lblVencimiento"
        Me.lblVencimiento.Size = New System.Drawing.Size(110, 24)
        Me.lblVencimiento.TabIndex = 14
        Me.lblVencimiento.Text = "Vencimiento:"
        '
        'lblNumero
        '
        Me.lblNumero.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumero.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblNumero.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblNumero.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblNumero.Location = New System.Drawing.Point(349, 19)
        Me.lblNumero.Name = "lblNumero"
        Me.lblNumero.Size = New System.Drawing.Size(71, 24)
        Me.lblNumero.TabIndex = 13
        Me.lblNumero.Text = "Numero:"
        '
        'txtNumeroCheque
        '
        Me.txtNumeroCheque.Location = New System.Drawing.Point(426, 19)
        Me.txtNumeroCheque.Name = "txtNumeroCheque"
        Me.txtNumeroCheque.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtNumeroCheque.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumeroCheque.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtNumeroCheque.Properties.Appearance.Options.UseBackColor = True
        Me.txtNumeroCheque.Properties.Appearance.Options.UseFont = True
        Me.txtNumeroCheque.Properties.Appearance.Options.UseForeColor = True
        Me.txtNumeroCheque.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNumeroCheque.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtNumeroCheque.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtNumeroCheque.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtNumeroCheque.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtNumeroCheque.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtNumeroCheque.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtNumeroCheque.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtNumeroCheque.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.txtNumeroCheque.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtNumeroCheque.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtNumeroCheque.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtNumeroCheque.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtNumeroCheque.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtNumeroCheque.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtNumeroCheque.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtNumeroCheque.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtNumeroCheque.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtNumeroCheque.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtNumeroCheque.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtNumeroCheque.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNumeroCheque.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.txtNumeroCheque.Size = New System.Drawing.Size(161, 24)
        Me.txtNumeroCheque.TabIndex = 6
        '
        'chkDiferido
        '
        Me.chkDiferido.Location = New System.Drawing.Point(94, 59)
        Me.chkDiferido.Name = "chkDiferido"
        Me.chkDiferido.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.chkDiferido.Properties.Appearance.Options.UseFont = True
        Me.chkDiferido.Properties.Caption = "Diferido"
        Me.chkDiferido.Size = New System.Drawing.Size(97, 23)
        Me.chkDiferido.TabIndex = 12
        '
        'lblImporteCheque
        '
        Me.lblImporteCheque.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImporteCheque.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblImporteCheque.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblImporteCheque.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblImporteCheque.Location = New System.Drawing.Point(524, 57)
        Me.lblImporteCheque.Name = "lblImporteCheque"
        Me.lblImporteCheque.Size = New System.Drawing.Size(85, 28)
        Me.lblImporteCheque.TabIndex = 11
        Me.lblImporteCheque.Text = "Importe:"
        '
        'txtImporteCheque
        '
        Me.txtImporteCheque.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtImporteCheque.Location = New System.Drawing.Point(613, 57)
        Me.txtImporteCheque.Margin = New System.Windows.Forms.Padding(0)
        Me.txtImporteCheque.Name = "txtImporteCheque"
        Me.txtImporteCheque.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.txtImporteCheque.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtImporteCheque.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtImporteCheque.Properties.Appearance.Options.UseBackColor = True
        Me.txtImporteCheque.Properties.Appearance.Options.UseFont = True
        Me.txtImporteCheque.Properties.Appearance.Options.UseForeColor = True
        Me.txtImporteCheque.Properties.AutoHeight = False
        Me.txtImporteCheque.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtImporteCheque.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtImporteCheque.Size = New System.Drawing.Size(164, 28)
        Me.txtImporteCheque.TabIndex = 10
        '
        'txtFechaCheque
        '
        Me.txtFechaCheque.EditValue = "01-01-2016"
        Me.txtFechaCheque.Location = New System.Drawing.Point(664, 19)
        Me.txtFechaCheque.Name = "txtFechaCheque"
        Me.txtFechaCheque.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtFechaCheque.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaCheque.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtFechaCheque.Properties.Appearance.Options.UseBackColor = True
        Me.txtFechaCheque.Properties.Appearance.Options.UseFont = True
        Me.txtFechaCheque.Properties.Appearance.Options.UseForeColor = True
        Me.txtFechaCheque.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtFechaCheque.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtFechaCheque.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtFechaCheque.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFechaCheque.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFechaCheque.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFechaCheque.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.txtFechaCheque.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtFechaCheque.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtFechaCheque.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtFechaCheque.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFechaCheque.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFechaCheque.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtFechaCheque.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtFechaCheque.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtFechaCheque.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFechaCheque.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFechaCheque.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFechaCheque.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtFechaCheque.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFechaCheque.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFechaCheque.Size = New System.Drawing.Size(110, 24)
        Me.txtFechaCheque.TabIndex = 9
        '
        'lblFechaCheque
        '
        Me.lblFechaCheque.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFechaCheque.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblFechaCheque.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblFechaCheque.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFechaCheque.Location = New System.Drawing.Point(593, 19)
        Me.lblFechaCheque.Name = "lblFechaCheque"
        Me.lblFechaCheque.Size = New System.Drawing.Size(65, 24)
        Me.lblFechaCheque.TabIndex = 8
        Me.lblFechaCheque.Text = "Fecha:"
        '
        'lblCuenta
        '
        Me.lblCuenta.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCuenta.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblCuenta.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCuenta.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCuenta.Location = New System.Drawing.Point(12, 19)
        Me.lblCuenta.Name = "lblCuenta"
        Me.lblCuenta.Size = New System.Drawing.Size(75, 24)
        Me.lblCuenta.TabIndex = 7
        Me.lblCuenta.Text = "Cuenta:"
        '
        'cbxCuenta
        '
        Me.cbxCuenta.Location = New System.Drawing.Point(93, 19)
        Me.cbxCuenta.Name = "cbxCuenta"
        Me.cbxCuenta.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbxCuenta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxCuenta.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxCuenta.Properties.Appearance.Options.UseBackColor = True
        Me.cbxCuenta.Properties.Appearance.Options.UseFont = True
        Me.cbxCuenta.Properties.Appearance.Options.UseForeColor = True
        Me.cbxCuenta.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.cbxCuenta.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxCuenta.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxCuenta.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cbxCuenta.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbxCuenta.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cbxCuenta.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.cbxCuenta.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxCuenta.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxCuenta.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cbxCuenta.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbxCuenta.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cbxCuenta.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.cbxCuenta.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxCuenta.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxCuenta.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cbxCuenta.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbxCuenta.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cbxCuenta.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxCuenta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxCuenta.Size = New System.Drawing.Size(252, 24)
        Me.cbxCuenta.TabIndex = 2
        '
        'tpEfectivo
        '
        Me.tpEfectivo.Controls.Add(Me.Panel2)
        Me.tpEfectivo.Name = "tpEfectivo"
        Me.tpEfectivo.Size = New System.Drawing.Size(955, 175)
        Me.tpEfectivo.Text = "EFECTIVO"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Controls.Add(Me.TextEdit1)
        Me.Panel2.Controls.Add(Me.lblImporteEfectivo)
        Me.Panel2.Controls.Add(Me.txtImporteEfectivo)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(955, 175)
        Me.Panel2.TabIndex = 1
        '
        'TextEdit1
        '
        Me.TextEdit1.Location = New System.Drawing.Point(426, 19)
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.TextEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TextEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.TextEdit1.Properties.Appearance.Options.UseFont = True
        Me.TextEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.TextEdit1.Properties.Appearance.Options.UseTextOptions = True
        Me.TextEdit1.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.TextEdit1.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.TextEdit1.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TextEdit1.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseFont = True
        Me.TextEdit1.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.TextEdit1.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.TextEdit1.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TextEdit1.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TextEdit1.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.TextEdit1.Properties.AppearanceFocused.Options.UseFont = True
        Me.TextEdit1.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.TextEdit1.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.TextEdit1.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TextEdit1.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TextEdit1.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.TextEdit1.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.TextEdit1.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.TextEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.TextEdit1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.TextEdit1.Size = New System.Drawing.Size(161, 24)
        Me.TextEdit1.TabIndex = 6
        '
        'lblImporteEfectivo
        '
        Me.lblImporteEfectivo.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImporteEfectivo.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblImporteEfectivo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblImporteEfectivo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblImporteEfectivo.Location = New System.Drawing.Point(14, 25)
        Me.lblImporteEfectivo.Name = "lblImporteEfectivo"
        Me.lblImporteEfectivo.Size = New System.Drawing.Size(109, 55)
        Me.lblImporteEfectivo.TabIndex = 11
        Me.lblImporteEfectivo.Text = "Importe:"
        '
        'txtImporteEfectivo
        '
        Me.txtImporteEfectivo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtImporteEfectivo.Location = New System.Drawing.Point(138, 34)
        Me.txtImporteEfectivo.Margin = New System.Windows.Forms.Padding(0)
        Me.txtImporteEfectivo.Name = "txtImporteEfectivo"
        Me.txtImporteEfectivo.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.txtImporteEfectivo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtImporteEfectivo.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtImporteEfectivo.Properties.Appearance.Options.UseBackColor = True
        Me.txtImporteEfectivo.Properties.Appearance.Options.UseFont = True
        Me.txtImporteEfectivo.Properties.Appearance.Options.UseForeColor = True
        Me.txtImporteEfectivo.Properties.AutoHeight = False
        Me.txtImporteEfectivo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtImporteEfectivo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtImporteEfectivo.Size = New System.Drawing.Size(243, 43)
        Me.txtImporteEfectivo.TabIndex = 10
        '
        'tpDocumentos
        '
        Me.tpDocumentos.Controls.Add(Me.Panel3)
        Me.tpDocumentos.Name = "tpDocumentos"
        Me.tpDocumentos.Size = New System.Drawing.Size(955, 175)
        Me.tpDocumentos.Text = "DOCUMENTOS"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.Controls.Add(Me.lblImporteDocumento)
        Me.Panel3.Controls.Add(Me.txtImporteDocumento)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(955, 175)
        Me.Panel3.TabIndex = 1
        '
        'lblImporteDocumento
        '
        Me.lblImporteDocumento.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImporteDocumento.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblImporteDocumento.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblImporteDocumento.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblImporteDocumento.Location = New System.Drawing.Point(294, 60)
        Me.lblImporteDocumento.Name = "lblImporteDocumento"
        Me.lblImporteDocumento.Size = New System.Drawing.Size(109, 55)
        Me.lblImporteDocumento.TabIndex = 13
        Me.lblImporteDocumento.Text = "Importe:"
        '
        'txtImporteDocumento
        '
        Me.txtImporteDocumento.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtImporteDocumento.Location = New System.Drawing.Point(418, 69)
        Me.txtImporteDocumento.Margin = New System.Windows.Forms.Padding(0)
        Me.txtImporteDocumento.Name = "txtImporteDocumento"
        Me.txtImporteDocumento.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.txtImporteDocumento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtImporteDocumento.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtImporteDocumento.Properties.Appearance.Options.UseBackColor = True
        Me.txtImporteDocumento.Properties.Appearance.Options.UseFont = True
        Me.txtImporteDocumento.Properties.Appearance.Options.UseForeColor = True
        Me.txtImporteDocumento.Properties.AutoHeight = False
        Me.txtImporteDocumento.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtImporteDocumento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtImporteDocumento.Size = New System.Drawing.Size(243, 43)
        Me.txtImporteDocumento.TabIndex = 12
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.txtTotalSaldo)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblSaldo)
        Me.FlowLayoutPanel2.Controls.Add(Me.txtResultado)
        Me.FlowLayoutPanel2.Controls.Add(Me.LabelControl7)
        Me.FlowLayoutPanel2.Controls.Add(Me.txtTotalDocumentos)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblDocumentos)
        Me.FlowLayoutPanel2.Controls.Add(Me.txtTotalEfectivo)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblEfectivo)
        Me.FlowLayoutPanel2.Controls.Add(Me.txtTotalCheque)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblCheque)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(3, 544)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(957, 70)
        Me.FlowLayoutPanel2.TabIndex = 3
        '
        'txtTotalSaldo
        '
        Me.txtTotalSaldo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalSaldo.Location = New System.Drawing.Point(819, 3)
        Me.txtTotalSaldo.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.txtTotalSaldo.Name = "txtTotalSaldo"
        Me.txtTotalSaldo.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.txtTotalSaldo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalSaldo.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtTotalSaldo.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalSaldo.Properties.Appearance.Options.UseFont = True
        Me.txtTotalSaldo.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalSaldo.Properties.AutoHeight = False
        Me.txtTotalSaldo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtTotalSaldo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtTotalSaldo.Properties.ReadOnly = True
        Me.txtTotalSaldo.Size = New System.Drawing.Size(138, 28)
        Me.txtTotalSaldo.TabIndex = 23
        '
        'lblSaldo
        '
        Me.lblSaldo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaldo.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblSaldo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSaldo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblSaldo.Location = New System.Drawing.Point(707, 3)
        Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.Size = New System.Drawing.Size(109, 28)
        Me.lblSaldo.TabIndex = 22
        Me.lblSaldo.Text = "Saldo:"
        '
        'txtResultado
        '
        Me.txtResultado.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtResultado.Location = New System.Drawing.Point(566, 3)
        Me.txtResultado.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.txtResultado.Name = "txtResultado"
        Me.txtResultado.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.txtResultado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtResultado.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtResultado.Properties.Appearance.Options.UseBackColor = True
        Me.txtResultado.Properties.Appearance.Options.UseFont = True
        Me.txtResultado.Properties.Appearance.Options.UseForeColor = True
        Me.txtResultado.Properties.AutoHeight = False
        Me.txtResultado.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtResultado.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtResultado.Properties.ReadOnly = True
        Me.txtResultado.Size = New System.Drawing.Size(138, 28)
        Me.txtResultado.TabIndex = 21
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl7.Location = New System.Drawing.Point(544, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(19, 28)
        Me.LabelControl7.TabIndex = 14
        Me.LabelControl7.Text = "="
        '
        'txtTotalDocumentos
        '
        Me.txtTotalDocumentos.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalDocumentos.Location = New System.Drawing.Point(403, 3)
        Me.txtTotalDocumentos.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.txtTotalDocumentos.Name = "txtTotalDocumentos"
        Me.txtTotalDocumentos.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.txtTotalDocumentos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalDocumentos.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtTotalDocumentos.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalDocumentos.Properties.Appearance.Options.UseFont = True
        Me.txtTotalDocumentos.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalDocumentos.Properties.AutoHeight = False
        Me.txtTotalDocumentos.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtTotalDocumentos.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtTotalDocumentos.Properties.ReadOnly = True
        Me.txtTotalDocumentos.Size = New System.Drawing.Size(138, 28)
        Me.txtTotalDocumentos.TabIndex = 13
        '
        'lblDocumentos
        '
        Me.lblDocumentos.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDocumentos.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblDocumentos.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblDocumentos.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblDocumentos.Location = New System.Drawing.Point(256, 3)
        Me.lblDocumentos.Name = "lblDocumentos"
        Me.lblDocumentos.Size = New System.Drawing.Size(144, 28)
        Me.lblDocumentos.TabIndex = 12
        Me.lblDocumentos.Text = "+ Documentos:"
        '
        'txtTotalEfectivo
        '
        Me.txtTotalEfectivo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalEfectivo.Location = New System.Drawing.Point(115, 3)
        Me.txtTotalEfectivo.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.txtTotalEfectivo.Name = "txtTotalEfectivo"
        Me.txtTotalEfectivo.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.txtTotalEfectivo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalEfectivo.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtTotalEfectivo.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalEfectivo.Properties.Appearance.Options.UseFont = True
        Me.txtTotalEfectivo.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalEfectivo.Properties.AutoHeight = False
        Me.txtTotalEfectivo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtTotalEfectivo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtTotalEfectivo.Size = New System.Drawing.Size(138, 28)
        Me.txtTotalEfectivo.TabIndex = 16
        '
        'lblEfectivo
        '
        Me.lblEfectivo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEfectivo.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblEfectivo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblEfectivo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblEfectivo.Location = New System.Drawing.Point(19, 3)
        Me.lblEfectivo.Name = "lblEfectivo"
        Me.lblEfectivo.Size = New System.Drawing.Size(93, 28)
        Me.lblEfectivo.TabIndex = 15
        Me.lblEfectivo.Text = "+ Efectivo:"
        '
        'txtTotalCheque
        '
        Me.txtTotalCheque.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalCheque.Location = New System.Drawing.Point(819, 37)
        Me.txtTotalCheque.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.txtTotalCheque.Name = "txtTotalCheque"
        Me.txtTotalCheque.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.txtTotalCheque.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalCheque.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtTotalCheque.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalCheque.Properties.Appearance.Options.UseFont = True
        Me.txtTotalCheque.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalCheque.Properties.AutoHeight = False
        Me.txtTotalCheque.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtTotalCheque.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtTotalCheque.Properties.ReadOnly = True
        Me.txtTotalCheque.Size = New System.Drawing.Size(138, 28)
        Me.txtTotalCheque.TabIndex = 19
        '
        'lblCheque
        '
        Me.lblCheque.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCheque.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblCheque.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCheque.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblCheque.Location = New System.Drawing.Point(739, 37)
        Me.lblCheque.Name = "lblCheque"
        Me.lblCheque.Size = New System.Drawing.Size(77, 28)
        Me.lblCheque.TabIndex = 18
        Me.lblCheque.Text = "Cheque:"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 64.41909!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 35.58091!))
        Me.TableLayoutPanel6.Controls.Add(Me.FlowLayoutPanel5, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.FlowLayoutPanel4, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 617)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(963, 77)
        Me.TableLayoutPanel6.TabIndex = 4
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.Controls.Add(Me.btnSalir)
        Me.FlowLayoutPanel5.Controls.Add(Me.btnGuardar)
        Me.FlowLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel5.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(620, 0)
        Me.FlowLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(343, 77)
        Me.FlowLayoutPanel5.TabIndex = 1
        '
        'btnSalir
        '
        Me.btnSalir.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnSalir.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnSalir.Appearance.Options.UseBackColor = True
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Appearance.Options.UseForeColor = True
        Me.btnSalir.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSalir.Image = CType(resources.GetObject("btnSalir.Image"), System.Drawing.Image)
        Me.btnSalir.Location = New System.Drawing.Point(195, 0)
        Me.btnSalir.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(148, 74)
        Me.btnSalir.TabIndex = 16
        Me.btnSalir.TabStop = False
        Me.btnSalir.Text = "SALIR"
        '
        'btnGuardar
        '
        Me.btnGuardar.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnGuardar.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnGuardar.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnGuardar.Appearance.Options.UseBackColor = True
        Me.btnGuardar.Appearance.Options.UseFont = True
        Me.btnGuardar.Appearance.Options.UseForeColor = True
        Me.btnGuardar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnGuardar.Image = CType(resources.GetObject("btnGuardar.Image"), System.Drawing.Image)
        Me.btnGuardar.Location = New System.Drawing.Point(13, 0)
        Me.btnGuardar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(182, 74)
        Me.btnGuardar.TabIndex = 15
        Me.btnGuardar.TabStop = False
        Me.btnGuardar.Text = "GUARDAR"
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.Controls.Add(Me.lblAnulado)
        Me.FlowLayoutPanel4.Controls.Add(Me.lblRegistroAnulacion)
        Me.FlowLayoutPanel4.Controls.Add(Me.lblRegistro)
        Me.FlowLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(620, 77)
        Me.FlowLayoutPanel4.TabIndex = 0
        '
        'lblAnulado
        '
        Me.lblAnulado.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblAnulado.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnulado.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblAnulado.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblAnulado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblAnulado.Location = New System.Drawing.Point(10, 10)
        Me.lblAnulado.Margin = New System.Windows.Forms.Padding(10, 10, 0, 0)
        Me.lblAnulado.Name = "lblAnulado"
        Me.lblAnulado.Size = New System.Drawing.Size(125, 25)
        Me.lblAnulado.TabIndex = 14
        Me.lblAnulado.Text = "ANULADO"
        '
        'lblRegistroAnulacion
        '
        Me.lblRegistroAnulacion.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistroAnulacion.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblRegistroAnulacion.Location = New System.Drawing.Point(140, 15)
        Me.lblRegistroAnulacion.Margin = New System.Windows.Forms.Padding(5, 15, 0, 0)
        Me.lblRegistroAnulacion.Name = "lblRegistroAnulacion"
        Me.lblRegistroAnulacion.Size = New System.Drawing.Size(206, 13)
        Me.lblRegistroAnulacion.TabIndex = 13
        Me.lblRegistroAnulacion.Text = "Anulado: admin -27/10/2016    15:02"
        '
        'lblRegistro
        '
        Me.lblRegistro.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistro.Appearance.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.lblRegistro.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblRegistro.Location = New System.Drawing.Point(356, 15)
        Me.lblRegistro.Margin = New System.Windows.Forms.Padding(10, 15, 60, 0)
        Me.lblRegistro.Name = "lblRegistro"
        Me.lblRegistro.Size = New System.Drawing.Size(176, 13)
        Me.lblRegistro.TabIndex = 12
        Me.lblRegistro.Text = "admin - 27/10/2016   14:32"
        '
        'btnMovimientoStock
        '
        Me.btnMovimientoStock.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnMovimientoStock.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnMovimientoStock.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.btnMovimientoStock.Size = New System.Drawing.Size(220, 46)
        Me.btnMovimientoStock.TabIndex = 0
        Me.btnMovimientoStock.TabStop = False
        Me.btnMovimientoStock.Text = "OPERACION:"
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Appearance.Options.UseBackColor = True
        '
        'frmOrdenPago
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(963, 694)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frmOrdenPago"
        Me.Text = "frmOrdenPago"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.txtNro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.txtFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lklProveedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxProveedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel4.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvComprobantes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel5.ResumeLayout(False)
        CType(Me.tpcFormaPago, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpcFormaPago.ResumeLayout(False)
        Me.tpChequeEfectivo.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.txtVencimientoCheque.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVencimientoCheque.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroCheque.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDiferido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteCheque.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaCheque.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaCheque.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxCuenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpEfectivo.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporteEfectivo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpDocumentos.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.txtImporteDocumento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        CType(Me.txtTotalSaldo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtResultado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalDocumentos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalEfectivo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalCheque.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.FlowLayoutPanel5.ResumeLayout(False)
        Me.FlowLayoutPanel4.ResumeLayout(False)
        Me.FlowLayoutPanel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
