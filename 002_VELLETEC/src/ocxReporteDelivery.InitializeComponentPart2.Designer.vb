Partial Class ocxReporteDelivery
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteDelivery))
        Dim ChartControlCommandGalleryItemGroup2DLine6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
        Dim CreateLineChartItem2 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem()
        Dim CreateFullStackedLineChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem()
        Dim CreateScatterLineChartItem2 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem()
        Dim CreateSplineChartItem2 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem()
        Dim CreateStackedLineChartItem2 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem()
        Dim CreateStepLineChartItem2 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem()
        Dim ChartControlCommandGalleryItemGroup3DLine2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine()
        Dim CreateLine3DChartItem2 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem()
        Dim CreateFullStackedLine3DChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem()
        Dim CreateSpline3DChartItem2 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem()
        Dim CreateStackedLine3DChartItem2 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem()
        Dim CreateStepLine3DChartItem2 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DColumn6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn()
        Dim CreateBarChartItem8 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem()
        Dim CreateFullStackedBarChartItem7 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem()
        Dim CreateSideBySideFullStackedBarChartItem6 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem()
        Dim CreateSideBySideStackedBarChartItem5 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem()
        Dim CreateStackedBarChartItem5 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup3DColumn6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn()
        Dim CreateBar3DChartItem5 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem()
        Dim CreateFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem()
        Dim CreateManhattanBarChartItem5 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem()
        Dim CreateSideBySideFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem()
        Dim CreateSideBySideStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem()
        Dim CreateStackedBar3DChartItem7 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupCylinderColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn()
        Dim CreateCylinderBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem()
        Dim CreateCylinderFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem()
        Dim CreateCylinderManhattanBarChartItem2 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem()
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem()
        Dim CreateCylinderSideBySideStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem()
        Dim CreateCylinderStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupConeColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn()
        Dim CreateConeBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem()
        Dim CreateConeFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem()
        Dim CreateConeManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem()
        Dim CreateConeSideBySideFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem()
        Dim CreateConeSideBySideStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem()
        Dim CreateConeStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupPyramidColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn()
        Dim CreatePyramidBar3DChartItem2 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem()
        Dim CreatePyramidFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem()
        Dim CreatePyramidManhattanBarChartItem2 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem()
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem()
        Dim CreatePyramidSideBySideStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem()
        Dim CreatePyramidStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem()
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
        'ChartControl1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.ChartControl1, 2)
        Me.ChartControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl1.Location = New System.Drawing.Point(0, 407)
        Me.ChartControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.ChartControl1.Name = "ChartControl1"
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ChartControl1.Size = New System.Drawing.Size(1057, 160)
        Me.ChartControl1.TabIndex = 6
        '
        'rdbDetallado
        '
        Me.rdbDetallado.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbDetallado.Checked = True
        Me.rdbDetallado.FlatAppearance.BorderSize = 0
        Me.rdbDetallado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbDetallado.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbDetallado.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbDetallado.Location = New System.Drawing.Point(109, 3)
        Me.rdbDetallado.Name = "rdbDetallado"
        Me.rdbDetallado.Size = New System.Drawing.Size(84, 27)
        Me.rdbDetallado.TabIndex = 1
        Me.rdbDetallado.TabStop = True
        Me.rdbDetallado.Text = "Detallado"
        Me.rdbDetallado.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbDetallado.UseVisualStyleBackColor = True
        '
        'rdbResumido
        '
        Me.rdbResumido.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbResumido.FlatAppearance.BorderSize = 0
        Me.rdbResumido.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbResumido.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbResumido.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbResumido.Location = New System.Drawing.Point(197, 3)
        Me.rdbResumido.Margin = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.rdbResumido.Name = "rdbResumido"
        Me.rdbResumido.Size = New System.Drawing.Size(110, 27)
        Me.rdbResumido.TabIndex = 2
        Me.rdbResumido.Text = "Resumido"
        Me.rdbResumido.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbResumido.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.FlowLayoutPanel2, 2)
        Me.FlowLayoutPanel2.Controls.Add(Me.LabelControl1)
        Me.FlowLayoutPanel2.Controls.Add(Me.cbxSucursal)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnSucursalNull)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblDelivery)
        Me.FlowLayoutPanel2.Controls.Add(Me.cbxDelivery)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnDeliveryNull)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 63)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(1057, 29)
        Me.FlowLayoutPanel2.TabIndex = 3
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.BackColor = System.Drawing.Color.DimGray
        Me.FlowLayoutPanel4.Controls.Add(Me.LabelControl2)
        Me.FlowLayoutPanel4.Controls.Add(Me.rdbDetallado)
        Me.FlowLayoutPanel4.Controls.Add(Me.rdbResumido)
        Me.FlowLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(981, 33)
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
        Me.btnActualizar.Location = New System.Drawing.Point(981, 0)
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
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(0, 388)
        Me.FlowLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(981, 19)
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1057, 567)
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
        Me.GridControl1.Size = New System.Drawing.Size(1057, 296)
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
        CType(Me.CommandBarGalleryDropDown10.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).AllowFilter = False
        CType(Me.CommandBarGalleryDropDown10.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ColumnCount = 3
        CreateLineChartItem2.Caption = "Línea"
        CreateLineChartItem2.Description = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenada" & _
    "s. Sirve para mostrar muchos puntos de datos cuando el orden carece de importanc" & _
    "ia."
        CreateLineChartItem2.Hint = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenada" & _
    "s. Sirve para mostrar muchos puntos de datos cuando el orden carece de importanc" & _
    "ia."
        CreateFullStackedLineChartItem2.Caption = "Líneas Apiladas 100%"
        CreateFullStackedLineChartItem2.Description = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordena" & _
    "das." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás de" & _
    "be considerar usando el gráfico de Área Apilada 100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateFullStackedLineChartItem2.Hint = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordena" & _
    "das." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás de" & _
    "be considerar usando el gráfico de Área Apilada 100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateScatterLineChartItem2.Caption = "Línea Dispersión"
        CreateScatterLineChartItem2.Description = "Representa puntos de una serie en el mismo orden que la colección."
        CreateScatterLineChartItem2.Hint = "Representa puntos de una serie en el mismo orden que la colección."
        CreateSplineChartItem2.Caption = "Contorno"
        CreateSplineChartItem2.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSplineChartItem2.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateStackedLineChartItem2.Caption = "Líneas Apiladas"
        CreateStackedLineChartItem2.Description = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por " & _
    "categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizá" & _
    "s debería considerar el gráfico de Área Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedLineChartItem2.Hint = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por " & _
    "categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizá" & _
    "s debería considerar el gráfico de Área Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStepLineChartItem2.Caption = "Línea Escalonada"
        CreateStepLineChartItem2.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
    "misma serie"
        CreateStepLineChartItem2.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
    "misma serie"
        ChartControlCommandGalleryItemGroup2DLine6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem2, CreateFullStackedLineChartItem2, CreateScatterLineChartItem2, CreateSplineChartItem2, CreateStackedLineChartItem2, CreateStepLineChartItem2})
        CreateLine3DChartItem2.Caption = "Líneas 3D"
        CreateLine3DChartItem2.Description = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres " & _
    "ejes."
        CreateLine3DChartItem2.Hint = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres " & _
    "ejes."
        CreateFullStackedLine3DChartItem2.Caption = "Líneas Apiladas 3D 100%"
        CreateFullStackedLine3DChartItem2.Description = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada " & _
    "serie al total agregado para los argumentos específicos (por ejemplo porcentajes)" & _
    "."
        CreateFullStackedLine3DChartItem2.Hint = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada " & _
    "serie al total agregado para los argumentos específicos (por ejemplo porcentajes)" & _
    "."
        CreateSpline3DChartItem2.Caption = "Contorno 3D"
        CreateSpline3DChartItem2.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSpline3DChartItem2.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateStackedLine3DChartItem2.Caption = "Líneas Apiladas en 3D"
        CreateStackedLine3DChartItem2.Description = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente " & _
    "útil para comparar cuanto de cada series contribuye al total agregado para los ar" & _
    "gumentos específicos."
        CreateStackedLine3DChartItem2.Hint = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente " & _
    "útil para comparar cuanto de cada series contribuye al total agregado para los ar" & _
    "gumentos específicos."
        CreateStepLine3DChartItem2.Caption = "Línea de Escalones en 3D"
        CreateStepLine3DChartItem2.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
    "misma serie"
        CreateStepLine3DChartItem2.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
    "misma serie"
        ChartControlCommandGalleryItemGroup3DLine2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem2, CreateFullStackedLine3DChartItem2, CreateSpline3DChartItem2, CreateStackedLine3DChartItem2, CreateStepLine3DChartItem2})
        CType(Me.CommandBarGalleryDropDown10.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DLine6, ChartControlCommandGalleryItemGroup3DLine2})
        CType(Me.CommandBarGalleryDropDown10.Gallery, DevExpress.XtraBars.Ribbon.Gallery.InDropDownGallery).ImageSize = New System.Drawing.Size(32, 32)
        CType(Me.CommandBarGalleryDropDown10.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).RowCount = 4
        CType(Me.CommandBarGalleryDropDown10.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown10.Manager = Nothing
        Me.CommandBarGalleryDropDown10.Name = "CommandBarGalleryDropDown10"
        '
        'CommandBarGalleryDropDown24
        '
        CType(Me.CommandBarGalleryDropDown24.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).AllowFilter = False
        CType(Me.CommandBarGalleryDropDown24.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ColumnCount = 4
        CreateBarChartItem8.Caption = "Columnas Agrupadas"
        CreateBarChartItem8.Description = resources.GetString("CreateBarChartItem9.Description")
        CreateBarChartItem8.Hint = resources.GetString("CreateBarChartItem9.Hint")
        CreateFullStackedBarChartItem7.Caption = "Columnas Apiladas 100%"
        CreateFullStackedBarChartItem7.Description = "Compara el porcentaje que cada valor aporta al total a través de las categorías usa" & _
    "ndo rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se" & _
    " emplea para resaltar la proporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedBarChartItem7.Hint = "Compara el porcentaje que cada valor aporta al total a través de las categorías usa" & _
    "ndo rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se" & _
    " emplea para resaltar la proporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateSideBySideFullStackedBarChartItem6.Caption = "Columnas Apiladas y Agrupadas 100%"
        CreateSideBySideFullStackedBarChartItem6.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBarChartItem6.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBarChartItem5.Caption = "Columnas Apiladas Agrupadas"
        CreateSideBySideStackedBarChartItem5.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBarChartItem5.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateStackedBarChartItem5.Caption = "Columnas Apiladas"
        CreateStackedBarChartItem5.Description = "Comparar la contribución de cada valor a través de todas las categorías usando rec" & _
    "tángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado " & _
    "para resaltar el total de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedBarChartItem5.Hint = "Comparar la contribución de cada valor a través de todas las categorías usando rec" & _
    "tángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado " & _
    "para resaltar el total de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        ChartControlCommandGalleryItemGroup2DColumn6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem8, CreateFullStackedBarChartItem7, CreateSideBySideFullStackedBarChartItem6, CreateSideBySideStackedBarChartItem5, CreateStackedBarChartItem5})
        CreateBar3DChartItem5.Caption = "Columnas Agrupadas 3D"
        CreateBar3DChartItem5.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
    "columnas agrupadas en 3D."
        CreateBar3DChartItem5.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
    "columnas agrupadas en 3D."
        CreateFullStackedBar3DChartItem2.Caption = "Columnas Apiladas  3D 100%"
        CreateFullStackedBar3DChartItem2.Description = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con " & _
    "el formato de columnas apiladas en 3D."
        CreateFullStackedBar3DChartItem2.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con " & _
    "el formato de columnas apiladas en 3D."
        CreateManhattanBarChartItem5.Caption = "Columnas 3D"
        CreateManhattanBarChartItem5.Description = "Compara los valores a través de todas las categorías y a través de las series en los" & _
    " tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuand" & _
    "o las categoría y las series tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateManhattanBarChartItem5.Hint = "Compara los valores a través de todas las categorías y a través de las series en los" & _
    " tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuand" & _
    "o las categoría y las series tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateSideBySideFullStackedBar3DChartItem2.Caption = "Columnas Apiladas y Agrupadas 100% en 3D"
        CreateSideBySideFullStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBar3DChartItem2.Caption = "Columnas Apiladas Agrupadas en 3D"
        CreateSideBySideStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateStackedBar3DChartItem7.Caption = "Columnas Apiladas en 3D"
        CreateStackedBar3DChartItem7.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
    "n el formato de columnas apiladas en 3D."
        CreateStackedBar3DChartItem7.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
    "n el formato de columnas apiladas en 3D."
        ChartControlCommandGalleryItemGroup3DColumn6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem5, CreateFullStackedBar3DChartItem2, CreateManhattanBarChartItem5, CreateSideBySideFullStackedBar3DChartItem2, CreateSideBySideStackedBar3DChartItem2, CreateStackedBar3DChartItem7})
        CreateCylinderBar3DChartItem2.Caption = "Cilindros Agrupados"
        CreateCylinderBar3DChartItem2.Description = "Comparar valores a través de las categorías."
        CreateCylinderBar3DChartItem2.Hint = "Comparar valores a través de las categorías."
        CreateCylinderFullStackedBar3DChartItem2.Caption = "Cilindros Apilados 100%"
        CreateCylinderFullStackedBar3DChartItem2.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateCylinderFullStackedBar3DChartItem2.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateCylinderManhattanBarChartItem2.Caption = "Cilindro 3D"
        CreateCylinderManhattanBarChartItem2.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
    "ilindros con 3 ejes."
        CreateCylinderManhattanBarChartItem2.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
    "ilindros con 3 ejes."
        CreateCylinderSideBySideFullStackedBar3DChartItem2.Caption = "Cilindros Apilados y Agrupados 100%"
        CreateCylinderSideBySideFullStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
    "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideFullStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
    "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideStackedBar3DChartItem2.Caption = "Cilindros Apilados y Agrupados"
        CreateCylinderSideBySideStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
    "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
    "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderStackedBar3DChartItem2.Caption = "Cilindros Apilados"
        CreateCylinderStackedBar3DChartItem2.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateCylinderStackedBar3DChartItem2.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        ChartControlCommandGalleryItemGroupCylinderColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem2, CreateCylinderFullStackedBar3DChartItem2, CreateCylinderManhattanBarChartItem2, CreateCylinderSideBySideFullStackedBar3DChartItem2, CreateCylinderSideBySideStackedBar3DChartItem2, CreateCylinderStackedBar3DChartItem2})
        CreateConeBar3DChartItem2.Caption = "Conos Agrupados"
        CreateConeBar3DChartItem2.Description = "Comparar valores a través de las categorías."
        CreateConeBar3DChartItem2.Hint = "Comparar valores a través de las categorías."
        CreateConeFullStackedBar3DChartItem2.Caption = "Conos Apilados 100%"
        CreateConeFullStackedBar3DChartItem2.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateConeFullStackedBar3DChartItem2.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateConeManhattanBarChartItem1.Caption = "Cono 3D"
        CreateConeManhattanBarChartItem1.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
    "onos con 3 ejes."
        CreateConeManhattanBarChartItem1.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
    "onos con 3 ejes."
        CreateConeSideBySideFullStackedBar3DChartItem2.Caption = "Conos Apilados y Agrupados 100%"
        CreateConeSideBySideFullStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideFullStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideStackedBar3DChartItem2.Caption = "Conos Apilados y Agrupados"
        CreateConeSideBySideStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
        CreateConeStackedBar3DChartItem2.Caption = "Conos Apilados"
        CreateConeStackedBar3DChartItem2.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateConeStackedBar3DChartItem2.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        ChartControlCommandGalleryItemGroupConeColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem2, CreateConeFullStackedBar3DChartItem2, CreateConeManhattanBarChartItem1, CreateConeSideBySideFullStackedBar3DChartItem2, CreateConeSideBySideStackedBar3DChartItem2, CreateConeStackedBar3DChartItem2})
        CreatePyramidBar3DChartItem2.Caption = "Pirámide Agrupado"
        CreatePyramidBar3DChartItem2.Description = "Comparar valores a través de las categorías."
        CreatePyramidBar3DChartItem2.Hint = "Comparar valores a través de las categorías."
        CreatePyramidFullStackedBar3DChartItem2.Caption = "Pirámides Apilados 100%"
        CreatePyramidFullStackedBar3DChartItem2.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreatePyramidFullStackedBar3DChartItem2.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreatePyramidManhattanBarChartItem2.Caption = "Pirámide en 3D"
        CreatePyramidManhattanBarChartItem2.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de pi" & _
    "rámides con 3 ejes."
        CreatePyramidManhattanBarChartItem2.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de pi" & _
    "rámides con 3 ejes."
        CreatePyramidSideBySideFullStackedBar3DChartItem2.Caption = "Pirámides Apilados y Agrupados 100%"
        CreatePyramidSideBySideFullStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideFullStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideStackedBar3DChartItem2.Caption = "Pirámides Apilados y Agrupados"
        CreatePyramidSideBySideStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidStackedBar3DChartItem2.Caption = "Pirámide Apilada"
        CreatePyramidStackedBar3DChartItem2.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreatePyramidStackedBar3DChartItem2.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        ChartControlCommandGalleryItemGroupPyramidColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem2, CreatePyramidFullStackedBar3DChartItem2, CreatePyramidManhattanBarChartItem2, CreatePyramidSideBySideFullStackedBar3DChartItem2, CreatePyramidSideBySideStackedBar3DChartItem2, CreatePyramidStackedBar3DChartItem2})
        CType(Me.CommandBarGalleryDropDown24.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DColumn6, ChartControlCommandGalleryItemGroup3DColumn6, ChartControlCommandGalleryItemGroupCylinderColumn1, ChartControlCommandGalleryItemGroupConeColumn1, ChartControlCommandGalleryItemGroupPyramidColumn1})
        CType(Me.CommandBarGalleryDropDown24.Gallery, DevExpress.XtraBars.Ribbon.Gallery.InDropDownGallery).ImageSize = New System.Drawing.Size(32, 32)
        CType(Me.CommandBarGalleryDropDown24.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).RowCount = 10
        CType(Me.CommandBarGalleryDropDown24.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown24.Manager = Nothing
        Me.CommandBarGalleryDropDown24.Name = "CommandBarGalleryDropDown24"
        '
        'CommandBarGalleryDropDown25
        '
        CType(Me.CommandBarGalleryDropDown25.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).AllowFilter = False
        CType(Me.CommandBarGalleryDropDown25.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ColumnCount = 3

    End Sub

End Class
