Partial Class ocxReportePersonal
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReportePersonal))
        Dim ChartControlCommandGalleryItemGroup2DLine2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine
        Dim CreateLineChartItem2 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem
        Dim CreateFullStackedLineChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem
        Dim CreateScatterLineChartItem2 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem
        Dim CreateSplineChartItem2 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem
        Dim CreateStackedLineChartItem2 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem
        Dim CreateStepLineChartItem2 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem
        Dim ChartControlCommandGalleryItemGroup3DLine2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine
        Dim CreateLine3DChartItem2 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem
        Dim CreateFullStackedLine3DChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem
        Dim CreateSpline3DChartItem2 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem
        Dim CreateStackedLine3DChartItem2 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem
        Dim CreateStepLine3DChartItem2 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem
        '
        'chkVenta
        '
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
        Me.chkUtilidad.Location = New System.Drawing.Point(399, 0)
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
        'lblClasificacion1
        '
        Me.lblClasificacion1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClasificacion1.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.lblClasificacion1.Location = New System.Drawing.Point(442, 7)
        Me.lblClasificacion1.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.lblClasificacion1.Name = "lblClasificacion1"
        Me.lblClasificacion1.Size = New System.Drawing.Size(44, 16)
        Me.lblClasificacion1.TabIndex = 6
        Me.lblClasificacion1.Text = "Clas. 1:"
        '
        'ChartControl1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.ChartControl1, 2)
        Me.ChartControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl1.Location = New System.Drawing.Point(0, 349)
        Me.ChartControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.ChartControl1.Name = "ChartControl1"
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ChartControl1.Size = New System.Drawing.Size(1024, 129)
        Me.ChartControl1.TabIndex = 6
        '
        'rdbPersonal
        '
        Me.rdbPersonal.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbPersonal.Checked = True
        Me.rdbPersonal.FlatAppearance.BorderSize = 0
        Me.rdbPersonal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbPersonal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbPersonal.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbPersonal.Location = New System.Drawing.Point(109, 3)
        Me.rdbPersonal.Name = "rdbPersonal"
        Me.rdbPersonal.Size = New System.Drawing.Size(84, 27)
        Me.rdbPersonal.TabIndex = 10
        Me.rdbPersonal.TabStop = True
        Me.rdbPersonal.Text = "Personal"
        Me.rdbPersonal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbPersonal.UseVisualStyleBackColor = True
        '
        'rdbProductoPersonal
        '
        Me.rdbProductoPersonal.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbProductoPersonal.FlatAppearance.BorderSize = 0
        Me.rdbProductoPersonal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbProductoPersonal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbProductoPersonal.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbProductoPersonal.Location = New System.Drawing.Point(197, 3)
        Me.rdbProductoPersonal.Margin = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.rdbProductoPersonal.Name = "rdbProductoPersonal"
        Me.rdbProductoPersonal.Size = New System.Drawing.Size(164, 27)
        Me.rdbProductoPersonal.TabIndex = 11
        Me.rdbProductoPersonal.Text = "Producto Por Personal"
        Me.rdbProductoPersonal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbProductoPersonal.UseVisualStyleBackColor = True
        '
        'lblOrdenado
        '
        Me.lblOrdenado.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrdenado.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblOrdenado.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblOrdenado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblOrdenado.Location = New System.Drawing.Point(365, 4)
        Me.lblOrdenado.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
        Me.lblOrdenado.Name = "lblOrdenado"
        Me.lblOrdenado.Size = New System.Drawing.Size(64, 27)
        Me.lblOrdenado.TabIndex = 12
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
        Me.cbxOrdenado.Location = New System.Drawing.Point(435, 6)
        Me.cbxOrdenado.Margin = New System.Windows.Forms.Padding(3, 6, 0, 3)
        Me.cbxOrdenado.Name = "cbxOrdenado"
        Me.cbxOrdenado.Size = New System.Drawing.Size(94, 21)
        Me.cbxOrdenado.TabIndex = 13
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
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 63)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(1024, 29)
        Me.FlowLayoutPanel2.TabIndex = 3
        '
        'cbxClasificacion1
        '
        Me.cbxClasificacion1.Location = New System.Drawing.Point(492, 5)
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
        Me.cbxClasificacion1.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.cbxClasificacion1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbxClasificacion1.Properties.NullText = "---"
        Me.cbxClasificacion1.Size = New System.Drawing.Size(153, 20)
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
        Me.btnClasificacion1Null.Image = CType(resources.GetObject("btnClasificacion1Null.Image"), System.Drawing.Image)
        Me.btnClasificacion1Null.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnClasificacion1Null.Location = New System.Drawing.Point(646, 6)
        Me.btnClasificacion1Null.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClasificacion1Null.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnClasificacion1Null.Margin = New System.Windows.Forms.Padding(0, 6, 3, 3)
        Me.btnClasificacion1Null.Name = "btnClasificacion1Null"
        Me.btnClasificacion1Null.Size = New System.Drawing.Size(23, 18)
        Me.btnClasificacion1Null.TabIndex = 8
        '
        'lblClasificacion2
        '
        Me.lblClasificacion2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClasificacion2.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.lblClasificacion2.Location = New System.Drawing.Point(675, 7)
        Me.lblClasificacion2.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.lblClasificacion2.Name = "lblClasificacion2"
        Me.lblClasificacion2.Size = New System.Drawing.Size(44, 16)
        Me.lblClasificacion2.TabIndex = 9
        Me.lblClasificacion2.Text = "Clas. 2:"
        '
        'cbxClasificacion2
        '
        Me.cbxClasificacion2.Location = New System.Drawing.Point(725, 5)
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
        Me.cbxClasificacion2.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.cbxClasificacion2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbxClasificacion2.Properties.NullText = "---"
        Me.cbxClasificacion2.Size = New System.Drawing.Size(153, 20)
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
        Me.btnClasificacion2Null.Image = CType(resources.GetObject("btnClasificacion2Null.Image"), System.Drawing.Image)
        Me.btnClasificacion2Null.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnClasificacion2Null.Location = New System.Drawing.Point(879, 6)
        Me.btnClasificacion2Null.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClasificacion2Null.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnClasificacion2Null.Margin = New System.Windows.Forms.Padding(0, 6, 3, 3)
        Me.btnClasificacion2Null.Name = "btnClasificacion2Null"
        Me.btnClasificacion2Null.Size = New System.Drawing.Size(23, 18)
        Me.btnClasificacion2Null.TabIndex = 11
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.BackColor = System.Drawing.Color.DimGray
        Me.FlowLayoutPanel4.Controls.Add(Me.LabelControl2)
        Me.FlowLayoutPanel4.Controls.Add(Me.rdbPersonal)
        Me.FlowLayoutPanel4.Controls.Add(Me.rdbProductoPersonal)
        Me.FlowLayoutPanel4.Controls.Add(Me.lblOrdenado)
        Me.FlowLayoutPanel4.Controls.Add(Me.cbxOrdenado)
        Me.FlowLayoutPanel4.Controls.Add(Me.cbxOrdenadoTipo)
        Me.FlowLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(948, 33)
        Me.FlowLayoutPanel4.TabIndex = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(3, 4)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(100, 27)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Tipo de Reporte:"
        '
        'cbxOrdenadoTipo
        '
        Me.cbxOrdenadoTipo.BackColor = System.Drawing.Color.DimGray
        Me.cbxOrdenadoTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxOrdenadoTipo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbxOrdenadoTipo.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.cbxOrdenadoTipo.FormattingEnabled = True
        Me.cbxOrdenadoTipo.Items.AddRange(New Object() {"ASC", "DESC"})
        Me.cbxOrdenadoTipo.Location = New System.Drawing.Point(530, 6)
        Me.cbxOrdenadoTipo.Margin = New System.Windows.Forms.Padding(1, 6, 3, 3)
        Me.cbxOrdenadoTipo.Name = "cbxOrdenadoTipo"
        Me.cbxOrdenadoTipo.Size = New System.Drawing.Size(54, 21)
        Me.cbxOrdenadoTipo.TabIndex = 14
        '
        'btnActualizar
        '
        Me.btnActualizar.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnActualizar.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnActualizar.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnActualizar.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnActualizar.Appearance.Options.UseBackColor = True
        Me.btnActualizar.Appearance.Options.UseFont = True
        Me.btnActualizar.Appearance.Options.UseForeColor = True
        Me.btnActualizar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnActualizar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnActualizar.Image = CType(resources.GetObject("btnActualizar.Image"), System.Drawing.Image)
        Me.btnActualizar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnActualizar.Location = New System.Drawing.Point(948, 0)
        Me.btnActualizar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnActualizar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnActualizar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnActualizar.Name = "btnActualizar"
        Me.TableLayoutPanel1.SetRowSpan(Me.btnActualizar, 2)
        Me.btnActualizar.Size = New System.Drawing.Size(76, 63)
        Me.btnActualizar.TabIndex = 2
        Me.btnActualizar.ToolTip = "Actualizar"
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.BackColor = System.Drawing.Color.DimGray
        Me.FlowLayoutPanel3.Controls.Add(Me.FlowLayoutPanel5)
        Me.FlowLayoutPanel3.Controls.Add(Me.LabelControl4)
        Me.FlowLayoutPanel3.Controls.Add(Me.chkCosto)
        Me.FlowLayoutPanel3.Controls.Add(Me.chkVenta)
        Me.FlowLayoutPanel3.Controls.Add(Me.chkUtilidad)
        Me.FlowLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(0, 330)
        Me.FlowLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(948, 19)
        Me.FlowLayoutPanel3.TabIndex = 5
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.Controls.Add(Me.LabelControl3)
        Me.FlowLayoutPanel5.Controls.Add(Me.rdbRanking5)
        Me.FlowLayoutPanel5.Controls.Add(Me.rdbRanking10)
        Me.FlowLayoutPanel5.Controls.Add(Me.rdbRanking15)
        Me.FlowLayoutPanel5.Controls.Add(Me.rdbRanking20)
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(243, 19)
        Me.FlowLayoutPanel5.TabIndex = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.Location = New System.Drawing.Point(3, 4)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(36, 11)
        Me.LabelControl3.TabIndex = 0
        Me.LabelControl3.Text = "Ranking:"
        '
        'rdbRanking5
        '
        Me.rdbRanking5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbRanking5.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdbRanking5.Checked = True
        Me.rdbRanking5.FlatAppearance.BorderSize = 0
        Me.rdbRanking5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbRanking5.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbRanking5.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbRanking5.Location = New System.Drawing.Point(42, 0)
        Me.rdbRanking5.Margin = New System.Windows.Forms.Padding(0)
        Me.rdbRanking5.Name = "rdbRanking5"
        Me.rdbRanking5.Size = New System.Drawing.Size(46, 19)
        Me.rdbRanking5.TabIndex = 1
        Me.rdbRanking5.TabStop = True
        Me.rdbRanking5.Text = "5"
        Me.rdbRanking5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbRanking5.UseVisualStyleBackColor = True
        '
        'rdbRanking10
        '
        Me.rdbRanking10.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbRanking10.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdbRanking10.FlatAppearance.BorderSize = 0
        Me.rdbRanking10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbRanking10.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbRanking10.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbRanking10.Location = New System.Drawing.Point(88, 0)
        Me.rdbRanking10.Margin = New System.Windows.Forms.Padding(0)
        Me.rdbRanking10.Name = "rdbRanking10"
        Me.rdbRanking10.Size = New System.Drawing.Size(46, 19)
        Me.rdbRanking10.TabIndex = 2
        Me.rdbRanking10.Text = "10"
        Me.rdbRanking10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbRanking10.UseVisualStyleBackColor = True
        '
        'rdbRanking15
        '
        Me.rdbRanking15.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbRanking15.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdbRanking15.FlatAppearance.BorderSize = 0
        Me.rdbRanking15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbRanking15.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbRanking15.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbRanking15.Location = New System.Drawing.Point(134, 0)
        Me.rdbRanking15.Margin = New System.Windows.Forms.Padding(0)
        Me.rdbRanking15.Name = "rdbRanking15"
        Me.rdbRanking15.Size = New System.Drawing.Size(46, 19)
        Me.rdbRanking15.TabIndex = 3
        Me.rdbRanking15.Text = "15"
        Me.rdbRanking15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbRanking15.UseVisualStyleBackColor = True
        '
        'rdbRanking20
        '
        Me.rdbRanking20.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbRanking20.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.rdbRanking20.FlatAppearance.BorderSize = 0
        Me.rdbRanking20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbRanking20.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbRanking20.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbRanking20.Location = New System.Drawing.Point(180, 0)
        Me.rdbRanking20.Margin = New System.Windows.Forms.Padding(0)
        Me.rdbRanking20.Name = "rdbRanking20"
        Me.rdbRanking20.Size = New System.Drawing.Size(46, 19)
        Me.rdbRanking20.TabIndex = 4
        Me.rdbRanking20.Text = "20"
        Me.rdbRanking20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbRanking20.UseVisualStyleBackColor = True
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
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1024, 478)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'GridControl1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.GridControl1, 2)
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 92)
        Me.GridControl1.MainView = Me.dgv
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1024, 238)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgv})
        '
        'dgv
        '
        Me.dgv.GridControl = Me.GridControl1
        Me.dgv.Name = "dgv"
        Me.dgv.OptionsView.ShowFooter = True
        '
        'CommandBarGalleryDropDown10
        '
        Me.CommandBarGalleryDropDown10.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown10.Gallery.ColumnCount = 3
        CreateLineChartItem2.Caption = "Línea"
        CreateLineChartItem2.Description = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas" & _
            ". Sirve para mostrar muchos puntos de datos cuando el orden carece de importanci" & _
            "a."
        CreateLineChartItem2.Hint = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas" & _
            ". Sirve para mostrar muchos puntos de datos cuando el orden carece de importanci" & _
            "a."
        CreateFullStackedLineChartItem2.Caption = "Líneas Apiladas 100%"
        CreateFullStackedLineChartItem2.Description = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenada" & _
            "s." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usando el gráfico de Área Apilada 100% en" & _
            " su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateFullStackedLineChartItem2.Hint = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordena" & _
            "das." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usando el gráfico de Área Apilada 100% en" & _
            " su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateScatterLineChartItem2.Caption = "Línea Dispersión"
        CreateScatterLineChartItem2.Description = "Representa puntos de una serie en el mismo orden que la colección."
        CreateScatterLineChartItem2.Hint = "Representa puntos de una serie en el mismo orden que la colección."
        CreateSplineChartItem2.Caption = "Contorno"
        CreateSplineChartItem2.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSplineChartItem2.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateStackedLineChartItem2.Caption = "Líneas Apiladas"
        CreateStackedLineChartItem2.Description = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por ca" & _
            "tegorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería considerar el gráfico de Área Apilada en s" & _
            "u lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedLineChartItem2.Hint = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por ca" & _
            "tegorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería considerar el gráfico de Área Apilada en s" & _
            "u lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStepLineChartItem2.Caption = "Línea Escalonada"
        CreateStepLineChartItem2.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
            "sma serie"
        CreateStepLineChartItem2.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
            "sma serie"
        ChartControlCommandGalleryItemGroup2DLine2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem2, CreateFullStackedLineChartItem2, CreateScatterLineChartItem2, CreateSplineChartItem2, CreateStackedLineChartItem2, CreateStepLineChartItem2})
        CreateLine3DChartItem2.Caption = "Líneas 3D"
        CreateLine3DChartItem2.Description = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres e" & _
            "jes."
        CreateLine3DChartItem2.Hint = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres e" & _
            "jes."
        CreateFullStackedLine3DChartItem2.Caption = "Líneas Apiladas 3D 100%"
        CreateFullStackedLine3DChartItem2.Description = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada " & _
            "serie al total agregado para los argumentos específicos (por ejemplo porcentajes" & _
            ")."
        CreateFullStackedLine3DChartItem2.Hint = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada " & _
            "serie al total agregado para los argumentos específicos (por ejemplo porcentajes" & _
            ")."
        CreateSpline3DChartItem2.Caption = "Contorno 3D"
        CreateSpline3DChartItem2.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSpline3DChartItem2.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateStackedLine3DChartItem2.Caption = "Líneas Apiladas en 3D"
        CreateStackedLine3DChartItem2.Description = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente ú" & _
            "til para comparar cuanto de cada series contribuye al total agregado para los arg" & _
            "umentos específicos."
        CreateStackedLine3DChartItem2.Hint = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente ú" & _
            "til para comparar cuanto de cada series contribuye al total agregado para los arg" & _
            "umentos específicos."
        CreateStepLine3DChartItem2.Caption = "Línea de Escalones en 3D"
        CreateStepLine3DChartItem2.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
            "sma serie"
        CreateStepLine3DChartItem2.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
            "sma serie"
        ChartControlCommandGalleryItemGroup3DLine2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem2, CreateFullStackedLine3DChartItem2, CreateSpline3DChartItem2, CreateStackedLine3DChartItem2, CreateStepLine3DChartItem2})
        Me.CommandBarGalleryDropDown10.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DLine2, ChartControlCommandGalleryItemGroup3DLine2})
        Me.CommandBarGalleryDropDown10.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown10.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown10.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown10.Manager = Nothing
        Me.CommandBarGalleryDropDown10.Name = "CommandBarGalleryDropDown10"
        '
        'CommandBarGalleryDropDown24
        '
        Me.CommandBarGalleryDropDown24.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown24.Gallery.ColumnCount = 4
    End Sub

End Class
