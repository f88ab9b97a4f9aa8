Partial Class ocxReporteTicketDetallado
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteTicketDetallado))
        Dim ChartControlCommandGalleryItemGroup2DArea3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem3 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem3 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem3 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem3 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem3 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem3 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem3 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup3DArea3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem7 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem7 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem7 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem7 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem7 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem7 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem7 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DColumn2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn()
        Dim CreateBarChartItem8 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem()
        Dim CreateFullStackedBarChartItem8 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem()
        Dim CreateSideBySideFullStackedBarChartItem8 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem()
        Dim CreateSideBySideStackedBarChartItem8 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem()
        Dim CreateStackedBarChartItem8 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup3DColumn2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn()
        Dim CreateBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem()
        Dim CreateFullStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem()
        Dim CreateManhattanBarChartItem8 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem()
        Dim CreateSideBySideFullStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem()
        Dim CreateSideBySideStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem()
        Dim CreateStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupCylinderColumn3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn()
        Dim CreateCylinderBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem()
        Dim CreateCylinderFullStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem()
        Dim CreateCylinderManhattanBarChartItem8 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem()
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem()
        Dim CreateCylinderSideBySideStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem()
        Dim CreateCylinderStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupConeColumn3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn()
        Dim CreateConeBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem()
        Dim CreateConeFullStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem()
        Dim CreateConeManhattanBarChartItem8 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem()
        Dim CreateConeSideBySideFullStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem()
        Dim CreateConeSideBySideStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem()
        Dim CreateConeStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupPyramidColumn8 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn()
        Dim CreatePyramidBar3DChartItem8 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem()
        Dim CreatePyramidFullStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem()
        Dim CreatePyramidManhattanBarChartItem8 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem()
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem()
        Dim CreatePyramidSideBySideStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem()
        Dim CreatePyramidStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupPoint7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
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
        Dim ChartControlCommandGalleryItemGroupPolar7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem7 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem7 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem7 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupRange7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem7 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem7 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem7 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem7 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupGantt7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem7 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem7 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        Dim ChartControlCommandGalleryItemGroupPoint8 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem8 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem8 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroupFunnel8 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem8 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem8 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroupFinancial8 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem8 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem8 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartControlCommandGalleryItemGroupRadar8 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem8 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem8 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem8 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupPolar8 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem8 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem8 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem8 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupRange8 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem8 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem8 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem8 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupGantt8 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem8 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem8 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        '
        'CreateAreaChartItem3
        '
        CreateAreaChartItem3.Caption = "Área"
        CreateAreaChartItem3.Description = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las diferencias entre distinto" & _
            "s conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateAreaChartItem3.Hint = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las diferencias entre distintos conjuntos d" & _
            "e datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateFullStackedAreaChartItem3
        '
        CreateFullStackedAreaChartItem3.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem3.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o " & _
            "de categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem3.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de " & _
            "categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateFullStackedSplineAreaChartItem3
        '
        CreateFullStackedSplineAreaChartItem3.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem3.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a " & _
            "través de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem3.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        '
        'CreateSplineAreaChartItem3
        '
        CreateSplineAreaChartItem3.Caption = "Contorno Área"
        CreateSplineAreaChartItem3.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de ca" & _
            "da punto en una serie ."
        CreateSplineAreaChartItem3.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de " & _
            "cada punto en una serie ."
        '
        'CreateStackedAreaChartItem3
        '
        CreateStackedAreaChartItem3.Caption = "Área de Contorno"
        CreateStackedAreaChartItem3.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las " & _
            "categorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los totales a través de las seri" & _
            "es para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedAreaChartItem3.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y la" & _
            "s categorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los totales a través de las serie" & _
            "s para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateStackedSplineAreaChartItem3
        '
        CreateStackedSplineAreaChartItem3.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem3.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través" & _
            " de cada punto en una serie ."
        CreateStackedSplineAreaChartItem3.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través " & _
            "de cada punto en una serie ."
        '
        'CreateStepAreaChartItem3
        '
        CreateStepAreaChartItem3.Caption = "Área de Escalón"
        CreateStepAreaChartItem3.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la " & _
            "misma serie"
        CreateStepAreaChartItem3.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la " & _
            "misma serie"
        '
        'ChartControlCommandGalleryItemGroup2DArea3
        '
        ChartControlCommandGalleryItemGroup2DArea3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem3, CreateFullStackedAreaChartItem3, CreateFullStackedSplineAreaChartItem3, CreateSplineAreaChartItem3, CreateStackedAreaChartItem3, CreateStackedSplineAreaChartItem3, CreateStepAreaChartItem3})
        '
        'CreateArea3DChartItem7
        '
        CreateArea3DChartItem7.Caption = "Área 3D"
        CreateArea3DChartItem7.Description = resources.GetString("CreateArea3DChartItem7.Description")
        CreateArea3DChartItem7.Hint = resources.GetString("CreateArea3DChartItem7.Hint")
        '
        'CreateFullStackedArea3DChartItem7
        '
        CreateFullStackedArea3DChartItem7.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem7.Description = resources.GetString("CreateFullStackedArea3DChartItem7.Description")
        CreateFullStackedArea3DChartItem7.Hint = resources.GetString("CreateFullStackedArea3DChartItem7.Hint")
        '
        'CreateFullStackedSplineArea3DChartItem7
        '
        CreateFullStackedSplineArea3DChartItem7.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem7.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lí" & _
            "nea a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem7.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una líne" & _
            "a a través de cada punto de los datos."
        '
        'CreateSplineArea3DChartItem7
        '
        CreateSplineArea3DChartItem7.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem7.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los pu" & _
            "ntos de cada serie."
        CreateSplineArea3DChartItem7.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los " & _
            "puntos de cada serie."
        '
        'CreateStackedArea3DChartItem7
        '
        CreateStackedArea3DChartItem7.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem7.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de dat" & _
            "os se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem7.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de " & _
            "datos se agrega con los valores de datos subyacentes."
        '
        'CreateStackedSplineArea3DChartItem7
        '
        CreateStackedSplineArea3DChartItem7.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem7.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a t" & _
            "ravés de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem7.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        '
        'CreateStepArea3DChartItem7
        '
        CreateStepArea3DChartItem7.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem7.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la m" & _
            "isma serie"
        CreateStepArea3DChartItem7.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la m" & _
            "isma serie"
        '
        'ChartControlCommandGalleryItemGroup3DArea3
        '
        ChartControlCommandGalleryItemGroup3DArea3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem7, CreateFullStackedArea3DChartItem7, CreateFullStackedSplineArea3DChartItem7, CreateSplineArea3DChartItem7, CreateStackedArea3DChartItem7, CreateStackedSplineArea3DChartItem7, CreateStepArea3DChartItem7})
        '
        'CommandBarGalleryDropDown13
        '
        Me.CommandBarGalleryDropDown13.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DArea3, ChartControlCommandGalleryItemGroup3DArea3})
        Me.CommandBarGalleryDropDown13.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown13.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown13.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown13.Manager = Nothing
        Me.CommandBarGalleryDropDown13.Name = "CommandBarGalleryDropDown13"
        '
        'CreateBarChartItem8
        '
        CreateBarChartItem8.Caption = "Columnas Agrupadas"
        CreateBarChartItem8.Description = resources.GetString("CreateBarChartItem8.Description")
        CreateBarChartItem8.Hint = resources.GetString("CreateBarChartItem8.Hint")
        '
        'CreateFullStackedBarChartItem8
        '
        CreateFullStackedBarChartItem8.Caption = "Columnas Apiladas 100%"
        CreateFullStackedBarChartItem8.Description = "Compara el porcentaje que cada valor aporta al total a través de las categorías us" & _
            "ando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la proporción de cada serie de datos." & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedBarChartItem8.Hint = "Compara el porcentaje que cada valor aporta al total a través de las categorías us" & _
            "ando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la proporción de cada serie de datos." & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBarChartItem8
        '
        CreateSideBySideFullStackedBarChartItem8.Caption = "Columnas Apiladas y Agrupadas 100%"
        CreateSideBySideFullStackedBarChartItem8.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBarChartItem8.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, para" & _
            " poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBarChartItem8
        '
        CreateSideBySideStackedBarChartItem8.Caption = "Columnas Apiladas Agrupadas"
        CreateSideBySideStackedBarChartItem8.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBarChartItem8.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, para" & _
            " poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBarChartItem8
        '
        CreateStackedBarChartItem8.Caption = "Columnas Apiladas"
        CreateStackedBarChartItem8.Description = "Comparar la contribución de cada valor a través de todas las categorías usando rec" & _
            "tángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedBarChartItem8.Hint = "Comparar la contribución de cada valor a través de todas las categorías usando rec" & _
            "tángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'ChartControlCommandGalleryItemGroup2DColumn2
        '
        ChartControlCommandGalleryItemGroup2DColumn2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem8, CreateFullStackedBarChartItem8, CreateSideBySideFullStackedBarChartItem8, CreateSideBySideStackedBarChartItem8, CreateStackedBarChartItem8})
        '
        'CreateBar3DChartItem8
        '
        CreateBar3DChartItem8.Caption = "Columnas Agrupadas 3D"
        CreateBar3DChartItem8.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de" & _
            " columnas agrupadas en 3D."
        CreateBar3DChartItem8.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
            "olumnas agrupadas en 3D."
        '
        'CreateFullStackedBar3DChartItem8
        '
        CreateFullStackedBar3DChartItem8.Caption = "Columnas Apiladas  3D 100%"
        CreateFullStackedBar3DChartItem8.Description = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar co" & _
            "n el formato de columnas apiladas en 3D."
        CreateFullStackedBar3DChartItem8.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar c" & _
            "on el formato de columnas apiladas en 3D."
        '
        'CreateManhattanBarChartItem8
        '
        CreateManhattanBarChartItem8.Caption = "Columnas 3D"
        CreateManhattanBarChartItem8.Description = "Compara los valores a través de todas las categorías y a través de las series en l" & _
            "os tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las series tienen la misma importanci" & _
            "a." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateManhattanBarChartItem8.Hint = "Compara los valores a través de todas las categorías y a través de las series en l" & _
            "os tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las series tienen la misma importanci" & _
            "a." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBar3DChartItem8
        '
        CreateSideBySideFullStackedBar3DChartItem8.Caption = "Columnas Apiladas y Agrupadas 100% en 3D"
        CreateSideBySideFullStackedBar3DChartItem8.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBar3DChartItem8.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, para" & _
            " poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBar3DChartItem8
        '
        CreateSideBySideStackedBar3DChartItem8.Caption = "Columnas Apiladas Agrupadas en 3D"
        CreateSideBySideStackedBar3DChartItem8.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBar3DChartItem8.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, para" & _
            " poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBar3DChartItem8
        '
        CreateStackedBar3DChartItem8.Caption = "Columnas Apiladas en 3D"
        CreateStackedBar3DChartItem8.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar c" & _
            "on el formato de columnas apiladas en 3D."
        CreateStackedBar3DChartItem8.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar " & _
            "con el formato de columnas apiladas en 3D."
        '
        'ChartControlCommandGalleryItemGroup3DColumn2
        '
        ChartControlCommandGalleryItemGroup3DColumn2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem8, CreateFullStackedBar3DChartItem8, CreateManhattanBarChartItem8, CreateSideBySideFullStackedBar3DChartItem8, CreateSideBySideStackedBar3DChartItem8, CreateStackedBar3DChartItem8})
        '
        'CreateCylinderBar3DChartItem8
        '
        CreateCylinderBar3DChartItem8.Caption = "Cilindros Agrupados"
        CreateCylinderBar3DChartItem8.Description = "Comparar valores a través de las categorías."
        CreateCylinderBar3DChartItem8.Hint = "Comparar valores a través de las categorías."
        '
        'CreateCylinderFullStackedBar3DChartItem8
        '
        CreateCylinderFullStackedBar3DChartItem8.Caption = "Cilindros Apilados 100%"
        CreateCylinderFullStackedBar3DChartItem8.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateCylinderFullStackedBar3DChartItem8.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreateCylinderManhattanBarChartItem8
        '
        CreateCylinderManhattanBarChartItem8.Caption = "Cilindro 3D"
        CreateCylinderManhattanBarChartItem8.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
            "ilindros con 3 ejes."
        CreateCylinderManhattanBarChartItem8.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de ci" & _
            "lindros con 3 ejes."
        '
        'CreateCylinderSideBySideFullStackedBar3DChartItem8
        '
        CreateCylinderSideBySideFullStackedBar3DChartItem8.Caption = "Cilindros Apilados y Agrupados 100%"
        CreateCylinderSideBySideFullStackedBar3DChartItem8.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
            "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideFullStackedBar3DChartItem8.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, p" & _
            "ara poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderSideBySideStackedBar3DChartItem8
        '
        CreateCylinderSideBySideStackedBar3DChartItem8.Caption = "Cilindros Apilados y Agrupados"
        CreateCylinderSideBySideStackedBar3DChartItem8.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
            "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideStackedBar3DChartItem8.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, p" & _
            "ara poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderStackedBar3DChartItem8
        '
        CreateCylinderStackedBar3DChartItem8.Caption = "Cilindros Apilados"
        CreateCylinderStackedBar3DChartItem8.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateCylinderStackedBar3DChartItem8.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupCylinderColumn3
        '
        ChartControlCommandGalleryItemGroupCylinderColumn3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem8, CreateCylinderFullStackedBar3DChartItem8, CreateCylinderManhattanBarChartItem8, CreateCylinderSideBySideFullStackedBar3DChartItem8, CreateCylinderSideBySideStackedBar3DChartItem8, CreateCylinderStackedBar3DChartItem8})
        '
        'CreateConeBar3DChartItem8
        '
        CreateConeBar3DChartItem8.Caption = "Conos Agrupados"
        CreateConeBar3DChartItem8.Description = "Comparar valores a través de las categorías."
        CreateConeBar3DChartItem8.Hint = "Comparar valores a través de las categorías."
        '
        'CreateConeFullStackedBar3DChartItem8
        '
        CreateConeFullStackedBar3DChartItem8.Caption = "Conos Apilados 100%"
        CreateConeFullStackedBar3DChartItem8.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateConeFullStackedBar3DChartItem8.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreateConeManhattanBarChartItem8
        '
        CreateConeManhattanBarChartItem8.Caption = "Cono 3D"
        CreateConeManhattanBarChartItem8.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
            "onos con 3 ejes."
        CreateConeManhattanBarChartItem8.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de co" & _
            "nos con 3 ejes."
        '
        'CreateConeSideBySideFullStackedBar3DChartItem8
        '
        CreateConeSideBySideFullStackedBar3DChartItem8.Caption = "Conos Apilados y Agrupados 100%"
        CreateConeSideBySideFullStackedBar3DChartItem8.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
            "der apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideFullStackedBar3DChartItem8.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pode" & _
            "r apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeSideBySideStackedBar3DChartItem8
        '
        CreateConeSideBySideStackedBar3DChartItem8.Caption = "Conos Apilados y Agrupados"
        CreateConeSideBySideStackedBar3DChartItem8.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
            "der apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideStackedBar3DChartItem8.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pode" & _
            "r apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeStackedBar3DChartItem8
        '
        CreateConeStackedBar3DChartItem8.Caption = "Conos Apilados"
        CreateConeStackedBar3DChartItem8.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateConeStackedBar3DChartItem8.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupConeColumn3
        '
        ChartControlCommandGalleryItemGroupConeColumn3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem8, CreateConeFullStackedBar3DChartItem8, CreateConeManhattanBarChartItem8, CreateConeSideBySideFullStackedBar3DChartItem8, CreateConeSideBySideStackedBar3DChartItem8, CreateConeStackedBar3DChartItem8})
        '
        'CreatePyramidBar3DChartItem8
        '
        CreatePyramidBar3DChartItem8.Caption = "Pirámide Agrupado"
        CreatePyramidBar3DChartItem8.Description = "Comparar valores a través de las categorías."
        CreatePyramidBar3DChartItem8.Hint = "Comparar valores a través de las categorías."
        '
        'CreatePyramidFullStackedBar3DChartItem8
        '
        CreatePyramidFullStackedBar3DChartItem8.Caption = "Pirámides Apilados 100%"
        CreatePyramidFullStackedBar3DChartItem8.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreatePyramidFullStackedBar3DChartItem8.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreatePyramidManhattanBarChartItem8
        '
        CreatePyramidManhattanBarChartItem8.Caption = "Pirámide en 3D"
        CreatePyramidManhattanBarChartItem8.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" & _
            "irámides con 3 ejes."
        CreatePyramidManhattanBarChartItem8.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de pi" & _
            "rámides con 3 ejes."
        '
        'CreatePyramidSideBySideFullStackedBar3DChartItem8
        '
        CreatePyramidSideBySideFullStackedBar3DChartItem8.Caption = "Pirámides Apilados y Agrupados 100%"
        CreatePyramidSideBySideFullStackedBar3DChartItem8.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
            " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideFullStackedBar3DChartItem8.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, p" & _
            "ara poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidSideBySideStackedBar3DChartItem8
        '
        CreatePyramidSideBySideStackedBar3DChartItem8.Caption = "Pirámides Apilados y Agrupados"
        CreatePyramidSideBySideStackedBar3DChartItem8.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
            " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideStackedBar3DChartItem8.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, p" & _
            "ara poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidStackedBar3DChartItem8
        '
        CreatePyramidStackedBar3DChartItem8.Caption = "Pirámide Apilada"
        CreatePyramidStackedBar3DChartItem8.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreatePyramidStackedBar3DChartItem8.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupPyramidColumn8
        '
        ChartControlCommandGalleryItemGroupPyramidColumn8.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem8, CreatePyramidFullStackedBar3DChartItem8, CreatePyramidManhattanBarChartItem8, CreatePyramidSideBySideFullStackedBar3DChartItem8, CreatePyramidSideBySideStackedBar3DChartItem8, CreatePyramidStackedBar3DChartItem8})
        '
        'CommandBarGalleryDropDown1
        '
        Me.CommandBarGalleryDropDown1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DColumn2, ChartControlCommandGalleryItemGroup3DColumn2, ChartControlCommandGalleryItemGroupCylinderColumn3, ChartControlCommandGalleryItemGroupConeColumn3, ChartControlCommandGalleryItemGroupPyramidColumn8})
        Me.CommandBarGalleryDropDown1.Manager = Nothing
        Me.CommandBarGalleryDropDown1.Name = "CommandBarGalleryDropDown1"
        '
        'CommandBarGalleryDropDown22
        '
        Me.CommandBarGalleryDropDown22.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown22.Gallery.ColumnCount = 4
        '
        'ChartControlCommandGalleryItemGroupPoint7
        '
        ChartControlCommandGalleryItemGroupPoint7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem7, CreateBubbleChartItem7})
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
        'ChartControlCommandGalleryItemGroupPolar7
        '
        ChartControlCommandGalleryItemGroupPolar7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem7, CreatePolarLineChartItem7, CreatePolarAreaChartItem7})
        '
        'ChartControlCommandGalleryItemGroupRange7
        '
        ChartControlCommandGalleryItemGroupRange7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem7, CreateSideBySideRangeBarChartItem7, CreateRangeAreaChartItem7, CreateRangeArea3DChartItem7})
        '
        'ChartControlCommandGalleryItemGroupGantt7
        '
        ChartControlCommandGalleryItemGroupGantt7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem7, CreateSideBySideGanttChartItem7})
        Me.CommandBarGalleryDropDown22.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint7, ChartControlCommandGalleryItemGroupFunnel7, ChartControlCommandGalleryItemGroupFinancial7, ChartControlCommandGalleryItemGroupRadar7, ChartControlCommandGalleryItemGroupPolar7, ChartControlCommandGalleryItemGroupRange7, ChartControlCommandGalleryItemGroupGantt7})
        Me.CommandBarGalleryDropDown22.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown22.Gallery.RowCount = 7
        Me.CommandBarGalleryDropDown22.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown22.Manager = Nothing
        Me.CommandBarGalleryDropDown22.Name = "CommandBarGalleryDropDown22"
        '
        'CreatePointChartItem8
        '
        CreatePointChartItem8.Caption = "Puntos"
        CreatePointChartItem8.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem8.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        '
        'CreateBubbleChartItem8
        '
        CreateBubbleChartItem8.Caption = "Burbuja"
        CreateBubbleChartItem8.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en l" & _
            "ugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem8.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en lug" & _
            "ar de dos. El tercer valor indica el valor del marcador de burbuja."
        '
        'ChartControlCommandGalleryItemGroupPoint8
        '
        ChartControlCommandGalleryItemGroupPoint8.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem8, CreateBubbleChartItem8})
        '
        'CreateFunnelChartItem8
        '
        CreateFunnelChartItem8.Caption = "Embudo"
        CreateFunnelChartItem8.Description = resources.GetString("CreateFunnelChartItem8.Description")
        CreateFunnelChartItem8.Hint = resources.GetString("CreateFunnelChartItem8.Hint")
        '
        'CreateFunnel3DChartItem8
        '
        CreateFunnel3DChartItem8.Caption = "Embudo 3D"
        CreateFunnel3DChartItem8.Description = resources.GetString("CreateFunnel3DChartItem8.Description")
        CreateFunnel3DChartItem8.Hint = resources.GetString("CreateFunnel3DChartItem8.Hint")
        '
        'ChartControlCommandGalleryItemGroupFunnel8
        '
        ChartControlCommandGalleryItemGroupFunnel8.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem8, CreateFunnel3DChartItem8})
        '
        'CreateStockChartItem8
        '
        CreateStockChartItem8.Caption = "Stock"
        CreateStockChartItem8.Description = resources.GetString("CreateStockChartItem8.Description")
        CreateStockChartItem8.Hint = resources.GetString("CreateStockChartItem8.Hint")
        '
        'CreateCandleStickChartItem8
        '
        CreateCandleStickChartItem8.Caption = "Vela"
        CreateCandleStickChartItem8.Description = resources.GetString("CreateCandleStickChartItem8.Description")
        CreateCandleStickChartItem8.Hint = resources.GetString("CreateCandleStickChartItem8.Hint")
        '
        'ChartControlCommandGalleryItemGroupFinancial8
        '
        ChartControlCommandGalleryItemGroupFinancial8.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem8, CreateCandleStickChartItem8})
        '
        'CreateRadarPointChartItem8
        '
        CreateRadarPointChartItem8.Caption = "Punto Radar"
        CreateRadarPointChartItem8.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rej" & _
            "illa circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem8.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rej" & _
            "illa circular que contiene múltiples ejes donde se trazaran sus datos."
        '
        'CreateRadarLineChartItem8
        '
        CreateRadarLineChartItem8.Caption = "Línea Radar"
        CreateRadarLineChartItem8.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos" & _
            " de argumentos en una rejilla circular que contiene múltiples ejes donde se traz" & _
            "aran sus datos."
        CreateRadarLineChartItem8.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos puntos" & _
            " de argumentos en una rejilla circular que contiene múltiples ejes donde se traz" & _
            "aran sus datos."
        '
        'CreateRadarAreaChartItem8
        '
        CreateRadarAreaChartItem8.Caption = "Área Radar"
        CreateRadarAreaChartItem8.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt" & _
            "iples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem8.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt" & _
            "iples ejes, a través de los cuales se tramará los puntos."
        '
        'ChartControlCommandGalleryItemGroupRadar8
        '
        ChartControlCommandGalleryItemGroupRadar8.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem8, CreateRadarLineChartItem8, CreateRadarAreaChartItem8})
        '
        'CreatePolarPointChartItem8
        '
        CreatePolarPointChartItem8.Caption = "Punto Polar"
        CreatePolarPointChartItem8.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los án" & _
            "gulos."
        CreatePolarPointChartItem8.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los án" & _
            "gulos."
        '
        'CreatePolarLineChartItem8
        '
        CreatePolarLineChartItem8.Caption = "Línea Polar"
        CreatePolarLineChartItem8.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos" & _
            " de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem8.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos" & _
            " de argumentos en un gráfico circular basándose en los ángulos."
        '
        'CreatePolarAreaChartItem8
        '
        CreatePolarAreaChartItem8.Caption = "Área Polar"
        CreatePolarAreaChartItem8.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem8.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        '
        'ChartControlCommandGalleryItemGroupPolar8
        '
        ChartControlCommandGalleryItemGroupPolar8.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem8, CreatePolarLineChartItem8, CreatePolarAreaChartItem8})
        '
        'CreateRangeBarChartItem8
        '
        CreateRangeBarChartItem8.Caption = "Rango de Columnas"
        CreateRangeBarChartItem8.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna repr" & _
            "esenta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem8.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna repr" & _
            "esenta un rango de datos para cada valor de argumento."
        '
        'CreateSideBySideRangeBarChartItem8
        '
        CreateSideBySideRangeBarChartItem8.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem8.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada " & _
            "columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem8.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada " & _
            "columna representa un rango de datos con dos valores cada uno."
        '
        'CreateRangeAreaChartItem8
        '
        CreateRangeAreaChartItem8.Caption = "Área de Rango"
        CreateRangeAreaChartItem8.Description = resources.GetString("CreateRangeAreaChartItem8.Description")
        CreateRangeAreaChartItem8.Hint = resources.GetString("CreateRangeAreaChartItem8.Hint")
        '
        'CreateRangeArea3DChartItem8
        '
        CreateRangeArea3DChartItem8.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem8.Description = resources.GetString("CreateRangeArea3DChartItem8.Description")
        CreateRangeArea3DChartItem8.Hint = resources.GetString("CreateRangeArea3DChartItem8.Hint")
        '
        'ChartControlCommandGalleryItemGroupRange8
        '
        ChartControlCommandGalleryItemGroupRange8.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem8, CreateSideBySideRangeBarChartItem8, CreateRangeAreaChartItem8, CreateRangeArea3DChartItem8})
        '
        'CreateGanttChartItem8
        '
        CreateGanttChartItem8.Caption = "Gantt"
        CreateGanttChartItem8.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem8.Hint = "Trazar distintas actividades durante el mismo periodo."
        '
        'CreateSideBySideGanttChartItem8
        '
        CreateSideBySideGanttChartItem8.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem8.Description = resources.GetString("CreateSideBySideGanttChartItem8.Description")
        CreateSideBySideGanttChartItem8.Hint = resources.GetString("CreateSideBySideGanttChartItem8.Hint")
        '
        'ChartControlCommandGalleryItemGroupGantt8
        '
        ChartControlCommandGalleryItemGroupGantt8.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem8, CreateSideBySideGanttChartItem8})
        '
        'CommandBarGalleryDropDown6
        '
        Me.CommandBarGalleryDropDown6.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint8, ChartControlCommandGalleryItemGroupFunnel8, ChartControlCommandGalleryItemGroupFinancial8, ChartControlCommandGalleryItemGroupRadar8, ChartControlCommandGalleryItemGroupPolar8, ChartControlCommandGalleryItemGroupRange8, ChartControlCommandGalleryItemGroupGantt8})
        Me.CommandBarGalleryDropDown6.Manager = Nothing
        Me.CommandBarGalleryDropDown6.Name = "CommandBarGalleryDropDown6"
        '
        'CommandBarGalleryDropDown15
        '
        Me.CommandBarGalleryDropDown15.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemCaptionAppearance.Hovered.Options.UseFont = True
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemCaptionAppearance.Hovered.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemCaptionAppearance.Hovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemCaptionAppearance.Normal.Options.UseFont = True
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemCaptionAppearance.Normal.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemCaptionAppearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemCaptionAppearance.Pressed.Options.UseFont = True
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemCaptionAppearance.Pressed.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemCaptionAppearance.Pressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemDescriptionAppearance.Hovered.Options.UseFont = True
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemDescriptionAppearance.Hovered.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemDescriptionAppearance.Hovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemDescriptionAppearance.Normal.Options.UseFont = True
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemDescriptionAppearance.Normal.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemDescriptionAppearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemDescriptionAppearance.Pressed.Options.UseFont = True
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemDescriptionAppearance.Pressed.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemDescriptionAppearance.Pressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown15.Gallery.ColumnCount = 1
        Me.CommandBarGalleryDropDown15.Gallery.ImageSize = New System.Drawing.Size(160, 10)
        Me.CommandBarGalleryDropDown15.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleLeft
        Me.CommandBarGalleryDropDown15.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Right
    End Sub

End Class
