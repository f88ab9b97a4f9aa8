Partial Class ocxReporteCompra
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.CommandBarGalleryDropDown27 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown30 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown20 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown2 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown29 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown19 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown31 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown18 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown25 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown24 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown17 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown21 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown14 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown16 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown4 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown7 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown5 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown3 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown15 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown6 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown23 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown13 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown1 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown22 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown26 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown9 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown10 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown28 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown11 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown12 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown8 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.rdbGeneral = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.txtDesde = New DevExpress.XtraEditors.DateEdit()
        Me.txtHasta = New DevExpress.XtraEditors.DateEdit()
        Me.btnHoy = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSemana = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMes = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEsteAño = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblProveedor = New DevExpress.XtraEditors.LabelControl()
        Me.cbxProveedor = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnProveedorNull = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.dgv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnActualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel4.SuspendLayout()
        CType(Me.txtDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.cbxProveedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.GridControl1, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel4, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnActualizar, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(100, 27)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Tipo de Reporte:"
        '
        'rdbGeneral
        '
        Me.rdbGeneral.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbGeneral.Checked = True
        Me.rdbGeneral.FlatAppearance.BorderSize = 0
        Me.rdbGeneral.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbGeneral.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbGeneral.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbGeneral.Margin = New System.Windows.Forms.Padding(3)
        Me.rdbGeneral.Name = "rdbGeneral"
        Me.rdbGeneral.Size = New System.Drawing.Size(84, 27)
        Me.rdbGeneral.TabIndex = 1
        Me.rdbGeneral.TabStop = True
        Me.rdbGeneral.Text = "General"
        Me.rdbGeneral.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbGeneral.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton1.FlatAppearance.BorderSize = 0
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(3)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(84, 27)
        Me.RadioButton1.TabIndex = 2
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton1.UseVisualStyleBackColor = True
        Me.RadioButton1.Visible = False
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.BackColor = System.Drawing.Color.DimGray
        Me.FlowLayoutPanel4.Controls.Add(Me.LabelControl2)
        Me.FlowLayoutPanel4.Controls.Add(Me.rdbGeneral)
        Me.FlowLayoutPanel4.Controls.Add(Me.RadioButton1)
        Me.FlowLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.TabIndex = 0
        '
        'txtDesde
        '
        Me.txtDesde.EditValue = Nothing
        Me.txtDesde.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.txtDesde.Name = "txtDesde"
        Me.txtDesde.Properties.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.txtDesde.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesde.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.txtDesde.Properties.Appearance.Options.UseBackColor = True
        Me.txtDesde.Properties.Appearance.Options.UseFont = True
        Me.txtDesde.Properties.Appearance.Options.UseForeColor = True
        Me.txtDesde.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDesde.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDesde.Properties.AutoHeight = False
        Me.txtDesde.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtDesde.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDesde.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDesde.Properties.DisplayFormat.FormatString = "dddd, dd ""de"" MMMM ""de"" yyyy"
        Me.txtDesde.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtDesde.Properties.EditFormat.FormatString = "dddd, dd ""de"" MMMM ""de"" yyyy"
        Me.txtDesde.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtDesde.Size = New System.Drawing.Size(200, 22)
        Me.txtDesde.TabIndex = 0
        '
        'txtHasta
        '
        Me.txtHasta.EditValue = Nothing
        Me.txtHasta.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.txtHasta.Name = "txtHasta"
        Me.txtHasta.Properties.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.txtHasta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHasta.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.txtHasta.Properties.Appearance.Options.UseBackColor = True
        Me.txtHasta.Properties.Appearance.Options.UseFont = True
        Me.txtHasta.Properties.Appearance.Options.UseForeColor = True
        Me.txtHasta.Properties.Appearance.Options.UseTextOptions = True
        Me.txtHasta.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtHasta.Properties.AutoHeight = False
        Me.txtHasta.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtHasta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtHasta.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtHasta.Properties.DisplayFormat.FormatString = "dddd, dd ""de"" MMMM ""de"" yyyy"
        Me.txtHasta.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtHasta.Properties.EditFormat.FormatString = "dddd, dd ""de"" MMMM ""de"" yyyy"
        Me.txtHasta.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtHasta.Size = New System.Drawing.Size(200, 22)
        Me.txtHasta.TabIndex = 1
        '
        'btnHoy
        '
        Me.btnHoy.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnHoy.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHoy.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnHoy.Appearance.Options.UseBackColor = True
        Me.btnHoy.Appearance.Options.UseFont = True
        Me.btnHoy.Appearance.Options.UseForeColor = True
        Me.btnHoy.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnHoy.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnHoy.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnHoy.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnHoy.Name = "btnHoy"
        Me.btnHoy.Size = New System.Drawing.Size(80, 22)
        Me.btnHoy.TabIndex = 2
        Me.btnHoy.Text = "Hoy"
        '
        'btnSemana
        '
        Me.btnSemana.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnSemana.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSemana.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnSemana.Appearance.Options.UseBackColor = True
        Me.btnSemana.Appearance.Options.UseFont = True
        Me.btnSemana.Appearance.Options.UseForeColor = True
        Me.btnSemana.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnSemana.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSemana.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSemana.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnSemana.Name = "btnSemana"
        Me.btnSemana.Size = New System.Drawing.Size(80, 22)
        Me.btnSemana.TabIndex = 3
        Me.btnSemana.Text = "Esta semana"
        '
        'btnMes
        '
        Me.btnMes.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnMes.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMes.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnMes.Appearance.Options.UseBackColor = True
        Me.btnMes.Appearance.Options.UseFont = True
        Me.btnMes.Appearance.Options.UseForeColor = True
        Me.btnMes.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnMes.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnMes.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnMes.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnMes.Name = "btnMes"
        Me.btnMes.Size = New System.Drawing.Size(80, 22)
        Me.btnMes.TabIndex = 4
        Me.btnMes.Text = "Este Mes"
        '
        'btnEsteAño
        '
        Me.btnEsteAño.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnEsteAño.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEsteAño.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnEsteAño.Appearance.Options.UseBackColor = True
        Me.btnEsteAño.Appearance.Options.UseFont = True
        Me.btnEsteAño.Appearance.Options.UseForeColor = True
        Me.btnEsteAño.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnEsteAño.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnEsteAño.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEsteAño.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnEsteAño.Name = "btnEsteAño"
        Me.btnEsteAño.Size = New System.Drawing.Size(80, 22)
        Me.btnEsteAño.TabIndex = 5
        Me.btnEsteAño.Text = "Este Año"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.DimGray
        Me.FlowLayoutPanel1.Controls.Add(Me.txtDesde)
        Me.FlowLayoutPanel1.Controls.Add(Me.txtHasta)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnHoy)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSemana)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnMes)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnEsteAño)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'lblProveedor
        '
        Me.lblProveedor.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProveedor.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.lblProveedor.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.lblProveedor.Name = "lblProveedor"
        Me.lblProveedor.Size = New System.Drawing.Size(66, 16)
        Me.lblProveedor.TabIndex = 0
        Me.lblProveedor.Text = "Proveedor:"
        '
        'cbxProveedor
        '
        Me.cbxProveedor.Margin = New System.Windows.Forms.Padding(3, 5, 1, 3)
        Me.cbxProveedor.Name = "cbxProveedor"
        Me.cbxProveedor.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cbxProveedor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxProveedor.Properties.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.cbxProveedor.Properties.Appearance.Options.UseBackColor = True
        Me.cbxProveedor.Properties.Appearance.Options.UseFont = True
        Me.cbxProveedor.Properties.Appearance.Options.UseForeColor = True
        Me.cbxProveedor.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxProveedor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxProveedor.Properties.NullText = "---"
        Me.cbxProveedor.Size = New System.Drawing.Size(300, 20)
        Me.cbxProveedor.TabIndex = 1
        '
        'btnProveedorNull
        '
        Me.btnProveedorNull.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnProveedorNull.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProveedorNull.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnProveedorNull.Appearance.Options.UseBackColor = True
        Me.btnProveedorNull.Appearance.Options.UseFont = True
        Me.btnProveedorNull.Appearance.Options.UseForeColor = True
        Me.btnProveedorNull.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnProveedorNull.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnProveedorNull.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnProveedorNull.Name = "btnProveedorNull"
        Me.btnProveedorNull.Margin = New System.Windows.Forms.Padding(0, 6, 3, 3)
        Me.btnProveedorNull.ToolTip = "Quitar filtro"
        Me.btnProveedorNull.Size = New System.Drawing.Size(23, 18)
        Me.btnProveedorNull.TabIndex = 2
        Me.btnProveedorNull.Text = "X"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.FlowLayoutPanel2, 2)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblProveedor)
        Me.FlowLayoutPanel2.Controls.Add(Me.cbxProveedor)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnProveedorNull)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.TabIndex = 2
        '
        'GridControl1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.GridControl1, 2)
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.dgv
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.TabIndex = 3
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgv})
        '
        'dgv
        '
        Me.dgv.GridControl = Me.GridControl1
        Me.dgv.Name = "dgv"
        Me.dgv.OptionsView.ShowFooter = True
        '
        'btnActualizar
        '
        Me.btnActualizar.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnActualizar.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnActualizar.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnActualizar.Appearance.Options.UseBackColor = True
        Me.btnActualizar.Appearance.Options.UseFont = True
        Me.btnActualizar.Appearance.Options.UseForeColor = True
        Me.btnActualizar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnActualizar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnActualizar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnActualizar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnActualizar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnActualizar.Name = "btnActualizar"
        Me.TableLayoutPanel1.SetRowSpan(Me.btnActualizar, 2)
        Me.btnActualizar.Size = New System.Drawing.Size(76, 63)
        Me.btnActualizar.TabIndex = 4
        Me.btnActualizar.Text = "Actualizar"
        Me.btnActualizar.ToolTip = "Actualizar"
        '
        'ocxReporteCompra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ocxReporteCompra"
        Me.Size = New System.Drawing.Size(1070, 463)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel4.ResumeLayout(False)
        Me.FlowLayoutPanel4.PerformLayout()
        CType(Me.txtDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        CType(Me.cbxProveedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
