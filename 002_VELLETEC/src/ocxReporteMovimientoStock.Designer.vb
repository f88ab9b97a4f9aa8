Partial Class ocxReporteMovimientoStock
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartControlCommandGalleryItemGroup2DBar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
        Dim CreateRotatedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
        Dim CreateRotatedFullStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteMovimientoStock))
        Dim CreateRotatedSideBySideFullStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
        Dim CreateRotatedSideBySideStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
        Dim CreateRotatedStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
        Dim SkinPaddingEdges1 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim SkinPaddingEdges2 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim ChartControlCommandGalleryItemGroup2DBar2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
        Dim CreateRotatedBarChartItem2 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
        Dim CreateRotatedFullStackedBarChartItem2 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
        Dim CreateRotatedSideBySideFullStackedBarChartItem2 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
        Dim CreateRotatedSideBySideStackedBarChartItem2 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
        Dim CreateRotatedStackedBarChartItem2 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup2DLine1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
        Dim CreateLineChartItem1 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem()
        Dim CreateFullStackedLineChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem()
        Dim CreateScatterLineChartItem1 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem()
        Dim CreateSplineChartItem1 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem()
        Dim CreateStackedLineChartItem1 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem()
        Dim CreateStepLineChartItem1 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem()
        Dim ChartControlCommandGalleryItemGroup3DLine1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine()
        Dim CreateLine3DChartItem1 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem()
        Dim CreateFullStackedLine3DChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem()
        Dim CreateSpline3DChartItem1 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem()
        Dim CreateStackedLine3DChartItem1 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem()
        Dim CreateStepLine3DChartItem1 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem()
        Dim ChartControlCommandGalleryItemGroupPoint1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem1 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem1 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroupFunnel1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem1 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem1 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroupFinancial1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem1 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem1 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartControlCommandGalleryItemGroupRadar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem1 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem1 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem1 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupPolar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem1 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem1 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem1 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupRange1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem1 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem1 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupGantt1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem1 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        Dim ChartControlCommandGalleryItemGroup2DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim CreatePieChartItem1 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim CreateDoughnutChartItem1 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim ChartControlCommandGalleryItemGroup3DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim CreatePie3DChartItem1 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim CreateDoughnut3DChartItem1 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DLine2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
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
        Me.btnSucursalNull = New DevExpress.XtraEditors.SimpleButton()
        Me.txtDesde = New DevExpress.XtraEditors.DateEdit()
        Me.txtHasta = New DevExpress.XtraEditors.DateEdit()
        Me.CommandBarGalleryDropDown9 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown10 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.btnHoy = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnSemana = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMes = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEsteAño = New DevExpress.XtraEditors.SimpleButton()
        Me.CommandBarGalleryDropDown28 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.cbxSucursal = New DevExpress.XtraEditors.LookUpEdit()
        Me.CommandBarGalleryDropDown11 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblDeposito = New DevExpress.XtraEditors.LabelControl()
        Me.cbxDeposito = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnDepositoNull = New DevExpress.XtraEditors.SimpleButton()
        Me.dgv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.CommandBarGalleryDropDown12 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.rdbGeneral = New System.Windows.Forms.RadioButton()
        Me.btnActualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.CommandBarGalleryDropDown8 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        CType(Me.CommandBarGalleryDropDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.CommandBarGalleryDropDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.cbxDeposito.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel4.SuspendLayout()
        CType(Me.CommandBarGalleryDropDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.LabelControl1.Location = New System.Drawing.Point(3, 7)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Suc.:"
        '
        'CommandBarGalleryDropDown27
        '
        Me.CommandBarGalleryDropDown27.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown27.Gallery.ColumnCount = 3
        CreateRotatedBarChartItem1.Caption = "Barras"
        CreateRotatedBarChartItem1.Description = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras son los me" & _
    "jores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateRotatedBarChartItem1.Hint = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras son los meje" & _
    "res gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateRotatedFullStackedBarChartItem1.Caption = "Barras Apiladas al 100%"
        CreateRotatedFullStackedBarChartItem1.Description = resources.GetString("CreateRotatedFullStackedBarChartItem5.Description")
        CreateRotatedFullStackedBarChartItem1.Hint = resources.GetString("CreateRotatedFullStackedBarChartItem5.Hint")
        CreateRotatedSideBySideFullStackedBarChartItem1.Caption = "Barras Apiladas y Agrupadas 100%"
        CreateRotatedSideBySideFullStackedBarChartItem1.Description = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, para poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideFullStackedBarChartItem1.Hint = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, para poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideStackedBarChartItem1.Caption = "Barras Apiladas y Agrupadas"
        CreateRotatedSideBySideStackedBarChartItem1.Description = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para poder apilar las barras y agruparlos en el mismo eje."
        CreateRotatedSideBySideStackedBarChartItem1.Hint = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para poder apilar las barras y agruparlos en el mismo eje."
        CreateRotatedStackedBarChartItem1.Caption = "Barras Apiladas"
        CreateRotatedStackedBarChartItem1.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostra" & _
    "r con el formato de rectángulos horizontales."
        CreateRotatedStackedBarChartItem1.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
    "n el formato de rectángulos horizontales."
        ChartControlCommandGalleryItemGroup2DBar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem1, CreateRotatedFullStackedBarChartItem1, CreateRotatedSideBySideFullStackedBarChartItem1, CreateRotatedSideBySideStackedBarChartItem1, CreateRotatedStackedBarChartItem1})
        Me.CommandBarGalleryDropDown27.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DBar1})
        Me.CommandBarGalleryDropDown27.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown27.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown27.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Show
        Me.CommandBarGalleryDropDown27.Manager = Nothing
        Me.CommandBarGalleryDropDown27.Name = "CommandBarGalleryDropDown27"
        '
        'CommandBarGalleryDropDown30
        '
        Me.CommandBarGalleryDropDown30.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Hovered.Options.UseFont = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Hovered.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Hovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Normal.Options.UseFont = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Normal.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Pressed.Options.UseFont = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Pressed.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Pressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Hovered.Options.UseFont = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Hovered.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Hovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Normal.Options.UseFont = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Normal.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Pressed.Options.UseFont = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Pressed.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Pressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown30.Gallery.ColumnCount = 1
        Me.CommandBarGalleryDropDown30.Gallery.ImageSize = New System.Drawing.Size(160, 10)
        Me.CommandBarGalleryDropDown30.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleLeft
        Me.CommandBarGalleryDropDown30.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Left
        SkinPaddingEdges1.Bottom = -3
        SkinPaddingEdges1.Top = -3
        Me.CommandBarGalleryDropDown30.Gallery.ItemImagePadding = SkinPaddingEdges1
        SkinPaddingEdges2.Bottom = -3
        SkinPaddingEdges2.Top = -3
        Me.CommandBarGalleryDropDown30.Gallery.ItemTextPadding = SkinPaddingEdges2
        Me.CommandBarGalleryDropDown30.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown30.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown30.Gallery.ShowItemText = True
        Me.CommandBarGalleryDropDown30.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Show
        Me.CommandBarGalleryDropDown30.Manager = Nothing
        Me.CommandBarGalleryDropDown30.Name = "CommandBarGalleryDropDown30"
        '
        'CommandBarGalleryDropDown20
        '
        Me.CommandBarGalleryDropDown20.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown20.Gallery.ColumnCount = 3
        ChartControlCommandGalleryItemGroup2DBar2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem2, CreateRotatedFullStackedBarChartItem2, CreateRotatedSideBySideFullStackedBarChartItem2, CreateRotatedSideBySideStackedBarChartItem2, CreateRotatedStackedBarChartItem2})
        Me.CommandBarGalleryDropDown20.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DBar2})
        Me.CommandBarGalleryDropDown20.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown20.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown20.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Show
        Me.CommandBarGalleryDropDown20.Manager = Nothing
        Me.CommandBarGalleryDropDown20.Name = "CommandBarGalleryDropDown20"
        '
        'CommandBarGalleryDropDown2
        '
        CreateLineChartItem1.Caption = "Línea"
        CreateLineChartItem1.Description = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas" & _
    ". Sirve para mostrar muchos puntos de datos cuando el orden carece de importanci" & _
    "a."
        CreateLineChartItem1.Hint = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas. " & _
    "Sirve para mostrar muchos puntos de datos cuando el orden carece de importancia." & _
    ""
        CreateFullStackedLineChartItem1.Caption = "Líneas Apiladas 100%"
        CreateFullStackedLineChartItem1.Description = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías orde" & _
    "nadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe conside" & _
    "rar usando el gráfico de Área Apilada 100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateFullStackedLineChartItem1.Hint = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordena" & _
    "das." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usando " & _
    "el gráfico de Área Apilada 100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateScatterLineChartItem1.Caption = "Línea Dispersión"
        CreateScatterLineChartItem1.Description = "Representa puntos de una serie en el mismo orden que la colección."
        CreateScatterLineChartItem1.Hint = "Representa puntos de una serie en el mismo orden que la colección."
        CreateSplineChartItem1.Caption = "Contorno"
        CreateSplineChartItem1.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSplineChartItem1.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateStackedLineChartItem1.Caption = "Líneas Apiladas"
        CreateStackedLineChartItem1.Description = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por" & _
    " categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás " & _
    "debería considerar el gráfico de Área Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedLineChartItem1.Hint = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por cat" & _
    "egorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás d" & _
    "ebería considerar el gráfico de Área Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStepLineChartItem1.Caption = "Línea Escalonada"
        CreateStepLineChartItem1.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la" & _
    " misma serie"
        CreateStepLineChartItem1.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
    "sma serie"
        ChartControlCommandGalleryItemGroup2DLine1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem1, CreateFullStackedLineChartItem1, CreateScatterLineChartItem1, CreateSplineChartItem1, CreateStackedLineChartItem1, CreateStepLineChartItem1})
        CreateLine3DChartItem1.Caption = "Líneas 3D"
        CreateLine3DChartItem1.Description = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres" & _
    " ejes."
        CreateLine3DChartItem1.Hint = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres e" & _
    "jes."
        CreateFullStackedLine3DChartItem1.Caption = "Líneas Apiladas 3D 100%"
        CreateFullStackedLine3DChartItem1.Description = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye c" & _
    "ada serie al total agregado para los argumentos específicos (por ejemplo porcenta" & _
    "jes)."
        CreateFullStackedLine3DChartItem1.Hint = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada " & _
    "serie al total agregado para los argumentos específicos (por ejemplo porcentajes" & _
    ")."
        CreateSpline3DChartItem1.Caption = "Contorno 3D"
        CreateSpline3DChartItem1.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSpline3DChartItem1.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateStackedLine3DChartItem1.Caption = "Líneas Apiladas en 3D"
        CreateStackedLine3DChartItem1.Description = "Muestra todos los puntos de las distintas series de modo apilada. Es especialme" & _
    "nte útil para comparar cuanto de cada series contribuye al total agregado para lo" & _
    "s argumentos específicos."
        CreateStackedLine3DChartItem1.Hint = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente " & _
    "útil para comparar cuanto de cada series contribuye al total agregado para los ar" & _
    "gumentos específicos."
        CreateStepLine3DChartItem1.Caption = "Línea de Escalones en 3D"
        CreateStepLine3DChartItem1.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en l" & _
    "a misma serie"
        CreateStepLine3DChartItem1.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
    "sma serie"
        ChartControlCommandGalleryItemGroup3DLine1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem1, CreateFullStackedLine3DChartItem1, CreateSpline3DChartItem1, CreateStackedLine3DChartItem1, CreateStepLine3DChartItem1})
        Me.CommandBarGalleryDropDown2.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DLine1, ChartControlCommandGalleryItemGroup3DLine1})
        Me.CommandBarGalleryDropDown2.Manager = Nothing
        Me.CommandBarGalleryDropDown2.Name = "CommandBarGalleryDropDown2"
        '
        'CommandBarGalleryDropDown29
        '
        Me.CommandBarGalleryDropDown29.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown29.Gallery.ColumnCount = 4
        CreatePointChartItem1.Caption = "Puntos"
        CreatePointChartItem1.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem1.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreateBubbleChartItem1.Caption = "Burbuja"
        CreateBubbleChartItem1.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en " & _
    "lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem1.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en " & _
    "lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        ChartControlCommandGalleryItemGroupPoint1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem1, CreateBubbleChartItem1})
        CreateFunnelChartItem1.Caption = "Embudo"
        CreateFunnelChartItem1.Description = resources.GetString("CreateFunnelChartItem5.Description")
        CreateFunnelChartItem1.Hint = resources.GetString("CreateFunnelChartItem5.Hint")
        CreateFunnel3DChartItem1.Caption = "Embudo 3D"
        CreateFunnel3DChartItem1.Description = resources.GetString("CreateFunnel3DChartItem5.Description")
        CreateFunnel3DChartItem1.Hint = resources.GetString("CreateFunnel3DChartItem5.Hint")
        ChartControlCommandGalleryItemGroupFunnel1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem1, CreateFunnel3DChartItem1})
        CreateStockChartItem1.Caption = "Stock"
        CreateStockChartItem1.Description = resources.GetString("CreateStockChartItem5.Description")
        CreateStockChartItem1.Hint = resources.GetString("CreateStockChartItem5.Hint")
        CreateCandleStickChartItem1.Caption = "Vela"
        CreateCandleStickChartItem1.Description = resources.GetString("CreateCandleStickChartItem5.Description")
        CreateCandleStickChartItem1.Hint = resources.GetString("CreateCandleStickChartItem5.Hint")
        ChartControlCommandGalleryItemGroupFinancial1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem1, CreateCandleStickChartItem1})
        CreateRadarPointChartItem1.Caption = "Punto Radar"
        CreateRadarPointChartItem1.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una re" & _
    "jilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem1.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una re" & _
    "jilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarLineChartItem1.Caption = "Línea Radar"
        CreateRadarLineChartItem1.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos" & _
    " de argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarLineChartItem1.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos puntos" & _
    " de argumentos en una rejilla circular que contiene múltiples ejes donde se traza" & _
    "ran sus datos."
        CreateRadarAreaChartItem1.Caption = "Área Radar"
        CreateRadarAreaChartItem1.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt" & _
    "iples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem1.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt" & _
    "iples ejes, a través de los cuales se tramará los puntos."
        ChartControlCommandGalleryItemGroupRadar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem1, CreateRadarLineChartItem1, CreateRadarAreaChartItem1})
        CreatePolarPointChartItem1.Caption = "Punto Polar"
        CreatePolarPointChartItem1.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los á" & _
    "ngulos."
        CreatePolarPointChartItem1.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los á" & _
    "ngulos."
        CreatePolarLineChartItem1.Caption = "Línea Polar"
        CreatePolarLineChartItem1.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos punt" & _
    "os de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem1.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos punt" & _
    "os de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem1.Caption = "Área Polar"
        CreatePolarAreaChartItem1.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem1.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        ChartControlCommandGalleryItemGroupPolar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem1, CreatePolarLineChartItem1, CreatePolarAreaChartItem1})
        CreateRangeBarChartItem1.Caption = "Rango de Columnas"
        CreateRangeBarChartItem1.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna re" & _
    "presenta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem1.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna re" & _
    "presenta un rango de datos para cada valor de argumento."
        CreateSideBySideRangeBarChartItem1.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem1.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Ca" & _
    "da columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem1.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Ca" & _
    "da columna representa un rango de datos con dos valores cada uno."
        CreateRangeAreaChartItem1.Caption = "Área de Rango"
        CreateRangeAreaChartItem1.Description = resources.GetString("CreateRangeAreaChartItem5.Description")
        CreateRangeAreaChartItem1.Hint = resources.GetString("CreateRangeAreaChartItem5.Hint")
        CreateRangeArea3DChartItem1.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem1.Description = resources.GetString("CreateRangeArea3DChartItem5.Description")
        CreateRangeArea3DChartItem1.Hint = resources.GetString("CreateRangeArea3DChartItem5.Hint")
        ChartControlCommandGalleryItemGroupRange1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem1, CreateSideBySideRangeBarChartItem1, CreateRangeAreaChartItem1, CreateRangeArea3DChartItem1})
        CreateGanttChartItem1.Caption = "Gantt"
        CreateGanttChartItem1.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem1.Hint = "Trazar distintas actividades durante el mismo periodo."
        CreateSideBySideGanttChartItem1.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem1.Description = resources.GetString("CreateSideBySideGanttChartItem5.Description")
        CreateSideBySideGanttChartItem1.Hint = resources.GetString("CreateSideBySideGanttChartItem5.Hint")
        ChartControlCommandGalleryItemGroupGantt1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem1, CreateSideBySideGanttChartItem1})
        Me.CommandBarGalleryDropDown29.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint1, ChartControlCommandGalleryItemGroupFunnel1, ChartControlCommandGalleryItemGroupFinancial1, ChartControlCommandGalleryItemGroupRadar1, ChartControlCommandGalleryItemGroupPolar1, ChartControlCommandGalleryItemGroupRange1, ChartControlCommandGalleryItemGroupGantt1})
        Me.CommandBarGalleryDropDown29.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown29.Gallery.RowCount = 7
        Me.CommandBarGalleryDropDown29.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Show
        Me.CommandBarGalleryDropDown29.Manager = Nothing
        Me.CommandBarGalleryDropDown29.Name = "CommandBarGalleryDropDown29"
        '
        'CommandBarGalleryDropDown19
        '
        Me.CommandBarGalleryDropDown19.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown19.Gallery.ColumnCount = 2
        ChartControlCommandGalleryItemGroup2DPie1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem1, CreateDoughnutChartItem1})
        ChartControlCommandGalleryItemGroup3DPie1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem1, CreateDoughnut3DChartItem1})
        Me.CommandBarGalleryDropDown19.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DPie1, ChartControlCommandGalleryItemGroup3DPie1})
        Me.CommandBarGalleryDropDown19.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown19.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown19.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Show
        Me.CommandBarGalleryDropDown19.Manager = Nothing
        Me.CommandBarGalleryDropDown19.Name = "CommandBarGalleryDropDown19"
        '
        'CommandBarGalleryDropDown31
        '
        Me.CommandBarGalleryDropDown31.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown31.Gallery.ColumnCount = 7
        Me.CommandBarGalleryDropDown31.Gallery.ImageSize = New System.Drawing.Size(80, 50)
        Me.CommandBarGalleryDropDown31.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown31.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown31.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Show
        Me.CommandBarGalleryDropDown31.Manager = Nothing
        Me.CommandBarGalleryDropDown31.Name = "CommandBarGalleryDropDown31"
        '
        'CommandBarGalleryDropDown18
        '
        Me.CommandBarGalleryDropDown18.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown18.Gallery.ColumnCount = 3
        ChartControlCommandGalleryItemGroup2DLine2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem2, CreateFullStackedLineChartItem2, CreateScatterLineChartItem2, CreateSplineChartItem2, CreateStackedLineChartItem2, CreateStepLineChartItem2})
        ChartControlCommandGalleryItemGroup3DLine2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem2, CreateFullStackedLine3DChartItem2, CreateSpline3DChartItem2, CreateStackedLine3DChartItem2, CreateStepLine3DChartItem2})
        Me.CommandBarGalleryDropDown18.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DLine2, ChartControlCommandGalleryItemGroup3DLine2})
        Me.CommandBarGalleryDropDown18.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown18.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown18.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Show
        Me.CommandBarGalleryDropDown18.Manager = Nothing
        Me.CommandBarGalleryDropDown18.Name = "CommandBarGalleryDropDown18"
        '
        'CommandBarGalleryDropDown25
        '
        Me.CommandBarGalleryDropDown25.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown25.Gallery.ColumnCount = 3
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
