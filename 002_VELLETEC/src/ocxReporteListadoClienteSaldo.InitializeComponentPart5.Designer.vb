Partial Class ocxReporteListadoClienteSaldo
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''NOTE: The following procedure is required by the Windows Form Designer
    ''It can be modified using the Windows Form Designer.  
    ''Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteListadoClienteSaldo))
        Dim ChartControlCommandGalleryItemGroup2DColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn
        Dim CreateBarChartItem11 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem
        Dim CreateFullStackedBarChartItem11 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem
        Dim CreateSideBySideFullStackedBarChartItem11 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem
        Dim CreateSideBySideStackedBarChartItem11 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem
        Dim CreateStackedBarChartItem11 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem
        Dim ChartControlCommandGalleryItemGroup3DColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn
        Dim CreateBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem
        Dim CreateFullStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem
        Dim CreateManhattanBarChartItem11 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem
        Dim CreateSideBySideFullStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem
        Dim CreateSideBySideStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem
        Dim CreateStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem
        Dim ChartControlCommandGalleryItemGroupCylinderColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn
        Dim CreateCylinderBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem
        Dim CreateCylinderFullStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem
        Dim CreateCylinderManhattanBarChartItem11 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem
        Dim CreateCylinderSideBySideStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem
        Dim CreateCylinderStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem
        Dim ChartControlCommandGalleryItemGroupConeColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn
        Dim CreateConeBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem
        Dim CreateConeFullStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem
        Dim CreateConeManhattanBarChartItem11 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem
        Dim CreateConeSideBySideFullStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem
        Dim CreateConeSideBySideStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem
        Dim CreateConeStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem
        Dim ChartControlCommandGalleryItemGroupPyramidColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn
        Dim CreatePyramidBar3DChartItem11 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem
        Dim CreatePyramidFullStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem
        Dim CreatePyramidManhattanBarChartItem11 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem
        Dim CreatePyramidSideBySideStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem
        Dim CreatePyramidStackedBar3DChartItem11 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem
        Dim ChartControlCommandGalleryItemGroupPoint1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint
        Dim CreatePointChartItem11 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem
        Dim CreateBubbleChartItem11 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem
        Dim ChartControlCommandGalleryItemGroupFunnel1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel
        Dim CreateFunnelChartItem11 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem
        Dim CreateFunnel3DChartItem11 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem
        Dim ChartControlCommandGalleryItemGroupFinancial1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial
        Dim CreateStockChartItem11 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem
        Dim CreateCandleStickChartItem11 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem
        Dim ChartControlCommandGalleryItemGroupRadar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar
        Dim CreateRadarPointChartItem11 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem
        Dim CreateRadarLineChartItem11 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem
        Dim CreateRadarAreaChartItem11 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem
        Dim ChartControlCommandGalleryItemGroupPolar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar
        Dim CreatePolarPointChartItem11 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem
        Dim CreatePolarLineChartItem11 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem
        Dim CreatePolarAreaChartItem11 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem
        Dim ChartControlCommandGalleryItemGroupRange1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange
        Dim CreateRangeBarChartItem11 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem
        Dim CreateSideBySideRangeBarChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem
        Dim CreateRangeAreaChartItem11 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem
        Dim CreateRangeArea3DChartItem11 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem
        Dim ChartControlCommandGalleryItemGroupGantt1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt
        Dim CreateGanttChartItem11 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem
        Dim CreateSideBySideGanttChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem
        Dim ChartControlCommandGalleryItemGroup2DColumn2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn
        Dim CreateBarChartItem12 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem
        Dim CreateFullStackedBarChartItem12 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem
        Dim CreateSideBySideFullStackedBarChartItem12 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem
        Dim CreateSideBySideStackedBarChartItem12 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem
        Dim CreateStackedBarChartItem12 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem
        Dim ChartControlCommandGalleryItemGroup3DColumn2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn
        Dim CreateBar3DChartItem12 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem
        Dim CreateFullStackedBar3DChartItem12 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem
        Dim CreateManhattanBarChartItem12 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem
        Dim CreateSideBySideFullStackedBar3DChartItem12 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem
        Dim CreateSideBySideStackedBar3DChartItem12 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem
        Dim CreateStackedBar3DChartItem12 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem
        Dim ChartControlCommandGalleryItemGroupCylinderColumn2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn
        Dim CreateCylinderBar3DChartItem12 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem
        Dim CreateCylinderFullStackedBar3DChartItem12 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem
        Dim CreateCylinderManhattanBarChartItem12 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem12 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem
        Dim CreateCylinderSideBySideStackedBar3DChartItem12 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem
        Dim CreateCylinderStackedBar3DChartItem12 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem
        Dim ChartControlCommandGalleryItemGroupConeColumn2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn
        Dim CreateConeBar3DChartItem12 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem
        Dim CreateConeFullStackedBar3DChartItem12 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem
        Dim CreateConeManhattanBarChartItem12 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem
        Dim CreateConeSideBySideFullStackedBar3DChartItem12 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem
        Dim CreateConeSideBySideStackedBar3DChartItem12 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem
        Dim CreateConeStackedBar3DChartItem12 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem
        Dim ChartControlCommandGalleryItemGroupPyramidColumn2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn
        Dim CreatePyramidBar3DChartItem12 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem
        Dim CreatePyramidFullStackedBar3DChartItem12 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem
        Dim CreatePyramidManhattanBarChartItem12 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem12 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem
        Dim CreatePyramidSideBySideStackedBar3DChartItem12 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem
        Dim CreatePyramidStackedBar3DChartItem12 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem
        Dim ChartControlCommandGalleryItemGroup2DBar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar
        Dim CreateRotatedBarChartItem11 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem
        Dim CreateRotatedFullStackedBarChartItem12 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem
        Dim CreateRotatedSideBySideFullStackedBarChartItem11 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem
        Dim CreateRotatedSideBySideStackedBarChartItem11 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem
        Dim CreateRotatedStackedBarChartItem11 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem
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
        CreateFullStackedBarChartItem11.Description = "Compara el porcentaje que cada valor aporta al total a través de las categorías u" & _
            "sando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para" & _
            " resaltar la proporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedBarChartItem11.Hint = "Compara el porcentaje que cada valor aporta al total a través de las categorías u" & _
            "sando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para" & _
            " resaltar la proporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBarChartItem11
        '
        CreateSideBySideFullStackedBarChartItem11.Caption = "Columnas Apiladas y Agrupadas 100%"
        CreateSideBySideFullStackedBarChartItem11.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
            "ara poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBarChartItem11.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
            "ara poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBarChartItem11
        '
        CreateSideBySideStackedBarChartItem11.Caption = "Columnas Apiladas Agrupadas"
        CreateSideBySideStackedBarChartItem11.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
            "ara poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBarChartItem11.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
            "ara poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBarChartItem11
        '
        CreateStackedBarChartItem11.Caption = "Columnas Apiladas"
        CreateStackedBarChartItem11.Description = "Comparar la contribución de cada valor a través de todas las categorías usando rec" & _
            "tángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de" & _
            " las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedBarChartItem11.Hint = "Comparar la contribución de cada valor a través de todas las categorías usando rec" & _
            "tángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de" & _
            " las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'ChartControlCommandGalleryItemGroup2DColumn1
        '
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
            "s tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categor" & _
            "ía y las series tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateManhattanBarChartItem11.Hint = "Compara los valores a través de todas las categorías y a través de las series en lo" & _
            "s tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categor" & _
            "ía y las series tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBar3DChartItem11
        '
        CreateSideBySideFullStackedBar3DChartItem11.Caption = "Columnas Apiladas y Agrupadas 100% en 3D"
        CreateSideBySideFullStackedBar3DChartItem11.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
            "ara poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBar3DChartItem11.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
            "ara poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBar3DChartItem11
        '
        CreateSideBySideStackedBar3DChartItem11.Caption = "Columnas Apiladas Agrupadas en 3D"
        CreateSideBySideStackedBar3DChartItem11.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
            "ara poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBar3DChartItem11.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
            "ara poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBar3DChartItem11
        '
        CreateStackedBar3DChartItem11.Caption = "Columnas Apiladas en 3D"
        CreateStackedBar3DChartItem11.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
            "n el formato de columnas apiladas en 3D."
        CreateStackedBar3DChartItem11.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
            "n el formato de columnas apiladas en 3D."
        '
        'ChartControlCommandGalleryItemGroup3DColumn1
        '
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
        CreateCylinderManhattanBarChartItem11.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
            "ilindros con 3 ejes."
        CreateCylinderManhattanBarChartItem11.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
            "ilindros con 3 ejes."
        '
        'CreateCylinderSideBySideFullStackedBar3DChartItem11
        '
        CreateCylinderSideBySideFullStackedBar3DChartItem11.Caption = "Cilindros Apilados y Agrupados 100%"
        CreateCylinderSideBySideFullStackedBar3DChartItem11.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _
            " para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideFullStackedBar3DChartItem11.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _
            " para poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderSideBySideStackedBar3DChartItem11
        '
        CreateCylinderSideBySideStackedBar3DChartItem11.Caption = "Cilindros Apilados y Agrupados"
        CreateCylinderSideBySideStackedBar3DChartItem11.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _
            " para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideStackedBar3DChartItem11.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _
            " para poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderStackedBar3DChartItem11
        '
        CreateCylinderStackedBar3DChartItem11.Caption = "Cilindros Apilados"
        CreateCylinderStackedBar3DChartItem11.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateCylinderStackedBar3DChartItem11.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupCylinderColumn1
        '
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
        CreateConeSideBySideFullStackedBar3DChartItem11.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para p" & _
            "oder apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideFullStackedBar3DChartItem11.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para p" & _
            "oder apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeSideBySideStackedBar3DChartItem11
        '
        CreateConeSideBySideStackedBar3DChartItem11.Caption = "Conos Apilados y Agrupados"
        CreateConeSideBySideStackedBar3DChartItem11.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para p" & _
            "oder apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideStackedBar3DChartItem11.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para p" & _
            "oder apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeStackedBar3DChartItem11
        '
        CreateConeStackedBar3DChartItem11.Caption = "Conos Apilados"
        CreateConeStackedBar3DChartItem11.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateConeStackedBar3DChartItem11.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupConeColumn1
        '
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
        CreatePyramidSideBySideFullStackedBar3DChartItem11.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
            " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideFullStackedBar3DChartItem11.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
            " para poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidSideBySideStackedBar3DChartItem11
        '
        CreatePyramidSideBySideStackedBar3DChartItem11.Caption = "Pirámides Apilados y Agrupados"
        CreatePyramidSideBySideStackedBar3DChartItem11.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
            " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideStackedBar3DChartItem11.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
            " para poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidStackedBar3DChartItem11
        '
        CreatePyramidStackedBar3DChartItem11.Caption = "Pirámide Apilada"
        CreatePyramidStackedBar3DChartItem11.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreatePyramidStackedBar3DChartItem11.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupPyramidColumn1
        '
        ChartControlCommandGalleryItemGroupPyramidColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem11, CreatePyramidFullStackedBar3DChartItem11, CreatePyramidManhattanBarChartItem11, CreatePyramidSideBySideFullStackedBar3DChartItem11, CreatePyramidSideBySideStackedBar3DChartItem11, CreatePyramidStackedBar3DChartItem11})
        '
        'CommandBarGalleryDropDown1
        '
        Me.CommandBarGalleryDropDown1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DColumn1, ChartControlCommandGalleryItemGroup3DColumn1, ChartControlCommandGalleryItemGroupCylinderColumn1, ChartControlCommandGalleryItemGroupConeColumn1, ChartControlCommandGalleryItemGroupPyramidColumn1})
        Me.CommandBarGalleryDropDown1.Manager = Nothing
        Me.CommandBarGalleryDropDown1.Name = "CommandBarGalleryDropDown1"
        '
        'CommandBarGalleryDropDown22
        '
        Me.CommandBarGalleryDropDown22.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown22.Gallery.ColumnCount = 4
        '
        'ChartControlCommandGalleryItemGroupPoint1
        '
        ChartControlCommandGalleryItemGroupPoint1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem11, CreateBubbleChartItem11})
        '
        'ChartControlCommandGalleryItemGroupFunnel1
        '
        ChartControlCommandGalleryItemGroupFunnel1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem11, CreateFunnel3DChartItem11})
        '
        'ChartControlCommandGalleryItemGroupFinancial1
        '
        ChartControlCommandGalleryItemGroupFinancial1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem11, CreateCandleStickChartItem11})
        '
        'ChartControlCommandGalleryItemGroupRadar1
        '
        ChartControlCommandGalleryItemGroupRadar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem11, CreateRadarLineChartItem11, CreateRadarAreaChartItem11})
        '
        'ChartControlCommandGalleryItemGroupPolar1
        '
        ChartControlCommandGalleryItemGroupPolar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem11, CreatePolarLineChartItem11, CreatePolarAreaChartItem11})
        '
        'ChartControlCommandGalleryItemGroupRange1
        '
        ChartControlCommandGalleryItemGroupRange1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem11, CreateSideBySideRangeBarChartItem1, CreateRangeAreaChartItem11, CreateRangeArea3DChartItem11})
        '
        'ChartControlCommandGalleryItemGroupGantt1
        '
        ChartControlCommandGalleryItemGroupGantt1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem11, CreateSideBySideGanttChartItem1})
        Me.CommandBarGalleryDropDown22.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint1, ChartControlCommandGalleryItemGroupFunnel1, ChartControlCommandGalleryItemGroupFinancial1, ChartControlCommandGalleryItemGroupRadar1, ChartControlCommandGalleryItemGroupPolar1, ChartControlCommandGalleryItemGroupRange1, ChartControlCommandGalleryItemGroupGantt1})
        Me.CommandBarGalleryDropDown22.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown22.Gallery.RowCount = 7
        Me.CommandBarGalleryDropDown22.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown22.Manager = Nothing
        Me.CommandBarGalleryDropDown22.Name = "CommandBarGalleryDropDown22"
        '
        'CommandBarGalleryDropDown9
        '
        Me.CommandBarGalleryDropDown9.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown9.Gallery.ColumnCount = 4
        '
        'CreateBarChartItem12
        '
        CreateBarChartItem12.Caption = "Columnas Agrupadas"
        CreateBarChartItem12.Description = resources.GetString("CreateBarChartItem12.Description")
        CreateBarChartItem12.Hint = resources.GetString("CreateBarChartItem12.Hint")
        '
        'CreateFullStackedBarChartItem12
        '
        CreateFullStackedBarChartItem12.Caption = "Columnas Apiladas 100%"
        CreateFullStackedBarChartItem12.Description = "Compara el porcentaje que cada valor aporta al total a través de las categorías u" & _
            "sando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para" & _
            " resaltar la proporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedBarChartItem12.Hint = "Compara el porcentaje que cada valor aporta al total a través de las categorías u" & _
            "sando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para" & _
            " resaltar la proporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBarChartItem12
        '
        CreateSideBySideFullStackedBarChartItem12.Caption = "Columnas Apiladas y Agrupadas 100%"
        CreateSideBySideFullStackedBarChartItem12.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
            "ara poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBarChartItem12.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
            "ara poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBarChartItem12
        '
        CreateSideBySideStackedBarChartItem12.Caption = "Columnas Apiladas Agrupadas"
        CreateSideBySideStackedBarChartItem12.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
            "ara poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBarChartItem12.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
            "ara poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBarChartItem12
        '
        CreateStackedBarChartItem12.Caption = "Columnas Apiladas"
        CreateStackedBarChartItem12.Description = "Comparar la contribución de cada valor a través de todas las categorías usando rec" & _
            "tángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de" & _
            " las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedBarChartItem12.Hint = "Comparar la contribución de cada valor a través de todas las categorías usando rec" & _
            "tángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de" & _
            " las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'ChartControlCommandGalleryItemGroup2DColumn2
        '
        ChartControlCommandGalleryItemGroup2DColumn2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem12, CreateFullStackedBarChartItem12, CreateSideBySideFullStackedBarChartItem12, CreateSideBySideStackedBarChartItem12, CreateStackedBarChartItem12})
        '
        'CreateBar3DChartItem12
        '
        CreateBar3DChartItem12.Caption = "Columnas Agrupadas 3D"
        CreateBar3DChartItem12.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de" & _
            " columnas agrupadas en 3D."
        CreateBar3DChartItem12.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de" & _
            " columnas agrupadas en 3D."
        '
        'CreateFullStackedBar3DChartItem12
        '
        CreateFullStackedBar3DChartItem12.Caption = "Columnas Apiladas  3D 100%"
        CreateFullStackedBar3DChartItem12.Description = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con " & _
            "el formato de columnas apiladas en 3D."
        CreateFullStackedBar3DChartItem12.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con " & _
            "el formato de columnas apiladas en 3D."
        '
        'CreateManhattanBarChartItem12
        '
        CreateManhattanBarChartItem12.Caption = "Columnas 3D"
        CreateManhattanBarChartItem12.Description = "Compara los valores a través de todas las categorías y a través de las series en lo" & _
            "s tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categor" & _
            "ía y las series tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateManhattanBarChartItem12.Hint = "Compara los valores a través de todas las categorías y a través de las series en lo" & _
            "s tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categor" & _
            "ía y las series tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBar3DChartItem12
        '
        CreateSideBySideFullStackedBar3DChartItem12.Caption = "Columnas Apiladas y Agrupadas 100% en 3D"
        CreateSideBySideFullStackedBar3DChartItem12.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
            "ara poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBar3DChartItem12.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
            "ara poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBar3DChartItem12
        '
        CreateSideBySideStackedBar3DChartItem12.Caption = "Columnas Apiladas Agrupadas en 3D"
        CreateSideBySideStackedBar3DChartItem12.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
            "ara poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBar3DChartItem12.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
            "ara poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBar3DChartItem12
        '
        CreateStackedBar3DChartItem12.Caption = "Columnas Apiladas en 3D"
        CreateStackedBar3DChartItem12.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
            "n el formato de columnas apiladas en 3D."
        CreateStackedBar3DChartItem12.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
            "n el formato de columnas apiladas en 3D."
        '
        'ChartControlCommandGalleryItemGroup3DColumn2
        '
        ChartControlCommandGalleryItemGroup3DColumn2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem12, CreateFullStackedBar3DChartItem12, CreateManhattanBarChartItem12, CreateSideBySideFullStackedBar3DChartItem12, CreateSideBySideStackedBar3DChartItem12, CreateStackedBar3DChartItem12})
        '
        'CreateCylinderBar3DChartItem12
        '
        CreateCylinderBar3DChartItem12.Caption = "Cilindros Agrupados"
        CreateCylinderBar3DChartItem12.Description = "Comparar valores a través de las categorías."
        CreateCylinderBar3DChartItem12.Hint = "Comparar valores a través de las categorías."
        '
        'CreateCylinderFullStackedBar3DChartItem12
        '
        CreateCylinderFullStackedBar3DChartItem12.Caption = "Cilindros Apilados 100%"
        CreateCylinderFullStackedBar3DChartItem12.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateCylinderFullStackedBar3DChartItem12.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreateCylinderManhattanBarChartItem12
        '
        CreateCylinderManhattanBarChartItem12.Caption = "Cilindro 3D"
        CreateCylinderManhattanBarChartItem12.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
            "ilindros con 3 ejes."
        CreateCylinderManhattanBarChartItem12.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
            "ilindros con 3 ejes."
        '
        'CreateCylinderSideBySideFullStackedBar3DChartItem12
        '
        CreateCylinderSideBySideFullStackedBar3DChartItem12.Caption = "Cilindros Apilados y Agrupados 100%"
        CreateCylinderSideBySideFullStackedBar3DChartItem12.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _
            " para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideFullStackedBar3DChartItem12.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _
            " para poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderSideBySideStackedBar3DChartItem12
        '
        CreateCylinderSideBySideStackedBar3DChartItem12.Caption = "Cilindros Apilados y Agrupados"
        CreateCylinderSideBySideStackedBar3DChartItem12.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _
            " para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideStackedBar3DChartItem12.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _
            " para poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderStackedBar3DChartItem12
        '
        CreateCylinderStackedBar3DChartItem12.Caption = "Cilindros Apilados"
        CreateCylinderStackedBar3DChartItem12.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateCylinderStackedBar3DChartItem12.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupCylinderColumn2
        '
        ChartControlCommandGalleryItemGroupCylinderColumn2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem12, CreateCylinderFullStackedBar3DChartItem12, CreateCylinderManhattanBarChartItem12, CreateCylinderSideBySideFullStackedBar3DChartItem12, CreateCylinderSideBySideStackedBar3DChartItem12, CreateCylinderStackedBar3DChartItem12})
        '
        'CreateConeBar3DChartItem12
        '
        CreateConeBar3DChartItem12.Caption = "Conos Agrupados"
        CreateConeBar3DChartItem12.Description = "Comparar valores a través de las categorías."
        CreateConeBar3DChartItem12.Hint = "Comparar valores a través de las categorías."
        '
        'CreateConeFullStackedBar3DChartItem12
        '
        CreateConeFullStackedBar3DChartItem12.Caption = "Conos Apilados 100%"
        CreateConeFullStackedBar3DChartItem12.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateConeFullStackedBar3DChartItem12.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreateConeManhattanBarChartItem12
        '
        CreateConeManhattanBarChartItem12.Caption = "Cono 3D"
        CreateConeManhattanBarChartItem12.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
            "onos con 3 ejes."
        CreateConeManhattanBarChartItem12.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
            "onos con 3 ejes."
        '
        'CreateConeSideBySideFullStackedBar3DChartItem12
        '
        CreateConeSideBySideFullStackedBar3DChartItem12.Caption = "Conos Apilados y Agrupados 100%"
        CreateConeSideBySideFullStackedBar3DChartItem12.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para p" & _
            "oder apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideFullStackedBar3DChartItem12.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para p" & _
            "oder apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeSideBySideStackedBar3DChartItem12
        '
        CreateConeSideBySideStackedBar3DChartItem12.Caption = "Conos Apilados y Agrupados"
        CreateConeSideBySideStackedBar3DChartItem12.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para p" & _
            "oder apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideStackedBar3DChartItem12.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para p" & _
            "oder apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeStackedBar3DChartItem12
        '
        CreateConeStackedBar3DChartItem12.Caption = "Conos Apilados"
        CreateConeStackedBar3DChartItem12.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateConeStackedBar3DChartItem12.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupConeColumn2
        '
        ChartControlCommandGalleryItemGroupConeColumn2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem12, CreateConeFullStackedBar3DChartItem12, CreateConeManhattanBarChartItem12, CreateConeSideBySideFullStackedBar3DChartItem12, CreateConeSideBySideStackedBar3DChartItem12, CreateConeStackedBar3DChartItem12})
        '
        'CreatePyramidBar3DChartItem12
        '
        CreatePyramidBar3DChartItem12.Caption = "Pirámide Agrupado"
        CreatePyramidBar3DChartItem12.Description = "Comparar valores a través de las categorías."
        CreatePyramidBar3DChartItem12.Hint = "Comparar valores a través de las categorías."
        '
        'CreatePyramidFullStackedBar3DChartItem12
        '
        CreatePyramidFullStackedBar3DChartItem12.Caption = "Pirámides Apilados 100%"
        CreatePyramidFullStackedBar3DChartItem12.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreatePyramidFullStackedBar3DChartItem12.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreatePyramidManhattanBarChartItem12
        '
        CreatePyramidManhattanBarChartItem12.Caption = "Pirámide en 3D"
        CreatePyramidManhattanBarChartItem12.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" & _
            "irámides con 3 ejes."
        CreatePyramidManhattanBarChartItem12.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" & _
            "irámides con 3 ejes."
        '
        'CreatePyramidSideBySideFullStackedBar3DChartItem12
        '
        CreatePyramidSideBySideFullStackedBar3DChartItem12.Caption = "Pirámides Apilados y Agrupados 100%"
        CreatePyramidSideBySideFullStackedBar3DChartItem12.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
            " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideFullStackedBar3DChartItem12.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
            " para poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidSideBySideStackedBar3DChartItem12
        '
        CreatePyramidSideBySideStackedBar3DChartItem12.Caption = "Pirámides Apilados y Agrupados"
        CreatePyramidSideBySideStackedBar3DChartItem12.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
            " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideStackedBar3DChartItem12.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
            " para poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidStackedBar3DChartItem12
        '
        CreatePyramidStackedBar3DChartItem12.Caption = "Pirámide Apilada"
        CreatePyramidStackedBar3DChartItem12.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreatePyramidStackedBar3DChartItem12.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupPyramidColumn2
        '
        ChartControlCommandGalleryItemGroupPyramidColumn2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem12, CreatePyramidFullStackedBar3DChartItem12, CreatePyramidManhattanBarChartItem12, CreatePyramidSideBySideFullStackedBar3DChartItem12, CreatePyramidSideBySideStackedBar3DChartItem12, CreatePyramidStackedBar3DChartItem12})
        Me.CommandBarGalleryDropDown9.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DColumn2, ChartControlCommandGalleryItemGroup3DColumn2, ChartControlCommandGalleryItemGroupCylinderColumn2, ChartControlCommandGalleryItemGroupConeColumn2, ChartControlCommandGalleryItemGroupPyramidColumn2})
        Me.CommandBarGalleryDropDown9.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown9.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown9.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown9.Manager = Nothing
        Me.CommandBarGalleryDropDown9.Name = "CommandBarGalleryDropDown9"
        '
        'CommandBarGalleryDropDown12
        '
        Me.CommandBarGalleryDropDown12.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown12.Gallery.ColumnCount = 3
        '
        'CreateRotatedBarChartItem11
        '
        CreateRotatedBarChartItem11.Caption = "Barras"
        CreateRotatedBarChartItem11.Description = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras son los me" & _
            "jores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateRotatedBarChartItem11.Hint = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras son los me" & _
            "jores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateRotatedFullStackedBarChartItem12
        '
        CreateRotatedFullStackedBarChartItem12.Caption = "Barras Apiladas al 100%"
        CreateRotatedFullStackedBarChartItem12.Description = resources.GetString("CreateRotatedFullStackedBarChartItem12.Description")
        CreateRotatedFullStackedBarChartItem12.Hint = resources.GetString("CreateRotatedFullStackedBarChartItem12.Hint")
        '
        'CreateRotatedSideBySideFullStackedBarChartItem11
        '
        CreateRotatedSideBySideFullStackedBarChartItem11.Caption = "Barras Apiladas y Agrupadas 100%"
        CreateRotatedSideBySideFullStackedBarChartItem11.Description = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas," & _
            " para poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideFullStackedBarChartItem11.Hint = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas," & _
            " para poder apilar las barras y agruparlas en el mismo eje."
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
        CreateRotatedStackedBarChartItem11.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar c" & _
            "on el formato de rectángulos horizontales."
        CreateRotatedStackedBarChartItem11.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar c" & _
            "on el formato de rectángulos horizontales."
        '
        'ChartControlCommandGalleryItemGroup2DBar1
        '
        ChartControlCommandGalleryItemGroup2DBar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem11, CreateRotatedFullStackedBarChartItem12, CreateRotatedSideBySideFullStackedBarChartItem11, CreateRotatedSideBySideStackedBarChartItem11, CreateRotatedStackedBarChartItem11})
        Me.CommandBarGalleryDropDown12.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DBar1})
        Me.CommandBarGalleryDropDown12.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown12.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown12.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown12.Manager = Nothing
        Me.CommandBarGalleryDropDown12.Name = "CommandBarGalleryDropDown12"
        '
        'CommandBarGalleryDropDown10
        '
        Me.CommandBarGalleryDropDown10.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown10.Gallery.ColumnCount = 3
    End Sub

End Class
