Partial Class ocxReportePersonal
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReportePersonal))
        Dim ChartControlCommandGalleryItemGroup2DArea7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem6 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem6 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem6 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem6 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem6 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem6 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem6 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup3DArea7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem6 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem6 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem6 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem6 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem6 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem6 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem6 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupPoint7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem6 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem6 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroupFunnel6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem6 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem6 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroupFinancial6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem6 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem6 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartControlCommandGalleryItemGroupRadar6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem6 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem6 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem6 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupPolar7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem6 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem6 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem6 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupRange7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem6 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem6 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem6 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem6 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupGantt7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem6 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem6 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        Dim ChartControlCommandGalleryItemGroup2DColumn6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn()
        Dim CreateBarChartItem7 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem()
        Dim CreateFullStackedBarChartItem7 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem()
        Dim CreateSideBySideFullStackedBarChartItem7 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem()
        Dim CreateSideBySideStackedBarChartItem7 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem()
        Dim CreateStackedBarChartItem7 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup3DColumn6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn()
        Dim CreateBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem()
        Dim CreateFullStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem()
        Dim CreateManhattanBarChartItem6 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem()
        Dim CreateSideBySideFullStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem()
        Dim CreateSideBySideStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem()
        Dim CreateStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupCylinderColumn6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn()
        Dim CreateCylinderBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem()
        Dim CreateCylinderFullStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem()
        Dim CreateCylinderManhattanBarChartItem6 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem()
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem()
        Dim CreateCylinderSideBySideStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem()
        Dim CreateCylinderStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupConeColumn6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn()
        Dim CreateConeBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem()
        Dim CreateConeFullStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem()
        Dim CreateConeManhattanBarChartItem6 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem()
        Dim CreateConeSideBySideFullStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem()
        Dim CreateConeSideBySideStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem()
        Dim CreateConeStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupPyramidColumn6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn()
        Dim CreatePyramidBar3DChartItem6 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem()
        Dim CreatePyramidFullStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem()
        Dim CreatePyramidManhattanBarChartItem6 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem()
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem()
        Dim CreatePyramidSideBySideStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem()
        Dim CreatePyramidStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DBar6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
        Dim CreateRotatedBarChartItem6 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
        Dim CreateRotatedFullStackedBarChartItem7 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
        Dim CreateRotatedSideBySideFullStackedBarChartItem6 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
        Dim CreateRotatedSideBySideStackedBarChartItem6 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
        Dim CreateRotatedStackedBarChartItem6 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroupPoint8 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem7 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem7 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroupFunnel7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem7 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem7 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroupFinancial7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem7 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem7 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartControlCommandGalleryItemGroupRadar7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem7 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem7 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem7 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupPolar8 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem7 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem7 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem7 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupRange8 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem7 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem7 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem7 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem7 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupGantt8 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem7 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem7 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        '
        'CreateAreaChartItem6
        '
        CreateAreaChartItem6.Caption = "Área"
        CreateAreaChartItem6.Description = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las diferencias entre distintos conjuntos de datos du" & _
            "rante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateAreaChartItem6.Hint = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las diferencias entre distintos conjuntos de datos du" & _
            "rante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateFullStackedAreaChartItem6
        '
        CreateFullStackedAreaChartItem6.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem6.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de " & _
            "categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem6.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de " & _
            "categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateFullStackedSplineAreaChartItem6
        '
        CreateFullStackedSplineAreaChartItem6.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem6.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a t" & _
            "ravés de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem6.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a t" & _
            "ravés de cada punto en una serie ."
        '
        'CreateSplineAreaChartItem6
        '
        CreateSplineAreaChartItem6.Caption = "Contorno Área"
        CreateSplineAreaChartItem6.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada" & _
            " punto en una serie ."
        CreateSplineAreaChartItem6.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada" & _
            " punto en una serie ."
        '
        'CreateStackedAreaChartItem6
        '
        CreateStackedAreaChartItem6.Caption = "Área de Contorno"
        CreateStackedAreaChartItem6.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las ca" & _
            "tegorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los totales a través de las series para una cate" & _
            "goría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedAreaChartItem6.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las ca" & _
            "tegorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los totales a través de las series para una cate" & _
            "goría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateStackedSplineAreaChartItem6
        '
        CreateStackedSplineAreaChartItem6.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem6.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través " & _
            "de cada punto en una serie ."
        CreateStackedSplineAreaChartItem6.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través " & _
            "de cada punto en una serie ."
        '
        'CreateStepAreaChartItem6
        '
        CreateStepAreaChartItem6.Caption = "Área de Escalón"
        CreateStepAreaChartItem6.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la m" & _
            "isma serie"
        CreateStepAreaChartItem6.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la m" & _
            "isma serie"
        '
        'ChartControlCommandGalleryItemGroup2DArea7
        '
        ChartControlCommandGalleryItemGroup2DArea7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem6, CreateFullStackedAreaChartItem6, CreateFullStackedSplineAreaChartItem6, CreateSplineAreaChartItem6, CreateStackedAreaChartItem6, CreateStackedSplineAreaChartItem6, CreateStepAreaChartItem6})
        '
        'CreateArea3DChartItem6
        '
        CreateArea3DChartItem6.Caption = "Área 3D"
        CreateArea3DChartItem6.Description = resources.GetString("CreateArea3DChartItem6.Description")
        CreateArea3DChartItem6.Hint = resources.GetString("CreateArea3DChartItem6.Hint")
        '
        'CreateFullStackedArea3DChartItem6
        '
        CreateFullStackedArea3DChartItem6.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem6.Description = resources.GetString("CreateFullStackedArea3DChartItem6.Description")
        CreateFullStackedArea3DChartItem6.Hint = resources.GetString("CreateFullStackedArea3DChartItem6.Hint")
        '
        'CreateFullStackedSplineArea3DChartItem6
        '
        CreateFullStackedSplineArea3DChartItem6.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem6.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lín" & _
            "ea a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem6.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lín" & _
            "ea a través de cada punto de los datos."
        '
        'CreateSplineArea3DChartItem6
        '
        CreateSplineArea3DChartItem6.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem6.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los pun" & _
            "tos de cada serie."
        CreateSplineArea3DChartItem6.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los pun" & _
            "tos de cada serie."
        '
        'CreateStackedArea3DChartItem6
        '
        CreateStackedArea3DChartItem6.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem6.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos" & _
            " se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem6.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos" & _
            " se agrega con los valores de datos subyacentes."
        '
        'CreateStackedSplineArea3DChartItem6
        '
        CreateStackedSplineArea3DChartItem6.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem6.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a t" & _
            "ravés de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem6.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a t" & _
            "ravés de cada punto en una serie ."
        '
        'CreateStepArea3DChartItem6
        '
        CreateStepArea3DChartItem6.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem6.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
            "sma serie"
        CreateStepArea3DChartItem6.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
            "sma serie"
        '
        'ChartControlCommandGalleryItemGroup3DArea7
        '
        ChartControlCommandGalleryItemGroup3DArea7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem6, CreateFullStackedArea3DChartItem6, CreateFullStackedSplineArea3DChartItem6, CreateSplineArea3DChartItem6, CreateStackedArea3DChartItem6, CreateStackedSplineArea3DChartItem6, CreateStepArea3DChartItem6})
        '
        'CommandBarGalleryDropDown13
        '
        Me.CommandBarGalleryDropDown13.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DArea7, ChartControlCommandGalleryItemGroup3DArea7})
        Me.CommandBarGalleryDropDown13.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown13.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown13.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown13.Manager = Nothing
        Me.CommandBarGalleryDropDown13.Name = "CommandBarGalleryDropDown13"
        '
        'CommandBarGalleryDropDown14
        '
        Me.CommandBarGalleryDropDown14.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown14.Gallery.ColumnCount = 4
        '
        'CreatePointChartItem6
        '
        CreatePointChartItem6.Caption = "Puntos"
        CreatePointChartItem6.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem6.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        '
        'CreateBubbleChartItem6
        '
        CreateBubbleChartItem6.Caption = "Burbuja"
        CreateBubbleChartItem6.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en l" & _
            "ugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem6.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en l" & _
            "ugar de dos. El tercer valor indica el valor del marcador de burbuja."
        '
        'ChartControlCommandGalleryItemGroupPoint7
        '
        ChartControlCommandGalleryItemGroupPoint7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem6, CreateBubbleChartItem6})
        '
        'CreateFunnelChartItem6
        '
        CreateFunnelChartItem6.Caption = "Embudo"
        CreateFunnelChartItem6.Description = resources.GetString("CreateFunnelChartItem6.Description")
        CreateFunnelChartItem6.Hint = resources.GetString("CreateFunnelChartItem6.Hint")
        '
        'CreateFunnel3DChartItem6
        '
        CreateFunnel3DChartItem6.Caption = "Embudo 3D"
        CreateFunnel3DChartItem6.Description = resources.GetString("CreateFunnel3DChartItem6.Description")
        CreateFunnel3DChartItem6.Hint = resources.GetString("CreateFunnel3DChartItem6.Hint")
        '
        'ChartControlCommandGalleryItemGroupFunnel6
        '
        ChartControlCommandGalleryItemGroupFunnel6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem6, CreateFunnel3DChartItem6})
        '
        'CreateStockChartItem6
        '
        CreateStockChartItem6.Caption = "Stock"
        CreateStockChartItem6.Description = resources.GetString("CreateStockChartItem6.Description")
        CreateStockChartItem6.Hint = resources.GetString("CreateStockChartItem6.Hint")
        '
        'CreateCandleStickChartItem6
        '
        CreateCandleStickChartItem6.Caption = "Vela"
        CreateCandleStickChartItem6.Description = resources.GetString("CreateCandleStickChartItem6.Description")
        CreateCandleStickChartItem6.Hint = resources.GetString("CreateCandleStickChartItem6.Hint")
        '
        'ChartControlCommandGalleryItemGroupFinancial6
        '
        ChartControlCommandGalleryItemGroupFinancial6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem6, CreateCandleStickChartItem6})
        '
        'CreateRadarPointChartItem6
        '
        CreateRadarPointChartItem6.Caption = "Punto Radar"
        CreateRadarPointChartItem6.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rej" & _
            "illa circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem6.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rej" & _
            "illa circular que contiene múltiples ejes donde se trazaran sus datos."
        '
        'CreateRadarLineChartItem6
        '
        CreateRadarLineChartItem6.Caption = "Línea Radar"
        CreateRadarLineChartItem6.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos " & _
            "de argumentos en una rejilla circular que contiene múltiples ejes donde se trazar" & _
            "an sus datos."
        CreateRadarLineChartItem6.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos puntos " & _
            "de argumentos en una rejilla circular que contiene múltiples ejes donde se trazar" & _
            "an sus datos."
        '
        'CreateRadarAreaChartItem6
        '
        CreateRadarAreaChartItem6.Caption = "Área Radar"
        CreateRadarAreaChartItem6.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt" & _
            "iples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem6.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt" & _
            "iples ejes, a través de los cuales se tramará los puntos."
        '
        'ChartControlCommandGalleryItemGroupRadar6
        '
        ChartControlCommandGalleryItemGroupRadar6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem6, CreateRadarLineChartItem6, CreateRadarAreaChartItem6})
        '
        'CreatePolarPointChartItem6
        '
        CreatePolarPointChartItem6.Caption = "Punto Polar"
        CreatePolarPointChartItem6.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los án" & _
            "gulos."
        CreatePolarPointChartItem6.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los án" & _
            "gulos."
        '
        'CreatePolarLineChartItem6
        '
        CreatePolarLineChartItem6.Caption = "Línea Polar"
        CreatePolarLineChartItem6.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos" & _
            " de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem6.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos" & _
            " de argumentos en un gráfico circular basándose en los ángulos."
        '
        'CreatePolarAreaChartItem6
        '
        CreatePolarAreaChartItem6.Caption = "Área Polar"
        CreatePolarAreaChartItem6.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem6.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        '
        'ChartControlCommandGalleryItemGroupPolar7
        '
        ChartControlCommandGalleryItemGroupPolar7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem6, CreatePolarLineChartItem6, CreatePolarAreaChartItem6})
        '
        'CreateRangeBarChartItem6
        '
        CreateRangeBarChartItem6.Caption = "Rango de Columnas"
        CreateRangeBarChartItem6.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna repre" & _
            "senta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem6.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna repre" & _
            "senta un rango de datos para cada valor de argumento."
        '
        'CreateSideBySideRangeBarChartItem6
        '
        CreateSideBySideRangeBarChartItem6.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem6.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada" & _
            " columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem6.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada" & _
            " columna representa un rango de datos con dos valores cada uno."
        '
        'CreateRangeAreaChartItem6
        '
        CreateRangeAreaChartItem6.Caption = "Área de Rango"
        CreateRangeAreaChartItem6.Description = resources.GetString("CreateRangeAreaChartItem6.Description")
        CreateRangeAreaChartItem6.Hint = resources.GetString("CreateRangeAreaChartItem6.Hint")
        '
        'CreateRangeArea3DChartItem6
        '
        CreateRangeArea3DChartItem6.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem6.Description = resources.GetString("CreateRangeArea3DChartItem6.Description")
        CreateRangeArea3DChartItem6.Hint = resources.GetString("CreateRangeArea3DChartItem6.Hint")
        '
        'ChartControlCommandGalleryItemGroupRange7
        '
        ChartControlCommandGalleryItemGroupRange7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem6, CreateSideBySideRangeBarChartItem6, CreateRangeAreaChartItem6, CreateRangeArea3DChartItem6})
        '
        'CreateGanttChartItem6
        '
        CreateGanttChartItem6.Caption = "Gantt"
        CreateGanttChartItem6.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem6.Hint = "Trazar distintas actividades durante el mismo periodo."
        '
        'CreateSideBySideGanttChartItem6
        '
        CreateSideBySideGanttChartItem6.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem6.Description = resources.GetString("CreateSideBySideGanttChartItem6.Description")
        CreateSideBySideGanttChartItem6.Hint = resources.GetString("CreateSideBySideGanttChartItem6.Hint")
        '
        'ChartControlCommandGalleryItemGroupGantt7
        '
        ChartControlCommandGalleryItemGroupGantt7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem6, CreateSideBySideGanttChartItem6})
        '
        'CommandBarGalleryDropDown14
        '
        Me.CommandBarGalleryDropDown14.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint7, ChartControlCommandGalleryItemGroupFunnel6, ChartControlCommandGalleryItemGroupFinancial6, ChartControlCommandGalleryItemGroupRadar6, ChartControlCommandGalleryItemGroupPolar7, ChartControlCommandGalleryItemGroupRange7, ChartControlCommandGalleryItemGroupGantt7})
        Me.CommandBarGalleryDropDown14.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown14.Gallery.RowCount = 7
        Me.CommandBarGalleryDropDown14.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown14.Manager = Nothing
        Me.CommandBarGalleryDropDown14.Name = "CommandBarGalleryDropDown14"
        '
        'CreateBarChartItem7
        '
        CreateBarChartItem7.Caption = "Columnas Agrupadas"
        CreateBarChartItem7.Description = resources.GetString("CreateBarChartItem7.Description")
        CreateBarChartItem7.Hint = resources.GetString("CreateBarChartItem7.Hint")
        '
        'CreateFullStackedBarChartItem7
        '
        CreateFullStackedBarChartItem7.Caption = "Columnas Apiladas 100%"
        CreateFullStackedBarChartItem7.Description = "Compara el porcentaje que cada valor aporta al total a través de las categorías usan" & _
            "do rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la proporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedBarChartItem7.Hint = "Compara el porcentaje que cada valor aporta al total a través de las categorías usan" & _
            "do rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la proporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBarChartItem7
        '
        CreateSideBySideFullStackedBarChartItem7.Caption = "Columnas Apiladas y Agrupadas 100%"
        CreateSideBySideFullStackedBarChartItem7.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBarChartItem7.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBarChartItem7
        '
        CreateSideBySideStackedBarChartItem7.Caption = "Columnas Apiladas Agrupadas"
        CreateSideBySideStackedBarChartItem7.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBarChartItem7.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBarChartItem7
        '
        CreateStackedBarChartItem7.Caption = "Columnas Apiladas"
        CreateStackedBarChartItem7.Description = "Comparar la contribución de cada valor a través de todas las categorías usando rec" & _
            "tángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedBarChartItem7.Hint = "Comparar la contribución de cada valor a través de todas las categorías usando rec" & _
            "tángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'ChartControlCommandGalleryItemGroup2DColumn6
        '
        ChartControlCommandGalleryItemGroup2DColumn6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem7, CreateFullStackedBarChartItem7, CreateSideBySideFullStackedBarChartItem7, CreateSideBySideStackedBarChartItem7, CreateStackedBarChartItem7})
        '
        'CreateBar3DChartItem6
        '
        CreateBar3DChartItem6.Caption = "Columnas Agrupadas 3D"
        CreateBar3DChartItem6.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
            "columnas agrupadas en 3D."
        CreateBar3DChartItem6.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
            "columnas agrupadas en 3D."
        '
        'CreateFullStackedBar3DChartItem6
        '
        CreateFullStackedBar3DChartItem6.Caption = "Columnas Apiladas  3D 100%"
        CreateFullStackedBar3DChartItem6.Description = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con " & _
            "el formato de columnas apiladas en 3D."
        CreateFullStackedBar3DChartItem6.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con " & _
            "el formato de columnas apiladas en 3D."
        '
        'CreateManhattanBarChartItem6
        '
        CreateManhattanBarChartItem6.Caption = "Columnas 3D"
        CreateManhattanBarChartItem6.Description = "Compara los valores a través de todas las categorías y a través de las series en los" & _
            " tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las series tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateManhattanBarChartItem6.Hint = "Compara los valores a través de todas las categorías y a través de las series en los" & _
            " tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las series tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBar3DChartItem6
        '
        CreateSideBySideFullStackedBar3DChartItem6.Caption = "Columnas Apiladas y Agrupadas 100% en 3D"
        CreateSideBySideFullStackedBar3DChartItem6.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBar3DChartItem6.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBar3DChartItem6
        '
        CreateSideBySideStackedBar3DChartItem6.Caption = "Columnas Apiladas Agrupadas en 3D"
        CreateSideBySideStackedBar3DChartItem6.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBar3DChartItem6.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBar3DChartItem6
        '
        CreateStackedBar3DChartItem6.Caption = "Columnas Apiladas en 3D"
        CreateStackedBar3DChartItem6.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
            "n el formato de columnas apiladas en 3D."
        CreateStackedBar3DChartItem6.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
            "n el formato de columnas apiladas en 3D."
        '
        'ChartControlCommandGalleryItemGroup3DColumn6
        '
        ChartControlCommandGalleryItemGroup3DColumn6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem6, CreateFullStackedBar3DChartItem6, CreateManhattanBarChartItem6, CreateSideBySideFullStackedBar3DChartItem6, CreateSideBySideStackedBar3DChartItem6, CreateStackedBar3DChartItem6})
        '
        'CreateCylinderBar3DChartItem6
        '
        CreateCylinderBar3DChartItem6.Caption = "Cilindros Agrupados"
        CreateCylinderBar3DChartItem6.Description = "Comparar valores a través de las categorías."
        CreateCylinderBar3DChartItem6.Hint = "Comparar valores a través de las categorías."
        '
        'CreateCylinderFullStackedBar3DChartItem6
        '
        CreateCylinderFullStackedBar3DChartItem6.Caption = "Cilindros Apilados 100%"
        CreateCylinderFullStackedBar3DChartItem6.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateCylinderFullStackedBar3DChartItem6.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreateCylinderManhattanBarChartItem6
        '
        CreateCylinderManhattanBarChartItem6.Caption = "Cilindro 3D"
        CreateCylinderManhattanBarChartItem6.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de ci" & _
            "lindros con 3 ejes."
        CreateCylinderManhattanBarChartItem6.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de ci" & _
            "lindros con 3 ejes."
        '
        'CreateCylinderSideBySideFullStackedBar3DChartItem6
        '
        CreateCylinderSideBySideFullStackedBar3DChartItem6.Caption = "Cilindros Apilados y Agrupados 100%"
        CreateCylinderSideBySideFullStackedBar3DChartItem6.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _
            " para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideFullStackedBar3DChartItem6.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _
            " para poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderSideBySideStackedBar3DChartItem6
        '
        CreateCylinderSideBySideStackedBar3DChartItem6.Caption = "Cilindros Apilados y Agrupados"
        CreateCylinderSideBySideStackedBar3DChartItem6.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _
            " para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideStackedBar3DChartItem6.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _
            " para poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderStackedBar3DChartItem6
        '
        CreateCylinderStackedBar3DChartItem6.Caption = "Cilindros Apilados"
        CreateCylinderStackedBar3DChartItem6.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateCylinderStackedBar3DChartItem6.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupCylinderColumn6
        '
        ChartControlCommandGalleryItemGroupCylinderColumn6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem6, CreateCylinderFullStackedBar3DChartItem6, CreateCylinderManhattanBarChartItem6, CreateCylinderSideBySideFullStackedBar3DChartItem6, CreateCylinderSideBySideStackedBar3DChartItem6, CreateCylinderStackedBar3DChartItem6})
        '
        'CreateConeBar3DChartItem6
        '
        CreateConeBar3DChartItem6.Caption = "Conos Agrupados"
        CreateConeBar3DChartItem6.Description = "Comparar valores a través de las categorías."
        CreateConeBar3DChartItem6.Hint = "Comparar valores a través de las categorías."
        '
        'CreateConeFullStackedBar3DChartItem6
        '
        CreateConeFullStackedBar3DChartItem6.Caption = "Conos Apilados 100%"
        CreateConeFullStackedBar3DChartItem6.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateConeFullStackedBar3DChartItem6.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreateConeManhattanBarChartItem6
        '
        CreateConeManhattanBarChartItem6.Caption = "Cono 3D"
        CreateConeManhattanBarChartItem6.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de co" & _
            "nos con 3 ejes."
        CreateConeManhattanBarChartItem6.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de co" & _
            "nos con 3 ejes."
        '
        'CreateConeSideBySideFullStackedBar3DChartItem6
        '
        CreateConeSideBySideFullStackedBar3DChartItem6.Caption = "Conos Apilados y Agrupados 100%"
        CreateConeSideBySideFullStackedBar3DChartItem6.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
            "der apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideFullStackedBar3DChartItem6.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
            "der apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeSideBySideStackedBar3DChartItem6
        '
        CreateConeSideBySideStackedBar3DChartItem6.Caption = "Conos Apilados y Agrupados"
        CreateConeSideBySideStackedBar3DChartItem6.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
            "der apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideStackedBar3DChartItem6.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
            "der apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeStackedBar3DChartItem6
        '
        CreateConeStackedBar3DChartItem6.Caption = "Conos Apilados"
        CreateConeStackedBar3DChartItem6.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateConeStackedBar3DChartItem6.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupConeColumn6
        '
        ChartControlCommandGalleryItemGroupConeColumn6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem6, CreateConeFullStackedBar3DChartItem6, CreateConeManhattanBarChartItem6, CreateConeSideBySideFullStackedBar3DChartItem6, CreateConeSideBySideStackedBar3DChartItem6, CreateConeStackedBar3DChartItem6})
        '
        'CreatePyramidBar3DChartItem6
        '
        CreatePyramidBar3DChartItem6.Caption = "Pirámide Agrupado"
        CreatePyramidBar3DChartItem6.Description = "Comparar valores a través de las categorías."
        CreatePyramidBar3DChartItem6.Hint = "Comparar valores a través de las categorías."
        '
        'CreatePyramidFullStackedBar3DChartItem6
        '
        CreatePyramidFullStackedBar3DChartItem6.Caption = "Pirámides Apilados 100%"
        CreatePyramidFullStackedBar3DChartItem6.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreatePyramidFullStackedBar3DChartItem6.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreatePyramidManhattanBarChartItem6
        '
        CreatePyramidManhattanBarChartItem6.Caption = "Pirámide en 3D"
        CreatePyramidManhattanBarChartItem6.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" & _
            "irámides con 3 ejes."
        CreatePyramidManhattanBarChartItem6.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" & _
            "irámides con 3 ejes."
        '
        'CreatePyramidSideBySideFullStackedBar3DChartItem6
        '
        CreatePyramidSideBySideFullStackedBar3DChartItem6.Caption = "Pirámides Apilados y Agrupados 100%"
        CreatePyramidSideBySideFullStackedBar3DChartItem6.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupado" & _
            "s, para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideFullStackedBar3DChartItem6.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupado" & _
            "s, para poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidSideBySideStackedBar3DChartItem6
        '
        CreatePyramidSideBySideStackedBar3DChartItem6.Caption = "Pirámides Apilados y Agrupados"
        CreatePyramidSideBySideStackedBar3DChartItem6.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupado" & _
            "s, para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideStackedBar3DChartItem6.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupado" & _
            "s, para poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidStackedBar3DChartItem6
        '
        CreatePyramidStackedBar3DChartItem6.Caption = "Pirámide Apilada"
        CreatePyramidStackedBar3DChartItem6.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreatePyramidStackedBar3DChartItem6.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupPyramidColumn6
        '
        ChartControlCommandGalleryItemGroupPyramidColumn6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem6, CreatePyramidFullStackedBar3DChartItem6, CreatePyramidManhattanBarChartItem6, CreatePyramidSideBySideFullStackedBar3DChartItem6, CreatePyramidSideBySideStackedBar3DChartItem6, CreatePyramidStackedBar3DChartItem6})
        '
        'CommandBarGalleryDropDown1
        '
        Me.CommandBarGalleryDropDown1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DColumn6, ChartControlCommandGalleryItemGroup3DColumn6, ChartControlCommandGalleryItemGroupCylinderColumn6, ChartControlCommandGalleryItemGroupConeColumn6, ChartControlCommandGalleryItemGroupPyramidColumn6})
        Me.CommandBarGalleryDropDown1.Manager = Nothing
        Me.CommandBarGalleryDropDown1.Name = "CommandBarGalleryDropDown1"
        '
        'CommandBarGalleryDropDown12
        '
        Me.CommandBarGalleryDropDown12.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown12.Gallery.ColumnCount = 3
        '
        'CreateRotatedBarChartItem6
        '
        CreateRotatedBarChartItem6.Caption = "Barras"
        CreateRotatedBarChartItem6.Description = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras son los mejores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateRotatedBarChartItem6.Hint = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras son los mejores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateRotatedFullStackedBarChartItem7
        '
        CreateRotatedFullStackedBarChartItem7.Caption = "Barras Apiladas al 100%"
        CreateRotatedFullStackedBarChartItem7.Description = resources.GetString("CreateRotatedFullStackedBarChartItem7.Description")
        CreateRotatedFullStackedBarChartItem7.Hint = resources.GetString("CreateRotatedFullStackedBarChartItem7.Hint")
        '
        'CreateRotatedSideBySideFullStackedBarChartItem6
        '
        CreateRotatedSideBySideFullStackedBarChartItem6.Caption = "Barras Apiladas y Agrupadas 100%"
        CreateRotatedSideBySideFullStackedBarChartItem6.Description = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, " & _
            "para poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideFullStackedBarChartItem6.Hint = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, " & _
            "para poder apilar las barras y agruparlas en el mismo eje."
        '
        'CreateRotatedSideBySideStackedBarChartItem6
        '
        CreateRotatedSideBySideStackedBarChartItem6.Caption = "Barras Apiladas y Agrupadas"
        CreateRotatedSideBySideStackedBarChartItem6.Description = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para p" & _
            "oder apilar las barras y agruparlos en el mismo eje."
        CreateRotatedSideBySideStackedBarChartItem6.Hint = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para p" & _
            "oder apilar las barras y agruparlos en el mismo eje."
        '
        'CreateRotatedStackedBarChartItem6
        '
        CreateRotatedStackedBarChartItem6.Caption = "Barras Apiladas"
        CreateRotatedStackedBarChartItem6.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
            "n el formato de rectángulos horizontales."
        CreateRotatedStackedBarChartItem6.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
            "n el formato de rectángulos horizontales."
        '
        'ChartControlCommandGalleryItemGroup2DBar6
        '
        ChartControlCommandGalleryItemGroup2DBar6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem6, CreateRotatedFullStackedBarChartItem7, CreateRotatedSideBySideFullStackedBarChartItem6, CreateRotatedSideBySideStackedBarChartItem6, CreateRotatedStackedBarChartItem6})
        '
        'CommandBarGalleryDropDown12
        '
        Me.CommandBarGalleryDropDown12.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DBar6})
        Me.CommandBarGalleryDropDown12.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown12.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown12.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown12.Manager = Nothing
        Me.CommandBarGalleryDropDown12.Name = "CommandBarGalleryDropDown12"
        '
        'CommandBarGalleryDropDown22
        '
        Me.CommandBarGalleryDropDown22.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown22.Gallery.ColumnCount = 4
        '
        'ChartControlCommandGalleryItemGroupPoint8
        '
        ChartControlCommandGalleryItemGroupPoint8.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem7, CreateBubbleChartItem7})
        '
        'ChartControlCommandGalleryItemGroupFunnel7
        '
        ChartControlCommandGalleryItemGroupFunnel7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem7, CreateFunnel3DChartItem7})
        '
        'ChartControlCommandGalleryItemGroupFinancial7
        '
        ChartControlCommandGalleryItemGroupFinancial7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem7, CreateCandleStickChartItem7})
        '
        'ChartControlCommandGalleryItemGroupRadar7
        '
        ChartControlCommandGalleryItemGroupRadar7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem7, CreateRadarLineChartItem7, CreateRadarAreaChartItem7})
        '
        'ChartControlCommandGalleryItemGroupPolar8
        '
        ChartControlCommandGalleryItemGroupPolar8.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem7, CreatePolarLineChartItem7, CreatePolarAreaChartItem7})
        '
        'ChartControlCommandGalleryItemGroupRange8
        '
        ChartControlCommandGalleryItemGroupRange8.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem7, CreateSideBySideRangeBarChartItem7, CreateRangeAreaChartItem7, CreateRangeArea3DChartItem7})
        '
        'ChartControlCommandGalleryItemGroupGantt8
        '
        ChartControlCommandGalleryItemGroupGantt8.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem7, CreateSideBySideGanttChartItem7})
        '
        'CommandBarGalleryDropDown22
        '
        Me.CommandBarGalleryDropDown22.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint8, ChartControlCommandGalleryItemGroupFunnel7, ChartControlCommandGalleryItemGroupFinancial7, ChartControlCommandGalleryItemGroupRadar7, ChartControlCommandGalleryItemGroupPolar8, ChartControlCommandGalleryItemGroupRange8, ChartControlCommandGalleryItemGroupGantt8})
        Me.CommandBarGalleryDropDown22.Gallery.ImageSize = New System.Drawing.Size(32, 32)
    End Sub

End Class
