Partial Class ocxReporteCompraVenta
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteCompraVenta))
        Dim c13_Rotated As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim createAreaChartItem13 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim createFullStackedAreaChartItem13 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim createFullStackedSplineAreaChartItem13 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim createSplineAreaChartItem13 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim createStackedAreaChartItem13 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim createStackedSplineAreaChartItem13 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim createStepAreaChartItem13 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim c13_3D As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim createArea3DChartItem13 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim createFullStackedArea3DChartItem13 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim createFullStackedSplineArea3DChartItem13 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim createSplineArea3DChartItem13 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim createStackedArea3DChartItem13 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim createStackedSplineArea3DChartItem13 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim createStepArea3DChartItem13 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim c14_Rotated As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim createPointChartItem18 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim createBubbleChartItem14 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim c14_Rotated2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim createFunnelChartItem15 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim createFunnel3DChartItem13 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim c14_Rotated3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim createStockChartItem13 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim createCandleStickChartItem13 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim c15_Radar As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim createRadarPointChartItem As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim createRadarLineChartItem As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim createRadarAreaChartItem As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim c15_Polar As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim createPolarPointChartItem As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim createPolarLineChartItem As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim createPolarAreaChartItem As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim c16_Range As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim createRangeBarChartItem As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim createSideBySideRangeBarChartItem As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim createRangeAreaChartItem As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim createRangeArea3DChartItem As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim c16_Gantt As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim createGanttChartItem As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim createSideBySideGanttChartItem As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        Dim c15_Column2D As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn()
        Dim createBarChartItem15 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem()
        Dim createFullStackedBarChartItem15 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem()
        Dim createSideBySideFullStackedBarChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem()
        Dim createSideBySideStackedBarChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem()
        Dim createStackedBarChartItem15 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem()
        Dim c15_Column3D As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn()
        Dim createBar3DChartItem15 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem()
        Dim createFullStackedBar3DChartItem15 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem()
        Dim createManhattanBarChartItem3 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem()
        Dim createSideBySideFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem()
        Dim createSideBySideStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem()
        Dim createStackedBar3DChartItem15 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem()
        Dim c16_CylinderColumn As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn()
        Dim createCylinderBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem()
        Dim createCylinderFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem()
        Dim createCylinderManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem()
        Dim createCylinderSideBySideFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem()
        Dim createCylinderSideBySideStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem()
        Dim createCylinderStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem()
        Dim c16_ConeColumn As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn()
        Dim createConeBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem()
        Dim createConeFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem()
        Dim createConeManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem()
        Dim createConeSideBySideFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem()
        Dim createConeSideBySideStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem()
        Dim createConeStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem()
        Dim c16_PyramidColumn As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn()
        Dim createPyramidBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem()
        Dim createPyramidFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem()
        Dim createPyramidManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem()
        Dim createPyramidSideBySideFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem()
        Dim createPyramidSideBySideStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem()
        Dim createPyramidStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem()
        Dim c17_Rotated As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
        Dim createRotatedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
        Dim createRotatedFullStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
        Dim createRotatedSideBySideFullStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
        Dim createRotatedSideBySideStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
        Dim createRotatedStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
        Dim c19_Rotated As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim createPointChartItem19 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim createBubbleChartItem1 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim c19_Rotated2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim createFunnelChartItem14 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim createFunnel3DChartItem14 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim c19_Rotated3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim createStockChartItem14 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim createCandleStickChartItem14 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim c20_Radar As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim createRadarPointChartItem1 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim createRadarLineChartItem1 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim createRadarAreaChartItem1 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim c20_Polar As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim createPolarPointChartItem1 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim createPolarLineChartItem1 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim createPolarAreaChartItem1 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim c21_Range As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim createRangeBarChartItem1 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim createSideBySideRangeBarChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim createRangeAreaChartItem1 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim createRangeArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim c21_Gantt As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim createGanttChartItem1 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim createSideBySideGanttChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        'c13_Rotated
        '
        '
        '
        createAreaChartItem13.Caption = "Área"
        createAreaChartItem13.Description = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las" & _
            " diferencias entre distintos conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        createAreaChartItem13.Hint = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las difer" & _
            "encias entre distintos conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        createFullStackedAreaChartItem13.Caption = "Área Apliada 100%"
        createFullStackedAreaChartItem13.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de c" & _
            "ategorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        createFullStackedAreaChartItem13.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de c" & _
            "ategorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        createFullStackedSplineAreaChartItem13.Caption = "Área de Contorno Apilado 100%"
        createFullStackedSplineAreaChartItem13.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        createFullStackedSplineAreaChartItem13.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        createSplineAreaChartItem13.Caption = "Contorno Área"
        createSplineAreaChartItem13.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada " & _
            "punto en una serie ."
        createSplineAreaChartItem13.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada " & _
            "punto en una serie ."
        createStackedAreaChartItem13.Caption = "Área de Contorno"
        createStackedAreaChartItem13.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las cat" & _
            "egorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los totales a través de las series " & _
            "para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        createStackedAreaChartItem13.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las cat" & _
            "egorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los totales a través de las series " & _
            "para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        createStackedSplineAreaChartItem13.Caption = "Área de Contorno Apilado"
        createStackedSplineAreaChartItem13.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través d" & _
            "e cada punto en una serie ."
        createStackedSplineAreaChartItem13.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través d" & _
            "e cada punto en una serie ."
        createStepAreaChartItem13.Caption = "Área de Escalón"
        createStepAreaChartItem13.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la misma serie"
        createStepAreaChartItem13.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la misma serie"
        c13_Rotated.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createAreaChartItem13, createFullStackedAreaChartItem13, createFullStackedSplineAreaChartItem13, createSplineAreaChartItem13, createStackedAreaChartItem13, createStackedSplineAreaChartItem13, createStepAreaChartItem13})
        '
        '
        '
        createArea3DChartItem13.Caption = "Área 3D"
        createArea3DChartItem13.Description = resources.GetString("CreateArea3DChartItem2.Description")
        createArea3DChartItem13.Hint = resources.GetString("CreateArea3DChartItem2.Hint")
        createFullStackedArea3DChartItem13.Caption = "Área Apliada3D 100%"
        createFullStackedArea3DChartItem13.Description = resources.GetString("CreateFullStackedArea3DChartItem2.Description")
        createFullStackedArea3DChartItem13.Hint = resources.GetString("CreateFullStackedArea3DChartItem2.Hint")
        createFullStackedSplineArea3DChartItem13.Caption = "Área de Contorno Apilado 3D 100%"
        createFullStackedSplineArea3DChartItem13.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lín" & _
            "ea a través de cada punto de los datos."
        createFullStackedSplineArea3DChartItem13.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lín" & _
            "ea a través de cada punto de los datos."
        createSplineArea3DChartItem13.Caption = "Área de Contorno en 3D"
        createSplineArea3DChartItem13.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los punt" & _
            "os de cada serie."
        createSplineArea3DChartItem13.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los punt" & _
            "os de cada serie."
        createStackedArea3DChartItem13.Caption = "Área Apilada en 3D"
        createStackedArea3DChartItem13.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos " & _
            "se agrega con los valores de datos subyacentes."
        createStackedArea3DChartItem13.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos " & _
            "se agrega con los valores de datos subyacentes."
        createStackedSplineArea3DChartItem13.Caption = "Área de Contorno Apilado en 3D"
        createStackedSplineArea3DChartItem13.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a t" & _
            "ravés de cada punto en una serie ."
        createStackedSplineArea3DChartItem13.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a t" & _
            "ravés de cada punto en una serie ."
        createStepArea3DChartItem13.Caption = "Área de Escalones en 3D"
        createStepArea3DChartItem13.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma" & _
            " serie"
        createStepArea3DChartItem13.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma" & _
            " serie"
        c13_3D.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createArea3DChartItem13, createFullStackedArea3DChartItem13, createFullStackedSplineArea3DChartItem13, createSplineArea3DChartItem13, createStackedArea3DChartItem13, createStackedSplineArea3DChartItem13, createStepArea3DChartItem13})
        Me.CommandBarGalleryDropDown13.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {c13_Rotated, c13_3D})
        Me.CommandBarGalleryDropDown13.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown13.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown13.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown13.Manager = Nothing
        Me.CommandBarGalleryDropDown13.Name = "CommandBarGalleryDropDown13"
        '
        '
        '
        Me.CommandBarGalleryDropDown14.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown14.Gallery.ColumnCount = 4
        '
        '
        '
        createPointChartItem18.Caption = "Puntos"
        createPointChartItem18.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        createPointChartItem18.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        createBubbleChartItem14.Caption = "Burbuja"
        createBubbleChartItem14.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en lu" & _
            "gar de dos. El tercer valor indica el valor del marcador de burbuja."
        createBubbleChartItem14.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en lu" & _
            "gar de dos. El tercer valor indica el valor del marcador de burbuja."
        c14_Rotated.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createPointChartItem18, createBubbleChartItem14})
        '
        '
        '
        createFunnelChartItem15.Caption = "Embudo"
        createFunnelChartItem15.Description = resources.GetString("CreateFunnelChartItem2.Description")
        createFunnelChartItem15.Hint = resources.GetString("CreateFunnelChartItem2.Hint")
        createFunnel3DChartItem13.Caption = "Embudo 3D"
        createFunnel3DChartItem13.Description = resources.GetString("CreateFunnel3DChartItem2.Description")
        createFunnel3DChartItem13.Hint = resources.GetString("CreateFunnel3DChartItem2.Hint")
        c14_Rotated2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createFunnelChartItem15, createFunnel3DChartItem13})
        '
        '
        '
        createStockChartItem13.Caption = "Stock"
        createStockChartItem13.Description = resources.GetString("CreateStockChartItem2.Description")
        createStockChartItem13.Hint = resources.GetString("CreateStockChartItem2.Hint")
        createCandleStickChartItem13.Caption = "Vela"
        createCandleStickChartItem13.Description = resources.GetString("CreateCandleStickChartItem2.Description")
        createCandleStickChartItem13.Hint = resources.GetString("CreateCandleStickChartItem2.Hint")
        c14_Rotated3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createStockChartItem13, createCandleStickChartItem13})
        '
        '
        '
        createRadarPointChartItem.Caption = "Punto Radar"
        createRadarPointChartItem.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rejil" & _
            "la circular que contiene múltiples ejes donde se trazaran sus datos."
        createRadarPointChartItem.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rejil" & _
            "la circular que contiene múltiples ejes donde se trazaran sus datos."
        createRadarLineChartItem.Caption = "Línea Radar"
        createRadarLineChartItem.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos de " & _
            "argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran" & _
            " sus datos."
        createRadarLineChartItem.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos puntos de " & _
            "argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran" & _
            " sus datos."
        createRadarAreaChartItem.Caption = "Área Radar"
        createRadarAreaChartItem.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múltiple" & _
            "s ejes, a través de los cuales se tramará los puntos."
        createRadarAreaChartItem.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múltiple" & _
            "s ejes, a través de los cuales se tramará los puntos."
        c15_Radar.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createRadarPointChartItem, createRadarLineChartItem, createRadarAreaChartItem})
        '
        '
        '
        createPolarPointChartItem.Caption = "Punto Polar"
        createPolarPointChartItem.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los ángu" & _
            "los."
        createPolarPointChartItem.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los ángu" & _
            "los."
        createPolarLineChartItem.Caption = "Línea Polar"
        createPolarLineChartItem.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos d" & _
            "e argumentos en un gráfico circular basándose en los ángulos."
        createPolarLineChartItem.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos d" & _
            "e argumentos en un gráfico circular basándose en los ángulos."
        createPolarAreaChartItem.Caption = "Área Polar"
        createPolarAreaChartItem.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        createPolarAreaChartItem.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        c15_Polar.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createPolarPointChartItem, createPolarLineChartItem, createPolarAreaChartItem})
        '
        '
        '
        createRangeBarChartItem.Caption = "Rango de Columnas"
        createRangeBarChartItem.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna represen" & _
            "ta un rango de datos para cada valor de argumento."
        createRangeBarChartItem.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna represen" & _
            "ta un rango de datos para cada valor de argumento."
        createSideBySideRangeBarChartItem.Caption = "Columnas Agrupadas por Rango"
        createSideBySideRangeBarChartItem.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada c" & _
            "olumna representa un rango de datos con dos valores cada uno."
        createSideBySideRangeBarChartItem.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada c" & _
            "olumna representa un rango de datos con dos valores cada uno."
        createRangeAreaChartItem.Caption = "Área de Rango"
        createRangeAreaChartItem.Description = resources.GetString("CreateRangeAreaChartItem2.Description")
        createRangeAreaChartItem.Hint = resources.GetString("CreateRangeAreaChartItem2.Hint")
        createRangeArea3DChartItem.Caption = "Área de Rango en 3D"
        createRangeArea3DChartItem.Description = resources.GetString("CreateRangeArea3DChartItem2.Description")
        createRangeArea3DChartItem.Hint = resources.GetString("CreateRangeArea3DChartItem2.Hint")
        c16_Range.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createRangeBarChartItem, createSideBySideRangeBarChartItem, createRangeAreaChartItem, createRangeArea3DChartItem})
        '
        '
        '
        createGanttChartItem.Caption = "Gantt"
        createGanttChartItem.Description = "Trazar distintas actividades durante el mismo periodo."
        createGanttChartItem.Hint = "Trazar distintas actividades durante el mismo periodo."
        createSideBySideGanttChartItem.Caption = "Gantt Agrupado"
        createSideBySideGanttChartItem.Description = resources.GetString("CreateSideBySideGanttChartItem2.Description")
        createSideBySideGanttChartItem.Hint = resources.GetString("CreateSideBySideGanttChartItem2.Hint")
        c16_Gantt.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createGanttChartItem, createSideBySideGanttChartItem})
        Me.CommandBarGalleryDropDown14.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {c14_Rotated, c14_Rotated2, c14_Rotated3, c15_Radar, c15_Polar, c16_Range, c16_Gantt})
        Me.CommandBarGalleryDropDown14.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown14.Gallery.RowCount = 7
        Me.CommandBarGalleryDropDown14.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown14.Manager = Nothing
        Me.CommandBarGalleryDropDown14.Name = "CommandBarGalleryDropDown14"
        '
        '
        '
        createBarChartItem15.Caption = "Columnas Agrupadas"
        createBarChartItem15.Description = resources.GetString("CreateBarChartItem3.Description")
        createBarChartItem15.Hint = resources.GetString("CreateBarChartItem3.Hint")
        createFullStackedBarChartItem15.Caption = "Columnas Apiladas 100%"
        createFullStackedBarChartItem15.Description = "Compara el porcentaje que cada valor aporta al total a través de las categorías usa" & _
            "ndo rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la proporción de cada serie d" & _
            "e datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        createFullStackedBarChartItem15.Hint = "Compara el porcentaje que cada valor aporta al total a través de las categorías usa" & _
            "ndo rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la proporción de cada serie d" & _
            "e datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        createSideBySideFullStackedBarChartItem2.Caption = "Columnas Apiladas y Agrupadas 100%"
        createSideBySideFullStackedBarChartItem2.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        createSideBySideFullStackedBarChartItem2.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        createSideBySideStackedBarChartItem2.Caption = "Columnas Apiladas Agrupadas"
        createSideBySideStackedBarChartItem2.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        createSideBySideStackedBarChartItem2.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        createStackedBarChartItem15.Caption = "Columnas Apiladas"
        createStackedBarChartItem15.Description = "Comparar la contribución de cada valor a través de todas las categorías usando rectáng" & _
            "ulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de las series para una categoría" & _
            "." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        createStackedBarChartItem15.Hint = "Comparar la contribución de cada valor a través de todas las categorías usando rectáng" & _
            "ulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de las series para una categoría" & _
            "." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        c15_Column2D.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createBarChartItem15, createFullStackedBarChartItem15, createSideBySideFullStackedBarChartItem2, createSideBySideStackedBarChartItem2, createStackedBarChartItem15})
        '
        '
        '
        createBar3DChartItem15.Caption = "Columnas Agrupadas 3D"
        createBar3DChartItem15.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de col" & _
            "umnas agrupadas en 3D."
        createBar3DChartItem15.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de col" & _
            "umnas agrupadas en 3D."
        createFullStackedBar3DChartItem15.Caption = "Columnas Apiladas  3D 100%"
        createFullStackedBar3DChartItem15.Description = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con el" & _
            " formato de columnas apiladas en 3D."
        createFullStackedBar3DChartItem15.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con el" & _
            " formato de columnas apiladas en 3D."
        createManhattanBarChartItem3.Caption = "Columnas 3D"
        createManhattanBarChartItem3.Description = "Compara los valores a través de todas las categorías y a través de las series en los tr" & _
            "es ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las series tienen la misma importa" & _
            "ncia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        createManhattanBarChartItem3.Hint = "Compara los valores a través de todas las categorías y a través de las series en los tr" & _
            "es ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las series tienen la misma importa" & _
            "ncia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        createSideBySideFullStackedBar3DChartItem2.Caption = "Columnas Apiladas y Agrupadas 100% en 3D"
        createSideBySideFullStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        createSideBySideFullStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        createSideBySideStackedBar3DChartItem2.Caption = "Columnas Apiladas Agrupadas en 3D"
        createSideBySideStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        createSideBySideStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        createStackedBar3DChartItem15.Caption = "Columnas Apiladas en 3D"
        createStackedBar3DChartItem15.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con" & _
            " el formato de columnas apiladas en 3D."
        createStackedBar3DChartItem15.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con" & _
            " el formato de columnas apiladas en 3D."
        c15_Column3D.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createBar3DChartItem15, createFullStackedBar3DChartItem15, createManhattanBarChartItem3, createSideBySideFullStackedBar3DChartItem2, createSideBySideStackedBar3DChartItem2, createStackedBar3DChartItem15})
        '
        '
        '
        createCylinderBar3DChartItem1.Caption = "Cilindros Agrupados"
        createCylinderBar3DChartItem1.Description = "Comparar valores a través de las categorías."
        createCylinderBar3DChartItem1.Hint = "Comparar valores a través de las categorías."
        createCylinderFullStackedBar3DChartItem1.Caption = "Cilindros Apilados 100%"
        createCylinderFullStackedBar3DChartItem1.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        createCylinderFullStackedBar3DChartItem1.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        createCylinderManhattanBarChartItem1.Caption = "Cilindro 3D"
        createCylinderManhattanBarChartItem1.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de cilindros con 3 ejes."
        createCylinderManhattanBarChartItem1.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de cilindros con 3 ejes."
        createCylinderSideBySideFullStackedBar3DChartItem1.Caption = "Cilindros Apilados y Agrupados 100%"
        createCylinderSideBySideFullStackedBar3DChartItem1.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, p" & _
            "ara poder apilar los cilindros y agruparlos en el mismo eje."
        createCylinderSideBySideFullStackedBar3DChartItem1.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, p" & _
            "ara poder apilar los cilindros y agruparlos en el mismo eje."
        createCylinderSideBySideStackedBar3DChartItem1.Caption = "Cilindros Apilados y Agrupados"
        createCylinderSideBySideStackedBar3DChartItem1.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, p" & _
            "ara poder apilar los cilindros y agruparlos en el mismo eje."
        createCylinderSideBySideStackedBar3DChartItem1.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, p" & _
            "ara poder apilar los cilindros y agruparlos en el mismo eje."
        createCylinderStackedBar3DChartItem1.Caption = "Cilindros Apilados"
        createCylinderStackedBar3DChartItem1.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        createCylinderStackedBar3DChartItem1.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        c16_CylinderColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createCylinderBar3DChartItem1, createCylinderFullStackedBar3DChartItem1, createCylinderManhattanBarChartItem1, createCylinderSideBySideFullStackedBar3DChartItem1, createCylinderSideBySideStackedBar3DChartItem1, createCylinderStackedBar3DChartItem1})
        '
        '
        '
        createConeBar3DChartItem1.Caption = "Conos Agrupados"
        createConeBar3DChartItem1.Description = "Comparar valores a través de las categorías."
        createConeBar3DChartItem1.Hint = "Comparar valores a través de las categorías."
        createConeFullStackedBar3DChartItem1.Caption = "Conos Apilados 100%"
        createConeFullStackedBar3DChartItem1.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        createConeFullStackedBar3DChartItem1.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        createConeManhattanBarChartItem1.Caption = "Cono 3D"
        createConeManhattanBarChartItem1.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de con" & _
            "os con 3 ejes."
        createConeManhattanBarChartItem1.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de con" & _
            "os con 3 ejes."
        createConeSideBySideFullStackedBar3DChartItem1.Caption = "Conos Apilados y Agrupados 100%"
        createConeSideBySideFullStackedBar3DChartItem1.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pode" & _
            "r apilar los conos y agruparlos en el mismo eje."
        createConeSideBySideFullStackedBar3DChartItem1.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pode" & _
            "r apilar los conos y agruparlos en el mismo eje."
        createConeSideBySideStackedBar3DChartItem1.Caption = "Conos Apilados y Agrupados"
        createConeSideBySideStackedBar3DChartItem1.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pode" & _
            "r apilar los conos y agruparlos en el mismo eje."
        createConeSideBySideStackedBar3DChartItem1.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pode" & _
            "r apilar los conos y agruparlos en el mismo eje."
        createConeStackedBar3DChartItem1.Caption = "Conos Apilados"
        createConeStackedBar3DChartItem1.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        createConeStackedBar3DChartItem1.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        c16_ConeColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createConeBar3DChartItem1, createConeFullStackedBar3DChartItem1, createConeManhattanBarChartItem1, createConeSideBySideFullStackedBar3DChartItem1, createConeSideBySideStackedBar3DChartItem1, createConeStackedBar3DChartItem1})
        '
        '
        '
        createPyramidBar3DChartItem1.Caption = "Pirámide Agrupado"
        createPyramidBar3DChartItem1.Description = "Comparar valores a través de las categorías."
        createPyramidBar3DChartItem1.Hint = "Comparar valores a través de las categorías."
        createPyramidFullStackedBar3DChartItem1.Caption = "Pirámides Apilados 100%"
        createPyramidFullStackedBar3DChartItem1.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        createPyramidFullStackedBar3DChartItem1.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        createPyramidManhattanBarChartItem1.Caption = "Pirámide en 3D"
        createPyramidManhattanBarChartItem1.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de pi" & _
            "rámides con 3 ejes."
        createPyramidManhattanBarChartItem1.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de pi" & _
            "rámides con 3 ejes."
        createPyramidSideBySideFullStackedBar3DChartItem1.Caption = "Pirámides Apilados y Agrupados 100%"
        createPyramidSideBySideFullStackedBar3DChartItem1.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, " & _
            "para poder apilar los pirámides y agruparlos en el mismo eje."
        createPyramidSideBySideFullStackedBar3DChartItem1.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, " & _
            "para poder apilar los pirámides y agruparlos en el mismo eje."
        createPyramidSideBySideStackedBar3DChartItem1.Caption = "Pirámides Apilados y Agrupados"
        createPyramidSideBySideStackedBar3DChartItem1.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, " & _
            "para poder apilar los pirámides y agruparlos en el mismo eje."
        createPyramidSideBySideStackedBar3DChartItem1.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, " & _
            "para poder apilar los pirámides y agruparlos en el mismo eje."
        createPyramidStackedBar3DChartItem1.Caption = "Pirámide Apilada"
        createPyramidStackedBar3DChartItem1.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        createPyramidStackedBar3DChartItem1.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        c16_PyramidColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createPyramidBar3DChartItem1, createPyramidFullStackedBar3DChartItem1, createPyramidManhattanBarChartItem1, createPyramidSideBySideFullStackedBar3DChartItem1, createPyramidSideBySideStackedBar3DChartItem1, createPyramidStackedBar3DChartItem1})
        Me.CommandBarGalleryDropDown1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {c15_Column2D, c15_Column3D, c16_CylinderColumn, c16_ConeColumn, c16_PyramidColumn})
        Me.CommandBarGalleryDropDown1.Manager = Nothing
        Me.CommandBarGalleryDropDown1.Name = "CommandBarGalleryDropDown1"
        '
        '
        '
        Me.CommandBarGalleryDropDown12.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown12.Gallery.ColumnCount = 3
        '
        '
        '
        createRotatedBarChartItem1.Caption = "Barras"
        createRotatedBarChartItem1.Description = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras son los mejores gráf" & _
            "icos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        createRotatedBarChartItem1.Hint = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras son los mejor" & _
            "es gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        createRotatedFullStackedBarChartItem1.Caption = "Barras Apiladas al 100%"
        createRotatedFullStackedBarChartItem1.Description = resources.GetString("CreateRotatedFullStackedBarChartItem3.Description")
        createRotatedFullStackedBarChartItem1.Hint = resources.GetString("CreateRotatedFullStackedBarChartItem3.Hint")
        createRotatedSideBySideFullStackedBarChartItem1.Caption = "Barras Apiladas y Agrupadas 100%"
        createRotatedSideBySideFullStackedBarChartItem1.Description = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, p" & _
            "ara poder apilar las barras y agruparlas en el mismo eje."
        createRotatedSideBySideFullStackedBarChartItem1.Hint = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, p" & _
            "ara poder apilar las barras y agruparlas en el mismo eje."
        createRotatedSideBySideStackedBarChartItem1.Caption = "Barras Apiladas y Agrupadas"
        createRotatedSideBySideStackedBarChartItem1.Description = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para pod" & _
            "er apilar las barras y agruparlos en el mismo eje."
        createRotatedSideBySideStackedBarChartItem1.Hint = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para pod" & _
            "er apilar las barras y agruparlos en el mismo eje."
        createRotatedStackedBarChartItem1.Caption = "Barras Apiladas"
        createRotatedStackedBarChartItem1.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con" & _
            " el formato de rectángulos horizontales."
        createRotatedStackedBarChartItem1.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con" & _
            " el formato de rectángulos horizontales."
        c17_Rotated.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createRotatedBarChartItem1, createRotatedFullStackedBarChartItem1, createRotatedSideBySideFullStackedBarChartItem1, createRotatedSideBySideStackedBarChartItem1, createRotatedStackedBarChartItem1})
        Me.CommandBarGalleryDropDown12.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {c17_Rotated})
        Me.CommandBarGalleryDropDown12.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown12.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown12.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown12.Manager = Nothing
        Me.CommandBarGalleryDropDown12.Name = "CommandBarGalleryDropDown12"
        '
        '
        '
        Me.CommandBarGalleryDropDown22.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown22.Gallery.ColumnCount = 4
        '
        '
        '
        c19_Rotated.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createPointChartItem19, createBubbleChartItem1})
        '
        '
        '
        c19_Rotated2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createFunnelChartItem14, createFunnel3DChartItem14})
        '
        '
        '
        c19_Rotated3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createStockChartItem14, createCandleStickChartItem14})
        '
        '
        '
        c20_Radar.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createRadarPointChartItem1, createRadarLineChartItem1, createRadarAreaChartItem1})
        '
        '
        '
        c20_Polar.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createPolarPointChartItem1, createPolarLineChartItem1, createPolarAreaChartItem1})
        '
        '
        '
        c21_Range.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createRangeBarChartItem1, createSideBySideRangeBarChartItem1, createRangeAreaChartItem1, createRangeArea3DChartItem1})
        '
        '
        '
        c21_Gantt.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {createGanttChartItem1, createSideBySideGanttChartItem1})
        Me.CommandBarGalleryDropDown22.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {c19_Rotated, c19_Rotated2, c19_Rotated3, c20_Radar, c20_Polar, c21_Range, c21_Gantt})
        Me.CommandBarGalleryDropDown22.Gallery.ImageSize = New System.Drawing.Size(32, 32)
    End Sub

End Class
