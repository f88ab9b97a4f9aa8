Partial Class frmDeliveryAsignacion
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim GalleryItemGroup3 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim GalleryItemGroup4 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDeliveryAsignacion))
        Dim CreateFullStackedArea3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim GalleryItemGroup11 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim CreatePieChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim CreateDoughnutChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim GalleryItemGroup22 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim CreatePie3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim CreateDoughnut3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        Dim GalleryItemGroup1 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
        Dim CreateRotatedBarChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
        Dim CreateRotatedFullStackedBarChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
        Dim CreateRotatedSideBySideFullStackedBarChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
        Dim CreateRotatedSideBySideStackedBarChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
        Dim CreateRotatedStackedBarChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
        Dim GalleryItemGroup10 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn()
        Dim CreateBarChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateBarChartItem()
        Dim CreateFullStackedBarChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem()
        Dim CreateSideBySideFullStackedBarChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem()
        Dim CreateSideBySideStackedBarChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem()
        Dim CreateStackedBarChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem()
        Dim GalleryItemGroup20 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn()
        Dim CreateBar3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem()
        Dim CreateFullStackedBar3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem()
        Dim CreateManhattanBarChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem()
        Dim CreateSideBySideFullStackedBar3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem()
        Dim CreateSideBySideStackedBar3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem()
        Dim CreateStackedBar3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem()
        Dim GalleryItemGroup16 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn()
        Dim CreateCylinderBar3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem()
        Dim CreateCylinderFullStackedBar3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem()
        Dim CreateCylinderManhattanBarChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem()
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem()
        Dim CreateCylinderSideBySideStackedBar3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem()
        Dim CreateCylinderStackedBar3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem()
        Dim GalleryItemGroup15 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn()
        Dim CreateConeBar3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem()
        Dim CreateConeFullStackedBar3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem()
        Dim CreateConeManhattanBarChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem()
        Dim CreateConeSideBySideFullStackedBar3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem()
        Dim CreateConeSideBySideStackedBar3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem()
        Dim CreateConeStackedBar3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem()
        Dim GalleryItemGroup9 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn()
        Dim CreatePyramidBar3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem()
        Dim CreatePyramidFullStackedBar3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem()
        Dim CreatePyramidManhattanBarChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem()
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem()
        Dim CreatePyramidSideBySideStackedBar3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem()
        Dim CreatePyramidStackedBar3DChartItem3 As DevExpress.XtraBars.Ribbon.GalleryItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem()
        Me.CommandBarGalleryDropDown28 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown11 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown27 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown9 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown10 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.btnActualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.dgvPendiente = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.dgvAsignados = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cbxDelivery = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cbxServicio = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnAsignar = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnLiberar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnImprimir = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnCerrar = New DevExpress.XtraEditors.SimpleButton()
        Me.CommandBarGalleryDropDown12 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown26 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown18 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown25 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown24 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown17 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown31 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown19 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown30 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown20 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown2 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown29 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown21 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown14 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown16 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown23 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown13 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown1 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown22 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown6 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown15 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown4 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown7 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown5 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown3 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown8 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lklClasificacion1 = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.HyperLinkEdit1 = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.lblRegistros = New DevExpress.XtraEditors.LabelControl()
        Me.lblCosto = New DevExpress.XtraEditors.LabelControl()
        CType(Me.CommandBarGalleryDropDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPendiente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvAsignados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.cbxDelivery.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxServicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        CType(Me.CommandBarGalleryDropDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel4.SuspendLayout()
        CType(Me.lklClasificacion1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HyperLinkEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CommandBarGalleryDropDown28
        '
        CType(Me.CommandBarGalleryDropDown28.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).AllowFilter = False
        Me.CommandBarGalleryDropDown28.Gallery.ColumnCount = 4
        CreateAreaChartItem3.Caption = "Área"
        CreateAreaChartItem3.Description = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las diferencias entre distintos conjuntos " & _
            "de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateAreaChartItem3.Hint = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráf" & _
            "icos de área resaltan las diferencias entre distintos conjuntos de datos durante " & _
            "un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem3.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem3.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de ca" & _
            "tegorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para" & _
            " resaltar la tendencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem3.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de ca" & _
            "tegorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para" & _
            " resaltar la tendencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedSplineAreaChartItem3.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem3.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem3.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        CreateSplineAreaChartItem3.Caption = "Contorno Área"
        CreateSplineAreaChartItem3.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada" & _
            " punto en una serie ."
        CreateSplineAreaChartItem3.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada" & _
            " punto en una serie ."
        CreateStackedAreaChartItem3.Caption = "Área de Contorno"
        CreateStackedAreaChartItem3.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las cat" & _
            "egorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar l" & _
            "as tendencias en los totales a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedAreaChartItem3.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las cat" & _
            "egorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar l" & _
            "as tendencias en los totales a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedSplineAreaChartItem3.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem3.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través " & _
            "de cada punto en una serie ."
        CreateStackedSplineAreaChartItem3.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través " & _
            "de cada punto en una serie ."
        CreateStepAreaChartItem3.Caption = "Área de Escalón"
        CreateStepAreaChartItem3.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la mis" & _
            "ma serie"
        CreateStepAreaChartItem3.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la mis" & _
            "ma serie"
        GalleryItemGroup3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem3, CreateFullStackedAreaChartItem3, CreateFullStackedSplineAreaChartItem3, CreateSplineAreaChartItem3, CreateStackedAreaChartItem3, CreateStackedSplineAreaChartItem3, CreateStepAreaChartItem3})
        CreateArea3DChartItem3.Caption = "Área 3D"
        CreateArea3DChartItem3.Description = resources.GetString("CreateArea3DChartItem45.Description")
        CreateArea3DChartItem3.Hint = resources.GetString("CreateArea3DChartItem45.Hint")
        CreateFullStackedArea3DChartItem3.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem3.Description = resources.GetString("CreateFullStackedArea3DChartItem45.Description")
        CreateFullStackedArea3DChartItem3.Hint = resources.GetString("CreateFullStackedArea3DChartItem45.Hint")
        CreateFullStackedSplineArea3DChartItem3.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem3.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lí" & _
            "nea a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem3.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lí" & _
            "nea a través de cada punto de los datos."
        CreateSplineArea3DChartItem3.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem3.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los puntos" & _
            " de cada serie."
        CreateSplineArea3DChartItem3.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los puntos" & _
            " de cada serie."
        CreateStackedArea3DChartItem3.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem3.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos" & _
            " se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem3.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos" & _
            " se agrega con los valores de datos subyacentes."
        CreateStackedSplineArea3DChartItem3.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem3.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem3.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        CreateStepArea3DChartItem3.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem3.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mism" & _
            "a serie"
        CreateStepArea3DChartItem3.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mism" & _
            "a serie"
        GalleryItemGroup4.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem3, CreateFullStackedArea3DChartItem3, CreateFullStackedSplineArea3DChartItem3, CreateSplineArea3DChartItem3, CreateStackedArea3DChartItem3, CreateStackedSplineArea3DChartItem3, CreateStepArea3DChartItem3})
        Me.CommandBarGalleryDropDown28.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup3, GalleryItemGroup4})
        Me.CommandBarGalleryDropDown28.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown28.Gallery.RowCount = 4
        CType(Me.CommandBarGalleryDropDown28.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.[False]
        Me.CommandBarGalleryDropDown28.Manager = Nothing
        Me.CommandBarGalleryDropDown28.Name = "CommandBarGalleryDropDown28"
        '
        'CommandBarGalleryDropDown11
        '
        CType(Me.CommandBarGalleryDropDown11.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).AllowFilter = False
        Me.CommandBarGalleryDropDown11.Gallery.ColumnCount = 2
        CreatePieChartItem3.Caption = "Tarta"
        CreatePieChartItem3.Description = resources.GetString("CreatePieChartItem45.Description")
        CreatePieChartItem3.Hint = resources.GetString("CreatePieChartItem45.Hint")
        CreateDoughnutChartItem3.Caption = "Donut"
        CreateDoughnutChartItem3.Description = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pero " & _
            "permite múltiples series."
        CreateDoughnutChartItem3.Hint = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pero " & _
            "permite múltiples series."
        GalleryItemGroup11.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem3, CreateDoughnutChartItem3})
        CreatePie3DChartItem3.Caption = "Tarta en 3D"
        CreatePie3DChartItem3.Description = "Mostrar la contribución de cada punto sobre un total."
        CreatePie3DChartItem3.Hint = "Mostrar la contribución de cada punto sobre un total."
        CreateDoughnut3DChartItem3.Caption = "Donut en 3D"
        CreateDoughnut3DChartItem3.Description = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el formato" & _
            " de tarta, pero con un agujero en medio."
        CreateDoughnut3DChartItem3.Hint = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el formato" & _
            " de tarta, pero con un agujero en medio."
        GalleryItemGroup22.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem3, CreateDoughnut3DChartItem3})
        Me.CommandBarGalleryDropDown11.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup11, GalleryItemGroup22})
        Me.CommandBarGalleryDropDown11.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown11.Gallery.RowCount = 2
        CType(Me.CommandBarGalleryDropDown11.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.[False]
        Me.CommandBarGalleryDropDown11.Manager = Nothing
        Me.CommandBarGalleryDropDown11.Name = "CommandBarGalleryDropDown11"
        '
        'CommandBarGalleryDropDown27
        '
        CType(Me.CommandBarGalleryDropDown27.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).AllowFilter = False
        Me.CommandBarGalleryDropDown27.Gallery.ColumnCount = 3
        CreateRotatedBarChartItem3.Caption = "Barras"
        CreateRotatedBarChartItem3.Description = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras son los mejores gráficos para comparar mú" & _
            "ltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateRotatedBarChartItem3.Hint = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico" & _
            " de barras son los mejores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateRotatedFullStackedBarChartItem3.Caption = "Barras Apiladas al 100%"
        CreateRotatedFullStackedBarChartItem3.Description = resources.GetString("CreateRotatedFullStackedBarChartItem45.Description")
        CreateRotatedFullStackedBarChartItem3.Hint = resources.GetString("CreateRotatedFullStackedBarChartItem45.Hint")
        CreateRotatedSideBySideFullStackedBarChartItem3.Caption = "Barras Apiladas y Agrupadas 100%"
        CreateRotatedSideBySideFullStackedBarChartItem3.Description = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, p" & _
            "ara poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideFullStackedBarChartItem3.Hint = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, p" & _
            "ara poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideStackedBarChartItem3.Caption = "Barras Apiladas y Agrupadas"
        CreateRotatedSideBySideStackedBarChartItem3.Description = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para p" & _
            "oder apilar las barras y agruparlos en el mismo eje."
        CreateRotatedSideBySideStackedBarChartItem3.Hint = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para p" & _
            "oder apilar las barras y agruparlos en el mismo eje."
        CreateRotatedStackedBarChartItem3.Caption = "Barras Apiladas"
        CreateRotatedStackedBarChartItem3.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar c" & _
            "on el formato de rectángulos horizontales."
        CreateRotatedStackedBarChartItem3.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar c" & _
            "on el formato de rectángulos horizontales."
        GalleryItemGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem3, CreateRotatedFullStackedBarChartItem3, CreateRotatedSideBySideFullStackedBarChartItem3, CreateRotatedSideBySideStackedBarChartItem3, CreateRotatedStackedBarChartItem3})
        Me.CommandBarGalleryDropDown27.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup1})
        Me.CommandBarGalleryDropDown27.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown27.Gallery.RowCount = 2
        CType(Me.CommandBarGalleryDropDown27.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.[False]
        Me.CommandBarGalleryDropDown27.Manager = Nothing
        Me.CommandBarGalleryDropDown27.Name = "CommandBarGalleryDropDown27"
        '
        'CommandBarGalleryDropDown9
        '
        CType(Me.CommandBarGalleryDropDown9.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).AllowFilter = False
        Me.CommandBarGalleryDropDown9.Gallery.ColumnCount = 4
        CreateBarChartItem3.Caption = "Columnas Agrupadas"
        CreateBarChartItem3.Description = resources.GetString("CreateBarChartItem45.Description")
        CreateBarChartItem3.Hint = resources.GetString("CreateBarChartItem45.Hint")
        CreateFullStackedBarChartItem3.Caption = "Columnas Apiladas 100%"
        CreateFullStackedBarChartItem3.Description = "Compara el porcentaje que cada valor aporta al total a través de las categorías usa" & _
            "ndo rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea " & _
            "para resaltar la proporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedBarChartItem3.Hint = "Compara el porcentaje que cada valor aporta al total a través de las categorías usa" & _
            "ndo rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea " & _
            "para resaltar la proporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateSideBySideFullStackedBarChartItem3.Caption = "Columnas Apiladas y Agrupadas 100%"
        CreateSideBySideFullStackedBarChartItem3.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, para" & _
            " poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBarChartItem3.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, para" & _
            " poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBarChartItem3.Caption = "Columnas Apiladas Agrupadas"
        CreateSideBySideStackedBarChartItem3.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, para" & _
            " poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBarChartItem3.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, para" & _
            " poder apilar las columnas y agruparlas en el mismo eje."
        CreateStackedBarChartItem3.Caption = "Columnas Apiladas"
        CreateStackedBarChartItem3.Description = "Comparar la contribución de cada valor a través de todas las categorías usando rectá" & _
            "ngulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para r" & _
            "esaltar el total de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedBarChartItem3.Hint = "Comparar la contribución de cada valor a través de todas las categorías usando rectá" & _
            "ngulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para r" & _
            "esaltar el total de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        GalleryItemGroup10.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem3, CreateFullStackedBarChartItem3, CreateSideBySideFullStackedBarChartItem3, CreateSideBySideStackedBarChartItem3, CreateStackedBarChartItem3})
        CreateBar3DChartItem3.Caption = "Columnas Agrupadas 3D"
        CreateBar3DChartItem3.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
            "olumnas agrupadas en 3D."
        CreateBar3DChartItem3.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
            "olumnas agrupadas en 3D."
        CreateFullStackedBar3DChartItem3.Caption = "Columnas Apiladas  3D 100%"
        CreateFullStackedBar3DChartItem3.Description = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con " & _
            "el formato de columnas apiladas en 3D."
        CreateFullStackedBar3DChartItem3.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con " & _
            "el formato de columnas apiladas en 3D."
        CreateManhattanBarChartItem3.Caption = "Columnas 3D"
        CreateManhattanBarChartItem3.Description = "Compara los valores a través de todas las categorías y a través de las series en los" & _
            " tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando la" & _
            "s categoría y las series tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateManhattanBarChartItem3.Hint = "Compara los valores a través de todas las categorías y a través de las series en los" & _
            " tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando la" & _
            "s categoría y las series tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateSideBySideFullStackedBar3DChartItem3.Caption = "Columnas Apiladas y Agrupadas 100% en 3D"
        CreateSideBySideFullStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, para" & _
            " poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, para" & _
            " poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBar3DChartItem3.Caption = "Columnas Apiladas Agrupadas en 3D"
        CreateSideBySideStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, para" & _
            " poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, para" & _
            " poder apilar las columnas y agruparlas en el mismo eje."
        CreateStackedBar3DChartItem3.Caption = "Columnas Apiladas en 3D"
        CreateStackedBar3DChartItem3.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
            "n el formato de columnas apiladas en 3D."
        CreateStackedBar3DChartItem3.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
            "n el formato de columnas apiladas en 3D."
        GalleryItemGroup20.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem3, CreateFullStackedBar3DChartItem3, CreateManhattanBarChartItem3, CreateSideBySideFullStackedBar3DChartItem3, CreateSideBySideStackedBar3DChartItem3, CreateStackedBar3DChartItem3})
        CreateCylinderBar3DChartItem3.Caption = "Cilindros Agrupados"
        CreateCylinderBar3DChartItem3.Description = "Comparar valores a través de las categorías."
        CreateCylinderBar3DChartItem3.Hint = "Comparar valores a través de las categorías."
        CreateCylinderFullStackedBar3DChartItem3.Caption = "Cilindros Apilados 100%"
        CreateCylinderFullStackedBar3DChartItem3.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateCylinderFullStackedBar3DChartItem3.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateCylinderManhattanBarChartItem3.Caption = "Cilindro 3D"
        CreateCylinderManhattanBarChartItem3.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de ci" & _
            "lindros con 3 ejes."
        CreateCylinderManhattanBarChartItem3.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de ci" & _
            "lindros con 3 ejes."
        CreateCylinderSideBySideFullStackedBar3DChartItem3.Caption = "Cilindros Apilados y Agrupados 100%"
        CreateCylinderSideBySideFullStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, p" & _
            "ara poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideFullStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, p" & _
            "ara poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideStackedBar3DChartItem3.Caption = "Cilindros Apilados y Agrupados"
        CreateCylinderSideBySideStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, p" & _
            "ara poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, p" & _
            "ara poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderStackedBar3DChartItem3.Caption = "Cilindros Apilados"
        CreateCylinderStackedBar3DChartItem3.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateCylinderStackedBar3DChartItem3.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        GalleryItemGroup16.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem3, CreateCylinderFullStackedBar3DChartItem3, CreateCylinderManhattanBarChartItem3, CreateCylinderSideBySideFullStackedBar3DChartItem3, CreateCylinderSideBySideStackedBar3DChartItem3, CreateCylinderStackedBar3DChartItem3})
        CreateConeBar3DChartItem3.Caption = "Conos Agrupados"
        CreateConeBar3DChartItem3.Description = "Comparar valores a través de las categorías."
        CreateConeBar3DChartItem3.Hint = "Comparar valores a través de las categorías."
        CreateConeFullStackedBar3DChartItem3.Caption = "Conos Apilados 100%"
        CreateConeFullStackedBar3DChartItem3.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateConeFullStackedBar3DChartItem3.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateConeManhattanBarChartItem3.Caption = "Cono 3D"
        CreateConeManhattanBarChartItem3.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de co" & _
            "nos con 3 ejes."
        CreateConeManhattanBarChartItem3.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de co" & _
            "nos con 3 ejes."
        CreateConeSideBySideFullStackedBar3DChartItem3.Caption = "Conos Apilados y Agrupados 100%"
        CreateConeSideBySideFullStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pod" & _
            "er apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideFullStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pod" & _
            "er apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideStackedBar3DChartItem3.Caption = "Conos Apilados y Agrupados"
        CreateConeSideBySideStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pod" & _
            "er apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pod" & _
            "er apilar los conos y agruparlos en el mismo eje."
        CreateConeStackedBar3DChartItem3.Caption = "Conos Apilados"
        CreateConeStackedBar3DChartItem3.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateConeStackedBar3DChartItem3.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        GalleryItemGroup15.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem3, CreateConeFullStackedBar3DChartItem3, CreateConeManhattanBarChartItem3, CreateConeSideBySideFullStackedBar3DChartItem3, CreateConeSideBySideStackedBar3DChartItem3, CreateConeStackedBar3DChartItem3})
        CreatePyramidBar3DChartItem3.Caption = "Pirámide Agrupado"
        CreatePyramidBar3DChartItem3.Description = "Comparar valores a través de las categorías."
        CreatePyramidBar3DChartItem3.Hint = "Comparar valores a través de las categorías."
        CreatePyramidFullStackedBar3DChartItem3.Caption = "Pirámides Apilados 100%"
        CreatePyramidFullStackedBar3DChartItem3.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreatePyramidFullStackedBar3DChartItem3.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreatePyramidManhattanBarChartItem3.Caption = "Pirámide en 3D"
        CreatePyramidManhattanBarChartItem3.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de pi" & _
            "rámides con 3 ejes."
        CreatePyramidManhattanBarChartItem3.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de pi" & _
            "rámides con 3 ejes."
        CreatePyramidSideBySideFullStackedBar3DChartItem3.Caption = "Pirámides Apilados y Agrupados 100%"
        CreatePyramidSideBySideFullStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, " & _
            "para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideFullStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, " & _
            "para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideStackedBar3DChartItem3.Caption = "Pirámides Apilados y Agrupados"
        CreatePyramidSideBySideStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, " & _
            "para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, " & _
            "para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidStackedBar3DChartItem3.Caption = "Pirámide Apilada"
        CreatePyramidStackedBar3DChartItem3.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreatePyramidStackedBar3DChartItem3.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        GalleryItemGroup9.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem3, CreatePyramidFullStackedBar3DChartItem3, CreatePyramidManhattanBarChartItem3, CreatePyramidSideBySideFullStackedBar3DChartItem3, CreatePyramidSideBySideStackedBar3DChartItem3, CreatePyramidStackedBar3DChartItem3})
        Me.CommandBarGalleryDropDown9.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup10, GalleryItemGroup20, GalleryItemGroup16, GalleryItemGroup15, GalleryItemGroup9})
        Me.CommandBarGalleryDropDown9.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown9.Gallery.RowCount = 10
        CType(Me.CommandBarGalleryDropDown9.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.[False]
        Me.CommandBarGalleryDropDown9.Manager = Nothing
        Me.CommandBarGalleryDropDown9.Name = "CommandBarGalleryDropDown9"
        '
        'CommandBarGalleryDropDown10
        '
        CType(Me.CommandBarGalleryDropDown10.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).AllowFilter = False
        Me.CommandBarGalleryDropDown10.Gallery.ColumnCount = 3
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
