Partial Class ocxReporteCompraVenta
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteCompraVenta))
        Dim ChartControlCommandGalleryItemGroup2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
        Dim CreateLineChartItem1 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem()
        Dim CreateFullStackedLineChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem()
        Dim CreateScatterLineChartItem1 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem()
        Dim CreateSplineChartItem1 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem()
        Dim CreateStackedLineChartItem1 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem()
        Dim CreateStepLineChartItem1 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem()
        Dim ChartControlCommandGalleryItemGroup3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine()
        Dim CreateLine3DChartItem1 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem()
        Dim CreateFullStackedLine3DChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem()
        Dim CreateSpline3DChartItem1 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem()
        Dim CreateStackedLine3DChartItem1 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem()
        Dim CreateStepLine3DChartItem1 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem()
        Me.lblClasificacion1.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.lblClasificacion1.Name = "lblClasificacion1"
        Me.lblClasificacion1.Size = New System.Drawing.Size(44, 16)
        Me.lblClasificacion1.TabIndex = 3
        Me.lblClasificacion1.Text = "Clas. 1:"
        '
        'ChartControl1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.ChartControl1, 2)
        Me.ChartControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl1.Location = New System.Drawing.Point(0, 315)
        Me.ChartControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.ChartControl1.Name = "ChartControl1"
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ChartControl1.Size = New System.Drawing.Size(1025, 114)
        Me.ChartControl1.TabIndex = 6
        '
        'rdbAgrupado
        '
        Me.rdbAgrupado.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbAgrupado.FlatAppearance.BorderSize = 0
        Me.rdbAgrupado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbAgrupado.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbAgrupado.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbAgrupado.Location = New System.Drawing.Point(275, 3)
        Me.rdbAgrupado.Name = "rdbAgrupado"
        Me.rdbAgrupado.Size = New System.Drawing.Size(84, 27)
        Me.rdbAgrupado.TabIndex = 2
        Me.rdbAgrupado.Text = "Agrupado"
        Me.rdbAgrupado.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbAgrupado.UseVisualStyleBackColor = True
        '
        'rdbDetallado
        '
        Me.rdbDetallado.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbDetallado.Checked = True
        Me.rdbDetallado.FlatAppearance.BorderSize = 0
        Me.rdbDetallado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbDetallado.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbDetallado.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbDetallado.Location = New System.Drawing.Point(107, 3)
        Me.rdbDetallado.Margin = New System.Windows.Forms.Padding(1, 3, 1, 1)
        Me.rdbDetallado.Name = "rdbDetallado"
        Me.rdbDetallado.Size = New System.Drawing.Size(164, 27)
        Me.rdbDetallado.TabIndex = 1
        Me.rdbDetallado.TabStop = True
        Me.rdbDetallado.Text = "Detallado"
        Me.rdbDetallado.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbDetallado.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.FlowLayoutPanel2, 2)
        Me.FlowLayoutPanel2.Controls.Add(Me.LabelControl1)
        Me.FlowLayoutPanel2.Controls.Add(Me.cbxSucursal)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnSucursalNull)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblClasificacion1)
        Me.FlowLayoutPanel2.Controls.Add(Me.cbxClasificacion1)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnClasificacion1Null)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 93)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(1025, 29)
        Me.FlowLayoutPanel2.TabIndex = 4
        '
        'cbxClasificacion1
        '
        Me.cbxClasificacion1.Location = New System.Drawing.Point(272, 5)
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
        Me.cbxClasificacion1.TabIndex = 4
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
        Me.btnClasificacion1Null.Location = New System.Drawing.Point(426, 6)
        Me.btnClasificacion1Null.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClasificacion1Null.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnClasificacion1Null.Margin = New System.Windows.Forms.Padding(0, 6, 3, 3)
        Me.btnClasificacion1Null.Name = "btnClasificacion1Null"
        Me.btnClasificacion1Null.Size = New System.Drawing.Size(23, 18)
        Me.btnClasificacion1Null.TabIndex = 5
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.BackColor = System.Drawing.Color.DimGray
        Me.FlowLayoutPanel4.Controls.Add(Me.LabelControl2)
        Me.FlowLayoutPanel4.Controls.Add(Me.rdbDetallado)
        Me.FlowLayoutPanel4.Controls.Add(Me.rdbAgrupado)
        Me.FlowLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(949, 33)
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
        Me.btnActualizar.Location = New System.Drawing.Point(949, 0)
        Me.btnActualizar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnActualizar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnActualizar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnActualizar.Name = "btnActualizar"
        Me.TableLayoutPanel1.SetRowSpan(Me.btnActualizar, 3)
        Me.btnActualizar.Size = New System.Drawing.Size(76, 93)
        Me.btnActualizar.TabIndex = 3
        Me.btnActualizar.ToolTip = "Actualizar"
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.BackColor = System.Drawing.Color.DimGray
        Me.TableLayoutPanel1.SetColumnSpan(Me.FlowLayoutPanel3, 2)
        Me.FlowLayoutPanel3.Controls.Add(Me.FlowLayoutPanel5)
        Me.FlowLayoutPanel3.Controls.Add(Me.LabelControl4)
        Me.FlowLayoutPanel3.Controls.Add(Me.chkCosto)
        Me.FlowLayoutPanel3.Controls.Add(Me.chkVenta)
        Me.FlowLayoutPanel3.Controls.Add(Me.chkUtilidad)
        Me.FlowLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(0, 294)
        Me.FlowLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(1025, 21)
        Me.FlowLayoutPanel3.TabIndex = 6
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
        Me.TableLayoutPanel1.Controls.Add(Me.GridControl1, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel2, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ChartControl1, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel4, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnActualizar, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel3, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel6, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel7, 0, 7)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 8
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1025, 465)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'GridControl1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.GridControl1, 2)
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 122)
        Me.GridControl1.MainView = Me.dgv
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1025, 172)
        Me.GridControl1.TabIndex = 5
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgv})
        '
        'dgv
        '
        Me.dgv.GridControl = Me.GridControl1
        Me.dgv.Name = "dgv"
        Me.dgv.OptionsView.ShowFooter = True
        '
        'FlowLayoutPanel6
        '
        Me.FlowLayoutPanel6.BackColor = System.Drawing.Color.DimGray
        Me.FlowLayoutPanel6.Controls.Add(Me.LabelControl6)
        Me.FlowLayoutPanel6.Controls.Add(Me.txtDesdeVentas)
        Me.FlowLayoutPanel6.Controls.Add(Me.txtHastaVentas)
        Me.FlowLayoutPanel6.Controls.Add(Me.btnHoyVentas)
        Me.FlowLayoutPanel6.Controls.Add(Me.btnSemanaVentas)
        Me.FlowLayoutPanel6.Controls.Add(Me.btnEsteMesVentas)
        Me.FlowLayoutPanel6.Controls.Add(Me.btnEsteAñoVentas)
        Me.FlowLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel6.Location = New System.Drawing.Point(0, 63)
        Me.FlowLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel6.Name = "FlowLayoutPanel6"
        Me.FlowLayoutPanel6.Size = New System.Drawing.Size(949, 30)
        Me.FlowLayoutPanel6.TabIndex = 2
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl6.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(145, 30)
        Me.LabelControl6.TabIndex = 0
        Me.LabelControl6.Text = "FECHA PARA VENTAS:   "
        '
        'txtDesdeVentas
        '
        Me.txtDesdeVentas.EditValue = New Date(2016, 9, 9, 10, 46, 5, 0)
        Me.txtDesdeVentas.Location = New System.Drawing.Point(145, 4)
        Me.txtDesdeVentas.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.txtDesdeVentas.Name = "txtDesdeVentas"
        Me.txtDesdeVentas.Properties.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.txtDesdeVentas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesdeVentas.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.txtDesdeVentas.Properties.Appearance.Options.UseBackColor = True
        Me.txtDesdeVentas.Properties.Appearance.Options.UseFont = True
        Me.txtDesdeVentas.Properties.Appearance.Options.UseForeColor = True
        Me.txtDesdeVentas.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDesdeVentas.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDesdeVentas.Properties.AutoHeight = False
        Me.txtDesdeVentas.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtDesdeVentas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDesdeVentas.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDesdeVentas.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.txtDesdeVentas.Properties.DisplayFormat.FormatString = "dddd, dd ""de"" MMMM ""de"" yyyy"
        Me.txtDesdeVentas.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtDesdeVentas.Properties.EditFormat.FormatString = "dddd, dd ""de"" MMMM ""de"" yyyy"
        Me.txtDesdeVentas.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtDesdeVentas.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtDesdeVentas.Size = New System.Drawing.Size(200, 22)
        Me.txtDesdeVentas.TabIndex = 1
        '
        'txtHastaVentas
        '
        Me.txtHastaVentas.EditValue = New Date(2016, 9, 9, 10, 46, 5, 0)
        Me.txtHastaVentas.Location = New System.Drawing.Point(345, 4)
        Me.txtHastaVentas.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.txtHastaVentas.Name = "txtHastaVentas"
        Me.txtHastaVentas.Properties.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.txtHastaVentas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHastaVentas.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.txtHastaVentas.Properties.Appearance.Options.UseBackColor = True
        Me.txtHastaVentas.Properties.Appearance.Options.UseFont = True
        Me.txtHastaVentas.Properties.Appearance.Options.UseForeColor = True
        Me.txtHastaVentas.Properties.Appearance.Options.UseTextOptions = True
        Me.txtHastaVentas.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtHastaVentas.Properties.AutoHeight = False
        Me.txtHastaVentas.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtHastaVentas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtHastaVentas.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtHastaVentas.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.txtHastaVentas.Properties.DisplayFormat.FormatString = "dddd, dd ""de"" MMMM ""de"" yyyy"
        Me.txtHastaVentas.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtHastaVentas.Properties.EditFormat.FormatString = "dddd, dd ""de"" MMMM ""de"" yyyy"
        Me.txtHastaVentas.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtHastaVentas.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtHastaVentas.Size = New System.Drawing.Size(200, 22)
        Me.txtHastaVentas.TabIndex = 2
        '
        'btnHoyVentas
        '
        Me.btnHoyVentas.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnHoyVentas.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHoyVentas.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnHoyVentas.Appearance.Options.UseBackColor = True
        Me.btnHoyVentas.Appearance.Options.UseFont = True
        Me.btnHoyVentas.Appearance.Options.UseForeColor = True
        Me.btnHoyVentas.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnHoyVentas.Location = New System.Drawing.Point(545, 4)
        Me.btnHoyVentas.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnHoyVentas.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnHoyVentas.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnHoyVentas.Name = "btnHoyVentas"
        Me.btnHoyVentas.Size = New System.Drawing.Size(80, 22)
        Me.btnHoyVentas.TabIndex = 3
        Me.btnHoyVentas.Text = "Hoy"
        '
        'btnSemanaVentas
        '
        Me.btnSemanaVentas.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnSemanaVentas.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSemanaVentas.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnSemanaVentas.Appearance.Options.UseBackColor = True
        Me.btnSemanaVentas.Appearance.Options.UseFont = True
        Me.btnSemanaVentas.Appearance.Options.UseForeColor = True
        Me.btnSemanaVentas.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnSemanaVentas.Location = New System.Drawing.Point(625, 4)
        Me.btnSemanaVentas.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSemanaVentas.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSemanaVentas.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnSemanaVentas.Name = "btnSemanaVentas"
        Me.btnSemanaVentas.Size = New System.Drawing.Size(80, 22)
        Me.btnSemanaVentas.TabIndex = 4
        Me.btnSemanaVentas.Text = "Esta semana"
        '
        'btnEsteMesVentas
        '
        Me.btnEsteMesVentas.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnEsteMesVentas.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEsteMesVentas.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnEsteMesVentas.Appearance.Options.UseBackColor = True
        Me.btnEsteMesVentas.Appearance.Options.UseFont = True
        Me.btnEsteMesVentas.Appearance.Options.UseForeColor = True
        Me.btnEsteMesVentas.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnEsteMesVentas.Location = New System.Drawing.Point(705, 4)
        Me.btnEsteMesVentas.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnEsteMesVentas.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEsteMesVentas.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnEsteMesVentas.Name = "btnEsteMesVentas"
        Me.btnEsteMesVentas.Size = New System.Drawing.Size(80, 22)
        Me.btnEsteMesVentas.TabIndex = 5
        Me.btnEsteMesVentas.Text = "Este Mes"
        '
        'btnEsteAñoVentas
        '
        Me.btnEsteAñoVentas.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnEsteAñoVentas.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEsteAñoVentas.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnEsteAñoVentas.Appearance.Options.UseBackColor = True
        Me.btnEsteAñoVentas.Appearance.Options.UseFont = True
        Me.btnEsteAñoVentas.Appearance.Options.UseForeColor = True
        Me.btnEsteAñoVentas.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnEsteAñoVentas.Location = New System.Drawing.Point(785, 4)
        Me.btnEsteAñoVentas.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnEsteAñoVentas.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEsteAñoVentas.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnEsteAñoVentas.Name = "btnEsteAñoVentas"
        Me.btnEsteAñoVentas.Size = New System.Drawing.Size(80, 22)
        Me.btnEsteAñoVentas.TabIndex = 6
        Me.btnEsteAñoVentas.Text = "Este Año"
        '
        'CommandBarGalleryDropDown10
        '
        Me.CommandBarGalleryDropDown10.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown10.Gallery.ColumnCount = 3
        CreateLineChartItem1.Caption = "Línea"
        CreateLineChartItem1.Description = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas" & ". Sirve para mostrar muchos puntos de datos cuando el orden carece de importancia."
        CreateLineChartItem1.Hint = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas" & ". Sirve para mostrar muchos puntos de datos cuando el orden carece de importancia."
        CreateFullStackedLineChartItem1.Caption = "Líneas Apiladas 100%"
        CreateFullStackedLineChartItem1.Description = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías orden" & "adas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe consi" & "derar usando el gráfico de Área Apilada 100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateFullStackedLineChartItem1.Hint = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías orden" & "adas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe consi" & "derar usando el gráfico de Área Apilada 100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateScatterLineChartItem1.Caption = "Línea Dispersión"
        CreateScatterLineChartItem1.Description = "Representa puntos de una serie en el mismo orden que la colección."
        CreateScatterLineChartItem1.Hint = "Representa puntos de una serie en el mismo orden que la colección."
        CreateSplineChartItem1.Caption = "Contorno"
        CreateSplineChartItem1.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSplineChartItem1.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateStackedLineChartItem1.Caption = "Líneas Apiladas"
        CreateStackedLineChartItem1.Description = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por" & " categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás d" & "ebería considerar el gráfico de Área Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedLineChartItem1.Hint = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por" & " categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás d" & "ebería considerar el gráfico de Área Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStepLineChartItem1.Caption = "Línea Escalonada"
        CreateStepLineChartItem1.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la" & " misma serie"
        CreateStepLineChartItem1.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la" & " misma serie"
        ChartControlCommandGalleryItemGroup2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem1, CreateFullStackedLineChartItem1, CreateScatterLineChartItem1, CreateSplineChartItem1, CreateStackedLineChartItem1, CreateStepLineChartItem1})
        CreateLine3DChartItem1.Caption = "Líneas 3D"
        CreateLine3DChartItem1.Description = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres " & "ejes."
        CreateLine3DChartItem1.Hint = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres " & "ejes."
        CreateFullStackedLine3DChartItem1.Caption = "Líneas Apiladas 3D 100%"
        CreateFullStackedLine3DChartItem1.Description = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada" & " serie al total agregado para los argumentos específicos (por ejemplo porcentajes" & ")."
        CreateFullStackedLine3DChartItem1.Hint = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada" & " serie al total agregado para los argumentos específicos (por ejemplo porcentajes" & ")."
        CreateSpline3DChartItem1.Caption = "Contorno 3D"
        CreateSpline3DChartItem1.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSpline3DChartItem1.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateStackedLine3DChartItem1.Caption = "Líneas Apiladas en 3D"
        CreateStackedLine3DChartItem1.Description = "Muestra todos los puntos de las distintas series de modo apilada. Es especialment" & "e útil para comparar cuanto de cada series contribuye al total agregado para los " & "argumentos específicos."
        CreateStackedLine3DChartItem1.Hint = "Muestra todos los puntos de las distintas series de modo apilada. Es especialment" & "e útil para comparar cuanto de cada series contribuye al total agregado para los " & "argumentos específicos."
        CreateStepLine3DChartItem1.Caption = "Línea de Escalones en 3D"
        CreateStepLine3DChartItem1.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la" & " misma serie"
        CreateStepLine3DChartItem1.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la" & " misma serie"
        ChartControlCommandGalleryItemGroup3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem1, CreateFullStackedLine3DChartItem1, CreateSpline3DChartItem1, CreateStackedLine3DChartItem1, CreateStepLine3DChartItem1})
        Me.CommandBarGalleryDropDown10.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2, ChartControlCommandGalleryItemGroup3})
        Me.CommandBarGalleryDropDown10.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown10.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown10.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown10.Manager = Nothing
        Me.CommandBarGalleryDropDown10.Name = "CommandBarGalleryDropDown10"
        '
        'CommandBarGalleryDropDown24
        '
        Me.CommandBarGalleryDropDown24.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown24.Gallery.ColumnCount = 4
    End Sub
End Class
