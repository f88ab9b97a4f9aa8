Partial Class ocxReporteDelivery
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de componentes requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de componentes.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteDelivery))
        Dim ChartControlCommandGalleryItemGroup2DColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn()
        Dim CreateBarChartItem11 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem()
        Dim CreateFullStackedBarChartItem11 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem()
        Dim CreateSideBySideFullStackedBarChartItem11 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem()
        Dim CreateSideBySideStackedBarChartItem11 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem()
        Dim CreateStackedBarChartItem11 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup3DColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn()
        Dim CreateBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem()
        Dim CreateFullStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem()
        Dim CreateManhattanBarChartItem11 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem()
        Dim CreateSideBySideFullStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem()
        Dim CreateSideBySideStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem()
        Dim CreateStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupCylinderColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn()
        Dim CreateCylinderBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem()
        Dim CreateCylinderFullStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem()
        Dim CreateCylinderManhattanBarChartItem11 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem()
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem()
        Dim CreateCylinderSideBySideStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem()
        Dim CreateCylinderStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupConeColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn()
        Dim CreateConeBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem()
        Dim CreateConeFullStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem()
        Dim CreateConeManhattanBarChartItem11 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem()
        Dim CreateConeSideBySideFullStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem()
        Dim CreateConeSideBySideStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem()
        Dim CreateConeStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupPyramidColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn()
        Dim CreatePyramidBar3DChartItem11 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem()
        Dim CreatePyramidFullStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem()
        Dim CreatePyramidManhattanBarChartItem11 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem()
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem()
        Dim CreatePyramidSideBySideStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem()
        Dim CreatePyramidStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DBar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
        Dim CreateRotatedBarChartItem11 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
        Dim CreateRotatedFullStackedBarChartItem11 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
        Dim CreateRotatedSideBySideFullStackedBarChartItem11 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
        Dim CreateRotatedSideBySideStackedBarChartItem11 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
        Dim CreateRotatedStackedBarChartItem11 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroupPoint7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem11 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem11 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroupFunnel8 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem11 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem11 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroupFinancial9 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem11 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem11 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartControlCommandGalleryItemGroupRadar5 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem11 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem11 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem11 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupPolar2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem11 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem11 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem11 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupRange1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem11 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem11 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem11 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem11 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupGantt1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem11 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem11 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        Dim ChartControlCommandGalleryItemGroupPoint9 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem3 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem3 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroupFunnel3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem7 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem7 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroupFinancial4 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem7 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem7 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartControlCommandGalleryItemGroupRadar3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem7 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem7 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem7 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupPolar3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem7 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem7 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem7 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupRange4 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem7 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem7 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem7 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem7 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupGantt4 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem7 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem7 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        '
        'CreateBarChartItem11
        '
        CreateBarChartItem11.Caption = "Columnas Agrupadas"
        CreateBarChartItem11.Description = resources.GetString("CreateBarChartItem11.Description")
        CreateBarChartItem11.Hint = resources.GetString("CreateBarChartItem11.Hint")
        '
        'CreateFullStackedBarChartItem11
        '
        CreateFullStackedBarChartItem11.Caption = "Columnas Apiladas 100%"
        CreateFullStackedBarChartItem11.Description = "Compara el porcentaje que cada valor aporta al total a través de las categorías us" & _
    "ando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la proporc" & _
    "ión de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedBarChartItem11.Hint = "Compara el porcentaje que cada valor aporta al total a través de las categorías us" & _
    "ando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la proporc" & _
    "ión de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBarChartItem11
        '
        CreateSideBySideFullStackedBarChartItem11.Caption = "Columnas Apiladas y Agrupadas 100%"
        CreateSideBySideFullStackedBarChartItem11.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBarChartItem11.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBarChartItem11
        '
        CreateSideBySideStackedBarChartItem11.Caption = "Columnas Apiladas Agrupadas"
        CreateSideBySideStackedBarChartItem11.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBarChartItem11.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBarChartItem11
        '
        CreateStackedBarChartItem11.Caption = "Columnas Apiladas"
        CreateStackedBarChartItem11.Description = "Comparar la contribución de cada valor a través de todas las categorías usando rec" & _
    "tángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de las s" & _
    "eries para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedBarChartItem11.Hint = "Comparar la contribución de cada valor a través de todas las categorías usando rec" & _
    "tángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de las s" & _
    "eries para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        ChartControlCommandGalleryItemGroup2DColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem11, CreateFullStackedBarChartItem11, CreateSideBySideFullStackedBarChartItem11, CreateSideBySideStackedBarChartItem11, CreateStackedBarChartItem11})
        '
        'CreateBar3DChartItem11
        '
        CreateBar3DChartItem11.Caption = "Columnas Agrupadas 3D"
        CreateBar3DChartItem11.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de" & _
    " columnas agrupadas en 3D."
        CreateBar3DChartItem11.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de" & _
    " columnas agrupadas en 3D."
        '
        'CreateFullStackedBar3DChartItem11
        '
        CreateFullStackedBar3DChartItem11.Caption = "Columnas Apiladas  3D 100%"
        CreateFullStackedBar3DChartItem11.Description = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con " & _
    "el formato de columnas apiladas en 3D."
        CreateFullStackedBar3DChartItem11.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con " & _
    "el formato de columnas apiladas en 3D."
        '
        'CreateManhattanBarChartItem11
        '
        CreateManhattanBarChartItem11.Caption = "Columnas 3D"
        CreateManhattanBarChartItem11.Description = "Compara los valores a través de todas las categorías y a través de las series en lo" & _
    "s tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las series tie" & _
    "nen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateManhattanBarChartItem11.Hint = "Compara los valores a través de todas las categorías y a través de las series en lo" & _
    "s tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las series tie" & _
    "nen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBar3DChartItem11
        '
        CreateSideBySideFullStackedBar3DChartItem11.Caption = "Columnas Apiladas y Agrupadas 100% en 3D"
        CreateSideBySideFullStackedBar3DChartItem11.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBar3DChartItem11.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBar3DChartItem11
        '
        CreateSideBySideStackedBar3DChartItem11.Caption = "Columnas Apiladas Agrupadas en 3D"
        CreateSideBySideStackedBar3DChartItem11.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBar3DChartItem11.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBar3DChartItem11
        '
        CreateStackedBar3DChartItem11.Caption = "Columnas Apiladas en 3D"
        CreateStackedBar3DChartItem11.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
    "n el formato de columnas apiladas en 3D."
        CreateStackedBar3DChartItem11.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
    "n el formato de columnas apiladas en 3D."
        ChartControlCommandGalleryItemGroup3DColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem11, CreateFullStackedBar3DChartItem11, CreateManhattanBarChartItem11, CreateSideBySideFullStackedBar3DChartItem11, CreateSideBySideStackedBar3DChartItem11, CreateStackedBar3DChartItem11})
        '
        'CreateCylinderBar3DChartItem11
        '
        CreateCylinderBar3DChartItem11.Caption = "Cilindros Agrupados"
        CreateCylinderBar3DChartItem11.Description = "Comparar valores a través de las categorías."
        CreateCylinderBar3DChartItem11.Hint = "Comparar valores a través de las categorías."
        '
        'CreateCylinderFullStackedBar3DChartItem11
        '
        CreateCylinderFullStackedBar3DChartItem11.Caption = "Cilindros Apilados 100%"
        CreateCylinderFullStackedBar3DChartItem11.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateCylinderFullStackedBar3DChartItem11.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreateCylinderManhattanBarChartItem11
        '
        CreateCylinderManhattanBarChartItem11.Caption = "Cilindro 3D"
        CreateCylinderManhattanBarChartItem11.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de ci" & _
    "lindros con 3 ejes."
        CreateCylinderManhattanBarChartItem11.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de ci" & _
    "lindros con 3 ejes."
        '
        'CreateCylinderSideBySideFullStackedBar3DChartItem11
        '
        CreateCylinderSideBySideFullStackedBar3DChartItem11.Caption = "Cilindros Apilados y Agrupados 100%"
        CreateCylinderSideBySideFullStackedBar3DChartItem11.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
    "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideFullStackedBar3DChartItem11.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
    "para poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderSideBySideStackedBar3DChartItem11
        '
        CreateCylinderSideBySideStackedBar3DChartItem11.Caption = "Cilindros Apilados y Agrupados"
        CreateCylinderSideBySideStackedBar3DChartItem11.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
    "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideStackedBar3DChartItem11.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
    "para poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderStackedBar3DChartItem11
        '
        CreateCylinderStackedBar3DChartItem11.Caption = "Cilindros Apilados"
        CreateCylinderStackedBar3DChartItem11.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateCylinderStackedBar3DChartItem11.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        ChartControlCommandGalleryItemGroupCylinderColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem11, CreateCylinderFullStackedBar3DChartItem11, CreateCylinderManhattanBarChartItem11, CreateCylinderSideBySideFullStackedBar3DChartItem11, CreateCylinderSideBySideStackedBar3DChartItem11, CreateCylinderStackedBar3DChartItem11})
        '
        'CreateConeBar3DChartItem11
        '
        CreateConeBar3DChartItem11.Caption = "Conos Agrupados"
        CreateConeBar3DChartItem11.Description = "Comparar valores a través de las categorías."
        CreateConeBar3DChartItem11.Hint = "Comparar valores a través de las categorías."
        '
        'CreateConeFullStackedBar3DChartItem11
        '
        CreateConeFullStackedBar3DChartItem11.Caption = "Conos Apilados 100%"
        CreateConeFullStackedBar3DChartItem11.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateConeFullStackedBar3DChartItem11.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreateConeManhattanBarChartItem11
        '
        CreateConeManhattanBarChartItem11.Caption = "Cono 3D"
        CreateConeManhattanBarChartItem11.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
    "onos con 3 ejes."
        CreateConeManhattanBarChartItem11.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
    "onos con 3 ejes."
        '
        'CreateConeSideBySideFullStackedBar3DChartItem11
        '
        CreateConeSideBySideFullStackedBar3DChartItem11.Caption = "Conos Apilados y Agrupados 100%"
        CreateConeSideBySideFullStackedBar3DChartItem11.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideFullStackedBar3DChartItem11.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeSideBySideStackedBar3DChartItem11
        '
        CreateConeSideBySideStackedBar3DChartItem11.Caption = "Conos Apilados y Agrupados"
        CreateConeSideBySideStackedBar3DChartItem11.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideStackedBar3DChartItem11.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeStackedBar3DChartItem11
        '
        CreateConeStackedBar3DChartItem11.Caption = "Conos Apilados"
        CreateConeStackedBar3DChartItem11.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateConeStackedBar3DChartItem11.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        ChartControlCommandGalleryItemGroupConeColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem11, CreateConeFullStackedBar3DChartItem11, CreateConeManhattanBarChartItem11, CreateConeSideBySideFullStackedBar3DChartItem11, CreateConeSideBySideStackedBar3DChartItem11, CreateConeStackedBar3DChartItem11})
        '
        'CreatePyramidBar3DChartItem11
        '
        CreatePyramidBar3DChartItem11.Caption = "Pirámide Agrupado"
        CreatePyramidBar3DChartItem11.Description = "Comparar valores a través de las categorías."
        CreatePyramidBar3DChartItem11.Hint = "Comparar valores a través de las categorías."
        '
        'CreatePyramidFullStackedBar3DChartItem11
        '
        CreatePyramidFullStackedBar3DChartItem11.Caption = "Pirámides Apilados 100%"
        CreatePyramidFullStackedBar3DChartItem11.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreatePyramidFullStackedBar3DChartItem11.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreatePyramidManhattanBarChartItem11
        '
        CreatePyramidManhattanBarChartItem11.Caption = "Pirámide en 3D"
        CreatePyramidManhattanBarChartItem11.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" & _
    "irámides con 3 ejes."
        CreatePyramidManhattanBarChartItem11.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" & _
    "irámides con 3 ejes."
        '
        'CreatePyramidSideBySideFullStackedBar3DChartItem11
        '
        CreatePyramidSideBySideFullStackedBar3DChartItem11.Caption = "Pirámides Apilados y Agrupados 100%"
        CreatePyramidSideBySideFullStackedBar3DChartItem11.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, " & _
    "para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideFullStackedBar3DChartItem11.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, " & _
    "para poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidSideBySideStackedBar3DChartItem11
        '
        CreatePyramidSideBySideStackedBar3DChartItem11.Caption = "Pirámides Apilados y Agrupados"
        CreatePyramidSideBySideStackedBar3DChartItem11.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, " & _
    "para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideStackedBar3DChartItem11.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, " & _
    "para poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidStackedBar3DChartItem11
        '
        CreatePyramidStackedBar3DChartItem11.Caption = "Pirámide Apilada"
        CreatePyramidStackedBar3DChartItem11.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreatePyramidStackedBar3DChartItem11.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        ChartControlCommandGalleryItemGroupPyramidColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem11, CreatePyramidFullStackedBar3DChartItem11, CreatePyramidManhattanBarChartItem11, CreatePyramidSideBySideFullStackedBar3DChartItem11, CreatePyramidSideBySideStackedBar3DChartItem11, CreatePyramidStackedBar3DChartItem11})
        CommandBarGalleryDropDown1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DColumn1, ChartControlCommandGalleryItemGroup3DColumn1, ChartControlCommandGalleryItemGroupCylinderColumn1, ChartControlCommandGalleryItemGroupConeColumn1, ChartControlCommandGalleryItemGroupPyramidColumn1})
        Me.CommandBarGalleryDropDown1.Manager = Nothing
        Me.CommandBarGalleryDropDown1.Name = "CommandBarGalleryDropDown1"
        '
        'CommandBarGalleryDropDown12
        '
        Me.CommandBarGalleryDropDown12.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown12.Gallery.ColumnCount = 3
        '
        'CreateRotatedBarChartItem11
        '
        CreateRotatedBarChartItem11.Caption = "Barras"
        CreateRotatedBarChartItem11.Description = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras son los mejores gráficos" & _
    " para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateRotatedBarChartItem11.Hint = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras son los mejores gráficos" & _
    " para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateRotatedFullStackedBarChartItem11
        '
        CreateRotatedFullStackedBarChartItem11.Caption = "Barras Apiladas al 100%"
        CreateRotatedFullStackedBarChartItem11.Description = resources.GetString("CreateRotatedFullStackedBarChartItem11.Description")
        CreateRotatedFullStackedBarChartItem11.Hint = resources.GetString("CreateRotatedFullStackedBarChartItem11.Hint")
        '
        'CreateRotatedSideBySideFullStackedBarChartItem11
        '
        CreateRotatedSideBySideFullStackedBarChartItem11.Caption = "Barras Apiladas y Agrupadas 100%"
        CreateRotatedSideBySideFullStackedBarChartItem11.Description = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, " & _
    "para poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideFullStackedBarChartItem11.Hint = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, " & _
    "para poder apilar las barras y agruparlas en el mismo eje."
        '
        'CreateRotatedSideBySideStackedBarChartItem11
        '
        CreateRotatedSideBySideStackedBarChartItem11.Caption = "Barras Apiladas y Agrupadas"
        CreateRotatedSideBySideStackedBarChartItem11.Description = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para p" & _
    "oder apilar las barras y agruparlos en el mismo eje."
        CreateRotatedSideBySideStackedBarChartItem11.Hint = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para p" & _
    "oder apilar las barras y agruparlos en el mismo eje."
        '
        'CreateRotatedStackedBarChartItem11
        '
        CreateRotatedStackedBarChartItem11.Caption = "Barras Apiladas"
        CreateRotatedStackedBarChartItem11.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
    "n el formato de rectángulos horizontales."
        CreateRotatedStackedBarChartItem11.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
    "n el formato de rectángulos horizontales."
        ChartControlCommandGalleryItemGroup2DBar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem11, CreateRotatedFullStackedBarChartItem11, CreateRotatedSideBySideFullStackedBarChartItem11, CreateRotatedSideBySideStackedBarChartItem11, CreateRotatedStackedBarChartItem11})
        CommandBarGalleryDropDown12.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DBar1})
        CommandBarGalleryDropDown12.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        CommandBarGalleryDropDown12.Gallery.RowCount = 2
        CommandBarGalleryDropDown12.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown12.Manager = Nothing
        Me.CommandBarGalleryDropDown12.Name = "CommandBarGalleryDropDown12"
        '
        'CommandBarGalleryDropDown22
        '
        Me.CommandBarGalleryDropDown22.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown22.Gallery.ColumnCount = 4
        ChartControlCommandGalleryItemGroupPoint7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem11, CreateBubbleChartItem11})
        ChartControlCommandGalleryItemGroupFunnel8.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem11, CreateFunnel3DChartItem11})
        ChartControlCommandGalleryItemGroupFinancial9.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem11, CreateCandleStickChartItem11})
        ChartControlCommandGalleryItemGroupRadar5.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem11, CreateRadarLineChartItem11, CreateRadarAreaChartItem11})
        ChartControlCommandGalleryItemGroupPolar2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem11, CreatePolarLineChartItem11, CreatePolarAreaChartItem11})
        ChartControlCommandGalleryItemGroupRange1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem11, CreateSideBySideRangeBarChartItem11, CreateRangeAreaChartItem11, CreateRangeArea3DChartItem11})
        ChartControlCommandGalleryItemGroupGantt1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem11, CreateSideBySideGanttChartItem11})
        CommandBarGalleryDropDown22.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint7, ChartControlCommandGalleryItemGroupFunnel8, ChartControlCommandGalleryItemGroupFinancial9, ChartControlCommandGalleryItemGroupRadar5, ChartControlCommandGalleryItemGroupPolar2, ChartControlCommandGalleryItemGroupRange1, ChartControlCommandGalleryItemGroupGantt1})
        CommandBarGalleryDropDown22.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        CommandBarGalleryDropDown22.Gallery.RowCount = 7
        CommandBarGalleryDropDown22.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown22.Manager = Nothing
        Me.CommandBarGalleryDropDown22.Name = "CommandBarGalleryDropDown22"
        '
        'CreatePointChartItem3
        '
        CreatePointChartItem3.Caption = "Puntos"
        CreatePointChartItem3.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem3.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        '
        'CreateBubbleChartItem3
        '
        CreateBubbleChartItem3.Caption = "Burbuja"
        CreateBubbleChartItem3.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en " & _
    "lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem3.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en " & _
    "lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        ChartControlCommandGalleryItemGroupPoint9.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem3, CreateBubbleChartItem3})
        '
        'CreateFunnelChartItem7
        '
        CreateFunnelChartItem7.Caption = "Embudo"
        CreateFunnelChartItem7.Description = resources.GetString("CreateFunnelChartItem12.Description")
        CreateFunnelChartItem7.Hint = resources.GetString("CreateFunnelChartItem12.Hint")
        '
        'CreateFunnel3DChartItem7
        '
        CreateFunnel3DChartItem7.Caption = "Embudo 3D"
        CreateFunnel3DChartItem7.Description = resources.GetString("CreateFunnel3DChartItem12.Description")
        CreateFunnel3DChartItem7.Hint = resources.GetString("CreateFunnel3DChartItem12.Hint")
        ChartControlCommandGalleryItemGroupFunnel3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem7, CreateFunnel3DChartItem7})
        '
        'CreateStockChartItem7
        '
        CreateStockChartItem7.Caption = "Stock"
        CreateStockChartItem7.Description = resources.GetString("CreateStockChartItem12.Description")
        CreateStockChartItem7.Hint = resources.GetString("CreateStockChartItem12.Hint")
        '
        'CreateCandleStickChartItem7
        '
        CreateCandleStickChartItem7.Caption = "Vela"
        CreateCandleStickChartItem7.Description = resources.GetString("CreateCandleStickChartItem12.Description")
        CreateCandleStickChartItem7.Hint = resources.GetString("CreateCandleStickChartItem12.Hint")
        ChartControlCommandGalleryItemGroupFinancial4.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem7, CreateCandleStickChartItem7})
        '
        'CreateRadarPointChartItem7
        '
        CreateRadarPointChartItem7.Caption = "Punto Radar"
        CreateRadarPointChartItem7.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una reji" & _
    "lla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem7.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una reji" & _
    "lla circular que contiene múltiples ejes donde se trazaran sus datos."
        '
        'CreateRadarLineChartItem7
        '
        CreateRadarLineChartItem7.Caption = "Línea Radar"
        CreateRadarLineChartItem7.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos" & _
    " de argumentos en una rejilla circular que contiene múltiples ejes donde se traz" & _
    "aran sus datos."
        CreateRadarLineChartItem7.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos puntos" & _
    " de argumentos en una rejilla circular que contiene múltiples ejes donde se traz" & _
    "aran sus datos."
        '
        'CreateRadarAreaChartItem7
        '
        CreateRadarAreaChartItem7.Caption = "Área Radar"
        CreateRadarAreaChartItem7.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt" & _
    "iples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem7.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt" & _
    "iples ejes, a través de los cuales se tramará los puntos."
        ChartControlCommandGalleryItemGroupRadar3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem7, CreateRadarLineChartItem7, CreateRadarAreaChartItem7})
        '
        'CreatePolarPointChartItem7
        '
        CreatePolarPointChartItem7.Caption = "Punto Polar"
        CreatePolarPointChartItem7.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los án" & _
    "gulos."
        CreatePolarPointChartItem7.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los án" & _
    "gulos."
        '
        'CreatePolarLineChartItem7
        '
        CreatePolarLineChartItem7.Caption = "Línea Polar"
        CreatePolarLineChartItem7.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos" & _
    " de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem7.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos" & _
    " de argumentos en un gráfico circular basándose en los ángulos."
        '
        'CreatePolarAreaChartItem7
        '
        CreatePolarAreaChartItem7.Caption = "Área Polar"
        CreatePolarAreaChartItem7.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem7.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        ChartControlCommandGalleryItemGroupPolar3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem7, CreatePolarLineChartItem7, CreatePolarAreaChartItem7})
        '
        'CreateRangeBarChartItem7
        '
        CreateRangeBarChartItem7.Caption = "Rango de Columnas"
        CreateRangeBarChartItem7.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna repr" & _
    "esenta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem7.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna repr" & _
    "esenta un rango de datos para cada valor de argumento."
        '
        'CreateSideBySideRangeBarChartItem7
        '
        CreateSideBySideRangeBarChartItem7.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem7.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada co" & _
    "lumna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem7.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada co" & _
    "lumna representa un rango de datos con dos valores cada uno."
        '
        'CreateRangeAreaChartItem7
        '
        CreateRangeAreaChartItem7.Caption = "Área de Rango"
        CreateRangeAreaChartItem7.Description = resources.GetString("CreateRangeAreaChartItem12.Description")
        CreateRangeAreaChartItem7.Hint = resources.GetString("CreateRangeAreaChartItem12.Hint")
        '
        'CreateRangeArea3DChartItem7
        '
        CreateRangeArea3DChartItem7.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem7.Description = resources.GetString("CreateRangeArea3DChartItem12.Description")
        CreateRangeArea3DChartItem7.Hint = resources.GetString("CreateRangeArea3DChartItem12.Hint")
        ChartControlCommandGalleryItemGroupRange4.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem7, CreateSideBySideRangeBarChartItem7, CreateRangeAreaChartItem7, CreateRangeArea3DChartItem7})
        '
        'CreateGanttChartItem7
        '
        CreateGanttChartItem7.Caption = "Gantt"
        CreateGanttChartItem7.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem7.Hint = "Trazar distintas actividades durante el mismo periodo."
        '
        'CreateSideBySideGanttChartItem7
        '
        CreateSideBySideGanttChartItem7.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem7.Description = resources.GetString("CreateSideBySideGanttChartItem12.Description")
        CreateSideBySideGanttChartItem7.Hint = resources.GetString("CreateSideBySideGanttChartItem12.Hint")
        ChartControlCommandGalleryItemGroupGantt4.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem7, CreateSideBySideGanttChartItem7})
        CommandBarGalleryDropDown6.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint9, ChartControlCommandGalleryItemGroupFunnel3, ChartControlCommandGalleryItemGroupFinancial4, ChartControlCommandGalleryItemGroupRadar3, ChartControlCommandGalleryItemGroupPolar3, ChartControlCommandGalleryItemGroupRange4, ChartControlCommandGalleryItemGroupGantt4})
        Me.CommandBarGalleryDropDown6.Manager = Nothing
        Me.CommandBarGalleryDropDown6.Name = "CommandBarGalleryDropDown6"
        '
        'CommandBarGalleryDropDown9
        '
        Me.CommandBarGalleryDropDown9.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown9.Gallery.ColumnCount = 4

    End Sub
End Class
