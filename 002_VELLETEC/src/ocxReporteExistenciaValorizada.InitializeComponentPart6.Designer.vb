Partial Class ocxReporteExistenciaValorizada
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteExistenciaValorizada))
        Dim ChartControlCommandGalleryItemGroup2DLine1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
        Dim CreateLineChartItem1 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem()
        Dim CreateFullStackedLineChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem()
        Dim CreateScatterLineChartItem1 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem()
        Dim CreateSplineChartItem1 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem()
        Dim CreateStackedLineChartItem1 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem()
        Dim CreateStepLineChartItem2 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem()
        Dim ChartControlCommandGalleryItemGroup3DLine1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine()
        Dim CreateLine3DChartItem1 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem()
        Dim CreateFullStackedLine3DChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem()
        Dim CreateSpline3DChartItem1 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem()
        Dim CreateStackedLine3DChartItem1 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem()
        Dim CreateStepLine3DChartItem2 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim CreatePieChartItem4 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim CreateDoughnutChartItem1 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim ChartControlCommandGalleryItemGroup3DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim CreatePie3DChartItem2 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim CreateDoughnut3DChartItem1 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        '
        'CreateLineChartItem1
        '
        CreateLineChartItem1.Caption = "Línea"
        CreateLineChartItem1.Description = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas" & _
    ". Sirve para mostrar muchos puntos de datos cuando el orden carece de importanci" & _
    "a."
        CreateLineChartItem1.Hint = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas" & _
    ". Sirve para mostrar muchos puntos de datos cuando el orden carece de importanci" & _
    "a."
        '
        'CreateFullStackedLineChartItem1
        '
        CreateFullStackedLineChartItem1.Caption = "Líneas Apiladas 100%"
        CreateFullStackedLineChartItem1.Description = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenad" & _
    "as." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usand" & _
    "o el gráfico de Área Apilada 100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateFullStackedLineChartItem1.Hint = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenad" & _
    "as." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usand" & _
    "o el gráfico de Área Apilada 100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        '
        'CreateScatterLineChartItem1
        '
        CreateScatterLineChartItem1.Caption = "Línea Dispersión"
        CreateScatterLineChartItem1.Description = "Representa puntos de una serie en el mismo orden que la colección."
        CreateScatterLineChartItem1.Hint = "Representa puntos de una serie en el mismo orden que la colección."
        '
        'CreateSplineChartItem1
        '
        CreateSplineChartItem1.Caption = "Contorno"
        CreateSplineChartItem1.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSplineChartItem1.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        '
        'CreateStackedLineChartItem1
        '
        CreateStackedLineChartItem1.Caption = "Líneas Apiladas"
        CreateStackedLineChartItem1.Description = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por ca" & _
    "tegorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería consid" & _
    "erar el gráfico de Área Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedLineChartItem1.Hint = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por ca" & _
    "tegorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería consid" & _
    "erar el gráfico de Área Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateStepLineChartItem2
        '
        CreateStepLineChartItem2.Caption = "Línea Escalonada"
        CreateStepLineChartItem2.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
    "misma serie"
        CreateStepLineChartItem2.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
    "misma serie"
        '
        'ChartControlCommandGalleryItemGroup2DLine1
        '
        ChartControlCommandGalleryItemGroup2DLine1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem1, CreateFullStackedLineChartItem1, CreateScatterLineChartItem1, CreateSplineChartItem1, CreateStackedLineChartItem1, CreateStepLineChartItem2})
        '
        'CreateLine3DChartItem1
        '
        CreateLine3DChartItem1.Caption = "Líneas 3D"
        CreateLine3DChartItem1.Description = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres ejes."
        CreateLine3DChartItem1.Hint = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres ejes."
        '
        'CreateFullStackedLine3DChartItem1
        '
        CreateFullStackedLine3DChartItem1.Caption = "Líneas Apiladas 3D 100%"
        CreateFullStackedLine3DChartItem1.Description = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada " & _
    "serie al total agregado para los argumentos específicos (por ejemplo porcentajes" & _
    ")."
        CreateFullStackedLine3DChartItem1.Hint = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada " & _
    "serie al total agregado para los argumentos específicos (por ejemplo porcentajes" & _
    ")."
        '
        'CreateSpline3DChartItem1
        '
        CreateSpline3DChartItem1.Caption = "Contorno 3D"
        CreateSpline3DChartItem1.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSpline3DChartItem1.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        '
        'CreateStackedLine3DChartItem1
        '
        CreateStackedLine3DChartItem1.Caption = "Líneas Apiladas en 3D"
        CreateStackedLine3DChartItem1.Description = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente " & _
    "útil para comparar cuanto de cada series contribuye al total agregado para los a" & _
    "rgumentos específicos."
        CreateStackedLine3DChartItem1.Hint = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente " & _
    "útil para comparar cuanto de cada series contribuye al total agregado para los a" & _
    "rgumentos específicos."
        '
        'CreateStepLine3DChartItem2
        '
        CreateStepLine3DChartItem2.Caption = "Línea de Escalones en 3D"
        CreateStepLine3DChartItem2.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
    "misma serie"
        CreateStepLine3DChartItem2.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
    "misma serie"
        '
        'ChartControlCommandGalleryItemGroup3DLine1
        '
        ChartControlCommandGalleryItemGroup3DLine1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem1, CreateFullStackedLine3DChartItem1, CreateSpline3DChartItem1, CreateStackedLine3DChartItem1, CreateStepLine3DChartItem2})
        '
        'CommandBarGalleryDropDown10
        '
        CommandBarGalleryDropDown10.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DLine1, ChartControlCommandGalleryItemGroup3DLine1})
        CommandBarGalleryDropDown10.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        CommandBarGalleryDropDown10.Gallery.RowCount = 4
        CommandBarGalleryDropDown10.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        CommandBarGalleryDropDown10.Manager = Nothing
        CommandBarGalleryDropDown10.Name = "CommandBarGalleryDropDown10"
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
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(0, 288)
        Me.FlowLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(1068, 19)
        Me.FlowLayoutPanel3.TabIndex = 5
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(246, 4)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(42, 11)
        Me.LabelControl4.TabIndex = 1
        Me.LabelControl4.Text = "Visualizar:"
        '
        'chkCosto
        '
        Me.chkCosto.EditValue = True
        Me.chkCosto.Location = New System.Drawing.Point(291, 0)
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
        Me.chkVenta.Location = New System.Drawing.Point(345, 0)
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
        'CommandBarGalleryDropDown11
        '
        CommandBarGalleryDropDown11.Gallery.AllowFilter = False
        CommandBarGalleryDropDown11.Gallery.ColumnCount = 2
        '
        'CreatePieChartItem4
        '
        CreatePieChartItem4.Caption = "Tarta"
        CreatePieChartItem4.Description = resources.GetString("CreatePieChartItem4.Description")
        CreatePieChartItem4.Hint = resources.GetString("CreatePieChartItem4.Hint")
        '
        'CreateDoughnutChartItem1
        '
        CreateDoughnutChartItem1.Caption = "Donut"
        CreateDoughnutChartItem1.Description = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pero" & _
    " permite múltiples series."
        CreateDoughnutChartItem1.Hint = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pero" & _
    " permite múltiples series."
        '
        'ChartControlCommandGalleryItemGroup2DPie1
        '
        ChartControlCommandGalleryItemGroup2DPie1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem4, CreateDoughnutChartItem1})
        '
        'CreatePie3DChartItem2
        '
        CreatePie3DChartItem2.Caption = "Tarta en 3D"
        CreatePie3DChartItem2.Description = "Mostrar la contribución de cada punto sobre un total."
        CreatePie3DChartItem2.Hint = "Mostrar la contribución de cada punto sobre un total."
        '
        'CreateDoughnut3DChartItem1
        '
        CreateDoughnut3DChartItem1.Caption = "Donut en 3D"
        CreateDoughnut3DChartItem1.Description = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el format" & _
    "o de tarta, pero con un agujero en medio."
        CreateDoughnut3DChartItem1.Hint = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el format" & _
    "o de tarta, pero con un agujero en medio."
        '
        'ChartControlCommandGalleryItemGroup3DPie1
        '
        ChartControlCommandGalleryItemGroup3DPie1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem2, CreateDoughnut3DChartItem1})
        '
        'CommandBarGalleryDropDown11
        '
        CommandBarGalleryDropDown11.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DPie1, ChartControlCommandGalleryItemGroup3DPie1})
        CommandBarGalleryDropDown11.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        CommandBarGalleryDropDown11.Gallery.RowCount = 2
        CommandBarGalleryDropDown11.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        CommandBarGalleryDropDown11.Manager = Nothing
        CommandBarGalleryDropDown11.Name = "CommandBarGalleryDropDown11"
        '
        'lblSucursal
        '
        Me.lblSucursal.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSucursal.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.lblSucursal.Location = New System.Drawing.Point(3, 7)
        Me.lblSucursal.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.lblSucursal.Name = "lblSucursal"
        Me.lblSucursal.Size = New System.Drawing.Size(30, 16)
        Me.lblSucursal.TabIndex = 0
        Me.lblSucursal.Text = "Suc.:"
        '
        'cbxSucursal
        '
        Me.cbxSucursal.Location = New System.Drawing.Point(39, 5)
        Me.cbxSucursal.Margin = New System.Windows.Forms.Padding(3, 5, 1, 3)
        Me.cbxSucursal.Name = "cbxSucursal"
        Me.cbxSucursal.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.cbxSucursal.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cbxSucursal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxSucursal.Properties.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.cbxSucursal.Properties.Appearance.Options.UseBackColor = True
        Me.cbxSucursal.Properties.Appearance.Options.UseFont = True
        Me.cbxSucursal.Properties.Appearance.Options.UseForeColor = True
        Me.cbxSucursal.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxSucursal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxSucursal.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.cbxSucursal.Properties.LookAndFeel.UseDefaultLookAndFeel = False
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
        Me.btnSucursalNull.Image = CType(resources.GetObject("btnSucursalNull.Image"), System.Drawing.Image)
        Me.btnSucursalNull.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnSucursalNull.Location = New System.Drawing.Point(193, 6)
        Me.btnSucursalNull.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSucursalNull.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSucursalNull.Margin = New System.Windows.Forms.Padding(0, 6, 3, 3)
        Me.btnSucursalNull.Name = "btnSucursalNull"
        Me.btnSucursalNull.Size = New System.Drawing.Size(23, 18)
        Me.btnSucursalNull.TabIndex = 2
        '
        'lblDeposito
        '
        Me.lblDeposito.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeposito.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.lblDeposito.Location = New System.Drawing.Point(222, 7)
        Me.lblDeposito.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.lblDeposito.Name = "lblDeposito"
        Me.lblDeposito.Size = New System.Drawing.Size(31, 16)
        Me.lblDeposito.TabIndex = 3
        Me.lblDeposito.Text = "Dep.:"
        '
        'cbxDeposito
        '
        Me.cbxDeposito.Location = New System.Drawing.Point(259, 5)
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
        Me.cbxDeposito.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.cbxDeposito.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbxDeposito.Properties.NullText = "---"
        Me.cbxDeposito.Size = New System.Drawing.Size(153, 20)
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
        Me.btnDepositoNull.Image = CType(resources.GetObject("btnDepositoNull.Image"), System.Drawing.Image)
        Me.btnDepositoNull.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnDepositoNull.Location = New System.Drawing.Point(413, 6)
        Me.btnDepositoNull.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDepositoNull.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDepositoNull.Margin = New System.Windows.Forms.Padding(0, 6, 3, 3)
        Me.btnDepositoNull.Name = "btnDepositoNull"
        Me.btnDepositoNull.Size = New System.Drawing.Size(23, 18)
        Me.btnDepositoNull.TabIndex = 5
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
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.DimGray
        Me.FlowLayoutPanel1.Controls.Add(Me.chkGeneral)
        Me.FlowLayoutPanel1.Controls.Add(Me.chkValorizarAPrecio)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 33)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1068, 30)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'chkGeneral
        '
        Me.chkGeneral.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.chkGeneral.Checked = True
        Me.chkGeneral.Location = New System.Drawing.Point(3, 3)
        Me.chkGeneral.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.chkGeneral.Name = "chkGeneral"
        Me.chkGeneral.Size = New System.Drawing.Size(75, 23)
        Me.chkGeneral.TabIndex = 6
        Me.chkGeneral.Text = "General"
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
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.FlowLayoutPanel2, 2)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblSucursal)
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
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(1144, 29)
        Me.FlowLayoutPanel2.TabIndex = 3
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1144, 413)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'ChartControl1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.ChartControl1, 2)
        Me.ChartControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl1.Location = New System.Drawing.Point(0, 307)
        Me.ChartControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.ChartControl1.Name = "ChartControl1"
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ChartControl1.Size = New System.Drawing.Size(1144, 106)
        Me.ChartControl1.TabIndex = 6
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.BackColor = System.Drawing.Color.DimGray
        Me.FlowLayoutPanel4.Controls.Add(Me.LabelControl2)
        Me.FlowLayoutPanel4.Controls.Add(Me.rdbProducto)
        Me.FlowLayoutPanel4.Controls.Add(Me.rdbTipoProducto)
        Me.FlowLayoutPanel4.Controls.Add(Me.rdbClasificacion1)
        Me.FlowLayoutPanel4.Controls.Add(Me.rdbClasificacion2)
        Me.FlowLayoutPanel4.Controls.Add(Me.rdbClasificacion3)
        Me.FlowLayoutPanel4.Controls.Add(Me.rdSucursal)
        Me.FlowLayoutPanel4.Controls.Add(Me.lblOrdenado)
        Me.FlowLayoutPanel4.Controls.Add(Me.cbxOrdenado)
        Me.FlowLayoutPanel4.Controls.Add(Me.cbxOrdenadoTipo)
        Me.FlowLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(1068, 33)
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
        'rdbProducto
        '
        Me.rdbProducto.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbProducto.Checked = True
        Me.rdbProducto.FlatAppearance.BorderSize = 0
        Me.rdbProducto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbProducto.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbProducto.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbProducto.Location = New System.Drawing.Point(109, 3)
        Me.rdbProducto.Name = "rdbProducto"
        Me.rdbProducto.Size = New System.Drawing.Size(84, 27)
        Me.rdbProducto.TabIndex = 10
        Me.rdbProducto.TabStop = True
        Me.rdbProducto.Text = "Producto"
        Me.rdbProducto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbProducto.UseVisualStyleBackColor = True
        '
        'rdbTipoProducto
        '
        Me.rdbTipoProducto.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbTipoProducto.FlatAppearance.BorderSize = 0
        Me.rdbTipoProducto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbTipoProducto.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbTipoProducto.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbTipoProducto.Location = New System.Drawing.Point(199, 3)
        Me.rdbTipoProducto.Name = "rdbTipoProducto"
        Me.rdbTipoProducto.Size = New System.Drawing.Size(102, 27)
        Me.rdbTipoProducto.TabIndex = 11
        Me.rdbTipoProducto.Text = "Tipo Producto"
        Me.rdbTipoProducto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbTipoProducto.UseVisualStyleBackColor = True
        '
        'rdbClasificacion1
        '
        Me.rdbClasificacion1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbClasificacion1.FlatAppearance.BorderSize = 0
        Me.rdbClasificacion1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbClasificacion1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbClasificacion1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbClasificacion1.Location = New System.Drawing.Point(305, 3)
        Me.rdbClasificacion1.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.rdbClasificacion1.Name = "rdbClasificacion1"
        Me.rdbClasificacion1.Size = New System.Drawing.Size(95, 27)
        Me.rdbClasificacion1.TabIndex = 2
        Me.rdbClasificacion1.Text = "Clasificacion 1"
        Me.rdbClasificacion1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbClasificacion1.UseVisualStyleBackColor = True
        '
        'rdbClasificacion2
        '
        Me.rdbClasificacion2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbClasificacion2.FlatAppearance.BorderSize = 0
        Me.rdbClasificacion2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbClasificacion2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbClasificacion2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbClasificacion2.Location = New System.Drawing.Point(402, 3)
        Me.rdbClasificacion2.Margin = New System.Windows.Forms.Padding(1, 3, 1, 3)
        Me.rdbClasificacion2.Name = "rdbClasificacion2"
        Me.rdbClasificacion2.Size = New System.Drawing.Size(95, 27)
        Me.rdbClasificacion2.TabIndex = 3
        Me.rdbClasificacion2.Text = "Clasificacion 2"
        Me.rdbClasificacion2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbClasificacion2.UseVisualStyleBackColor = True
        '
        'rdbClasificacion3
        '
        Me.rdbClasificacion3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbClasificacion3.FlatAppearance.BorderSize = 0
        Me.rdbClasificacion3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbClasificacion3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub

End Class
