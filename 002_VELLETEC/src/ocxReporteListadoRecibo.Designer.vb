Partial Class ocxReporteListadoRecibo
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ChartControlCommandGalleryItemGroup2DArea1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea
        Dim CreateAreaChartItem1 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem
        Dim CreateFullStackedAreaChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem
        Dim CreateFullStackedSplineAreaChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem
        Dim CreateSplineAreaChartItem1 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem
        Dim CreateStackedAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem
        Dim CreateStackedSplineAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem
        Dim CreateStepAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem
        Dim ChartControlCommandGalleryItemGroup3DArea1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea
        Dim CreateArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteListadoRecibo))
        Dim CreateFullStackedArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem
        Dim CreateFullStackedSplineArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem
        Dim CreateSplineArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem
        Dim CreateStackedArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem
        Dim CreateStackedSplineArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem
        Dim CreateStepArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem
        Dim ChartControlCommandGalleryItemGroupPoint1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint
        Dim CreatePointChartItem1 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem
        Dim CreateBubbleChartItem1 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem
        Dim ChartControlCommandGalleryItemGroupFunnel1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel
        Dim CreateFunnelChartItem1 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem
        Dim CreateFunnel3DChartItem1 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem
        Dim ChartControlCommandGalleryItemGroupFinancial1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial
        Dim CreateStockChartItem1 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem
        Dim CreateCandleStickChartItem1 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem
        Dim ChartControlCommandGalleryItemGroupRadar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar
        Dim CreateRadarPointChartItem1 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem
        Dim CreateRadarLineChartItem1 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem
        Dim CreateRadarAreaChartItem1 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem
        Dim ChartControlCommandGalleryItemGroupPolar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar
        Dim CreatePolarPointChartItem1 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem
        Dim CreatePolarLineChartItem1 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem
        Dim CreatePolarAreaChartItem1 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem
        Dim ChartControlCommandGalleryItemGroupRange1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange
        Dim CreateRangeBarChartItem1 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem
        Dim CreateSideBySideRangeBarChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem
        Dim CreateRangeAreaChartItem1 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem
        Dim CreateRangeArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem
        Dim ChartControlCommandGalleryItemGroupGantt1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt
        Dim CreateGanttChartItem1 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem
        Dim CreateSideBySideGanttChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem
        Dim ChartControlCommandGalleryItemGroup2DBar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar
        Dim CreateRotatedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem
        Dim CreateRotatedFullStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem
        Dim CreateRotatedSideBySideFullStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem
        Dim CreateRotatedSideBySideStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem
        Dim CreateRotatedStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem
        Dim SkinPaddingEdges1 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges
        Dim SkinPaddingEdges2 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges
        Dim ChartControlCommandGalleryItemGroup2DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie
        Dim CreatePieChartItem1 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem
        Dim CreateDoughnutChartItem1 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem
        Dim ChartControlCommandGalleryItemGroup3DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie
        Dim CreatePie3DChartItem1 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem
        Dim CreateDoughnut3DChartItem1 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem
        Dim ChartControlCommandGalleryItemGroup2DPie2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie
        Dim CreatePieChartItem2 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem
        Dim CreateDoughnutChartItem2 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem
        Dim ChartControlCommandGalleryItemGroup3DPie2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie
        Dim CreatePie3DChartItem2 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem
        Dim CreateDoughnut3DChartItem2 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem
        Me.CommandBarGalleryDropDown28 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.dgv = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.CommandBarGalleryDropDown29 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown27 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown30 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown19 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown31 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown26 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown18 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown25 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown24 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown17 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown20 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown2 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown21 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown3 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown16 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown4 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown7 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown5 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown15 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown6 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown14 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown23 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown13 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown1 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown22 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown9 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown12 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown10 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown11 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.cbxSucursal = New DevExpress.XtraEditors.LookUpEdit
        Me.btnSucursalNull = New DevExpress.XtraEditors.SimpleButton
        Me.lblDeposito = New DevExpress.XtraEditors.LabelControl
        Me.cbxDeposito = New DevExpress.XtraEditors.LookUpEdit
        Me.btnDepositoNull = New DevExpress.XtraEditors.SimpleButton
        Me.lblClasificacion1 = New DevExpress.XtraEditors.LabelControl
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.txtDesde = New DevExpress.XtraEditors.DateEdit
        Me.txtHasta = New DevExpress.XtraEditors.DateEdit
        Me.btnHoy = New DevExpress.XtraEditors.SimpleButton
        Me.btnSemana = New DevExpress.XtraEditors.SimpleButton
        Me.btnMes = New DevExpress.XtraEditors.SimpleButton
        Me.btnEsteAño = New DevExpress.XtraEditors.SimpleButton
        Me.cbxClasificacion1 = New DevExpress.XtraEditors.LookUpEdit
        Me.btnClasificacion1Null = New DevExpress.XtraEditors.SimpleButton
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel
        Me.lblClasificacion2 = New DevExpress.XtraEditors.LabelControl
        Me.cbxClasificacion2 = New DevExpress.XtraEditors.LookUpEdit
        Me.btnClasificacion2Null = New DevExpress.XtraEditors.SimpleButton
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.rdbGeneral = New System.Windows.Forms.RadioButton
        Me.btnActualizar = New DevExpress.XtraEditors.SimpleButton
        Me.CommandBarGalleryDropDown8 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        CType(Me.CommandBarGalleryDropDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxDeposito.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.txtDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxClasificacion1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.cbxClasificacion2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel4.SuspendLayout()
        CType(Me.CommandBarGalleryDropDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CommandBarGalleryDropDown28
        '
        Me.CommandBarGalleryDropDown28.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown28.Gallery.ColumnCount = 4
        CreateAreaChartItem1.Caption = "Área"
        CreateAreaChartItem1.Description = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las diferencias entre distintos conjuntos de" & _
            " datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateAreaChartItem1.Hint = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las diferencias entre distintos conjuntos de" & _
            " datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem1.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem1.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de" & _
            " categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporción a ca" & _
            "da serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem1.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de" & _
            " categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporción a ca" & _
            "da serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedSplineAreaChartItem1.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem1.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a t" & _
            "ravés de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem1.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a t" & _
            "ravés de cada punto en una serie ."
        CreateSplineAreaChartItem1.Caption = "Contorno Área"
        CreateSplineAreaChartItem1.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cad" & _
            "a punto en una serie ."
        CreateSplineAreaChartItem1.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cad" & _
            "a punto en una serie ."
        CreateStackedAreaChartItem1.Caption = "Área de Contorno"
        CreateStackedAreaChartItem1.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las ca" & _
            "tegorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los totales a través de las s" & _
            "eries para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedAreaChartItem1.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las ca" & _
            "tegorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los totales a través de las s" & _
            "eries para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedSplineAreaChartItem1.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem1.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través " & _
            "de cada punto en una serie ."
        CreateStackedSplineAreaChartItem1.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través " & _
            "de cada punto en una serie ."
        CreateStepAreaChartItem1.Caption = "Área de Escalón"
        CreateStepAreaChartItem1.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la m" & _
            "isma serie"
        CreateStepAreaChartItem1.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la m" & _
            "isma serie"
        ChartControlCommandGalleryItemGroup2DArea1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem1, CreateFullStackedAreaChartItem1, CreateFullStackedSplineAreaChartItem1, CreateSplineAreaChartItem1, CreateStackedAreaChartItem1, CreateStackedSplineAreaChartItem1, CreateStepAreaChartItem1})
        CreateArea3DChartItem1.Caption = "Área 3D"
        CreateArea3DChartItem1.Description = resources.GetString("CreateArea3DChartItem1.Description")
        CreateArea3DChartItem1.Hint = resources.GetString("CreateArea3DChartItem1.Hint")
        CreateFullStackedArea3DChartItem1.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem1.Description = resources.GetString("CreateFullStackedArea3DChartItem1.Description")
        CreateFullStackedArea3DChartItem1.Hint = resources.GetString("CreateFullStackedArea3DChartItem1.Hint")
        CreateFullStackedSplineArea3DChartItem1.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem1.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lín" & _
            "ea a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem1.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lín" & _
            "ea a través de cada punto de los datos."
        CreateSplineArea3DChartItem1.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem1.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los pun" & _
            "tos de cada serie."
        CreateSplineArea3DChartItem1.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los pun" & _
            "tos de cada serie."
        CreateStackedArea3DChartItem1.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem1.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de dato" & _
            "s se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem1.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de dato" & _
            "s se agrega con los valores de datos subyacentes."
        CreateStackedSplineArea3DChartItem1.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem1.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a t" & _
            "ravés de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem1.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a t" & _
            "ravés de cada punto en una serie ."
        CreateStepArea3DChartItem1.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem1.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la m" & _
            "isma serie"
        CreateStepArea3DChartItem1.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la m" & _
            "isma serie"
        ChartControlCommandGalleryItemGroup3DArea1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem1, CreateFullStackedArea3DChartItem1, CreateFullStackedSplineArea3DChartItem1, CreateSplineArea3DChartItem1, CreateStackedArea3DChartItem1, CreateStackedSplineArea3DChartItem1, CreateStepArea3DChartItem1})
        Me.CommandBarGalleryDropDown28.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DArea1, ChartControlCommandGalleryItemGroup3DArea1})
        Me.CommandBarGalleryDropDown28.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown28.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown28.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown28.Manager = Nothing
        Me.CommandBarGalleryDropDown28.Name = "CommandBarGalleryDropDown28"
        '
        'GridControl1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.GridControl1, 2)
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 92)
        Me.GridControl1.MainView = Me.dgv
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl1.Name = "GridControl1"
        Me.TableLayoutPanel1.SetRowSpan(Me.GridControl1, 3)
        Me.GridControl1.Size = New System.Drawing.Size(1086, 356)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgv})
        '
        'dgv
        '
        Me.dgv.GridControl = Me.GridControl1
        Me.dgv.Name = "dgv"
        Me.dgv.OptionsView.ShowFooter = True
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
        CreateFunnelChartItem1.Description = resources.GetString("CreateFunnelChartItem1.Description")
        CreateFunnelChartItem1.Hint = resources.GetString("CreateFunnelChartItem1.Hint")
        CreateFunnel3DChartItem1.Caption = "Embudo 3D"
        CreateFunnel3DChartItem1.Description = resources.GetString("CreateFunnel3DChartItem1.Description")
        CreateFunnel3DChartItem1.Hint = resources.GetString("CreateFunnel3DChartItem1.Hint")
        ChartControlCommandGalleryItemGroupFunnel1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem1, CreateFunnel3DChartItem1})
        CreateStockChartItem1.Caption = "Stock"
        CreateStockChartItem1.Description = resources.GetString("CreateStockChartItem1.Description")
        CreateStockChartItem1.Hint = resources.GetString("CreateStockChartItem1.Hint")
        CreateCandleStickChartItem1.Caption = "Vela"
        CreateCandleStickChartItem1.Description = resources.GetString("CreateCandleStickChartItem1.Description")
        CreateCandleStickChartItem1.Hint = resources.GetString("CreateCandleStickChartItem1.Hint")
        ChartControlCommandGalleryItemGroupFinancial1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem1, CreateCandleStickChartItem1})
        CreateRadarPointChartItem1.Caption = "Punto Radar"
        CreateRadarPointChartItem1.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una reji" & _
            "lla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem1.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una reji" & _
            "lla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarLineChartItem1.Caption = "Línea Radar"
        CreateRadarLineChartItem1.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos " & _
            "de argumentos en una rejilla circular que contiene múltiples ejes donde se traza" & _
            "ran sus datos."
        CreateRadarLineChartItem1.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos puntos " & _
            "de argumentos en una rejilla circular que contiene múltiples ejes donde se traza" & _
            "ran sus datos."
        CreateRadarAreaChartItem1.Caption = "Área Radar"
        CreateRadarAreaChartItem1.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múltip" & _
            "les ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem1.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múltip" & _
            "les ejes, a través de los cuales se tramará los puntos."
        ChartControlCommandGalleryItemGroupRadar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem1, CreateRadarLineChartItem1, CreateRadarAreaChartItem1})
        CreatePolarPointChartItem1.Caption = "Punto Polar"
        CreatePolarPointChartItem1.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los án" & _
            "gulos."
        CreatePolarPointChartItem1.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los án" & _
            "gulos."
        CreatePolarLineChartItem1.Caption = "Línea Polar"
        CreatePolarLineChartItem1.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos" & _
            " de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem1.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos" & _
            " de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem1.Caption = "Área Polar"
        CreatePolarAreaChartItem1.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem1.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        ChartControlCommandGalleryItemGroupPolar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem1, CreatePolarLineChartItem1, CreatePolarAreaChartItem1})
        CreateRangeBarChartItem1.Caption = "Rango de Columnas"
        CreateRangeBarChartItem1.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _
            "resenta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem1.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _
            "resenta un rango de datos para cada valor de argumento."
        CreateSideBySideRangeBarChartItem1.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem1.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada " & _
            "columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem1.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada " & _
            "columna representa un rango de datos con dos valores cada uno."
        CreateRangeAreaChartItem1.Caption = "Área de Rango"
        CreateRangeAreaChartItem1.Description = resources.GetString("CreateRangeAreaChartItem1.Description")
        CreateRangeAreaChartItem1.Hint = resources.GetString("CreateRangeAreaChartItem1.Hint")
        CreateRangeArea3DChartItem1.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem1.Description = resources.GetString("CreateRangeArea3DChartItem1.Description")
        CreateRangeArea3DChartItem1.Hint = resources.GetString("CreateRangeArea3DChartItem1.Hint")
        ChartControlCommandGalleryItemGroupRange1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem1, CreateSideBySideRangeBarChartItem1, CreateRangeAreaChartItem1, CreateRangeArea3DChartItem1})
        CreateGanttChartItem1.Caption = "Gantt"
        CreateGanttChartItem1.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem1.Hint = "Trazar distintas actividades durante el mismo periodo."
        CreateSideBySideGanttChartItem1.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem1.Description = resources.GetString("CreateSideBySideGanttChartItem1.Description")
        CreateSideBySideGanttChartItem1.Hint = resources.GetString("CreateSideBySideGanttChartItem1.Hint")
        ChartControlCommandGalleryItemGroupGantt1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem1, CreateSideBySideGanttChartItem1})
        Me.CommandBarGalleryDropDown29.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint1, ChartControlCommandGalleryItemGroupFunnel1, ChartControlCommandGalleryItemGroupFinancial1, ChartControlCommandGalleryItemGroupRadar1, ChartControlCommandGalleryItemGroupPolar1, ChartControlCommandGalleryItemGroupRange1, ChartControlCommandGalleryItemGroupGantt1})
        Me.CommandBarGalleryDropDown29.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown29.Gallery.RowCount = 7
        Me.CommandBarGalleryDropDown29.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown29.Manager = Nothing
        Me.CommandBarGalleryDropDown29.Name = "CommandBarGalleryDropDown29"
        '
        'CommandBarGalleryDropDown27
        '
        Me.CommandBarGalleryDropDown27.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown27.Gallery.ColumnCount = 3
        CreateRotatedBarChartItem1.Caption = "Barras"
        CreateRotatedBarChartItem1.Description = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de ba" & _
            "rras son los mejores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateRotatedBarChartItem1.Hint = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de ba" & _
            "rras son los mejores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateRotatedFullStackedBarChartItem1.Caption = "Barras Apiladas al 100%"
        CreateRotatedFullStackedBarChartItem1.Description = resources.GetString("CreateRotatedFullStackedBarChartItem1.Description")
        CreateRotatedFullStackedBarChartItem1.Hint = resources.GetString("CreateRotatedFullStackedBarChartItem1.Hint")
        CreateRotatedSideBySideFullStackedBarChartItem1.Caption = "Barras Apiladas y Agrupadas 100%"
        CreateRotatedSideBySideFullStackedBarChartItem1.Description = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, p" & _
            "ara poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideFullStackedBarChartItem1.Hint = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, p" & _
            "ara poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideStackedBarChartItem1.Caption = "Barras Apiladas y Agrupadas"
        CreateRotatedSideBySideStackedBarChartItem1.Description = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para po" & _
            "der apilar las barras y agruparlos en el mismo eje."
        CreateRotatedSideBySideStackedBarChartItem1.Hint = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para po" & _
            "der apilar las barras y agruparlos en el mismo eje."
        CreateRotatedStackedBarChartItem1.Caption = "Barras Apiladas"
        CreateRotatedStackedBarChartItem1.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
            "n el formato de rectángulos horizontales."
        CreateRotatedStackedBarChartItem1.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
            "n el formato de rectángulos horizontales."
        ChartControlCommandGalleryItemGroup2DBar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem1, CreateRotatedFullStackedBarChartItem1, CreateRotatedSideBySideFullStackedBarChartItem1, CreateRotatedSideBySideStackedBarChartItem1, CreateRotatedStackedBarChartItem1})
        Me.CommandBarGalleryDropDown27.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DBar1})
        Me.CommandBarGalleryDropDown27.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown27.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown27.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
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
        Me.CommandBarGalleryDropDown30.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Top
        SkinPaddingEdges1.Bottom = -3
        SkinPaddingEdges1.Top = -3
        Me.CommandBarGalleryDropDown30.Gallery.ItemImagePadding = SkinPaddingEdges1
        SkinPaddingEdges2.Bottom = -3
        SkinPaddingEdges2.Top = -3
        Me.CommandBarGalleryDropDown30.Gallery.ItemTextPadding = SkinPaddingEdges2
        Me.CommandBarGalleryDropDown30.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown30.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown30.Gallery.ShowItemText = True
        Me.CommandBarGalleryDropDown30.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown30.Manager = Nothing
        Me.CommandBarGalleryDropDown30.Name = "CommandBarGalleryDropDown30"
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
        Me.CommandBarGalleryDropDown19.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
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
        Me.CommandBarGalleryDropDown31.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown31.Manager = Nothing
        Me.CommandBarGalleryDropDown31.Name = "CommandBarGalleryDropDown31"
        '
        'CommandBarGalleryDropDown26
        '
        Me.CommandBarGalleryDropDown26.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown26.Gallery.ColumnCount = 2
        CreatePieChartItem2.Caption = "Tarta"
        CreatePieChartItem2.Description = resources.GetString("CreatePieChartItem2.Description")
        CreatePieChartItem2.Hint = resources.GetString("CreatePieChartItem2.Hint")
        CreateDoughnutChartItem2.Caption = "Donut"
        CreateDoughnutChartItem2.Description = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pe" & _
            "ro permite múltiples series."
        CreateDoughnutChartItem2.Hint = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pe" & _
            "ro permite múltiples series."
        ChartControlCommandGalleryItemGroup2DPie2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem2, CreateDoughnutChartItem2})
        CreatePie3DChartItem2.Caption = "Tarta en 3D"
        CreatePie3DChartItem2.Description = "Mostrar la contribución de cada punto sobre un total."
        CreatePie3DChartItem2.Hint = "Mostrar la contribución de cada punto sobre un total."
        CreateDoughnut3DChartItem2.Caption = "Donut en 3D"
        CreateDoughnut3DChartItem2.Description = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el format" & _
            "o de tarta, pero con un agujero en medio."
        CreateDoughnut3DChartItem2.Hint = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el format" & _
            "o de tarta, pero con un agujero en medio."
        ChartControlCommandGalleryItemGroup3DPie2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem2, CreateDoughnut3DChartItem2})
        Me.CommandBarGalleryDropDown26.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DPie2, ChartControlCommandGalleryItemGroup3DPie2})
        Me.CommandBarGalleryDropDown26.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown26.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown26.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
