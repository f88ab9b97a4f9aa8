Partial Class ocxReportePersonal
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReportePersonal))
        Dim ColumnCommandGalleryItemGroup23 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn
        Dim CreateBarChartItem5 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem
        Dim CreateFullStackedBarChartItem4 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem
        Dim CreateSideBySideFullStackedBarChartItem4 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem
        Dim CreateSideBySideStackedBarChartItem4 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem
        Dim CreateStackedBarChartItem4 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem
        Dim ColumnCommandGalleryItemGroup24 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn
        Dim CreateBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem
        Dim CreateFullStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem
        Dim CreateManhattanBarChartItem4 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem
        Dim CreateSideBySideFullStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem
        Dim CreateSideBySideStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem
        Dim CreateStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem
        Dim ColumnCommandGalleryItemGroup25 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn
        Dim CreateCylinderBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem
        Dim CreateCylinderFullStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem
        Dim CreateCylinderManhattanBarChartItem4 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem
        Dim CreateCylinderSideBySideStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem
        Dim CreateCylinderStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem
        Dim ColumnCommandGalleryItemGroup26 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn
        Dim CreateConeBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem
        Dim CreateConeFullStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem
        Dim CreateConeManhattanBarChartItem4 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem
        Dim CreateConeSideBySideFullStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem
        Dim CreateConeSideBySideStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem
        Dim CreateConeStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem
        Dim ColumnCommandGalleryItemGroup27 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn
        Dim CreatePyramidBar3DChartItem4 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem
        Dim CreatePyramidFullStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem
        Dim CreatePyramidManhattanBarChartItem4 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem
        Dim CreatePyramidSideBySideStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem
        Dim CreatePyramidStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem
        Dim LineCommandGalleryItemGroup18 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine
        Dim CreateLineChartItem6 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem
        Dim CreateFullStackedLineChartItem5 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem
        Dim CreateScatterLineChartItem5 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem
        Dim CreateSplineChartItem7 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem
        Dim CreateStackedLineChartItem7 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem
        Dim CreateStepLineChartItem3 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem
        Dim LineCommandGalleryItemGroup19 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine
        Dim CreateLine3DChartItem6 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem
        Dim CreateFullStackedLine3DChartItem5 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem
        Dim CreateSpline3DChartItem5 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem
        Dim CreateStackedLine3DChartItem5 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem
        Dim CreateStepLine3DChartItem3 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem
        Dim LineCommandGalleryItemGroup20 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine
        Dim CreateLineChartItem7 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem
        Dim CreateFullStackedLineChartItem6 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem
        Dim CreateScatterLineChartItem6 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem
        Dim CreateSplineChartItem8 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem
        Dim CreateStackedLineChartItem8 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem
        Dim CreateStepLineChartItem4 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem
        Dim LineCommandGalleryItemGroup21 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine
        Dim CreateLine3DChartItem7 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem
        Dim CreateFullStackedLine3DChartItem6 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem
        Dim CreateSpline3DChartItem6 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem
        Dim CreateStackedLine3DChartItem6 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem
        Dim CreateStepLine3DChartItem4 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem
        Dim PieCommandGalleryItemGroup17 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie
        Dim CreatePieChartItem6 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem
        Dim CreateDoughnutChartItem3 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem
        Dim PieCommandGalleryItemGroup18 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie
        Dim CreatePie3DChartItem3 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem
        Dim CreateDoughnut3DChartItem3 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem
        Dim ScatterCommandGalleryItemGroup2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint
        Dim CreatePointChartItem5 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem
        Dim CreateBubbleChartItem4 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem
        Dim FunnelCommandGalleryItemGroup2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel
        Dim CreateFunnelChartItem5 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem
        Dim CreateFunnel3DChartItem5 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem
        Dim FinancialCommandGalleryItemGroup1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial
        Dim CreateStockChartItem5 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem
        Dim CreateCandleStickChartItem5 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem
        Dim RadarCommandGalleryItemGroup2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar
        Dim CreateRadarPointChartItem4 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem
        Dim CreateRadarLineChartItem4 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem
        Dim CreateRadarAreaChartItem3 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem
        Dim PolarCommandGalleryItemGroup2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar
        Dim CreatePolarPointChartItem4 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem
        Dim CreatePolarLineChartItem4 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem
        Dim CreatePolarAreaChartItem4 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem
        Dim RangeCommandGalleryItemGroup2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange
        Dim CreateRangeBarChartItem4 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem
        Dim CreateSideBySideRangeBarChartItem4 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem
        Dim CreateRangeAreaChartItem5 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem
        Dim CreateRangeArea3DChartItem5 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem
        Dim GanttCommandGalleryItemGroup1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt
        Dim CreateGanttChartItem5 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem
        Dim CreateSideBySideGanttChartItem5 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem
        '
        'CreateBarChartItem5
        '
        CreateBarChartItem5.Caption = "Columnas Agrupadas"
        CreateBarChartItem5.Description = resources.GetString("CreateBarChartItem5.Description")
        CreateBarChartItem5.Hint = resources.GetString("CreateBarChartItem5.Hint")
        '
        'CreateFullStackedBarChartItem4
        '
        CreateFullStackedBarChartItem4.Caption = "Columnas Apiladas 100%"
        CreateFullStackedBarChartItem4.Description = "Compara el porcentaje que cada valor aporta al total a través de las categorías u" & _
    "sando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la proporción d" & _
    "e cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedBarChartItem4.Hint = "Compara el porcentaje que cada valor aporta al total a través de las categorías u" & _
    "sando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la proporción d" & _
    "e cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBarChartItem4
        '
        CreateSideBySideFullStackedBarChartItem4.Caption = "Columnas Apiladas y Agrupadas 100%"
        CreateSideBySideFullStackedBarChartItem4.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBarChartItem4.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBarChartItem4
        '
        CreateSideBySideStackedBarChartItem4.Caption = "Columnas Apiladas Agrupadas"
        CreateSideBySideStackedBarChartItem4.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBarChartItem4.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBarChartItem4
        '
        CreateStackedBarChartItem4.Caption = "Columnas Apiladas"
        CreateStackedBarChartItem4.Description = "Comparar la contribución de cada valor a través de todas las categorías usando rec" & _
    "tángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de las s" & _
    "eries para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedBarChartItem4.Hint = "Comparar la contribución de cada valor a través de todas las categorías usando rec" & _
    "tángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de las s" & _
    "eries para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        ColumnCommandGalleryItemGroup23.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem5, CreateFullStackedBarChartItem4, CreateSideBySideFullStackedBarChartItem4, CreateSideBySideStackedBarChartItem4, CreateStackedBarChartItem4})
        '
        'CreateBar3DChartItem4
        '
        CreateBar3DChartItem4.Caption = "Columnas Agrupadas 3D"
        CreateBar3DChartItem4.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de" & _
    " columnas agrupadas en 3D."
        CreateBar3DChartItem4.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de" & _
    " columnas agrupadas en 3D."
        '
        'CreateFullStackedBar3DChartItem4
        '
        CreateFullStackedBar3DChartItem4.Caption = "Columnas Apiladas  3D 100%"
        CreateFullStackedBar3DChartItem4.Description = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con " & _
    "el formato de columnas apiladas en 3D."
        CreateFullStackedBar3DChartItem4.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con " & _
    "el formato de columnas apiladas en 3D."
        '
        'CreateManhattanBarChartItem4
        '
        CreateManhattanBarChartItem4.Caption = "Columnas 3D"
        CreateManhattanBarChartItem4.Description = "Compara los valores a través de todas las categorías y a través de las series en l" & _
    "os tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las series " & _
    "tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateManhattanBarChartItem4.Hint = "Compara los valores a través de todas las categorías y a través de las series en l" & _
    "os tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las series " & _
    "tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBar3DChartItem4
        '
        CreateSideBySideFullStackedBar3DChartItem4.Caption = "Columnas Apiladas y Agrupadas 100% en 3D"
        CreateSideBySideFullStackedBar3DChartItem4.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBar3DChartItem4.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBar3DChartItem4
        '
        CreateSideBySideStackedBar3DChartItem4.Caption = "Columnas Apiladas Agrupadas en 3D"
        CreateSideBySideStackedBar3DChartItem4.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBar3DChartItem4.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBar3DChartItem4
        '
        CreateStackedBar3DChartItem4.Caption = "Columnas Apiladas en 3D"
        CreateStackedBar3DChartItem4.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
    "n el formato de columnas apiladas en 3D."
        CreateStackedBar3DChartItem4.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
    "n el formato de columnas apiladas en 3D."
        ColumnCommandGalleryItemGroup24.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem4, CreateFullStackedBar3DChartItem4, CreateManhattanBarChartItem4, CreateSideBySideFullStackedBar3DChartItem4, CreateSideBySideStackedBar3DChartItem4, CreateStackedBar3DChartItem4})
        '
        'CreateCylinderBar3DChartItem4
        '
        CreateCylinderBar3DChartItem4.Caption = "Cilindros Agrupados"
        CreateCylinderBar3DChartItem4.Description = "Comparar valores a través de las categorías."
        CreateCylinderBar3DChartItem4.Hint = "Comparar valores a través de las categorías."
        '
        'CreateCylinderFullStackedBar3DChartItem4
        '
        CreateCylinderFullStackedBar3DChartItem4.Caption = "Cilindros Apilados 100%"
        CreateCylinderFullStackedBar3DChartItem4.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateCylinderFullStackedBar3DChartItem4.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreateCylinderManhattanBarChartItem4
        '
        CreateCylinderManhattanBarChartItem4.Caption = "Cilindro 3D"
        CreateCylinderManhattanBarChartItem4.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
    "ilindros con 3 ejes."
        CreateCylinderManhattanBarChartItem4.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
    "ilindros con 3 ejes."
        '
        'CreateCylinderSideBySideFullStackedBar3DChartItem4
        '
        CreateCylinderSideBySideFullStackedBar3DChartItem4.Caption = "Cilindros Apilados y Agrupados 100%"
        CreateCylinderSideBySideFullStackedBar3DChartItem4.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
    "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideFullStackedBar3DChartItem4.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
    "para poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderSideBySideStackedBar3DChartItem4
        '
        CreateCylinderSideBySideStackedBar3DChartItem4.Caption = "Cilindros Apilados y Agrupados"
        CreateCylinderSideBySideStackedBar3DChartItem4.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
    "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideStackedBar3DChartItem4.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
    "para poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderStackedBar3DChartItem4
        '
        CreateCylinderStackedBar3DChartItem4.Caption = "Cilindros Apilados"
        CreateCylinderStackedBar3DChartItem4.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateCylinderStackedBar3DChartItem4.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        ColumnCommandGalleryItemGroup25.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem4, CreateCylinderFullStackedBar3DChartItem4, CreateCylinderManhattanBarChartItem4, CreateCylinderSideBySideFullStackedBar3DChartItem4, CreateCylinderSideBySideStackedBar3DChartItem4, CreateCylinderStackedBar3DChartItem4})
        '
        'CreateConeBar3DChartItem4
        '
        CreateConeBar3DChartItem4.Caption = "Conos Agrupados"
        CreateConeBar3DChartItem4.Description = "Comparar valores a través de las categorías."
        CreateConeBar3DChartItem4.Hint = "Comparar valores a través de las categorías."
        '
        'CreateConeFullStackedBar3DChartItem4
        '
        CreateConeFullStackedBar3DChartItem4.Caption = "Conos Apilados 100%"
        CreateConeFullStackedBar3DChartItem4.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateConeFullStackedBar3DChartItem4.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreateConeManhattanBarChartItem4
        '
        CreateConeManhattanBarChartItem4.Caption = "Cono 3D"
        CreateConeManhattanBarChartItem4.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
    "onos con 3 ejes."
        CreateConeManhattanBarChartItem4.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
    "onos con 3 ejes."
        '
        'CreateConeSideBySideFullStackedBar3DChartItem4
        '
        CreateConeSideBySideFullStackedBar3DChartItem4.Caption = "Conos Apilados y Agrupados 100%"
        CreateConeSideBySideFullStackedBar3DChartItem4.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideFullStackedBar3DChartItem4.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeSideBySideStackedBar3DChartItem4
        '
        CreateConeSideBySideStackedBar3DChartItem4.Caption = "Conos Apilados y Agrupados"
        CreateConeSideBySideStackedBar3DChartItem4.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideStackedBar3DChartItem4.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeStackedBar3DChartItem4
        '
        CreateConeStackedBar3DChartItem4.Caption = "Conos Apilados"
        CreateConeStackedBar3DChartItem4.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateConeStackedBar3DChartItem4.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        ColumnCommandGalleryItemGroup26.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem4, CreateConeFullStackedBar3DChartItem4, CreateConeManhattanBarChartItem4, CreateConeSideBySideFullStackedBar3DChartItem4, CreateConeSideBySideStackedBar3DChartItem4, CreateConeStackedBar3DChartItem4})
        '
        'CreatePyramidBar3DChartItem4
        '
        CreatePyramidBar3DChartItem4.Caption = "Pirámide Agrupado"
        CreatePyramidBar3DChartItem4.Description = "Comparar valores a través de las categorías."
        CreatePyramidBar3DChartItem4.Hint = "Comparar valores a través de las categorías."
        '
        'CreatePyramidFullStackedBar3DChartItem4
        '
        CreatePyramidFullStackedBar3DChartItem4.Caption = "Pirámides Apilados 100%"
        CreatePyramidFullStackedBar3DChartItem4.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreatePyramidFullStackedBar3DChartItem4.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreatePyramidManhattanBarChartItem4
        '
        CreatePyramidManhattanBarChartItem4.Caption = "Pirámide en 3D"
        CreatePyramidManhattanBarChartItem4.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" & _
    "irámides con 3 ejes."
        CreatePyramidManhattanBarChartItem4.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" & _
    "irámides con 3 ejes."
        '
        'CreatePyramidSideBySideFullStackedBar3DChartItem4
        '
        CreatePyramidSideBySideFullStackedBar3DChartItem4.Caption = "Pirámides Apilados y Agrupados 100%"
        CreatePyramidSideBySideFullStackedBar3DChartItem4.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideFullStackedBar3DChartItem4.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidSideBySideStackedBar3DChartItem4
        '
        CreatePyramidSideBySideStackedBar3DChartItem4.Caption = "Pirámides Apilados y Agrupados"
        CreatePyramidSideBySideStackedBar3DChartItem4.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideStackedBar3DChartItem4.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidStackedBar3DChartItem4
        '
        CreatePyramidStackedBar3DChartItem4.Caption = "Pirámide Apilada"
        CreatePyramidStackedBar3DChartItem4.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreatePyramidStackedBar3DChartItem4.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        ColumnCommandGalleryItemGroup27.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem4, CreatePyramidFullStackedBar3DChartItem4, CreatePyramidManhattanBarChartItem4, CreatePyramidSideBySideFullStackedBar3DChartItem4, CreatePyramidSideBySideStackedBar3DChartItem4, CreatePyramidStackedBar3DChartItem4})
        CommandBarGalleryDropDown24.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ColumnCommandGalleryItemGroup23, ColumnCommandGalleryItemGroup24, ColumnCommandGalleryItemGroup25, ColumnCommandGalleryItemGroup26, ColumnCommandGalleryItemGroup27})
        CommandBarGalleryDropDown24.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        CommandBarGalleryDropDown24.Gallery.RowCount = 10
        CommandBarGalleryDropDown24.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        CommandBarGalleryDropDown24.Manager = Nothing
        CommandBarGalleryDropDown24.Name = "CommandBarGalleryDropDown24"
        '
        'CommandBarGalleryDropDown25
        '
        CommandBarGalleryDropDown25.Gallery.AllowFilter = False
        CommandBarGalleryDropDown25.Gallery.ColumnCount = 3
        '
        'CreateLineChartItem6
        '
        CreateLineChartItem6.Caption = "Línea"
        CreateLineChartItem6.Description = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas." & _
    " Sirve para mostrar muchos puntos de datos cuando el orden carece de importancia." & _
    ""
        CreateLineChartItem6.Hint = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas." & _
    " Sirve para mostrar muchos puntos de datos cuando el orden carece de importancia." & _
    ""
        '
        'CreateFullStackedLineChartItem5
        '
        CreateFullStackedLineChartItem5.Caption = "Líneas Apiladas 100%"
        CreateFullStackedLineChartItem5.Description = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenadas" & _
    "." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usando el gráfico de Área " & _
    "Apilada 100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateFullStackedLineChartItem5.Hint = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenada" & _
    "s." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usando el gráfico de Área " & _
    "Apilada 100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        '
        'CreateScatterLineChartItem5
        '
        CreateScatterLineChartItem5.Caption = "Línea Dispersión"
        CreateScatterLineChartItem5.Description = "Representa puntos de una serie en el mismo orden que la colección."
        CreateScatterLineChartItem5.Hint = "Representa puntos de una serie en el mismo orden que la colección."
        '
        'CreateSplineChartItem7
        '
        CreateSplineChartItem7.Caption = "Contorno"
        CreateSplineChartItem7.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSplineChartItem7.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        '
        'CreateStackedLineChartItem7
        '
        CreateStackedLineChartItem7.Caption = "Líneas Apiladas"
        CreateStackedLineChartItem7.Description = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por cat" & _
    "egorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería considerar el gráfico de Área Ap" & _
    "ilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedLineChartItem7.Hint = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por cat" & _
    "egorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería considerar el gráfico de Área Ap" & _
    "ilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateStepLineChartItem3
        '
        CreateStepLineChartItem3.Caption = "Línea Escalonada"
        CreateStepLineChartItem3.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        CreateStepLineChartItem3.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        LineCommandGalleryItemGroup18.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem6, CreateFullStackedLineChartItem5, CreateScatterLineChartItem5, CreateSplineChartItem7, CreateStackedLineChartItem7, CreateStepLineChartItem3})
        '
        'CreateLine3DChartItem6
        '
        CreateLine3DChartItem6.Caption = "Líneas 3D"
        CreateLine3DChartItem6.Description = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres e" & _
    "jes."
        CreateLine3DChartItem6.Hint = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres e" & _
    "jes."
        '
        'CreateFullStackedLine3DChartItem5
        '
        CreateFullStackedLine3DChartItem5.Caption = "Líneas Apiladas 3D 100%"
        CreateFullStackedLine3DChartItem5.Description = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada s" & _
    "erie al total agregado para los argumentos específicos (por ejemplo porcentajes)" & _
    "."
        CreateFullStackedLine3DChartItem5.Hint = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada s" & _
    "erie al total agregado para los argumentos específicos (por ejemplo porcentajes)" & _
    "."
        '
        'CreateSpline3DChartItem5
        '
        CreateSpline3DChartItem5.Caption = "Contorno 3D"
        CreateSpline3DChartItem5.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSpline3DChartItem5.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        '
        'CreateStackedLine3DChartItem5
        '
        CreateStackedLine3DChartItem5.Caption = "Líneas Apiladas en 3D"
        CreateStackedLine3DChartItem5.Description = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente ú" & _
    "til para comparar cuanto de cada series contribuye al total agregado para los ar" & _
    "gumentos específicos."
        CreateStackedLine3DChartItem5.Hint = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente ú" & _
    "til para comparar cuanto de cada series contribuye al total agregado para los ar" & _
    "gumentos específicos."
        '
        'CreateStepLine3DChartItem3
        '
        CreateStepLine3DChartItem3.Caption = "Línea de Escalones en 3D"
        CreateStepLine3DChartItem3.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma s" & _
    "erie"
        CreateStepLine3DChartItem3.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma s" & _
    "erie"
        LineCommandGalleryItemGroup19.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem6, CreateFullStackedLine3DChartItem5, CreateSpline3DChartItem5, CreateStackedLine3DChartItem5, CreateStepLine3DChartItem3})
        CommandBarGalleryDropDown25.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {LineCommandGalleryItemGroup18, LineCommandGalleryItemGroup19})
        CommandBarGalleryDropDown25.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        CommandBarGalleryDropDown25.Gallery.RowCount = 4
        CommandBarGalleryDropDown25.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        CommandBarGalleryDropDown25.Manager = Nothing
        CommandBarGalleryDropDown25.Name = "CommandBarGalleryDropDown25"
        '
        'CommandBarGalleryDropDown18
        '
        CommandBarGalleryDropDown18.Gallery.AllowFilter = False
        CommandBarGalleryDropDown18.Gallery.ColumnCount = 3
        LineCommandGalleryItemGroup20.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem7, CreateFullStackedLineChartItem6, CreateScatterLineChartItem6, CreateSplineChartItem8, CreateStackedLineChartItem8, CreateStepLineChartItem4})
        LineCommandGalleryItemGroup21.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem7, CreateFullStackedLine3DChartItem6, CreateSpline3DChartItem6, CreateStackedLine3DChartItem6, CreateStepLine3DChartItem4})
        CommandBarGalleryDropDown18.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {LineCommandGalleryItemGroup20, LineCommandGalleryItemGroup21})
        CommandBarGalleryDropDown18.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        CommandBarGalleryDropDown18.Gallery.RowCount = 4
        CommandBarGalleryDropDown18.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        CommandBarGalleryDropDown18.Manager = Nothing
        CommandBarGalleryDropDown18.Name = "CommandBarGalleryDropDown18"
        '
        'CommandBarGalleryDropDown26
        '
        CommandBarGalleryDropDown26.Gallery.AllowFilter = False
        CommandBarGalleryDropDown26.Gallery.ColumnCount = 2
        '
        'CreatePieChartItem6
        '
        CreatePieChartItem6.Caption = "Tarta"
        CreatePieChartItem6.Description = resources.GetString("CreatePieChartItem6.Description")
        CreatePieChartItem6.Hint = resources.GetString("CreatePieChartItem6.Hint")
        '
        'CreateDoughnutChartItem3
        '
        CreateDoughnutChartItem3.Caption = "Donut"
        CreateDoughnutChartItem3.Description = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, per" & _
    "o permite múltiples series."
        CreateDoughnutChartItem3.Hint = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, per" & _
    "o permite múltiples series."
        PieCommandGalleryItemGroup17.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem6, CreateDoughnutChartItem3})
        '
        'CreatePie3DChartItem3
        '
        CreatePie3DChartItem3.Caption = "Tarta en 3D"
        CreatePie3DChartItem3.Description = "Mostrar la contribución de cada punto sobre un total."
        CreatePie3DChartItem3.Hint = "Mostrar la contribución de cada punto sobre un total."
        '
        'CreateDoughnut3DChartItem3
        '
        CreateDoughnut3DChartItem3.Caption = "Donut en 3D"
        CreateDoughnut3DChartItem3.Description = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el formato" & _
    " de tarta, pero con un agujero en medio."
        CreateDoughnut3DChartItem3.Hint = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el formato" & _
    " de tarta, pero con un agujero en medio."
        PieCommandGalleryItemGroup18.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem3, CreateDoughnut3DChartItem3})
        CommandBarGalleryDropDown26.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {PieCommandGalleryItemGroup17, PieCommandGalleryItemGroup18})
        CommandBarGalleryDropDown26.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        CommandBarGalleryDropDown26.Gallery.RowCount = 2
        CommandBarGalleryDropDown26.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        CommandBarGalleryDropDown26.Manager = Nothing
        CommandBarGalleryDropDown26.Name = "CommandBarGalleryDropDown26"
        '
        'CommandBarGalleryDropDown29
        '
        CommandBarGalleryDropDown29.Gallery.AllowFilter = False
        CommandBarGalleryDropDown29.Gallery.ColumnCount = 4
        '
        'CreatePointChartItem5
        '
        CreatePointChartItem5.Caption = "Puntos"
        CreatePointChartItem5.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem5.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        '
        'CreateBubbleChartItem4
        '
        CreateBubbleChartItem4.Caption = "Burbuja"
        CreateBubbleChartItem4.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en l" & _
    "ugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem4.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en l" & _
    "ugar de dos. El tercer valor indica el valor del marcador de burbuja."
        ScatterCommandGalleryItemGroup2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem5, CreateBubbleChartItem4})
        '
        'CreateFunnelChartItem5
        '
        CreateFunnelChartItem5.Caption = "Embudo"
        CreateFunnelChartItem5.Description = resources.GetString("CreateFunnelChartItem5.Description")
        CreateFunnelChartItem5.Hint = resources.GetString("CreateFunnelChartItem5.Hint")
        '
        'CreateFunnel3DChartItem5
        '
        CreateFunnel3DChartItem5.Caption = "Embudo 3D"
        CreateFunnel3DChartItem5.Description = resources.GetString("CreateFunnel3DChartItem5.Description")
        CreateFunnel3DChartItem5.Hint = resources.GetString("CreateFunnel3DChartItem5.Hint")
        FunnelCommandGalleryItemGroup2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem5, CreateFunnel3DChartItem5})
        '
        'CreateStockChartItem5
        '
        CreateStockChartItem5.Caption = "Stock"
        CreateStockChartItem5.Description = resources.GetString("CreateStockChartItem5.Description")
        CreateStockChartItem5.Hint = resources.GetString("CreateStockChartItem5.Hint")
        '
        'CreateCandleStickChartItem5
        '
        CreateCandleStickChartItem5.Caption = "Vela"
        CreateCandleStickChartItem5.Description = resources.GetString("CreateCandleStickChartItem5.Description")
        CreateCandleStickChartItem5.Hint = resources.GetString("CreateCandleStickChartItem5.Hint")
        FinancialCommandGalleryItemGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem5, CreateCandleStickChartItem5})
        '
        'CreateRadarPointChartItem4
        '
        CreateRadarPointChartItem4.Caption = "Punto Radar"
        CreateRadarPointChartItem4.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rej" & _
    "illa circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem4.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rej" & _
    "illa circular que contiene múltiples ejes donde se trazaran sus datos."
        '
        'CreateRadarLineChartItem4
        '
        CreateRadarLineChartItem4.Caption = "Línea Radar"
        CreateRadarLineChartItem4.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos " & _
    "de argumentos en una rejilla circular que contiene múltiples ejes donde se trazar" & _
    "an sus datos."
        CreateRadarLineChartItem4.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos puntos " & _
    "de argumentos en una rejilla circular que contiene múltiples ejes donde se trazar" & _
    "an sus datos."
        '
        'CreateRadarAreaChartItem3
        '
        CreateRadarAreaChartItem3.Caption = "Área Radar"
        CreateRadarAreaChartItem3.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múlti" & _
    "ples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem3.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múlti" & _
    "ples ejes, a través de los cuales se tramará los puntos."
        RadarCommandGalleryItemGroup2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem4, CreateRadarLineChartItem4, CreateRadarAreaChartItem3})
        '
        'CreatePolarPointChartItem4
        '
        CreatePolarPointChartItem4.Caption = "Punto Polar"
        CreatePolarPointChartItem4.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los áng" & _
    "ulos."
        CreatePolarPointChartItem4.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los áng" & _
    "ulos."
        '
        'CreatePolarLineChartItem4
        '
        CreatePolarLineChartItem4.Caption = "Línea Polar"
        CreatePolarLineChartItem4.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos" & _
    " de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem4.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos" & _
    " de argumentos en un gráfico circular basándose en los ángulos."
        '
        'CreatePolarAreaChartItem4
        '
        CreatePolarAreaChartItem4.Caption = "Área Polar"
        CreatePolarAreaChartItem4.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem4.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        PolarCommandGalleryItemGroup2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem4, CreatePolarLineChartItem4, CreatePolarAreaChartItem4})
        '
        'CreateRangeBarChartItem4
        '
        CreateRangeBarChartItem4.Caption = "Rango de Columnas"
        CreateRangeBarChartItem4.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna repr" & _
    "esenta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem4.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna repr" & _
    "esenta un rango de datos para cada valor de argumento."
        '
        'CreateSideBySideRangeBarChartItem4
        '
        CreateSideBySideRangeBarChartItem4.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem4.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada " & _
    "columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem4.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada " & _
    "columna representa un rango de datos con dos valores cada uno."
        '
        'CreateRangeAreaChartItem5
        '
        CreateRangeAreaChartItem5.Caption = "Área de Rango"
        CreateRangeAreaChartItem5.Description = resources.GetString("CreateRangeAreaChartItem5.Description")
        CreateRangeAreaChartItem5.Hint = resources.GetString("CreateRangeAreaChartItem5.Hint")
        '
        'CreateRangeArea3DChartItem5
        '
        CreateRangeArea3DChartItem5.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem5.Description = resources.GetString("CreateRangeArea3DChartItem5.Description")
        CreateRangeArea3DChartItem5.Hint = resources.GetString("CreateRangeArea3DChartItem5.Hint")
        RangeCommandGalleryItemGroup2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem4, CreateSideBySideRangeBarChartItem4, CreateRangeAreaChartItem5, CreateRangeArea3DChartItem5})
        '
        'CreateGanttChartItem5
        '
        CreateGanttChartItem5.Caption = "Gantt"
        CreateGanttChartItem5.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem5.Hint = "Trazar distintas actividades durante el mismo periodo."
        '
        'CreateSideBySideGanttChartItem5
        '
        CreateSideBySideGanttChartItem5.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem5.Description = resources.GetString("CreateSideBySideGanttChartItem5.Description")
        CreateSideBySideGanttChartItem5.Hint = resources.GetString("CreateSideBySideGanttChartItem5.Hint")
        GanttCommandGalleryItemGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem5, CreateSideBySideGanttChartItem5})
        CommandBarGalleryDropDown29.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ScatterCommandGalleryItemGroup2, FunnelCommandGalleryItemGroup2, FinancialCommandGalleryItemGroup1, RadarCommandGalleryItemGroup2, PolarCommandGalleryItemGroup2, RangeCommandGalleryItemGroup2, GanttCommandGalleryItemGroup1})
        CommandBarGalleryDropDown29.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        CommandBarGalleryDropDown29.Gallery.RowCount = 7
        CommandBarGalleryDropDown29.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        CommandBarGalleryDropDown29.Manager = Nothing
        CommandBarGalleryDropDown29.Name = "CommandBarGalleryDropDown29"
        '
        'CommandBarGalleryDropDown27
        '
        CommandBarGalleryDropDown27.Gallery.AllowFilter = False
        CommandBarGalleryDropDown27.Gallery.ColumnCount = 3

    End Sub

End Class
