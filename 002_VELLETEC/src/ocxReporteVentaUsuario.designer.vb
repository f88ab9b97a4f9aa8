Partial Class ocxReporteVentaUsuario
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.CommandBarGalleryDropDown28 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown11 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown10 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown24 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown25 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown18 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown26 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown29 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown27 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown31 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown30 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown19 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.rdbUsuario = New System.Windows.Forms.RadioButton()
        Me.rdbProductoUsuario = New System.Windows.Forms.RadioButton()
        Me.lblOrdenado = New DevExpress.XtraEditors.LabelControl()
        Me.cbxOrdenado = New System.Windows.Forms.ComboBox()
        Me.cbxOrdenadoTipo = New System.Windows.Forms.ComboBox()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.txtDesde = New DevExpress.XtraEditors.DateEdit()
        Me.txtHasta = New DevExpress.XtraEditors.DateEdit()
        Me.btnHoy = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSemana = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMes = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEsteAño = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cbxSucursal = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnSucursalNull = New DevExpress.XtraEditors.SimpleButton()
        Me.lblDeposito = New DevExpress.XtraEditors.LabelControl()
        Me.cbxDeposito = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnDepositoNull = New DevExpress.XtraEditors.SimpleButton()
        Me.lblClasificacion1 = New DevExpress.XtraEditors.LabelControl()
        Me.cbxClasificacion1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnClasificacion1Null = New DevExpress.XtraEditors.SimpleButton()
        Me.lblClasificacion2 = New DevExpress.XtraEditors.LabelControl()
        Me.cbxClasificacion2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnClasificacion2Null = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.dgv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.rdbRanking5 = New System.Windows.Forms.RadioButton()
        Me.rdbRanking10 = New System.Windows.Forms.RadioButton()
        Me.rdbRanking15 = New System.Windows.Forms.RadioButton()
        Me.rdbRanking20 = New System.Windows.Forms.RadioButton()
        Me.FlowLayoutPanel5 = New System.Windows.Forms.FlowLayoutPanel()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.chkCosto = New DevExpress.XtraEditors.CheckEdit()
        Me.chkVenta = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUtilidad = New DevExpress.XtraEditors.CheckEdit()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        Me.btnActualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel4.SuspendLayout()
        CType(Me.txtDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxDeposito.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxClasificacion1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxClasificacion2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel5.SuspendLayout()
        CType(Me.chkCosto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVenta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUtilidad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel3.SuspendLayout()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Controls.Add(Me.ChartControl1, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel4, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnActualizar, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel3, 0, 4)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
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
        'rdbUsuario
        '
        Me.rdbUsuario.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbUsuario.Checked = True
        Me.rdbUsuario.FlatAppearance.BorderSize = 0
        Me.rdbUsuario.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbUsuario.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbUsuario.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbUsuario.Margin = New System.Windows.Forms.Padding(3)
        Me.rdbUsuario.Name = "rdbUsuario"
        Me.rdbUsuario.Size = New System.Drawing.Size(84, 27)
        Me.rdbUsuario.TabIndex = 1
        Me.rdbUsuario.TabStop = True
        Me.rdbUsuario.Text = "Usuario"
        Me.rdbUsuario.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbUsuario.UseVisualStyleBackColor = True
        '
        'rdbProductoUsuario
        '
        Me.rdbProductoUsuario.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbProductoUsuario.FlatAppearance.BorderSize = 0
        Me.rdbProductoUsuario.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbProductoUsuario.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbProductoUsuario.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbProductoUsuario.Margin = New System.Windows.Forms.Padding(3)
        Me.rdbProductoUsuario.Name = "rdbProductoUsuario"
        Me.rdbProductoUsuario.Size = New System.Drawing.Size(150, 27)
        Me.rdbProductoUsuario.TabIndex = 2
        Me.rdbProductoUsuario.Text = "Producto Por Usuario"
        Me.rdbProductoUsuario.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbProductoUsuario.UseVisualStyleBackColor = True
        '
        'lblOrdenado
        '
        Me.lblOrdenado.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrdenado.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblOrdenado.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblOrdenado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblOrdenado.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
        Me.lblOrdenado.Name = "lblOrdenado"
        Me.lblOrdenado.Size = New System.Drawing.Size(64, 27)
        Me.lblOrdenado.TabIndex = 3
        Me.lblOrdenado.Text = "Ordenado:"
        '
        'cbxOrdenado
        '
        Me.cbxOrdenado.BackColor = System.Drawing.Color.DimGray
        Me.cbxOrdenado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxOrdenado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbxOrdenado.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.cbxOrdenado.FormattingEnabled = True
        Me.cbxOrdenado.Items.AddRange(New Object() {"Cantidad", "Total Vendido", "Utilidad"})
        Me.cbxOrdenado.Margin = New System.Windows.Forms.Padding(3, 6, 0, 3)
        Me.cbxOrdenado.Name = "cbxOrdenado"
        Me.cbxOrdenado.Size = New System.Drawing.Size(94, 21)
        Me.cbxOrdenado.TabIndex = 4
        '
        'cbxOrdenadoTipo
        '
        Me.cbxOrdenadoTipo.BackColor = System.Drawing.Color.DimGray
        Me.cbxOrdenadoTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxOrdenadoTipo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbxOrdenadoTipo.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.cbxOrdenadoTipo.FormattingEnabled = True
        Me.cbxOrdenadoTipo.Items.AddRange(New Object() {"ASC", "DESC"})
        Me.cbxOrdenadoTipo.Margin = New System.Windows.Forms.Padding(3, 6, 0, 3)
        Me.cbxOrdenadoTipo.Name = "cbxOrdenadoTipo"
        Me.cbxOrdenadoTipo.Size = New System.Drawing.Size(60, 21)
        Me.cbxOrdenadoTipo.TabIndex = 5
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.BackColor = System.Drawing.Color.DimGray
        Me.FlowLayoutPanel4.Controls.Add(Me.LabelControl2)
        Me.FlowLayoutPanel4.Controls.Add(Me.rdbUsuario)
        Me.FlowLayoutPanel4.Controls.Add(Me.rdbProductoUsuario)
        Me.FlowLayoutPanel4.Controls.Add(Me.lblOrdenado)
        Me.FlowLayoutPanel4.Controls.Add(Me.cbxOrdenado)
        Me.FlowLayoutPanel4.Controls.Add(Me.cbxOrdenadoTipo)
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
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(33, 16)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Suc.:"
        '
        'cbxSucursal
        '
        Me.cbxSucursal.Margin = New System.Windows.Forms.Padding(3, 5, 1, 3)
        Me.cbxSucursal.Name = "cbxSucursal"
        Me.cbxSucursal.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cbxSucursal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxSucursal.Properties.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.cbxSucursal.Properties.Appearance.Options.UseBackColor = True
        Me.cbxSucursal.Properties.Appearance.Options.UseFont = True
        Me.cbxSucursal.Properties.Appearance.Options.UseForeColor = True
        Me.cbxSucursal.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxSucursal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxSucursal.Properties.NullText = "---"
        Me.cbxSucursal.Size = New System.Drawing.Size(153, 20)
        Me.cbxSucursal.TabIndex = 1
        '
        'btnSucursalNull
        '
        Me.btnSucursalNull.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnSucursalNull.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSucursalNull.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnSucursalNull.Appearance.Options.UseBackColor = True
        Me.btnSucursalNull.Appearance.Options.UseFont = True
        Me.btnSucursalNull.Appearance.Options.UseForeColor = True
        Me.btnSucursalNull.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnSucursalNull.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSucursalNull.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSucursalNull.Name = "btnSucursalNull"
        Me.btnSucursalNull.Margin = New System.Windows.Forms.Padding(0, 6, 3, 3)
        Me.btnSucursalNull.ToolTip = "Quitar filtro"
        Me.btnSucursalNull.Size = New System.Drawing.Size(23, 18)
        Me.btnSucursalNull.TabIndex = 2
        Me.btnSucursalNull.Text = "X"
        '
        'lblDeposito
        '
        Me.lblDeposito.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeposito.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.lblDeposito.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.lblDeposito.Name = "lblDeposito"
        Me.lblDeposito.Size = New System.Drawing.Size(33, 16)
        Me.lblDeposito.TabIndex = 3
        Me.lblDeposito.Text = "Dep.:"
        '
        'cbxDeposito
        '
        Me.cbxDeposito.Margin = New System.Windows.Forms.Padding(3, 5, 1, 3)
        Me.cbxDeposito.Name = "cbxDeposito"
        Me.cbxDeposito.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cbxDeposito.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxDeposito.Properties.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.cbxDeposito.Properties.Appearance.Options.UseBackColor = True
        Me.cbxDeposito.Properties.Appearance.Options.UseFont = True
        Me.cbxDeposito.Properties.Appearance.Options.UseForeColor = True
        Me.cbxDeposito.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxDeposito.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxDeposito.Properties.NullText = "---"
        Me.cbxDeposito.Size = New System.Drawing.Size(180, 20)
        Me.cbxDeposito.TabIndex = 4
        '
        'btnDepositoNull
        '
        Me.btnDepositoNull.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnDepositoNull.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDepositoNull.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnDepositoNull.Appearance.Options.UseBackColor = True
        Me.btnDepositoNull.Appearance.Options.UseFont = True
        Me.btnDepositoNull.Appearance.Options.UseForeColor = True
        Me.btnDepositoNull.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnDepositoNull.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDepositoNull.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDepositoNull.Name = "btnDepositoNull"
        Me.btnDepositoNull.Margin = New System.Windows.Forms.Padding(0, 6, 3, 3)
        Me.btnDepositoNull.ToolTip = "Quitar filtro"
        Me.btnDepositoNull.Size = New System.Drawing.Size(23, 18)
        Me.btnDepositoNull.TabIndex = 5
        Me.btnDepositoNull.Text = "X"
        '
        'lblClasificacion1
        '
        Me.lblClasificacion1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClasificacion1.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.lblClasificacion1.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.lblClasificacion1.Name = "lblClasificacion1"
        Me.lblClasificacion1.Size = New System.Drawing.Size(48, 16)
        Me.lblClasificacion1.TabIndex = 6
        Me.lblClasificacion1.Text = "Clas. 1:"
        '
        'cbxClasificacion1
        '
        Me.cbxClasificacion1.Margin = New System.Windows.Forms.Padding(3, 5, 1, 3)
        Me.cbxClasificacion1.Name = "cbxClasificacion1"
        Me.cbxClasificacion1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cbxClasificacion1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxClasificacion1.Properties.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.cbxClasificacion1.Properties.Appearance.Options.UseBackColor = True
        Me.cbxClasificacion1.Properties.Appearance.Options.UseFont = True
        Me.cbxClasificacion1.Properties.Appearance.Options.UseForeColor = True
        Me.cbxClasificacion1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxClasificacion1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxClasificacion1.Properties.NullText = "---"
        Me.cbxClasificacion1.Size = New System.Drawing.Size(150, 20)
        Me.cbxClasificacion1.TabIndex = 7
        '
        'btnClasificacion1Null
        '
        Me.btnClasificacion1Null.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnClasificacion1Null.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClasificacion1Null.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnClasificacion1Null.Appearance.Options.UseBackColor = True
        Me.btnClasificacion1Null.Appearance.Options.UseFont = True
        Me.btnClasificacion1Null.Appearance.Options.UseForeColor = True
        Me.btnClasificacion1Null.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnClasificacion1Null.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClasificacion1Null.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnClasificacion1Null.Name = "btnClasificacion1Null"
        Me.btnClasificacion1Null.Margin = New System.Windows.Forms.Padding(0, 6, 3, 3)
        Me.btnClasificacion1Null.ToolTip = "Quitar filtro"
        Me.btnClasificacion1Null.Size = New System.Drawing.Size(23, 18)
        Me.btnClasificacion1Null.TabIndex = 8
        Me.btnClasificacion1Null.Text = "X"
        '
        'lblClasificacion2
        '
        Me.lblClasificacion2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClasificacion2.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.lblClasificacion2.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.lblClasificacion2.Name = "lblClasificacion2"
        Me.lblClasificacion2.Size = New System.Drawing.Size(48, 16)
        Me.lblClasificacion2.TabIndex = 9
        Me.lblClasificacion2.Text = "Clas. 2:"
        '
        'cbxClasificacion2
        '
        Me.cbxClasificacion2.Margin = New System.Windows.Forms.Padding(3, 5, 1, 3)
        Me.cbxClasificacion2.Name = "cbxClasificacion2"
        Me.cbxClasificacion2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cbxClasificacion2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxClasificacion2.Properties.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.cbxClasificacion2.Properties.Appearance.Options.UseBackColor = True
        Me.cbxClasificacion2.Properties.Appearance.Options.UseFont = True
        Me.cbxClasificacion2.Properties.Appearance.Options.UseForeColor = True
        Me.cbxClasificacion2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxClasificacion2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxClasificacion2.Properties.NullText = "---"
        Me.cbxClasificacion2.Size = New System.Drawing.Size(150, 20)
        Me.cbxClasificacion2.TabIndex = 10
        '
        'btnClasificacion2Null
        '
        Me.btnClasificacion2Null.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnClasificacion2Null.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClasificacion2Null.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnClasificacion2Null.Appearance.Options.UseBackColor = True
        Me.btnClasificacion2Null.Appearance.Options.UseFont = True
        Me.btnClasificacion2Null.Appearance.Options.UseForeColor = True
        Me.btnClasificacion2Null.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnClasificacion2Null.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClasificacion2Null.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnClasificacion2Null.Name = "btnClasificacion2Null"
        Me.btnClasificacion2Null.Margin = New System.Windows.Forms.Padding(0, 6, 3, 3)
        Me.btnClasificacion2Null.ToolTip = "Quitar filtro"
        Me.btnClasificacion2Null.Size = New System.Drawing.Size(23, 18)
        Me.btnClasificacion2Null.TabIndex = 11
        Me.btnClasificacion2Null.Text = "X"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.FlowLayoutPanel2, 2)
        Me.FlowLayoutPanel2.Controls.Add(Me.LabelControl1)
        Me.FlowLayoutPanel2.Controls.Add(Me.cbxSucursal)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnSucursalNull)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblDeposito)
        Me.FlowLayoutPanel2.Controls.Add(Me.cbxDeposito)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnDepositoNull)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblClasificacion1)
        Me.FlowLayoutPanel2.Controls.Add(Me.cbxClasificacion1)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnClasificacion1Null)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblClasificacion2)
        Me.FlowLayoutPanel2.Controls.Add(Me.cbxClasificacion2)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnClasificacion2Null)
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
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "Ranking:"
        '
        'rdbRanking5
        '
        Me.rdbRanking5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbRanking5.Checked = True
        Me.rdbRanking5.FlatAppearance.BorderSize = 0
        Me.rdbRanking5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbRanking5.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbRanking5.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbRanking5.Margin = New System.Windows.Forms.Padding(0)
        Me.rdbRanking5.Name = "rdbRanking5"
        Me.rdbRanking5.Size = New System.Drawing.Size(30, 17)
        Me.rdbRanking5.TabIndex = 1
        Me.rdbRanking5.TabStop = True
        Me.rdbRanking5.Text = "5"
        Me.rdbRanking5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbRanking5.UseVisualStyleBackColor = True
        '
        'rdbRanking10
        '
        Me.rdbRanking10.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbRanking10.FlatAppearance.BorderSize = 0
        Me.rdbRanking10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbRanking10.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbRanking10.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbRanking10.Margin = New System.Windows.Forms.Padding(0)
        Me.rdbRanking10.Name = "rdbRanking10"
        Me.rdbRanking10.Size = New System.Drawing.Size(30, 17)
        Me.rdbRanking10.TabIndex = 2
        Me.rdbRanking10.Text = "10"
        Me.rdbRanking10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbRanking10.UseVisualStyleBackColor = True
        '
        'rdbRanking15
        '
        Me.rdbRanking15.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbRanking15.FlatAppearance.BorderSize = 0
        Me.rdbRanking15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbRanking15.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbRanking15.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbRanking15.Margin = New System.Windows.Forms.Padding(0)
        Me.rdbRanking15.Name = "rdbRanking15"
        Me.rdbRanking15.Size = New System.Drawing.Size(30, 17)
        Me.rdbRanking15.TabIndex = 3
        Me.rdbRanking15.Text = "15"
        Me.rdbRanking15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbRanking15.UseVisualStyleBackColor = True
        '
        'rdbRanking20
        '
        Me.rdbRanking20.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbRanking20.FlatAppearance.BorderSize = 0
        Me.rdbRanking20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbRanking20.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbRanking20.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbRanking20.Margin = New System.Windows.Forms.Padding(0)
        Me.rdbRanking20.Name = "rdbRanking20"
        Me.rdbRanking20.Size = New System.Drawing.Size(30, 17)
        Me.rdbRanking20.TabIndex = 4
        Me.rdbRanking20.Text = "20"
        Me.rdbRanking20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbRanking20.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel5.Controls.Add(Me.LabelControl3)
        Me.FlowLayoutPanel5.Controls.Add(Me.rdbRanking5)
        Me.FlowLayoutPanel5.Controls.Add(Me.rdbRanking10)
        Me.FlowLayoutPanel5.Controls.Add(Me.rdbRanking15)
        Me.FlowLayoutPanel5.Controls.Add(Me.rdbRanking20)
        Me.FlowLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(200, 19)
        Me.FlowLayoutPanel5.TabIndex = 0
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(50, 11)
        Me.LabelControl4.TabIndex = 1
        Me.LabelControl4.Text = "Visualizar:"
        '
        'chkCosto
        '
        Me.chkCosto.EditValue = True
        Me.chkCosto.Margin = New System.Windows.Forms.Padding(0)
        Me.chkCosto.Name = "chkCosto"
        Me.chkCosto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCosto.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkCosto.Properties.Appearance.Options.UseFont = True
        Me.chkCosto.Properties.Appearance.Options.UseForeColor = True
        Me.chkCosto.Properties.Caption = "Costo"
        Me.chkCosto.Size = New System.Drawing.Size(54, 19)
        Me.chkCosto.TabIndex = 2
        '
        'chkVenta
        '
        Me.chkVenta.EditValue = True
        Me.chkVenta.Margin = New System.Windows.Forms.Padding(0)
        Me.chkVenta.Name = "chkVenta"
        Me.chkVenta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVenta.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkVenta.Properties.Appearance.Options.UseFont = True
        Me.chkVenta.Properties.Appearance.Options.UseForeColor = True
        Me.chkVenta.Properties.Caption = "Venta"
        Me.chkVenta.Size = New System.Drawing.Size(54, 19)
        Me.chkVenta.TabIndex = 3
        '
        'chkUtilidad
        '
        Me.chkUtilidad.EditValue = True
        Me.chkUtilidad.Margin = New System.Windows.Forms.Padding(0)
        Me.chkUtilidad.Name = "chkUtilidad"
        Me.chkUtilidad.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUtilidad.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkUtilidad.Properties.Appearance.Options.UseFont = True
        Me.chkUtilidad.Properties.Appearance.Options.UseForeColor = True
        Me.chkUtilidad.Properties.Caption = "Utilidad"
        Me.chkUtilidad.Size = New System.Drawing.Size(54, 19)
        Me.chkUtilidad.TabIndex = 4
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.FlowLayoutPanel3, 2)
        Me.FlowLayoutPanel3.Controls.Add(Me.FlowLayoutPanel5)
        Me.FlowLayoutPanel3.Controls.Add(Me.LabelControl4)
        Me.FlowLayoutPanel3.Controls.Add(Me.chkCosto)
        Me.FlowLayoutPanel3.Controls.Add(Me.chkVenta)
        Me.FlowLayoutPanel3.Controls.Add(Me.chkUtilidad)
        Me.FlowLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.TabIndex = 4
        '
        'ChartControl1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.ChartControl1, 2)
        Me.ChartControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.ChartControl1.Name = "ChartControl1"
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ChartControl1.TabIndex = 5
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
        Me.btnActualizar.TabIndex = 6
        Me.btnActualizar.Text = "Actualizar"
        Me.btnActualizar.ToolTip = "Actualizar"
        '
        'ocxReporteVentaUsuario
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ocxReporteVentaUsuario"
        Me.Size = New System.Drawing.Size(1024, 478)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel4.ResumeLayout(False)
        Me.FlowLayoutPanel4.PerformLayout()
        CType(Me.txtDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxDeposito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxClasificacion1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxClasificacion2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel5.ResumeLayout(False)
        Me.FlowLayoutPanel5.PerformLayout()
        CType(Me.chkCosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUtilidad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel3.PerformLayout()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CommandBarGalleryDropDown28 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents txtDesde As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtHasta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnHoy As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSemana As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEsteAño As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSucursalNull As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbxSucursal As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents CommandBarGalleryDropDown11 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents lblDeposito As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxDeposito As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnDepositoNull As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkCosto As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkVenta As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUtilidad As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblClasificacion1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChartControl1 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents cbxClasificacion1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnClasificacion1Null As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblClasificacion2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxClasificacion2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnClasificacion2Null As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rdbUsuario As System.Windows.Forms.RadioButton
    Friend WithEvents rdbProductoUsuario As System.Windows.Forms.RadioButton
    Friend WithEvents lblOrdenado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxOrdenado As System.Windows.Forms.ComboBox
    Friend WithEvents cbxOrdenadoTipo As System.Windows.Forms.ComboBox
    Friend WithEvents btnActualizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel3 As FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel5 As FlowLayoutPanel
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rdbRanking5 As RadioButton
    Friend WithEvents rdbRanking10 As RadioButton
    Friend WithEvents rdbRanking15 As RadioButton
    Friend WithEvents rdbRanking20 As RadioButton
    Friend WithEvents CommandBarGalleryDropDown10 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown24 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown25 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown18 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown26 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown29 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown27 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown31 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown30 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown19 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
End Class
