Partial Class ocxReporteExistenciaDeposito
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteExistenciaDeposito))
        Dim ChartControlCommandGalleryItemGroup2DColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn()
        Dim CreateBarChartItem1 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem()
        Dim CreateFullStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem()
        Dim CreateSideBySideFullStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem()
        Dim CreateSideBySideStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem()
        Dim CreateStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup3DColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn()
        Dim CreateBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem()
        Dim CreateFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem()
        Dim CreateManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem()
        Dim CreateSideBySideFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem()
        Dim CreateSideBySideStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem()
        Dim CreateStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupCylinderColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn()
        Dim CreateCylinderBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem()
        Dim CreateCylinderFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem()
        Dim CreateCylinderManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem()
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem()
        Dim CreateCylinderSideBySideStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem()
        Dim CreateCylinderStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupConeColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn()
        Dim CreateConeBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem()
        Dim CreateConeFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem()
        Dim CreateConeManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem()
        Dim CreateConeSideBySideFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem()
        Dim CreateConeSideBySideStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem()
        Dim CreateConeStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupPyramidColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn()
        Dim CreatePyramidBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem()
        Dim CreatePyramidFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem()
        Dim CreatePyramidManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem()
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem()
        Dim CreatePyramidSideBySideStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem()
        Dim CreatePyramidStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DColumn2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn()
        Dim CreateBarChartItem2 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem()
        Dim CreateFullStackedBarChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem()
        Dim CreateSideBySideFullStackedBarChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem()
        Dim CreateSideBySideStackedBarChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem()
        Dim CreateStackedBarChartItem2 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup3DColumn2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn()
        Dim CreateBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem()
        Dim CreateFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem()
        Dim CreateManhattanBarChartItem2 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem()
        Dim CreateSideBySideFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem()
        Dim CreateSideBySideStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem()
        Dim CreateStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupCylinderColumn2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn()
        Dim CreateCylinderBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem()
        Dim CreateCylinderFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem()
        Dim CreateCylinderManhattanBarChartItem2 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem()
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem()
        Dim CreateCylinderSideBySideStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem()
        Dim CreateCylinderStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupConeColumn2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn()
        Dim CreateConeBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem()
        Dim CreateConeFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem()
        Dim CreateConeManhattanBarChartItem2 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem()
        Dim CreateConeSideBySideFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem()
        Dim CreateConeSideBySideStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem()
        Dim CreateConeStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupPyramidColumn2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn()
        Dim CreatePyramidBar3DChartItem2 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem()
        Dim CreatePyramidFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem()
        Dim CreatePyramidManhattanBarChartItem2 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem()
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem()
        Dim CreatePyramidSideBySideStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem()
        Dim CreatePyramidStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem()
        Dim Skins_SkinPaddingEdges1 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim Skins_SkinPaddingEdges2 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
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
        '
        'CreateBarChartItem1
        '
        CreateBarChartItem1.Caption = "Columnas Agrupadas"
        CreateBarChartItem1.Description = resources.GetString("CreateBarChartItem7.Description")
        CreateBarChartItem1.Hint = resources.GetString("CreateBarChartItem7.Hint")
        '
        'CreateFullStackedBarChartItem1
        '
        CreateFullStackedBarChartItem1.Caption = "Columnas Apiladas 100%"
        CreateFullStackedBarChartItem1.Description = "Compara el porcentaje que cada valor aporta al total a través de las categorías usan" & _
    "do rectángulos verticales." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Se emplea para resaltar la proporción de ca" & _
    "da serie de datos." & ChrW(13) & ChrW(10) & "    "
        CreateFullStackedBarChartItem1.Hint = "Compara el porcentaje que cada valor aporta al total a través de las categorías usan" & _
    "do rectángulos verticales." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Se emplea para resaltar la proporción de ca" & _
    "da serie de datos." & ChrW(13) & ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBarChartItem1
        '
        CreateSideBySideFullStackedBarChartItem1.Caption = "Columnas Apiladas y Agrupadas 100%"
        CreateSideBySideFullStackedBarChartItem1.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBarChartItem1.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBarChartItem1
        '
        CreateSideBySideStackedBarChartItem1.Caption = "Columnas Apiladas Agrupadas"
        CreateSideBySideStackedBarChartItem1.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBarChartItem1.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBarChartItem1
        '
        CreateStackedBarChartItem1.Caption = "Columnas Apiladas"
        CreateStackedBarChartItem1.Description = "Comparar la contribución de cada valor a través de todas las categorías usando rec" & _
    "tángulos verticales." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Ideado para resaltar el total de las series para una categor" & _
    "ía." & ChrW(13) & ChrW(10) & "    "
        CreateStackedBarChartItem1.Hint = "Comparar la contribución de cada valor a través de todas las categorías usando rec" & _
    "tángulos verticales." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Ideado para resaltar el total de las series para una categor" & _
    "ía." & ChrW(13) & ChrW(10) & "    "
        '
        'ChartControlCommandGalleryItemGroup2DColumn1
        '
        ChartControlCommandGalleryItemGroup2DColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem1, CreateFullStackedBarChartItem1, CreateSideBySideFullStackedBarChartItem1, CreateSideBySideStackedBarChartItem1, CreateStackedBarChartItem1})
        '
        'CreateBar3DChartItem1
        '
        CreateBar3DChartItem1.Caption = "Columnas Agrupadas 3D"
        CreateBar3DChartItem1.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
    "columnas agrupadas en 3D."
        CreateBar3DChartItem1.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
    "columnas agrupadas en 3D."
        '
        'CreateFullStackedBar3DChartItem1
        '
        CreateFullStackedBar3DChartItem1.Caption = "Columnas Apiladas  3D 100%"
        CreateFullStackedBar3DChartItem1.Description = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con" & _
    " el formato de columnas apiladas en 3D."
        CreateFullStackedBar3DChartItem1.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con" & _
    " el formato de columnas apiladas en 3D."
        '
        'CreateManhattanBarChartItem1
        '
        CreateManhattanBarChartItem1.Caption = "Columnas 3D"
        CreateManhattanBarChartItem1.Description = "Compara los valores a través de todas las categorías y a través de las series en lo" & _
    "s tres ejes." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Se emplea cuando las categoría y las series tienen la misma impo" & _
    "rtancia." & ChrW(13) & ChrW(10) & "    "
        CreateManhattanBarChartItem1.Hint = "Compara los valores a través de todas las categorías y a través de las series en lo" & _
    "s tres ejes." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Se emplea cuando las categoría y las series tienen la misma impo" & _
    "rtancia." & ChrW(13) & ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBar3DChartItem1
        '
        CreateSideBySideFullStackedBar3DChartItem1.Caption = "Columnas Apiladas y Agrupadas 100% en 3D"
        CreateSideBySideFullStackedBar3DChartItem1.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBar3DChartItem1.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBar3DChartItem1
        '
        CreateSideBySideStackedBar3DChartItem1.Caption = "Columnas Apiladas Agrupadas en 3D"
        CreateSideBySideStackedBar3DChartItem1.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBar3DChartItem1.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBar3DChartItem1
        '
        CreateStackedBar3DChartItem1.Caption = "Columnas Apiladas en 3D"
        CreateStackedBar3DChartItem1.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
    "n el formato de columnas apiladas en 3D."
        CreateStackedBar3DChartItem1.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
    "n el formato de columnas apiladas en 3D."
        '
        'ChartControlCommandGalleryItemGroup3DColumn1
        '
        ChartControlCommandGalleryItemGroup3DColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem1, CreateFullStackedBar3DChartItem1, CreateManhattanBarChartItem1, CreateSideBySideFullStackedBar3DChartItem1, CreateSideBySideStackedBar3DChartItem1, CreateStackedBar3DChartItem1})
        '
        'CreateCylinderBar3DChartItem1
        '
        CreateCylinderBar3DChartItem1.Caption = "Cilindros Agrupados"
        CreateCylinderBar3DChartItem1.Description = "Comparar valores a través de las categorías."
        CreateCylinderBar3DChartItem1.Hint = "Comparar valores a través de las categorías."
        '
        'CreateCylinderFullStackedBar3DChartItem1
        '
        CreateCylinderFullStackedBar3DChartItem1.Caption = "Cilindros Apilados 100%"
        CreateCylinderFullStackedBar3DChartItem1.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateCylinderFullStackedBar3DChartItem1.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreateCylinderManhattanBarChartItem1
        '
        CreateCylinderManhattanBarChartItem1.Caption = "Cilindro 3D"
        CreateCylinderManhattanBarChartItem1.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
    "cilindros con 3 ejes."
        CreateCylinderManhattanBarChartItem1.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
    "cilindros con 3 ejes."
        '
        'CreateCylinderSideBySideFullStackedBar3DChartItem1
        '
        CreateCylinderSideBySideFullStackedBar3DChartItem1.Caption = "Cilindros Apilados y Agrupados 100%"
        CreateCylinderSideBySideFullStackedBar3DChartItem1.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
    "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideFullStackedBar3DChartItem1.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
    "para poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderSideBySideStackedBar3DChartItem1
        '
        CreateCylinderSideBySideStackedBar3DChartItem1.Caption = "Cilindros Apilados y Agrupados"
        CreateCylinderSideBySideStackedBar3DChartItem1.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
    "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideStackedBar3DChartItem1.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
    "para poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderStackedBar3DChartItem1
        '
        CreateCylinderStackedBar3DChartItem1.Caption = "Cilindros Apilados"
        CreateCylinderStackedBar3DChartItem1.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateCylinderStackedBar3DChartItem1.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupCylinderColumn1
        '
        ChartControlCommandGalleryItemGroupCylinderColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem1, CreateCylinderFullStackedBar3DChartItem1, CreateCylinderManhattanBarChartItem1, CreateCylinderSideBySideFullStackedBar3DChartItem1, CreateCylinderSideBySideStackedBar3DChartItem1, CreateCylinderStackedBar3DChartItem1})
        '
        'CreateConeBar3DChartItem1
        '
        CreateConeBar3DChartItem1.Caption = "Conos Agrupados"
        CreateConeBar3DChartItem1.Description = "Comparar valores a través de las categorías."
        CreateConeBar3DChartItem1.Hint = "Comparar valores a través de las categorías."
        '
        'CreateConeFullStackedBar3DChartItem1
        '
        CreateConeFullStackedBar3DChartItem1.Caption = "Conos Apilados 100%"
        CreateConeFullStackedBar3DChartItem1.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateConeFullStackedBar3DChartItem1.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreateConeManhattanBarChartItem1
        '
        CreateConeManhattanBarChartItem1.Caption = "Cono 3D"
        CreateConeManhattanBarChartItem1.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
    "conos con 3 ejes."
        CreateConeManhattanBarChartItem1.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
    "conos con 3 ejes."
        '
        'CreateConeSideBySideFullStackedBar3DChartItem1
        '
        CreateConeSideBySideFullStackedBar3DChartItem1.Caption = "Conos Apilados y Agrupados 100%"
        CreateConeSideBySideFullStackedBar3DChartItem1.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideFullStackedBar3DChartItem1.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeSideBySideStackedBar3DChartItem1
        '
        CreateConeSideBySideStackedBar3DChartItem1.Caption = "Conos Apilados y Agrupados"
        CreateConeSideBySideStackedBar3DChartItem1.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideStackedBar3DChartItem1.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeStackedBar3DChartItem1
        '
        CreateConeStackedBar3DChartItem1.Caption = "Conos Apilados"
        CreateConeStackedBar3DChartItem1.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateConeStackedBar3DChartItem1.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupConeColumn1
        '
        ChartControlCommandGalleryItemGroupConeColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem1, CreateConeFullStackedBar3DChartItem1, CreateConeManhattanBarChartItem1, CreateConeSideBySideFullStackedBar3DChartItem1, CreateConeSideBySideStackedBar3DChartItem1, CreateConeStackedBar3DChartItem1})
        '
        'CreatePyramidBar3DChartItem1
        '
        CreatePyramidBar3DChartItem1.Caption = "Pirámide Agrupado"
        CreatePyramidBar3DChartItem1.Description = "Comparar valores a través de las categorías."
        CreatePyramidBar3DChartItem1.Hint = "Comparar valores a través de las categorías."
        '
        'CreatePyramidFullStackedBar3DChartItem1
        '
        CreatePyramidFullStackedBar3DChartItem1.Caption = "Pirámides Apilados 100%"
        CreatePyramidFullStackedBar3DChartItem1.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreatePyramidFullStackedBar3DChartItem1.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreatePyramidManhattanBarChartItem1
        '
        CreatePyramidManhattanBarChartItem1.Caption = "Pirámide en 3D"
        CreatePyramidManhattanBarChartItem1.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
    "pirámides con 3 ejes."
        CreatePyramidManhattanBarChartItem1.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
    "pirámides con 3 ejes."
        '
        'CreatePyramidSideBySideFullStackedBar3DChartItem1
        '
        CreatePyramidSideBySideFullStackedBar3DChartItem1.Caption = "Pirámides Apilados y Agrupados 100%"
        CreatePyramidSideBySideFullStackedBar3DChartItem1.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideFullStackedBar3DChartItem1.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidSideBySideStackedBar3DChartItem1
        '
        CreatePyramidSideBySideStackedBar3DChartItem1.Caption = "Pirámides Apilados y Agrupados"
        CreatePyramidSideBySideStackedBar3DChartItem1.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideStackedBar3DChartItem1.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidStackedBar3DChartItem1
        '
        CreatePyramidStackedBar3DChartItem1.Caption = "Pirámide Apilada"
        CreatePyramidStackedBar3DChartItem1.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreatePyramidStackedBar3DChartItem1.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupPyramidColumn1
        '
        ChartControlCommandGalleryItemGroupPyramidColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem1, CreatePyramidFullStackedBar3DChartItem1, CreatePyramidManhattanBarChartItem1, CreatePyramidSideBySideFullStackedBar3DChartItem1, CreatePyramidSideBySideStackedBar3DChartItem1, CreatePyramidStackedBar3DChartItem1})
        '
        'CommandBarGalleryDropDown9
        '
        Me.CommandBarGalleryDropDown9.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DColumn1, ChartControlCommandGalleryItemGroup3DColumn1, ChartControlCommandGalleryItemGroupCylinderColumn1, ChartControlCommandGalleryItemGroupConeColumn1, ChartControlCommandGalleryItemGroupPyramidColumn1})
        Me.CommandBarGalleryDropDown9.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown9.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown9.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown9.Manager = Nothing
        Me.CommandBarGalleryDropDown9.Name = "CommandBarGalleryDropDown9"
        '
        'CreateBarChartItem2
        '
        CreateBarChartItem2.Caption = "Columnas Agrupadas"
        CreateBarChartItem2.Description = resources.GetString("CreateBarChartItem8.Description")
        CreateBarChartItem2.Hint = resources.GetString("CreateBarChartItem8.Hint")
        '
        'CreateFullStackedBarChartItem2
        '
        CreateFullStackedBarChartItem2.Caption = "Columnas Apiladas 100%"
        CreateFullStackedBarChartItem2.Description = "Compara el porcentaje que cada valor aporta al total a través de las categorías usan" & _
    "do rectángulos verticales." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Se emplea para resaltar la proporción de ca" & _
    "da serie de datos." & ChrW(13) & ChrW(10) & "    "
        CreateFullStackedBarChartItem2.Hint = "Compara el porcentaje que cada valor aporta al total a través de las categorías usan" & _
    "do rectángulos verticales." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Se emplea para resaltar la proporción de ca" & _
    "da serie de datos." & ChrW(13) & ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBarChartItem2
        '
        CreateSideBySideFullStackedBarChartItem2.Caption = "Columnas Apiladas y Agrupadas 100%"
        CreateSideBySideFullStackedBarChartItem2.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBarChartItem2.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBarChartItem2
        '
        CreateSideBySideStackedBarChartItem2.Caption = "Columnas Apiladas Agrupadas"
        CreateSideBySideStackedBarChartItem2.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBarChartItem2.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBarChartItem2
        '
        CreateStackedBarChartItem2.Caption = "Columnas Apiladas"
        CreateStackedBarChartItem2.Description = "Comparar la contribución de cada valor a través de todas las categorías usando rec" & _
    "tángulos verticales." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Ideado para resaltar el total de las series para una categor" & _
    "ía." & ChrW(13) & ChrW(10) & "    "
        CreateStackedBarChartItem2.Hint = "Comparar la contribución de cada valor a través de todas las categorías usando rec" & _
    "tángulos verticales." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Ideado para resaltar el total de las series para una categor" & _
    "ía." & ChrW(13) & ChrW(10) & "    "
        '
        'ChartControlCommandGalleryItemGroup2DColumn2
        '
        ChartControlCommandGalleryItemGroup2DColumn2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem2, CreateFullStackedBarChartItem2, CreateSideBySideFullStackedBarChartItem2, CreateSideBySideStackedBarChartItem2, CreateStackedBarChartItem2})
        '
        'CreateBar3DChartItem2
        '
        CreateBar3DChartItem2.Caption = "Columnas Agrupadas 3D"
        CreateBar3DChartItem2.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
    "columnas agrupadas en 3D."
        CreateBar3DChartItem2.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
    "columnas agrupadas en 3D."
        '
        'CreateFullStackedBar3DChartItem2
        '
        CreateFullStackedBar3DChartItem2.Caption = "Columnas Apiladas  3D 100%"
        CreateFullStackedBar3DChartItem2.Description = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con" & _
    " el formato de columnas apiladas en 3D."
        CreateFullStackedBar3DChartItem2.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con" & _
    " el formato de columnas apiladas en 3D."
        '
        'CreateManhattanBarChartItem2
        '
        CreateManhattanBarChartItem2.Caption = "Columnas 3D"
        CreateManhattanBarChartItem2.Description = "Compara los valores a través de todas las categorías y a través de las series en lo" & _
    "s tres ejes." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Se emplea cuando las categoría y las series tienen la misma impo" & _
    "rtancia." & ChrW(13) & ChrW(10) & "    "
        CreateManhattanBarChartItem2.Hint = "Compara los valores a través de todas las categorías y a través de las series en lo" & _
    "s tres ejes." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Se emplea cuando las categoría y las series tienen la misma impo" & _
    "rtancia." & ChrW(13) & ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBar3DChartItem2
        '
        CreateSideBySideFullStackedBar3DChartItem2.Caption = "Columnas Apiladas y Agrupadas 100% en 3D"
        CreateSideBySideFullStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBar3DChartItem2
        '
        CreateSideBySideStackedBar3DChartItem2.Caption = "Columnas Apiladas Agrupadas en 3D"
        CreateSideBySideStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
    "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBar3DChartItem2
        '
        CreateStackedBar3DChartItem2.Caption = "Columnas Apiladas en 3D"
        CreateStackedBar3DChartItem2.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
    "n el formato de columnas apiladas en 3D."
        CreateStackedBar3DChartItem2.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
    "n el formato de columnas apiladas en 3D."
        '
        'ChartControlCommandGalleryItemGroup3DColumn2
        '
        ChartControlCommandGalleryItemGroup3DColumn2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem2, CreateFullStackedBar3DChartItem2, CreateManhattanBarChartItem2, CreateSideBySideFullStackedBar3DChartItem2, CreateSideBySideStackedBar3DChartItem2, CreateStackedBar3DChartItem2})
        '
        'CreateCylinderBar3DChartItem2
        '
        CreateCylinderBar3DChartItem2.Caption = "Cilindros Agrupados"
        CreateCylinderBar3DChartItem2.Description = "Comparar valores a través de las categorías."
        CreateCylinderBar3DChartItem2.Hint = "Comparar valores a través de las categorías."
        '
        'CreateCylinderFullStackedBar3DChartItem2
        '
        CreateCylinderFullStackedBar3DChartItem2.Caption = "Cilindros Apilados 100%"
        CreateCylinderFullStackedBar3DChartItem2.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateCylinderFullStackedBar3DChartItem2.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreateCylinderManhattanBarChartItem2
        '
        CreateCylinderManhattanBarChartItem2.Caption = "Cilindro 3D"
        CreateCylinderManhattanBarChartItem2.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
    "cilindros con 3 ejes."
        CreateCylinderManhattanBarChartItem2.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
    "cilindros con 3 ejes."
        '
        'CreateCylinderSideBySideFullStackedBar3DChartItem2
        '
        CreateCylinderSideBySideFullStackedBar3DChartItem2.Caption = "Cilindros Apilados y Agrupados 100%"
        CreateCylinderSideBySideFullStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
    "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideFullStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
    "para poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderSideBySideStackedBar3DChartItem2
        '
        CreateCylinderSideBySideStackedBar3DChartItem2.Caption = "Cilindros Apilados y Agrupados"
        CreateCylinderSideBySideStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
    "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
    "para poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderStackedBar3DChartItem2
        '
        CreateCylinderStackedBar3DChartItem2.Caption = "Cilindros Apilados"
        CreateCylinderStackedBar3DChartItem2.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateCylinderStackedBar3DChartItem2.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupCylinderColumn2
        '
        ChartControlCommandGalleryItemGroupCylinderColumn2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem2, CreateCylinderFullStackedBar3DChartItem2, CreateCylinderManhattanBarChartItem2, CreateCylinderSideBySideFullStackedBar3DChartItem2, CreateCylinderSideBySideStackedBar3DChartItem2, CreateCylinderStackedBar3DChartItem2})
        '
        'CreateConeBar3DChartItem2
        '
        CreateConeBar3DChartItem2.Caption = "Conos Agrupados"
        CreateConeBar3DChartItem2.Description = "Comparar valores a través de las categorías."
        CreateConeBar3DChartItem2.Hint = "Comparar valores a través de las categorías."
        '
        'CreateConeFullStackedBar3DChartItem2
        '
        CreateConeFullStackedBar3DChartItem2.Caption = "Conos Apilados 100%"
        CreateConeFullStackedBar3DChartItem2.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateConeFullStackedBar3DChartItem2.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreateConeManhattanBarChartItem2
        '
        CreateConeManhattanBarChartItem2.Caption = "Cono 3D"
        CreateConeManhattanBarChartItem2.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
    "conos con 3 ejes."
        CreateConeManhattanBarChartItem2.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
    "conos con 3 ejes."
        '
        'CreateConeSideBySideFullStackedBar3DChartItem2
        '
        CreateConeSideBySideFullStackedBar3DChartItem2.Caption = "Conos Apilados y Agrupados 100%"
        CreateConeSideBySideFullStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideFullStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeSideBySideStackedBar3DChartItem2
        '
        CreateConeSideBySideStackedBar3DChartItem2.Caption = "Conos Apilados y Agrupados"
        CreateConeSideBySideStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeStackedBar3DChartItem2
        '
        CreateConeStackedBar3DChartItem2.Caption = "Conos Apilados"
        CreateConeStackedBar3DChartItem2.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateConeStackedBar3DChartItem2.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupConeColumn2
        '
        ChartControlCommandGalleryItemGroupConeColumn2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem2, CreateConeFullStackedBar3DChartItem2, CreateConeManhattanBarChartItem2, CreateConeSideBySideFullStackedBar3DChartItem2, CreateConeSideBySideStackedBar3DChartItem2, CreateConeStackedBar3DChartItem2})
        '
        'CreatePyramidBar3DChartItem2
        '
        CreatePyramidBar3DChartItem2.Caption = "Pirámide Agrupado"
        CreatePyramidBar3DChartItem2.Description = "Comparar valores a través de las categorías."
        CreatePyramidBar3DChartItem2.Hint = "Comparar valores a través de las categorías."
        '
        'CreatePyramidFullStackedBar3DChartItem2
        '
        CreatePyramidFullStackedBar3DChartItem2.Caption = "Pirámides Apilados 100%"
        CreatePyramidFullStackedBar3DChartItem2.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreatePyramidFullStackedBar3DChartItem2.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreatePyramidManhattanBarChartItem2
        '
        CreatePyramidManhattanBarChartItem2.Caption = "Pirámide en 3D"
        CreatePyramidManhattanBarChartItem2.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
    "pirámides con 3 ejes."
        CreatePyramidManhattanBarChartItem2.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
    "pirámides con 3 ejes."
        '
        'CreatePyramidSideBySideFullStackedBar3DChartItem2
        '
        CreatePyramidSideBySideFullStackedBar3DChartItem2.Caption = "Pirámides Apilados y Agrupados 100%"
        CreatePyramidSideBySideFullStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideFullStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidSideBySideStackedBar3DChartItem2
        '
        CreatePyramidSideBySideStackedBar3DChartItem2.Caption = "Pirámides Apilados y Agrupados"
        CreatePyramidSideBySideStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidStackedBar3DChartItem2
        '
        CreatePyramidStackedBar3DChartItem2.Caption = "Pirámide Apilada"
        CreatePyramidStackedBar3DChartItem2.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreatePyramidStackedBar3DChartItem2.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupPyramidColumn2
        '
        ChartControlCommandGalleryItemGroupPyramidColumn2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem2, CreatePyramidFullStackedBar3DChartItem2, CreatePyramidManhattanBarChartItem2, CreatePyramidSideBySideFullStackedBar3DChartItem2, CreatePyramidSideBySideStackedBar3DChartItem2, CreatePyramidStackedBar3DChartItem2})
        '
        'CommandBarGalleryDropDown1
        '
        Me.CommandBarGalleryDropDown1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DColumn2, ChartControlCommandGalleryItemGroup3DColumn2, ChartControlCommandGalleryItemGroupCylinderColumn2, ChartControlCommandGalleryItemGroupConeColumn2, ChartControlCommandGalleryItemGroupPyramidColumn2})
        Me.CommandBarGalleryDropDown1.Manager = Nothing
        Me.CommandBarGalleryDropDown1.Name = "CommandBarGalleryDropDown1"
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
        Me.CommandBarGalleryDropDown15.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Left
        Skins_SkinPaddingEdges1.Bottom = -3
        Skins_SkinPaddingEdges1.Top = -3
        Me.CommandBarGalleryDropDown15.Gallery.ItemImagePadding = Skins_SkinPaddingEdges1
        Skins_SkinPaddingEdges2.Bottom = -3
        Skins_SkinPaddingEdges2.Top = -3
        Me.CommandBarGalleryDropDown15.Gallery.ItemTextPadding = Skins_SkinPaddingEdges2
        Me.CommandBarGalleryDropDown15.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown15.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown15.Gallery.ShowItemText = True
        Me.CommandBarGalleryDropDown15.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown15.Manager = Nothing
        Me.CommandBarGalleryDropDown15.Name = "CommandBarGalleryDropDown15"
        '
        'CommandBarGalleryDropDown22
        '
        Me.CommandBarGalleryDropDown22.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown22.Gallery.ColumnCount = 4
        ChartControlCommandGalleryItemGroupPoint1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem1, CreateBubbleChartItem1})
        ChartControlCommandGalleryItemGroupFunnel1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem1, CreateFunnel3DChartItem1})
        ChartControlCommandGalleryItemGroupFinancial1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem1, CreateCandleStickChartItem1})
        ChartControlCommandGalleryItemGroupRadar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem1, CreateRadarLineChartItem1, CreateRadarAreaChartItem1})
        ChartControlCommandGalleryItemGroupPolar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem1, CreatePolarLineChartItem1, CreatePolarAreaChartItem1})
        ChartControlCommandGalleryItemGroupRange1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem1, CreateSideBySideRangeBarChartItem1, CreateRangeAreaChartItem1, CreateRangeArea3DChartItem1})
        ChartControlCommandGalleryItemGroupGantt1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem1, CreateSideBySideGanttChartItem1})
        Me.CommandBarGalleryDropDown22.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint1, ChartControlCommandGalleryItemGroupFunnel1, ChartControlCommandGalleryItemGroupFinancial1, ChartControlCommandGalleryItemGroupRadar1, ChartControlCommandGalleryItemGroupPolar1, ChartControlCommandGalleryItemGroupRange1, ChartControlCommandGalleryItemGroupGantt1})
        Me.CommandBarGalleryDropDown22.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown22.Gallery.RowCount = 7
        Me.CommandBarGalleryDropDown22.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown22.Manager = Nothing
        Me.CommandBarGalleryDropDown22.Name = "CommandBarGalleryDropDown22"
    End Sub

End Class
