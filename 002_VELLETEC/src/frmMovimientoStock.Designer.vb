Partial Class frmMovimientoStock
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMovimientoStock))
        Dim serializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.lblAnulado = New DevExpress.XtraEditors.LabelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtObservacion = New DevExpress.XtraEditors.TextEdit()
        Me.lblFecha = New DevExpress.XtraEditors.LabelControl()
        Me.cbxDepositoEntrada = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFecha = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cbxDepositoSalida = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cbxTipoOperacion = New DevExpress.XtraEditors.LookUpEdit()
        Me.lkComprobante = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.cbxTipoComprobante = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtComprobante = New DevExpress.XtraEditors.TextEdit()
        Me.OcxCodigoBarra2 = New VELLETEC.ocxCodigoBarra()
        Me.txtCosto = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCantidad = New DevExpress.XtraEditors.SpinEdit()
        Me.lblTotal = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.lblRegistroAnulacion = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtTotal = New DevExpress.XtraEditors.LabelControl()
        Me.txtCantidadTotal = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel5 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnAgregar = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnMovimientoStock = New DevExpress.XtraEditors.SimpleButton()
        Me.cbxSucursal = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtNro = New DevExpress.XtraEditors.TextEdit()
        Me.btnAnterior = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSiguiente = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUltimo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNuevo = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblRegistro = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ImprimirCodigoBarrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.dgvProducto = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnAnular = New DevExpress.XtraEditors.SimpleButton()
        Me.btnImprimir = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancelar = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnOpcionesDetalles = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnGuardar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.txtObservacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxDepositoEntrada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxDepositoSalida.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxTipoOperacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lkComprobante.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel4.SuspendLayout()
        CType(Me.cbxTipoComprobante.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComprobante.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCosto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantidad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel5.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.dgvProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblAnulado
        '
        Me.lblAnulado.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblAnulado.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnulado.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblAnulado.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblAnulado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblAnulado.Location = New System.Drawing.Point(10, 10)
        Me.lblAnulado.Margin = New System.Windows.Forms.Padding(10, 10, 0, 0)
        Me.lblAnulado.Name = "lblAnulado"
        Me.lblAnulado.Size = New System.Drawing.Size(125, 25)
        Me.lblAnulado.TabIndex = 0
        Me.lblAnulado.Text = "ANULADO"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel1, 2)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(1, 62)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1024, 100)
        Me.Panel1.TabIndex = 2
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel3.ColumnCount = 8
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 77.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 136.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 122.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.txtObservacion, 5, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lblFecha, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.cbxDepositoEntrada, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelControl6, 4, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelControl5, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.txtFecha, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelControl2, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.cbxDepositoSalida, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelControl7, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.cbxTipoOperacion, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lkComprobante, 4, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.FlowLayoutPanel4, 5, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 53.125!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 46.875!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1024, 100)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'txtObservacion
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.txtObservacion, 3)
        Me.txtObservacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtObservacion.Location = New System.Drawing.Point(590, 62)
        Me.txtObservacion.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.txtObservacion.Name = "txtObservacion"
        Me.txtObservacion.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtObservacion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObservacion.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtObservacion.Properties.Appearance.Options.UseBackColor = True
        Me.txtObservacion.Properties.Appearance.Options.UseFont = True
        Me.txtObservacion.Properties.Appearance.Options.UseForeColor = True
        Me.txtObservacion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtObservacion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtObservacion.Properties.AppearanceDisabled.BackColor = System.Drawing.SystemColors.Window
        Me.txtObservacion.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtObservacion.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtObservacion.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtObservacion.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtObservacion.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtObservacion.Properties.AppearanceFocused.BackColor = System.Drawing.SystemColors.Window
        Me.txtObservacion.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtObservacion.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtObservacion.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObservacion.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtObservacion.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtObservacion.Properties.AppearanceReadOnly.BackColor = System.Drawing.SystemColors.Window
        Me.txtObservacion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtObservacion.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtObservacion.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtObservacion.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtObservacion.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtObservacion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtObservacion.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.txtObservacion.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtObservacion.Size = New System.Drawing.Size(431, 24)
        Me.txtObservacion.TabIndex = 11
        '
        'lblFecha
        '
        Me.lblFecha.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFecha.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblFecha.Location = New System.Drawing.Point(3, 21)
        Me.lblFecha.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New System.Drawing.Size(53, 19)
        Me.lblFecha.TabIndex = 0
        Me.lblFecha.Text = "Fecha:"
        '
        'cbxDepositoEntrada
        '
        Me.cbxDepositoEntrada.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxDepositoEntrada.Location = New System.Drawing.Point(299, 62)
        Me.cbxDepositoEntrada.Margin = New System.Windows.Forms.Padding(0)
        Me.cbxDepositoEntrada.Name = "cbxDepositoEntrada"
        Me.cbxDepositoEntrada.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbxDepositoEntrada.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxDepositoEntrada.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxDepositoEntrada.Properties.Appearance.Options.UseBackColor = True
        Me.cbxDepositoEntrada.Properties.Appearance.Options.UseFont = True
        Me.cbxDepositoEntrada.Properties.Appearance.Options.UseForeColor = True
        Me.cbxDepositoEntrada.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.cbxDepositoEntrada.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxDepositoEntrada.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxDepositoEntrada.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cbxDepositoEntrada.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbxDepositoEntrada.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cbxDepositoEntrada.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.cbxDepositoEntrada.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxDepositoEntrada.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxDepositoEntrada.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cbxDepositoEntrada.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbxDepositoEntrada.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cbxDepositoEntrada.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.cbxDepositoEntrada.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxDepositoEntrada.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxDepositoEntrada.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cbxDepositoEntrada.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbxDepositoEntrada.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cbxDepositoEntrada.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxDepositoEntrada.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxDepositoEntrada.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.cbxDepositoEntrada.Size = New System.Drawing.Size(155, 24)
        Me.cbxDepositoEntrada.TabIndex = 9
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl6.Location = New System.Drawing.Point(457, 62)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(105, 19)
        Me.LabelControl6.TabIndex = 10
        Me.LabelControl6.Text = "Observacion:"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl5.Location = New System.Drawing.Point(225, 62)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(75, 19)
        Me.LabelControl5.TabIndex = 8
        Me.LabelControl5.Text = "Entrada: "
        '
        'txtFecha
        '
        Me.txtFecha.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFecha.EditValue = "01-01-2016"
        Me.txtFecha.Location = New System.Drawing.Point(67, 21)
        Me.txtFecha.Margin = New System.Windows.Forms.Padding(0)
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
        Me.txtFecha.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.TouchUI
        Me.txtFecha.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtFecha.Size = New System.Drawing.Size(155, 24)
        Me.txtFecha.TabIndex = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl2.Location = New System.Drawing.Point(225, 21)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(42, 19)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Tipo:"
        '
        'cbxDepositoSalida
        '
        Me.cbxDepositoSalida.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxDepositoSalida.Location = New System.Drawing.Point(67, 62)
        Me.cbxDepositoSalida.Margin = New System.Windows.Forms.Padding(0)
        Me.cbxDepositoSalida.Name = "cbxDepositoSalida"
        Me.cbxDepositoSalida.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbxDepositoSalida.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxDepositoSalida.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxDepositoSalida.Properties.Appearance.Options.UseBackColor = True
        Me.cbxDepositoSalida.Properties.Appearance.Options.UseFont = True
        Me.cbxDepositoSalida.Properties.Appearance.Options.UseForeColor = True
        Me.cbxDepositoSalida.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.cbxDepositoSalida.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxDepositoSalida.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxDepositoSalida.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cbxDepositoSalida.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbxDepositoSalida.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cbxDepositoSalida.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.cbxDepositoSalida.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxDepositoSalida.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxDepositoSalida.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cbxDepositoSalida.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbxDepositoSalida.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cbxDepositoSalida.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.cbxDepositoSalida.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxDepositoSalida.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxDepositoSalida.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cbxDepositoSalida.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbxDepositoSalida.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cbxDepositoSalida.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxDepositoSalida.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxDepositoSalida.Size = New System.Drawing.Size(155, 24)
        Me.cbxDepositoSalida.TabIndex = 7
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl7.Location = New System.Drawing.Point(3, 62)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(56, 19)
        Me.LabelControl7.TabIndex = 6
        Me.LabelControl7.Text = "Salida:"
        '
        'cbxTipoOperacion
        '
        Me.cbxTipoOperacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxTipoOperacion.Location = New System.Drawing.Point(302, 24)
        Me.cbxTipoOperacion.Name = "cbxTipoOperacion"
        Me.cbxTipoOperacion.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbxTipoOperacion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxTipoOperacion.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxTipoOperacion.Properties.Appearance.Options.UseBackColor = True
        Me.cbxTipoOperacion.Properties.Appearance.Options.UseFont = True
        Me.cbxTipoOperacion.Properties.Appearance.Options.UseForeColor = True
        Me.cbxTipoOperacion.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.cbxTipoOperacion.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxTipoOperacion.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cbxTipoOperacion.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbxTipoOperacion.Properties.AppearanceDropDown.BackColor = System.Drawing.Color.White
        Me.cbxTipoOperacion.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxTipoOperacion.Properties.AppearanceDropDown.Options.UseBackColor = True
        Me.cbxTipoOperacion.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbxTipoOperacion.Properties.AppearanceDropDownHeader.BackColor = System.Drawing.Color.White
        Me.cbxTipoOperacion.Properties.AppearanceDropDownHeader.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxTipoOperacion.Properties.AppearanceDropDownHeader.Options.UseBackColor = True
        Me.cbxTipoOperacion.Properties.AppearanceDropDownHeader.Options.UseFont = True
        Me.cbxTipoOperacion.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.cbxTipoOperacion.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxTipoOperacion.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cbxTipoOperacion.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbxTipoOperacion.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.cbxTipoOperacion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxTipoOperacion.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cbxTipoOperacion.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbxTipoOperacion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxTipoOperacion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxTipoOperacion.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.cbxTipoOperacion.Properties.PopupSizeable = False
        Me.cbxTipoOperacion.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbxTipoOperacion.Size = New System.Drawing.Size(149, 24)
        Me.cbxTipoOperacion.TabIndex = 3
        '
        'lkComprobante
        '
        Me.lkComprobante.EditValue = "Comprobante:"
        Me.lkComprobante.Location = New System.Drawing.Point(457, 24)
        Me.lkComprobante.Name = "lkComprobante"
        Me.lkComprobante.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lkComprobante.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkComprobante.Properties.Appearance.Options.UseBackColor = True
        Me.lkComprobante.Properties.Appearance.Options.UseFont = True
        Me.lkComprobante.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lkComprobante.Size = New System.Drawing.Size(123, 24)
        Me.lkComprobante.TabIndex = 4
        Me.lkComprobante.TabStop = False
        '
        'FlowLayoutPanel4
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.FlowLayoutPanel4, 2)
        Me.FlowLayoutPanel4.Controls.Add(Me.cbxTipoComprobante)
        Me.FlowLayoutPanel4.Controls.Add(Me.txtComprobante)
        Me.FlowLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(590, 21)
        Me.FlowLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(277, 41)
        Me.FlowLayoutPanel4.TabIndex = 5
        '
        'cbxTipoComprobante
        '
        Me.cbxTipoComprobante.Location = New System.Drawing.Point(0, 0)
        Me.cbxTipoComprobante.Margin = New System.Windows.Forms.Padding(0)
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
        Me.cbxTipoComprobante.Size = New System.Drawing.Size(108, 24)
        Me.cbxTipoComprobante.TabIndex = 0
        '
        'txtComprobante
        '
        Me.txtComprobante.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtComprobante.EditValue = "001-001-1234567"
        Me.txtComprobante.Location = New System.Drawing.Point(0, 24)
        Me.txtComprobante.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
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
        Me.txtComprobante.Size = New System.Drawing.Size(180, 24)
        Me.txtComprobante.TabIndex = 1
        '
        'OcxCodigoBarra2
        '
        Me.OcxCodigoBarra2.ActivarCantidad = False
        Me.OcxCodigoBarra2.Administrador = False
        Me.OcxCodigoBarra2.btnAceptarVisible = False
        Me.OcxCodigoBarra2.CantidadEstablecida = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OcxCodigoBarra2.CantidadKilo = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OcxCodigoBarra2.Compra = False
        Me.OcxCodigoBarra2.Comprobante = ""
        Me.OcxCodigoBarra2.DepositoEntrada = 0
        Me.OcxCodigoBarra2.DepositoSalida = 0
        Me.OcxCodigoBarra2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OcxCodigoBarra2.ExigirMascota = True
        Me.OcxCodigoBarra2.ExigirPersonal = False
        Me.OcxCodigoBarra2.FactorDiscriminado = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OcxCodigoBarra2.IDCliente = 0
        Me.OcxCodigoBarra2.IDImpuesto = 0
        Me.OcxCodigoBarra2.IDListaPrecio = 0
        Me.OcxCodigoBarra2.IDProducto = 0
        Me.OcxCodigoBarra2.IDTransaccion = 0
        Me.OcxCodigoBarra2.Location = New System.Drawing.Point(0, 36)
        Me.OcxCodigoBarra2.Margin = New System.Windows.Forms.Padding(0)
        Me.OcxCodigoBarra2.Name = "OcxCodigoBarra2"
        Me.OcxCodigoBarra2.NotaCreditoProveedor = False
        Me.OcxCodigoBarra2.PermitirInactivos = False
        Me.OcxCodigoBarra2.Precio = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OcxCodigoBarra2.ProductoKilo = False
        Me.OcxCodigoBarra2.Registro = Nothing
        Me.OcxCodigoBarra2.Seleccionado = False
        Me.OcxCodigoBarra2.Size = New System.Drawing.Size(703, 40)
        Me.OcxCodigoBarra2.SoloLectura = False
        Me.OcxCodigoBarra2.SoloServicios = False
        Me.OcxCodigoBarra2.TabIndex = 3
        Me.OcxCodigoBarra2.VisualizarTitulo = False
        '
        'txtCosto
        '
        Me.txtCosto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCosto.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCosto.Location = New System.Drawing.Point(836, 36)
        Me.txtCosto.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCosto.Name = "txtCosto"
        Me.txtCosto.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.txtCosto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtCosto.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtCosto.Properties.Appearance.Options.UseBackColor = True
        Me.txtCosto.Properties.Appearance.Options.UseFont = True
        Me.txtCosto.Properties.Appearance.Options.UseForeColor = True
        Me.txtCosto.Properties.AutoHeight = False
        Me.txtCosto.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtCosto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtCosto.Size = New System.Drawing.Size(114, 40)
        Me.txtCosto.TabIndex = 5
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl8.Location = New System.Drawing.Point(836, 0)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(114, 36)
        Me.LabelControl8.TabIndex = 2
        Me.LabelControl8.Text = "Costo"
        '
        'txtCantidad
        '
        Me.txtCantidad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCantidad.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCantidad.Location = New System.Drawing.Point(703, 36)
        Me.txtCantidad.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.txtCantidad.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtCantidad.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtCantidad.Properties.Appearance.Options.UseBackColor = True
        Me.txtCantidad.Properties.Appearance.Options.UseFont = True
        Me.txtCantidad.Properties.Appearance.Options.UseForeColor = True
        Me.txtCantidad.Properties.AutoHeight = False
        Me.txtCantidad.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtCantidad.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtCantidad.Size = New System.Drawing.Size(133, 40)
        Me.txtCantidad.TabIndex = 4
        '
        'lblTotal
        '
        Me.lblTotal.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTotal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTotal.Location = New System.Drawing.Point(703, 0)
        Me.lblTotal.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(133, 36)
        Me.lblTotal.TabIndex = 1
        Me.lblTotal.Text = "Cantidad"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl11.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl11.Location = New System.Drawing.Point(229, 0)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.ShowLineShadow = False
        Me.LabelControl11.Size = New System.Drawing.Size(105, 28)
        Me.LabelControl11.TabIndex = 2
        Me.LabelControl11.Text = "TOTAL:"
        '
        'lblRegistroAnulacion
        '
        Me.lblRegistroAnulacion.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistroAnulacion.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblRegistroAnulacion.Location = New System.Drawing.Point(140, 15)
        Me.lblRegistroAnulacion.Margin = New System.Windows.Forms.Padding(5, 15, 0, 0)
        Me.lblRegistroAnulacion.Name = "lblRegistroAnulacion"
        Me.lblRegistroAnulacion.Size = New System.Drawing.Size(206, 13)
        Me.lblRegistroAnulacion.TabIndex = 1
        Me.lblRegistroAnulacion.Text = "Anulado: admin -27/10/2016    15:02"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 53.01016!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 46.98984!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel5, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel2, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.GridControl1, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel3, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 1, 5)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 66.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1026, 594)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel5.ColumnCount = 5
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 166.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 105.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 148.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.txtTotal, 4, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.txtCantidadTotal, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelControl11, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelControl1, 1, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(543, 458)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 41.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(482, 69)
        Me.TableLayoutPanel5.TabIndex = 3
        '
        'txtTotal
        '
        Me.txtTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.txtTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTotal.Location = New System.Drawing.Point(334, 0)
        Me.txtTotal.Margin = New System.Windows.Forms.Padding(0)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(148, 28)
        Me.txtTotal.TabIndex = 3
        Me.txtTotal.Text = "000.000.000"
        '
        'txtCantidadTotal
        '
        Me.txtCantidadTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantidadTotal.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtCantidadTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCantidadTotal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.txtCantidadTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCantidadTotal.Location = New System.Drawing.Point(180, 0)
        Me.txtCantidadTotal.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCantidadTotal.Name = "txtCantidadTotal"
        Me.txtCantidadTotal.Size = New System.Drawing.Size(49, 28)
        Me.txtCantidadTotal.TabIndex = 1
        Me.txtCantidadTotal.Text = "0"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.LineLocation = DevExpress.XtraEditors.LineLocation.Right
        Me.LabelControl1.Location = New System.Drawing.Point(14, 0)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(166, 28)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "CANTIDAD:"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel2, 2)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 133.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 114.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 74.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.OcxCodigoBarra2, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.txtCosto, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.txtCantidad, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTotal, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelControl8, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.FlowLayoutPanel5, 3, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(1, 162)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 48.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 52.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1024, 76)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(1, 0)
        Me.Label2.Margin = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(702, 36)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Producto"
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlowLayoutPanel5.Controls.Add(Me.btnAgregar)
        Me.FlowLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel5.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(950, 0)
        Me.FlowLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.TableLayoutPanel2.SetRowSpan(Me.FlowLayoutPanel5, 2)
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(74, 76)
        Me.FlowLayoutPanel5.TabIndex = 6
        '
        'btnAgregar
        '
        Me.btnAgregar.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnAgregar.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAgregar.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnAgregar.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregar.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.btnAgregar.Appearance.Options.UseBackColor = True
        Me.btnAgregar.Appearance.Options.UseBorderColor = True
        Me.btnAgregar.Appearance.Options.UseFont = True
        Me.btnAgregar.Appearance.Options.UseForeColor = True
        Me.btnAgregar.Appearance.Options.UseTextOptions = True
        Me.btnAgregar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnAgregar.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.btnAgregar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnAgregar.Image = CType(resources.GetObject("btnAgregar.Image"), System.Drawing.Image)
        Me.btnAgregar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopRight
        Me.btnAgregar.Location = New System.Drawing.Point(9, 0)
        Me.btnAgregar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnAgregar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAgregar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(65, 76)
        Me.btnAgregar.TabIndex = 6
        Me.btnAgregar.TabStop = False
        Me.btnAgregar.Text = "AGREGAR"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.btnMovimientoStock)
        Me.FlowLayoutPanel1.Controls.Add(Me.cbxSucursal)
        Me.FlowLayoutPanel1.Controls.Add(Me.txtNro)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnAnterior)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSiguiente)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnUltimo)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnNuevo)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(1, 1)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(542, 61)
        Me.FlowLayoutPanel1.TabIndex = 0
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
        'cbxSucursal
        '
        Me.cbxSucursal.Location = New System.Drawing.Point(227, 10)
        Me.cbxSucursal.Margin = New System.Windows.Forms.Padding(3, 10, 1, 10)
        Me.cbxSucursal.Name = "cbxSucursal"
        Me.cbxSucursal.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cbxSucursal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.cbxSucursal.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.cbxSucursal.Properties.Appearance.Options.UseBackColor = True
        Me.cbxSucursal.Properties.Appearance.Options.UseFont = True
        Me.cbxSucursal.Properties.Appearance.Options.UseForeColor = True
        Me.cbxSucursal.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        serializableAppearanceObject1.BackColor = System.Drawing.Color.Transparent
        serializableAppearanceObject1.ForeColor = System.Drawing.Color.White
        serializableAppearanceObject1.Options.UseBackColor = True
        serializableAppearanceObject1.Options.UseForeColor = True
        Me.cbxSucursal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), serializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.cbxSucursal.Properties.EditValueChangedDelay = 1
        Me.cbxSucursal.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.cbxSucursal.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbxSucursal.Properties.NullText = "---"
        Me.cbxSucursal.Properties.ValueMember = "ASU"
        Me.cbxSucursal.Size = New System.Drawing.Size(94, 40)
        Me.cbxSucursal.TabIndex = 1
        Me.cbxSucursal.TabStop = False
        '
        'txtNro
        '
        Me.txtNro.EditValue = "99999"
        Me.txtNro.Location = New System.Drawing.Point(325, 10)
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
        Me.txtNro.Size = New System.Drawing.Size(93, 48)
        Me.txtNro.TabIndex = 2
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
        Me.btnAnterior.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnAnterior.Location = New System.Drawing.Point(424, 8)
        Me.btnAnterior.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAnterior.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAnterior.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnAnterior.Name = "btnAnterior"
        Me.btnAnterior.Size = New System.Drawing.Size(26, 46)
        Me.btnAnterior.TabIndex = 3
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
        Me.btnSiguiente.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnSiguiente.Location = New System.Drawing.Point(456, 8)
        Me.btnSiguiente.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSiguiente.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSiguiente.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnSiguiente.Name = "btnSiguiente"
        Me.btnSiguiente.Size = New System.Drawing.Size(26, 46)
        Me.btnSiguiente.TabIndex = 4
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
        Me.btnUltimo.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnUltimo.Location = New System.Drawing.Point(488, 8)
        Me.btnUltimo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUltimo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnUltimo.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnUltimo.Name = "btnUltimo"
        Me.btnUltimo.Size = New System.Drawing.Size(33, 46)
        Me.btnUltimo.TabIndex = 5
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
        Me.btnNuevo.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnNuevo.Location = New System.Drawing.Point(3, 69)
        Me.btnNuevo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNuevo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnNuevo.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnNuevo.Name = "btnNuevo"
        Me.btnNuevo.Size = New System.Drawing.Size(46, 46)
        Me.btnNuevo.TabIndex = 6
        Me.btnNuevo.TabStop = False
        Me.btnNuevo.Text = "+"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlowLayoutPanel2.Controls.Add(Me.lblAnulado)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblRegistroAnulacion)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblRegistro)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(1, 527)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(542, 66)
        Me.FlowLayoutPanel2.TabIndex = 4
        '
        'lblRegistro
        '
        Me.lblRegistro.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistro.Appearance.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.lblRegistro.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRegistro.Location = New System.Drawing.Point(10, 50)
        Me.lblRegistro.Margin = New System.Windows.Forms.Padding(10, 15, 60, 0)
        Me.lblRegistro.Name = "lblRegistro"
        Me.lblRegistro.Size = New System.Drawing.Size(176, 13)
        Me.lblRegistro.TabIndex = 2
        Me.lblRegistro.Text = "admin - 27/10/2016   14:32"
        '
        'GridControl1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.GridControl1, 2)
        Me.GridControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(1, 238)
        Me.GridControl1.MainView = Me.dgvProducto
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1024, 220)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvProducto})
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
        'dgvProducto
        '
        Me.dgvProducto.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.dgvProducto.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.dgvProducto.GridControl = Me.GridControl1
        Me.dgvProducto.Name = "dgvProducto"
        Me.dgvProducto.OptionsCustomization.AllowSort = False
        Me.dgvProducto.OptionsMenu.EnableColumnMenu = False
        Me.dgvProducto.OptionsMenu.EnableFooterMenu = False
        Me.dgvProducto.OptionsMenu.EnableGroupPanelMenu = False
        Me.dgvProducto.OptionsMenu.ShowAutoFilterRowItem = False
        Me.dgvProducto.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        Me.dgvProducto.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.dgvProducto.OptionsMenu.ShowSplitItem = False
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.btnAnular)
        Me.FlowLayoutPanel3.Controls.Add(Me.btnImprimir)
        Me.FlowLayoutPanel3.Controls.Add(Me.btnCancelar)
        Me.FlowLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel3.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(543, 1)
        Me.FlowLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(482, 61)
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
        Me.btnAnular.Location = New System.Drawing.Point(378, 8)
        Me.btnAnular.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnAnular.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAnular.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnAnular.Name = "btnAnular"
        Me.btnAnular.Size = New System.Drawing.Size(101, 45)
        Me.btnAnular.TabIndex = 2
        Me.btnAnular.TabStop = False
        Me.btnAnular.Text = "ANULAR"
        '
        'btnImprimir
        '
        Me.btnImprimir.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnImprimir.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnImprimir.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnImprimir.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImprimir.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.btnImprimir.Appearance.Options.UseBackColor = True
        Me.btnImprimir.Appearance.Options.UseBorderColor = True
        Me.btnImprimir.Appearance.Options.UseFont = True
        Me.btnImprimir.Appearance.Options.UseForeColor = True
        Me.btnImprimir.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnImprimir.Image = CType(resources.GetObject("btnImprimir.Image"), System.Drawing.Image)
        Me.btnImprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnImprimir.Location = New System.Drawing.Point(262, 8)
        Me.btnImprimir.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnImprimir.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnImprimir.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(110, 45)
        Me.btnImprimir.TabIndex = 1
        Me.btnImprimir.TabStop = False
        Me.btnImprimir.Text = "IMPRIMIR"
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
        Me.btnCancelar.Location = New System.Drawing.Point(138, 8)
        Me.btnCancelar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnCancelar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCancelar.Margin = New System.Windows.Forms.Padding(20, 8, 3, 3)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(118, 45)
        Me.btnCancelar.TabIndex = 0
        Me.btnCancelar.TabStop = False
        Me.btnCancelar.Text = "CANCELAR"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel2.Controls.Add(Me.btnOpcionesDetalles)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1, 458)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(542, 69)
        Me.Panel2.TabIndex = 32
        '
        'btnOpcionesDetalles
        '
        Me.btnOpcionesDetalles.AllowGlyphSkinning = True
        Me.btnOpcionesDetalles.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnOpcionesDetalles.ButtonInterval = 30
        Me.btnOpcionesDetalles.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("ELIMINAR", CType(resources.GetObject("btnOpcionesDetalles.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1), New DevExpress.XtraBars.Docking2010.WindowsUIButton("MAS", CType(resources.GetObject("btnOpcionesDetalles.Buttons1"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1), New DevExpress.XtraBars.Docking2010.WindowsUIButton("MENOS", CType(resources.GetObject("btnOpcionesDetalles.Buttons2"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1)})
        Me.btnOpcionesDetalles.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOpcionesDetalles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOpcionesDetalles.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnOpcionesDetalles.Location = New System.Drawing.Point(0, 0)
        Me.btnOpcionesDetalles.Margin = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.btnOpcionesDetalles.Name = "btnOpcionesDetalles"
        Me.btnOpcionesDetalles.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.btnOpcionesDetalles.Size = New System.Drawing.Size(542, 69)
        Me.btnOpcionesDetalles.TabIndex = 0
        Me.btnOpcionesDetalles.TabStop = False
        Me.btnOpcionesDetalles.Text = "WindowsUIButtonPanel1"
        Me.btnOpcionesDetalles.ToolTipController = Me.ToolTipController1
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.Controls.Add(Me.btnGuardar)
        Me.Panel3.Controls.Add(Me.btnSalir)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(543, 527)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(482, 66)
        Me.Panel3.TabIndex = 5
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
        Me.btnGuardar.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnGuardar.Image = CType(resources.GetObject("btnGuardar.Image"), System.Drawing.Image)
        Me.btnGuardar.Location = New System.Drawing.Point(172, 0)
        Me.btnGuardar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnGuardar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnGuardar.Margin = New System.Windows.Forms.Padding(3, 7, 1, 3)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(183, 66)
        Me.btnGuardar.TabIndex = 0
        Me.btnGuardar.TabStop = False
        Me.btnGuardar.Text = "GUARDAR"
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
        Me.btnSalir.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnSalir.Image = CType(resources.GetObject("btnSalir.Image"), System.Drawing.Image)
        Me.btnSalir.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnSalir.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.btnSalir.Location = New System.Drawing.Point(355, 0)
        Me.btnSalir.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnSalir.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSalir.Margin = New System.Windows.Forms.Padding(3, 7, 1, 3)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(127, 66)
        Me.btnSalir.TabIndex = 1
        Me.btnSalir.TabStop = False
        Me.btnSalir.Text = "SALIR"
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseForeColor = True
        '
        'frmMovimientoStock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1028, 596)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Name = "frmMovimientoStock"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "XtraForm1"
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.txtObservacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxDepositoEntrada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxDepositoSalida.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxTipoOperacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lkComprobante.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel4.ResumeLayout(False)
        CType(Me.cbxTipoComprobante.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComprobante.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantidad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.FlowLayoutPanel5.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.dgvProducto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
