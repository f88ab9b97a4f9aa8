Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraCharts
Imports Newtonsoft.Json

Partial Public Class ocxListaPrecioProducto
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxListaPrecioProducto))
        Dim commandGalleryItemGroupPoint1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim createPointChartItem1 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim createBubbleChartItem1 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim commandGalleryItemGroupFunnel1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim createFunnelChartItem1 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim createFunnel3DChartItem1 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim commandGalleryItemGroupFinancial1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim createStockChartItem1 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim createCandleStickChartItem1 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim commandGalleryItemGroupRadar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim createRadarPointChartItem1 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim createRadarLineChartItem1 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim createRadarAreaChartItem1 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim commandGalleryItemGroupPolar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim createPolarPointChartItem1 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim createPolarLineChartItem1 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim createPolarAreaChartItem1 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim commandGalleryItemGroupRange1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim createRangeBarChartItem1 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim createSideBySideRangeBarChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim createRangeAreaChartItem1 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim createRangeArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim commandGalleryItemGroupGantt1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim createGanttChartItem1 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim createSideBySideGanttChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        Dim commandGalleryItemGroup2DBar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
        Dim createRotatedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
        Dim createRotatedFullStackedBarChartItem2 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
        Dim createRotatedSideBySideFullStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
        Dim createRotatedSideBySideStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
        Dim createRotatedStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
        Dim skinPaddingEdges7 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim skinPaddingEdges8 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim commandGalleryItemGroup2DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim createPieChartItem1 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim createDoughnutChartItem1 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim commandGalleryItemGroup3DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim createPie3DChartItem1 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim createDoughnut3DChartItem1 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        Dim commandGalleryItemGroupPoint3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim createPointChartItem5 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim createBubbleChartItem3 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim commandGalleryItemGroupFunnel3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim createFunnelChartItem3 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim createFunnel3DChartItem3 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim commandGalleryItemGroupFinancial3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim createStockChartItem3 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim createCandleStickChartItem3 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim commandGalleryItemGroupRadar3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim createRadarPointChartItem5 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim createRadarLineChartItem3 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim createRadarAreaChartItem3 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim commandGalleryItemGroupPolar3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim createPolarPointChartItem5 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim createPolarLineChartItem3 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim createPolarAreaChartItem3 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim commandGalleryItemGroupRange3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim createRangeBarChartItem5 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim createSideBySideRangeBarChartItem3 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim createRangeAreaChartItem3 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim createRangeArea3DChartItem3 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim commandGalleryItemGroupGantt3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim createGanttChartItem3 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim createSideBySideGanttChartItem3 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        Dim commandGalleryItemGroup2DColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn()
        Dim createBarChartItem1 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem()
        Dim createFullStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem()
        Dim createSideBySideFullStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem()
        Dim createSideBySideStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem()
        Dim createStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem()
        Dim commandGalleryItemGroup3DColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn()
        Dim createBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem()
        Dim createFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem()
        Dim createManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem()
        Dim createSideBySideFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem()
        Dim createSideBySideStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem()
        Dim createStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem()
        Dim commandGalleryItemGroupCylinderColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn()
        Dim createCylinderBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem()
        Dim createCylinderFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem()
        Dim createCylinderManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem()
        Dim createCylinderSideBySideFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem()
        Dim createCylinderSideBySideStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem()
        Dim createCylinderStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem()
        Dim commandGalleryItemGroupConeColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn()
        Dim createConeBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem()
        Dim createConeFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem()
        Dim createConeManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem()
        Dim createConeSideBySideFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem()
        Dim createConeSideBySideStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem()
        Dim createConeStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem()
        Dim commandGalleryItemGroupPyramidColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn()
        Dim createPyramidBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem()
        Dim createPyramidFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem()
        Dim createPyramidManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem()
        Dim createPyramidSideBySideFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem()
        Dim createPyramidSideBySideStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem()
        Dim createPyramidStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem()
        '
        'createPointChartItem1
        '
        DirectCast(createPointChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Puntos"
        DirectCast(createPointChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        DirectCast(createPointChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        '
        'createBubbleChartItem1
        '
        DirectCast(createBubbleChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Burbuja"
        DirectCast(createBubbleChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valore" & _
            "s en lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        DirectCast(createBubbleChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valore" & _
            "s en lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        '
        'commandGalleryItemGroupPoint1
        '
        commandGalleryItemGroupPoint1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createPointChartItem1, createBubbleChartItem1})
        '
        'createFunnelChartItem1
        '
        DirectCast(createFunnelChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Embudo"
        DirectCast(createFunnelChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Description = resources.GetString("CreateFunnelChartItem1.Description")
        DirectCast(createFunnelChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = resources.GetString("CreateFunnelChartItem1.Hint")
        '
        'createFunnel3DChartItem1
        '
        DirectCast(createFunnel3DChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Embudo 3D"
        DirectCast(createFunnel3DChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Description = resources.GetString("CreateFunnel3DChartItem1.Description")
        DirectCast(createFunnel3DChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = resources.GetString("CreateFunnel3DChartItem1.Hint")
        '
        'commandGalleryItemGroupFunnel1
        '
        commandGalleryItemGroupFunnel1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createFunnelChartItem1, createFunnel3DChartItem1})
        '
        'createStockChartItem1
        '
        DirectCast(createStockChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Stock"
        DirectCast(createStockChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Description = resources.GetString("CreateStockChartItem1.Description")
        DirectCast(createStockChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = resources.GetString("CreateStockChartItem1.Hint")
        '
        'createCandleStickChartItem1
        '
        DirectCast(createCandleStickChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Vela"
        DirectCast(createCandleStickChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Description = resources.GetString("CreateCandleStickChartItem1.Description")
        DirectCast(createCandleStickChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = resources.GetString("CreateCandleStickChartItem1.Hint")
        '
        'commandGalleryItemGroupFinancial1
        '
        commandGalleryItemGroupFinancial1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createStockChartItem1, createCandleStickChartItem1})
        '
        'createRadarPointChartItem1
        '
        DirectCast(createRadarPointChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Punto Radar"
        DirectCast(createRadarPointChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una" & _
            " rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        DirectCast(createRadarPointChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una" & _
            " rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        '
        'createRadarLineChartItem1
        '
        DirectCast(createRadarLineChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Línea Radar"
        DirectCast(createRadarLineChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Muestra tendencias para varias series y compara sus valores para los mismos pun" & _
            "tos de argumentos en una rejilla circular que contiene múltiples ejes donde se tr" & _
            "azaran sus datos."
        DirectCast(createRadarLineChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Muestra tendencias para varias series y compara sus valores para los mismos pun" & _
            "tos de argumentos en una rejilla circular que contiene múltiples ejes donde se tr" & _
            "azaran sus datos."
        '
        'createRadarAreaChartItem1
        '
        DirectCast(createRadarAreaChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Área Radar"
        DirectCast(createRadarAreaChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múl" & _
            "tiples ejes, a través de los cuales se tramará los puntos."
        DirectCast(createRadarAreaChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múl" & _
            "tiples ejes, a través de los cuales se tramará los puntos."
        '
        'commandGalleryItemGroupRadar1
        '
        commandGalleryItemGroupRadar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createRadarPointChartItem1, createRadarLineChartItem1, createRadarAreaChartItem1})
        '
        'createPolarPointChartItem1
        '
        DirectCast(createPolarPointChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Punto Polar"
        DirectCast(createPolarPointChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los " & _
            "ángulos."
        DirectCast(createPolarPointChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los " & _
            "ángulos."
        '
        'createPolarLineChartItem1
        '
        DirectCast(createPolarLineChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Línea Polar"
        DirectCast(createPolarLineChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos" & _
            " de argumentos en un gráfico circular basándose en los ángulos."
        DirectCast(createPolarLineChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos" & _
            " de argumentos en un gráfico circular basándose en los ángulos."
        '
        'createPolarAreaChartItem1
        '
        DirectCast(createPolarAreaChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Área Polar"
        DirectCast(createPolarAreaChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        DirectCast(createPolarAreaChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        '
        'commandGalleryItemGroupPolar1
        '
        commandGalleryItemGroupPolar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createPolarPointChartItem1, createPolarLineChartItem1, createPolarAreaChartItem1})
        '
        'createRangeBarChartItem1
        '
        DirectCast(createRangeBarChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Rango de Columnas"
        DirectCast(createRangeBarChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _
            "resenta un rango de datos para cada valor de argumento."
        DirectCast(createRangeBarChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _
            "resenta un rango de datos para cada valor de argumento."
        '
        'createSideBySideRangeBarChartItem1
        '
        DirectCast(createSideBySideRangeBarChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Columnas Agrupadas por Rango"
        DirectCast(createSideBySideRangeBarChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Ca" & _
            "da columna representa un rango de datos con dos valores cada uno."
        DirectCast(createSideBySideRangeBarChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Ca" & _
            "da columna representa un rango de datos con dos valores cada uno."
        '
        'createRangeAreaChartItem1
        '
        DirectCast(createRangeAreaChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Área de Rango"
        DirectCast(createRangeAreaChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Description = resources.GetString("CreateRangeAreaChartItem1.Description")
        DirectCast(createRangeAreaChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = resources.GetString("CreateRangeAreaChartItem1.Hint")
        '
        'createRangeArea3DChartItem1
        '
        DirectCast(createRangeArea3DChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Área de Rango en 3D"
        DirectCast(createRangeArea3DChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Description = resources.GetString("CreateRangeArea3DChartItem1.Description")
        DirectCast(createRangeArea3DChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = resources.GetString("CreateRangeArea3DChartItem1.Hint")
        '
        'commandGalleryItemGroupRange1
        '
        commandGalleryItemGroupRange1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createRangeBarChartItem1, createSideBySideRangeBarChartItem1, createRangeAreaChartItem1, createRangeArea3DChartItem1})
        '
        'createGanttChartItem1
        '
        DirectCast(createGanttChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Gantt"
        DirectCast(createGanttChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Trazar distintas actividades durante el mismo periodo."
        DirectCast(createGanttChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Trazar distintas actividades durante el mismo periodo."
        '
        'createSideBySideGanttChartItem1
        '
        DirectCast(createSideBySideGanttChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Gantt Agrupado"
        DirectCast(createSideBySideGanttChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Description = resources.GetString("CreateSideBySideGanttChartItem1.Description")
        DirectCast(createSideBySideGanttChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = resources.GetString("CreateSideBySideGanttChartItem1.Hint")
        '
        'commandGalleryItemGroupGantt1
        '
        commandGalleryItemGroupGantt1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createGanttChartItem1, createSideBySideGanttChartItem1})
        '
        'CommandBarGalleryDropDown29
        '
        Me.CommandBarGalleryDropDown29.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {commandGalleryItemGroupPoint1, commandGalleryItemGroupFunnel1, commandGalleryItemGroupFinancial1, commandGalleryItemGroupRadar1, commandGalleryItemGroupPolar1, commandGalleryItemGroupRange1, commandGalleryItemGroupGantt1})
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
        '
        'createRotatedBarChartItem1
        '
        DirectCast(createRotatedBarChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Barras"
        DirectCast(createRotatedBarChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras son los mejores gráficos para comparar múltiples va" & _
            "lores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        DirectCast(createRotatedBarChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras son los mejores gráficos para comparar múltiples va" & _
            "lores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'createRotatedFullStackedBarChartItem2
        '
        DirectCast(createRotatedFullStackedBarChartItem2, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Barras Apiladas al 100%"
        DirectCast(createRotatedFullStackedBarChartItem2, DevExpress.XtraBars.Ribbon.GalleryItem).Description = resources.GetString("CreateRotatedFullStackedBarChartItem2.Description")
        DirectCast(createRotatedFullStackedBarChartItem2, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = resources.GetString("CreateRotatedFullStackedBarChartItem2.Hint")
        '
        'createRotatedSideBySideFullStackedBarChartItem1
        '
        DirectCast(createRotatedSideBySideFullStackedBarChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Barras Apiladas y Agrupadas 100%"
        DirectCast(createRotatedSideBySideFullStackedBarChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas," & _
            " para poder apilar las barras y agruparlas en el mismo eje."
        DirectCast(createRotatedSideBySideFullStackedBarChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas," & _
            " para poder apilar las barras y agruparlas en el mismo eje."
        '
        'createRotatedSideBySideStackedBarChartItem1
        '
        DirectCast(createRotatedSideBySideStackedBarChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Barras Apiladas y Agrupadas"
        DirectCast(createRotatedSideBySideStackedBarChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para" & _
            " poder apilar las barras y agruparlos en el mismo eje."
        DirectCast(createRotatedSideBySideStackedBarChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para" & _
            " poder apilar las barras y agruparlos en el mismo eje."
        '
        'createRotatedStackedBarChartItem1
        '
        DirectCast(createRotatedStackedBarChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Barras Apiladas"
        DirectCast(createRotatedStackedBarChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar" & _
            " con el formato de rectángulos horizontales."
        DirectCast(createRotatedStackedBarChartItem1, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar" & _
            " con el formato de rectángulos horizontales."
        '
        'commandGalleryItemGroup2DBar1
        '
        commandGalleryItemGroup2DBar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createRotatedBarChartItem1, createRotatedFullStackedBarChartItem2, createRotatedSideBySideFullStackedBarChartItem1, createRotatedSideBySideStackedBarChartItem1, createRotatedStackedBarChartItem1})
        Me.CommandBarGalleryDropDown27.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {commandGalleryItemGroup2DBar1})
        Me.CommandBarGalleryDropDown27.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown27.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown27.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown27.Manager = Nothing
        Me.CommandBarGalleryDropDown27.Name = "CommandBarGalleryDropDown27"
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
        Me.CommandBarGalleryDropDown30.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze
        Me.CommandBarGalleryDropDown30.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Top
        skinPaddingEdges7.Bottom = -3
        skinPaddingEdges7.Top = -3
        Me.CommandBarGalleryDropDown30.Gallery.ItemImagePadding = skinPaddingEdges7
        skinPaddingEdges8.Bottom = -3
        skinPaddingEdges8.Top = -3
        Me.CommandBarGalleryDropDown30.Gallery.ItemTextPadding = skinPaddingEdges8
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
        '
        'commandGalleryItemGroup2DPie1
        '
        commandGalleryItemGroup2DPie1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createPieChartItem1, createDoughnutChartItem1})
        '
        'commandGalleryItemGroup3DPie1
        '
        commandGalleryItemGroup3DPie1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createPie3DChartItem1, createDoughnut3DChartItem1})
        Me.CommandBarGalleryDropDown19.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {commandGalleryItemGroup2DPie1, commandGalleryItemGroup3DPie1})
        Me.CommandBarGalleryDropDown19.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown19.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown19.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown19.Manager = Nothing
        Me.CommandBarGalleryDropDown19.Name = "CommandBarGalleryDropDown19"
        '
        'CommandBarGalleryDropDown14
        '
        Me.CommandBarGalleryDropDown14.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown14.Gallery.ColumnCount = 4
        '
        'createPointChartItem5
        '
        DirectCast(createPointChartItem5, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Puntos"
        DirectCast(createPointChartItem5, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        DirectCast(createPointChartItem5, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        '
        'createBubbleChartItem3
        '
        DirectCast(createBubbleChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Burbuja"
        DirectCast(createBubbleChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valore" & _
            "s en lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        DirectCast(createBubbleChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valore" & _
            "s en lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        '
        'commandGalleryItemGroupPoint3
        '
        commandGalleryItemGroupPoint3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createPointChartItem5, createBubbleChartItem3})
        '
        'createFunnelChartItem3
        '
        DirectCast(createFunnelChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Embudo"
        DirectCast(createFunnelChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Description = resources.GetString("CreateFunnelChartItem2.Description")
        DirectCast(createFunnelChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = resources.GetString("CreateFunnelChartItem2.Hint")
        '
        'createFunnel3DChartItem3
        '
        DirectCast(createFunnel3DChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Embudo 3D"
        DirectCast(createFunnel3DChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Description = resources.GetString("CreateFunnel3DChartItem2.Description")
        DirectCast(createFunnel3DChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = resources.GetString("CreateFunnel3DChartItem2.Hint")
        '
        'commandGalleryItemGroupFunnel3
        '
        commandGalleryItemGroupFunnel3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createFunnelChartItem3, createFunnel3DChartItem3})
        '
        'createStockChartItem3
        '
        DirectCast(createStockChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Stock"
        DirectCast(createStockChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Description = resources.GetString("CreateStockChartItem2.Description")
        DirectCast(createStockChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = resources.GetString("CreateStockChartItem2.Hint")
        '
        'createCandleStickChartItem3
        '
        DirectCast(createCandleStickChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Vela"
        DirectCast(createCandleStickChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Description = resources.GetString("CreateCandleStickChartItem2.Description")
        DirectCast(createCandleStickChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = resources.GetString("CreateCandleStickChartItem2.Hint")
        '
        'commandGalleryItemGroupFinancial3
        '
        commandGalleryItemGroupFinancial3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createStockChartItem3, createCandleStickChartItem3})
        '
        'createRadarPointChartItem5
        '
        DirectCast(createRadarPointChartItem5, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Punto Radar"
        DirectCast(createRadarPointChartItem5, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una" & _
            " rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        DirectCast(createRadarPointChartItem5, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una" & _
            " rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        '
        'createRadarLineChartItem3
        '
        DirectCast(createRadarLineChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Línea Radar"
        DirectCast(createRadarLineChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Muestra tendencias para varias series y compara sus valores para los mismos pun" & _
            "tos de argumentos en una rejilla circular que contiene múltiples ejes donde se tr" & _
            "azaran sus datos."
        DirectCast(createRadarLineChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Muestra tendencias para varias series y compara sus valores para los mismos pun" & _
            "tos de argumentos en una rejilla circular que contiene múltiples ejes donde se tr" & _
            "azaran sus datos."
        '
        'createRadarAreaChartItem3
        '
        DirectCast(createRadarAreaChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Área Radar"
        DirectCast(createRadarAreaChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múl" & _
            "tiples ejes, a través de los cuales se tramará los puntos."
        DirectCast(createRadarAreaChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múl" & _
            "tiples ejes, a través de los cuales se tramará los puntos."
        '
        'commandGalleryItemGroupRadar3
        '
        commandGalleryItemGroupRadar3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createRadarPointChartItem5, createRadarLineChartItem3, createRadarAreaChartItem3})
        '
        'createPolarPointChartItem5
        '
        DirectCast(createPolarPointChartItem5, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Punto Polar"
        DirectCast(createPolarPointChartItem5, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los " & _
            "ángulos."
        DirectCast(createPolarPointChartItem5, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los " & _
            "ángulos."
        '
        'createPolarLineChartItem3
        '
        DirectCast(createPolarLineChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Línea Polar"
        DirectCast(createPolarLineChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos" & _
            " de argumentos en un gráfico circular basándose en los ángulos."
        DirectCast(createPolarLineChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos" & _
            " de argumentos en un gráfico circular basándose en los ángulos."
        '
        'createPolarAreaChartItem3
        '
        DirectCast(createPolarAreaChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Área Polar"
        DirectCast(createPolarAreaChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        DirectCast(createPolarAreaChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        '
        'commandGalleryItemGroupPolar3
        '
        commandGalleryItemGroupPolar3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createPolarPointChartItem5, createPolarLineChartItem3, createPolarAreaChartItem3})
        '
        'createRangeBarChartItem5
        '
        DirectCast(createRangeBarChartItem5, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Rango de Columnas"
        DirectCast(createRangeBarChartItem5, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _
            "resenta un rango de datos para cada valor de argumento."
        DirectCast(createRangeBarChartItem5, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _
            "resenta un rango de datos para cada valor de argumento."
        '
        'createSideBySideRangeBarChartItem3
        '
        DirectCast(createSideBySideRangeBarChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Columnas Agrupadas por Rango"
        DirectCast(createSideBySideRangeBarChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Ca" & _
            "da columna representa un rango de datos con dos valores cada uno."
        DirectCast(createSideBySideRangeBarChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Ca" & _
            "da columna representa un rango de datos con dos valores cada uno."
        '
        'createRangeAreaChartItem3
        '
        DirectCast(createRangeAreaChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Área de Rango"
        DirectCast(createRangeAreaChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Description = resources.GetString("CreateRangeAreaChartItem2.Description")
        DirectCast(createRangeAreaChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = resources.GetString("CreateRangeAreaChartItem2.Hint")
        '
        'createRangeArea3DChartItem3
        '
        DirectCast(createRangeArea3DChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Área de Rango en 3D"
        DirectCast(createRangeArea3DChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Description = resources.GetString("CreateRangeArea3DChartItem2.Description")
        DirectCast(createRangeArea3DChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = resources.GetString("CreateRangeArea3DChartItem2.Hint")
        '
        'commandGalleryItemGroupRange3
        '
        commandGalleryItemGroupRange3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createRangeBarChartItem5, createSideBySideRangeBarChartItem3, createRangeAreaChartItem3, createRangeArea3DChartItem3})
        '
        'createGanttChartItem3
        '
        DirectCast(createGanttChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Gantt"
        DirectCast(createGanttChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Description = "Trazar distintas actividades durante el mismo periodo."
        DirectCast(createGanttChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = "Trazar distintas actividades durante el mismo periodo."
        '
        'createSideBySideGanttChartItem3
        '
        DirectCast(createSideBySideGanttChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Caption = "Gantt Agrupado"
        DirectCast(createSideBySideGanttChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Description = resources.GetString("CreateSideBySideGanttChartItem2.Description")
        DirectCast(createSideBySideGanttChartItem3, DevExpress.XtraBars.Ribbon.GalleryItem).Hint = resources.GetString("CreateSideBySideGanttChartItem2.Hint")
        '
        'commandGalleryItemGroupGantt3
        '
        commandGalleryItemGroupGantt3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createGanttChartItem3, createSideBySideGanttChartItem3})
        Me.CommandBarGalleryDropDown14.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {commandGalleryItemGroupPoint3, commandGalleryItemGroupFunnel3, commandGalleryItemGroupFinancial3, commandGalleryItemGroupRadar3, commandGalleryItemGroupPolar3, commandGalleryItemGroupRange3, commandGalleryItemGroupGantt3})
        Me.CommandBarGalleryDropDown14.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown14.Gallery.RowCount = 7
        Me.CommandBarGalleryDropDown14.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown14.Manager = Nothing
        Me.CommandBarGalleryDropDown14.Name = "CommandBarGalleryDropDown14"
        '
        'CommandBarGalleryDropDown17
        '
        Me.CommandBarGalleryDropDown17.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown17.Gallery.ColumnCount = 4
        '
        'commandGalleryItemGroup2DColumn1
        '
        commandGalleryItemGroup2DColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createBarChartItem1, createFullStackedBarChartItem1, createSideBySideFullStackedBarChartItem1, createSideBySideStackedBarChartItem1, createStackedBarChartItem1})
        '
        'commandGalleryItemGroup3DColumn1
        '
        commandGalleryItemGroup3DColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createBar3DChartItem1, createFullStackedBar3DChartItem1, createManhattanBarChartItem1, createSideBySideFullStackedBar3DChartItem1, createSideBySideStackedBar3DChartItem1, createStackedBar3DChartItem1})
        '
        'commandGalleryItemGroupCylinderColumn1
        '
        commandGalleryItemGroupCylinderColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createCylinderBar3DChartItem1, createCylinderFullStackedBar3DChartItem1, createCylinderManhattanBarChartItem1, createCylinderSideBySideFullStackedBar3DChartItem1, createCylinderSideBySideStackedBar3DChartItem1, createCylinderStackedBar3DChartItem1})
        '
        'commandGalleryItemGroupConeColumn1
        '
        commandGalleryItemGroupConeColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createConeBar3DChartItem1, createConeFullStackedBar3DChartItem1, createConeManhattanBarChartItem1, createConeSideBySideFullStackedBar3DChartItem1, createConeSideBySideStackedBar3DChartItem1, createConeStackedBar3DChartItem1})
        '
        'commandGalleryItemGroupPyramidColumn1
        '
        commandGalleryItemGroupPyramidColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createPyramidBar3DChartItem1, createPyramidFullStackedBar3DChartItem1, createPyramidManhattanBarChartItem1, createPyramidSideBySideFullStackedBar3DChartItem1, createPyramidSideBySideStackedBar3DChartItem1, createPyramidStackedBar3DChartItem1})
        Me.CommandBarGalleryDropDown17.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {commandGalleryItemGroup2DColumn1, commandGalleryItemGroup3DColumn1, commandGalleryItemGroupCylinderColumn1, commandGalleryItemGroupConeColumn1, commandGalleryItemGroupPyramidColumn1})
        Me.CommandBarGalleryDropDown17.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown17.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown17.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown17.Manager = Nothing
        Me.CommandBarGalleryDropDown17.Name = "CommandBarGalleryDropDown17"
        '
        'CommandBarGalleryDropDown23
        '
        Me.CommandBarGalleryDropDown23.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown23.Gallery.Appearance.ItemCaptionAppearance.Hovered.Options.UseFont = True
        Me.CommandBarGalleryDropDown23.Gallery.Appearance.ItemCaptionAppearance.Hovered.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown23.Gallery.Appearance.ItemCaptionAppearance.Hovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown23.Gallery.Appearance.ItemCaptionAppearance.Normal.Options.UseFont = True
        Me.CommandBarGalleryDropDown23.Gallery.Appearance.ItemCaptionAppearance.Normal.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown23.Gallery.Appearance.ItemCaptionAppearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown23.Gallery.Appearance.ItemCaptionAppearance.Pressed.Options.UseFont = True
        Me.CommandBarGalleryDropDown23.Gallery.Appearance.ItemCaptionAppearance.Pressed.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown23.Gallery.Appearance.ItemCaptionAppearance.Pressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown23.Gallery.Appearance.ItemDescriptionAppearance.Hovered.Options.UseFont = True
        Me.CommandBarGalleryDropDown23.Gallery.Appearance.ItemDescriptionAppearance.Hovered.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown23.Gallery.Appearance.ItemDescriptionAppearance.Hovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown23.Gallery.Appearance.ItemDescriptionAppearance.Normal.Options.UseFont = True
        Me.CommandBarGalleryDropDown23.Gallery.Appearance.ItemDescriptionAppearance.Normal.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown23.Gallery.Appearance.ItemDescriptionAppearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown23.Gallery.Appearance.ItemDescriptionAppearance.Pressed.Options.UseFont = True
        Me.CommandBarGalleryDropDown23.Gallery.Appearance.ItemDescriptionAppearance.Pressed.Options.UseTextOptions = True
    End Sub
End Class
