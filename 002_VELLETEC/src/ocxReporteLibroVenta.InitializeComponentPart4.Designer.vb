Partial Class ocxReporteLibroVenta
        Inherits DevExpress.XtraEditors.XtraUserControl

        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.  
        'Do not modify it using the code editor.
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponentPart4()
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteLibroVenta))
            Dim ChartControlCommandGalleryItemGroup2DColumn As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn()
            Dim CreateBarChartItem3 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem()
            Dim CreateFullStackedBarChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem()
            Dim CreateSideBySideFullStackedBarChartItem3 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem()
            Dim CreateSideBySideStackedBarChartItem3 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem()
            Dim CreateStackedBarChartItem2 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem()
            Dim ChartControlCommandGalleryItemGroup3DColumn As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn()
            Dim CreateBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem()
            Dim CreateFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem()
            Dim CreateManhattanBarChartItem2 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem()
            Dim CreateSideBySideFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem()
            Dim CreateSideBySideStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem()
            Dim CreateStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem()
            Dim ChartControlCommandGalleryItemGroupCylinderColumn As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn()
            Dim CreateCylinderBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem()
            Dim CreateCylinderFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem()
            Dim CreateCylinderManhattanBarChartItem2 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem()
            Dim CreateCylinderSideBySideFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem()
            Dim CreateCylinderSideBySideStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem()
            Dim CreateCylinderStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem()
            Dim ChartControlCommandGalleryItemGroupConeColumn As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn()
            Dim CreateConeBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem()
            Dim CreateConeFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem()
            Dim CreateConeManhattanBarChartItem2 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem()
            Dim CreateConeSideBySideFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem()
            Dim CreateConeSideBySideStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem()
            Dim CreateConeStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem()
            Dim ChartControlCommandGalleryItemGroupPyramidColumn As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn()
            Dim CreatePyramidBar3DChartItem2 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem()
            Dim CreatePyramidFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem()
            Dim CreatePyramidManhattanBarChartItem2 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem()
            Dim CreatePyramidSideBySideFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem()
            Dim CreatePyramidSideBySideStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem()
            Dim CreatePyramidStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem()
            Dim ChartControlCommandGalleryItemGroupPoint As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
            Dim CreatePointChartItem2 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
            Dim CreateBubbleChartItem2 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
            Dim ChartControlCommandGalleryItemGroupFunnel As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
            Dim CreateFunnelChartItem2 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
            Dim CreateFunnel3DChartItem2 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
            Dim ChartControlCommandGalleryItemGroupFinancial As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
            Dim CreateStockChartItem2 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
            Dim CreateCandleStickChartItem2 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
            Dim ChartControlCommandGalleryItemGroupRadar As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
            Dim CreateRadarPointChartItem2 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
            Dim CreateRadarLineChartItem2 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
            Dim CreateRadarAreaChartItem2 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
            Dim ChartControlCommandGalleryItemGroupPolar As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
            Dim CreatePolarPointChartItem2 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
            Dim CreatePolarLineChartItem2 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
            Dim CreatePolarAreaChartItem2 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
            Dim ChartControlCommandGalleryItemGroupRange As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
            Dim CreateRangeBarChartItem2 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
            Dim CreateSideBySideRangeBarChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
            Dim CreateRangeAreaChartItem2 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
            Dim CreateRangeArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
            Dim ChartControlCommandGalleryItemGroupGantt As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
            Dim CreateGanttChartItem2 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
            Dim CreateSideBySideGanttChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
            Dim ChartControlCommandGalleryItemGroup2DColumn2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn()
            Dim CreateBarChartItem4 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem()
            Dim CreateFullStackedBarChartItem3 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem()
            Dim CreateSideBySideFullStackedBarChartItem4 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem()
            Dim CreateSideBySideStackedBarChartItem4 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem()
            Dim CreateStackedBarChartItem3 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem()
            Dim ChartControlCommandGalleryItemGroup3DColumn2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn()
            Dim CreateBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem()
            Dim CreateFullStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem()
            Dim CreateManhattanBarChartItem3 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem()
            Dim CreateSideBySideFullStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem()
            Dim CreateSideBySideStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem()
            Dim CreateStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem()
            Dim ChartControlCommandGalleryItemGroupCylinderColumn2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn()
            Dim CreateCylinderBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem()
            Dim CreateCylinderFullStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem()
            Dim CreateCylinderManhattanBarChartItem3 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem()
            Dim CreateCylinderSideBySideFullStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem()
            Dim CreateCylinderSideBySideStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem()
            Dim CreateCylinderStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem()
            Dim ChartControlCommandGalleryItemGroupConeColumn2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn()
            Dim CreateConeBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem()
            Dim CreateConeFullStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem()
            Dim CreateConeManhattanBarChartItem3 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem()
            Dim CreateConeSideBySideFullStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem()
            Dim CreateConeSideBySideStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem()
            Dim CreateConeStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem()
            Dim ChartControlCommandGalleryItemGroupPyramidColumn2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn()
            Dim CreatePyramidBar3DChartItem3 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem()
            Dim CreatePyramidFullStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem()
            Dim CreatePyramidManhattanBarChartItem3 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem()
            Dim CreatePyramidSideBySideFullStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem()
            Dim CreatePyramidSideBySideStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem()
            Dim CreatePyramidStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem()
            Dim ChartControlCommandGalleryItemGroup2DBar As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
            Dim CreateRotatedBarChartItem3 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
            Dim CreateRotatedFullStackedBarChartItem3 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
            Dim CreateRotatedSideBySideFullStackedBarChartItem3 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
            Dim CreateRotatedSideBySideStackedBarChartItem3 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
            Dim CreateRotatedStackedBarChartItem3 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
            '
            'CreateBarChartItem3
            '
            CreateBarChartItem3.Caption = "Columnas Agrupadas"
            CreateBarChartItem3.Description = resources.GetString("CreateBarChartItem3.Description")
            CreateBarChartItem3.Hint = resources.GetString("CreateBarChartItem3.Hint")
            '
            'CreateFullStackedBarChartItem2
            '
            CreateFullStackedBarChartItem2.Caption = "Columnas Apiladas 100%"
            CreateFullStackedBarChartItem2.Description = "Compara el porcentaje que cada valor aporta al total a través de las categorías us" &
        "ando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la proporción de" &
        " cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
            CreateFullStackedBarChartItem2.Hint = "Compara el porcentaje que cada valor aporta al total a través de las categorías us" &
        "ando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la proporción de" &
        " cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
            '
            'CreateSideBySideFullStackedBarChartItem3
            '
            CreateSideBySideFullStackedBarChartItem3.Caption = "Columnas Apiladas y Agrupadas 100%"
            CreateSideBySideFullStackedBarChartItem3.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" &
        "ara poder apilar las columnas y agruparlas en el mismo eje."
            CreateSideBySideFullStackedBarChartItem3.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" &
        "ara poder apilar las columnas y agruparlas en el mismo eje."
            '
            'CreateSideBySideStackedBarChartItem3
            '
            CreateSideBySideStackedBarChartItem3.Caption = "Columnas Apiladas Agrupadas"
            CreateSideBySideStackedBarChartItem3.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" &
        "ara poder apilar las columnas y agruparlas en el mismo eje."
            CreateSideBySideStackedBarChartItem3.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" &
        "ara poder apilar las columnas y agruparlas en el mismo eje."
            '
            'CreateStackedBarChartItem2
            '
            CreateStackedBarChartItem2.Caption = "Columnas Apiladas"
            CreateStackedBarChartItem2.Description = "Comparar la contribución de cada valor a través de todas las categorías usando rect" &
        "ángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de las series p" &
        "ara una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
            CreateStackedBarChartItem2.Hint = "Comparar la contribución de cada valor a través de todas las categorías usando rect" &
        "ángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de las series p" &
        "ara una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
            ChartControlCommandGalleryItemGroup2DColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem3, CreateFullStackedBarChartItem2, CreateSideBySideFullStackedBarChartItem3, CreateSideBySideStackedBarChartItem3, CreateStackedBarChartItem2})
            '
            'CreateBar3DChartItem2
            '
            CreateBar3DChartItem2.Caption = "Columnas Agrupadas 3D"
            CreateBar3DChartItem2.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de" &
        " columnas agrupadas en 3D."
            CreateBar3DChartItem2.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de" &
        " columnas agrupadas en 3D."
            '
            'CreateFullStackedBar3DChartItem2
            '
            CreateFullStackedBar3DChartItem2.Caption = "Columnas Apiladas  3D 100%"
            CreateFullStackedBar3DChartItem2.Description = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con el " &
        "formato de columnas apiladas en 3D."
            CreateFullStackedBar3DChartItem2.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con el " &
        "formato de columnas apiladas en 3D."
            '
            'CreateManhattanBarChartItem2
            '
            CreateManhattanBarChartItem2.Caption = "Columnas 3D"
            CreateManhattanBarChartItem2.Description = "Compara los valores a través de todas las categorías y a través de las series en los tr" &
        "es ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las series tienen l" &
        "a misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
            CreateManhattanBarChartItem2.Hint = "Compara los valores a través de todas las categorías y a través de las series en los tr" &
        "es ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las series tienen l" &
        "a misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
            '
            'CreateSideBySideFullStackedBar3DChartItem2
            '
            CreateSideBySideFullStackedBar3DChartItem2.Caption = "Columnas Apiladas y Agrupadas 100% en 3D"
            CreateSideBySideFullStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" &
        "ara poder apilar las columnas y agruparlas en el mismo eje."
            CreateSideBySideFullStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" &
        "ara poder apilar las columnas y agruparlas en el mismo eje."
            '
            'CreateSideBySideStackedBar3DChartItem2
            '
            CreateSideBySideStackedBar3DChartItem2.Caption = "Columnas Apiladas Agrupadas en 3D"
            CreateSideBySideStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" &
        "ara poder apilar las columnas y agruparlas en el mismo eje."
            CreateSideBySideStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" &
        "ara poder apilar las columnas y agruparlas en el mismo eje."
            '
            'CreateStackedBar3DChartItem2
            '
            CreateStackedBar3DChartItem2.Caption = "Columnas Apiladas en 3D"
            CreateStackedBar3DChartItem2.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con el " &
        "formato de columnas apiladas en 3D."
            CreateStackedBar3DChartItem2.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con el " &
        "formato de columnas apiladas en 3D."
            ChartControlCommandGalleryItemGroup3DColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem2, CreateFullStackedBar3DChartItem2, CreateManhattanBarChartItem2, CreateSideBySideFullStackedBar3DChartItem2, CreateSideBySideStackedBar3DChartItem2, CreateStackedBar3DChartItem2})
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
            CreateCylinderManhattanBarChartItem2.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" &
        "ilindros con 3 ejes."
            CreateCylinderManhattanBarChartItem2.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" &
        "ilindros con 3 ejes."
            '
            'CreateCylinderSideBySideFullStackedBar3DChartItem2
            '
            CreateCylinderSideBySideFullStackedBar3DChartItem2.Caption = "Cilindros Apilados y Agrupados 100%"
            CreateCylinderSideBySideFullStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados" &
        ", para poder apilar los cilindros y agruparlos en el mismo eje."
            CreateCylinderSideBySideFullStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados" &
        ", para poder apilar los cilindros y agruparlos en el mismo eje."
            '
            'CreateCylinderSideBySideStackedBar3DChartItem2
            '
            CreateCylinderSideBySideStackedBar3DChartItem2.Caption = "Cilindros Apilados y Agrupados"
            CreateCylinderSideBySideStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados" &
        ", para poder apilar los cilindros y agruparlos en el mismo eje."
            CreateCylinderSideBySideStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados" &
        ", para poder apilar los cilindros y agruparlos en el mismo eje."
            '
            'CreateCylinderStackedBar3DChartItem2
            '
            CreateCylinderStackedBar3DChartItem2.Caption = "Cilindros Apilados"
            CreateCylinderStackedBar3DChartItem2.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
            CreateCylinderStackedBar3DChartItem2.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
            ChartControlCommandGalleryItemGroupCylinderColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem2, CreateCylinderFullStackedBar3DChartItem2, CreateCylinderManhattanBarChartItem2, CreateCylinderSideBySideFullStackedBar3DChartItem2, CreateCylinderSideBySideStackedBar3DChartItem2, CreateCylinderStackedBar3DChartItem2})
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
            CreateConeManhattanBarChartItem2.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" &
        "onos con 3 ejes."
            CreateConeManhattanBarChartItem2.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" &
        "onos con 3 ejes."
            '
            'CreateConeSideBySideFullStackedBar3DChartItem2
            '
            CreateConeSideBySideFullStackedBar3DChartItem2.Caption = "Conos Apilados y Agrupados 100%"
            CreateConeSideBySideFullStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" &
        "der apilar los conos y agruparlos en el mismo eje."
            CreateConeSideBySideFullStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" &
        "der apilar los conos y agruparlos en el mismo eje."
            '
            'CreateConeSideBySideStackedBar3DChartItem2
            '
            CreateConeSideBySideStackedBar3DChartItem2.Caption = "Conos Apilados y Agrupados"
            CreateConeSideBySideStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" &
        "der apilar los conos y agruparlos en el mismo eje."
            CreateConeSideBySideStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" &
        "der apilar los conos y agruparlos en el mismo eje."
            '
            'CreateConeStackedBar3DChartItem2
            '
            CreateConeStackedBar3DChartItem2.Caption = "Conos Apilados"
            CreateConeStackedBar3DChartItem2.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
            CreateConeStackedBar3DChartItem2.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
            ChartControlCommandGalleryItemGroupConeColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem2, CreateConeFullStackedBar3DChartItem2, CreateConeManhattanBarChartItem2, CreateConeSideBySideFullStackedBar3DChartItem2, CreateConeSideBySideStackedBar3DChartItem2, CreateConeStackedBar3DChartItem2})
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
            CreatePyramidManhattanBarChartItem2.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" &
        "irámides con 3 ejes."
            CreatePyramidManhattanBarChartItem2.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" &
        "irámides con 3 ejes."
            '
            'CreatePyramidSideBySideFullStackedBar3DChartItem2
            '
            CreatePyramidSideBySideFullStackedBar3DChartItem2.Caption = "Pirámides Apilados y Agrupados 100%"
            CreatePyramidSideBySideFullStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados" &
        ", para poder apilar los pirámides y agruparlos en el mismo eje."
            CreatePyramidSideBySideFullStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados" &
        ", para poder apilar los pirámides y agruparlos en el mismo eje."
            '
            'CreatePyramidSideBySideStackedBar3DChartItem2
            '
            CreatePyramidSideBySideStackedBar3DChartItem2.Caption = "Pirámides Apilados y Agrupados"
            CreatePyramidSideBySideStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados" &
        ", para poder apilar los pirámides y agruparlos en el mismo eje."
            CreatePyramidSideBySideStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados" &
        ", para poder apilar los pirámides y agruparlos en el mismo eje."
            '
            'CreatePyramidStackedBar3DChartItem2
            '
            CreatePyramidStackedBar3DChartItem2.Caption = "Pirámide Apilada"
            CreatePyramidStackedBar3DChartItem2.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
            CreatePyramidStackedBar3DChartItem2.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
            ChartControlCommandGalleryItemGroupPyramidColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem2, CreatePyramidFullStackedBar3DChartItem2, CreatePyramidManhattanBarChartItem2, CreatePyramidSideBySideFullStackedBar3DChartItem2, CreatePyramidSideBySideStackedBar3DChartItem2, CreatePyramidStackedBar3DChartItem2})
            Me.CommandBarGalleryDropDown1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DColumn, ChartControlCommandGalleryItemGroup3DColumn, ChartControlCommandGalleryItemGroupCylinderColumn, ChartControlCommandGalleryItemGroupConeColumn, ChartControlCommandGalleryItemGroupPyramidColumn})
            Me.CommandBarGalleryDropDown1.Manager = Nothing
            Me.CommandBarGalleryDropDown1.Name = "CommandBarGalleryDropDown1"
            Me.CommandBarGalleryDropDown22.Gallery.AllowFilter = False
            Me.CommandBarGalleryDropDown22.Gallery.ColumnCount = 4
            ChartControlCommandGalleryItemGroupPoint.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem2, CreateBubbleChartItem2})
            ChartControlCommandGalleryItemGroupFunnel.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem2, CreateFunnel3DChartItem2})
            ChartControlCommandGalleryItemGroupFinancial.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem2, CreateCandleStickChartItem2})
            ChartControlCommandGalleryItemGroupRadar.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem2, CreateRadarLineChartItem2, CreateRadarAreaChartItem2})
            ChartControlCommandGalleryItemGroupPolar.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem2, CreatePolarLineChartItem2, CreatePolarAreaChartItem2})
            ChartControlCommandGalleryItemGroupRange.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem2, CreateSideBySideRangeBarChartItem2, CreateRangeAreaChartItem2, CreateRangeArea3DChartItem2})
            ChartControlCommandGalleryItemGroupGantt.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem2, CreateSideBySideGanttChartItem2})
            Me.CommandBarGalleryDropDown22.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint, ChartControlCommandGalleryItemGroupFunnel, ChartControlCommandGalleryItemGroupFinancial, ChartControlCommandGalleryItemGroupRadar, ChartControlCommandGalleryItemGroupPolar, ChartControlCommandGalleryItemGroupRange, ChartControlCommandGalleryItemGroupGantt})
            Me.CommandBarGalleryDropDown22.Gallery.ImageSize = New System.Drawing.Size(32, 32)
            Me.CommandBarGalleryDropDown22.Gallery.RowCount = 7
            Me.CommandBarGalleryDropDown22.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
            Me.CommandBarGalleryDropDown22.Manager = Nothing
            Me.CommandBarGalleryDropDown22.Name = "CommandBarGalleryDropDown22"
            Me.CommandBarGalleryDropDown9.Gallery.AllowFilter = False
            Me.CommandBarGalleryDropDown9.Gallery.ColumnCount = 4
            '
            'CreateBarChartItem4
            '
            CreateBarChartItem4.Caption = "Columnas Agrupadas"
            CreateBarChartItem4.Description = resources.GetString("CreateBarChartItem4.Description")
            CreateBarChartItem4.Hint = resources.GetString("CreateBarChartItem4.Hint")
            '
            'CreateFullStackedBarChartItem3
            '
            CreateFullStackedBarChartItem3.Caption = "Columnas Apiladas 100%"
            CreateFullStackedBarChartItem3.Description = "Compara el porcentaje que cada valor aporta al total a través de las categorías us" &
        "ando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la proporción de" &
        " cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
            CreateFullStackedBarChartItem3.Hint = "Compara el porcentaje que cada valor aporta al total a través de las categorías us" &
        "ando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la proporción de" &
        " cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
            '
            'CreateSideBySideFullStackedBarChartItem4
            '
            CreateSideBySideFullStackedBarChartItem4.Caption = "Columnas Apiladas y Agrupadas 100%"
            CreateSideBySideFullStackedBarChartItem4.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" &
        "ara poder apilar las columnas y agruparlas en el mismo eje."
            CreateSideBySideFullStackedBarChartItem4.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" &
        "ara poder apilar las columnas y agruparlas en el mismo eje."
            '
            'CreateSideBySideStackedBarChartItem4
            '
            CreateSideBySideStackedBarChartItem4.Caption = "Columnas Apiladas Agrupadas"
            CreateSideBySideStackedBarChartItem4.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" &
        "ara poder apilar las columnas y agruparlas en el mismo eje."
            CreateSideBySideStackedBarChartItem4.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" &
        "ara poder apilar las columnas y agruparlas en el mismo eje."
            '
            'CreateStackedBarChartItem3
            '
            CreateStackedBarChartItem3.Caption = "Columnas Apiladas"
            CreateStackedBarChartItem3.Description = "Comparar la contribución de cada valor a través de todas las categorías usando rect" &
        "ángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de las series p" &
        "ara una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
            CreateStackedBarChartItem3.Hint = "Comparar la contribución de cada valor a través de todas las categorías usando rect" &
        "ángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de las series p" &
        "ara una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
            ChartControlCommandGalleryItemGroup2DColumn2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem4, CreateFullStackedBarChartItem3, CreateSideBySideFullStackedBarChartItem4, CreateSideBySideStackedBarChartItem4, CreateStackedBarChartItem3})
            '
            'CreateBar3DChartItem3
            '
            CreateBar3DChartItem3.Caption = "Columnas Agrupadas 3D"
            CreateBar3DChartItem3.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de" &
        " columnas agrupadas en 3D."
            CreateBar3DChartItem3.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de" &
        " columnas agrupadas en 3D."
            '
            'CreateFullStackedBar3DChartItem3
            '
            CreateFullStackedBar3DChartItem3.Caption = "Columnas Apiladas  3D 100%"
            CreateFullStackedBar3DChartItem3.Description = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con el " &
        "formato de columnas apiladas en 3D."
            CreateFullStackedBar3DChartItem3.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con el " &
        "formato de columnas apiladas en 3D."
            '
            'CreateManhattanBarChartItem3
            '
            CreateManhattanBarChartItem3.Caption = "Columnas 3D"
            CreateManhattanBarChartItem3.Description = "Compara los valores a través de todas las categorías y a través de las series en los tr" &
        "es ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las series tienen l" &
        "a misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
            CreateManhattanBarChartItem3.Hint = "Compara los valores a través de todas las categorías y a través de las series en los tr" &
        "es ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las series tienen l" &
        "a misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
            '
            'CreateSideBySideFullStackedBar3DChartItem3
            '
            CreateSideBySideFullStackedBar3DChartItem3.Caption = "Columnas Apiladas y Agrupadas 100% en 3D"
            CreateSideBySideFullStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" &
        "ara poder apilar las columnas y agruparlas en el mismo eje."
            CreateSideBySideFullStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" &
        "ara poder apilar las columnas y agruparlas en el mismo eje."
            '
            'CreateSideBySideStackedBar3DChartItem3
            '
            CreateSideBySideStackedBar3DChartItem3.Caption = "Columnas Apiladas Agrupadas en 3D"
            CreateSideBySideStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" &
        "ara poder apilar las columnas y agruparlas en el mismo eje."
            CreateSideBySideStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" &
        "ara poder apilar las columnas y agruparlas en el mismo eje."
            '
            'CreateStackedBar3DChartItem3
            '
            CreateStackedBar3DChartItem3.Caption = "Columnas Apiladas en 3D"
            CreateStackedBar3DChartItem3.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con el " &
        "formato de columnas apiladas en 3D."
            CreateStackedBar3DChartItem3.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con el " &
        "formato de columnas apiladas en 3D."
            ChartControlCommandGalleryItemGroup3DColumn2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem3, CreateFullStackedBar3DChartItem3, CreateManhattanBarChartItem3, CreateSideBySideFullStackedBar3DChartItem3, CreateSideBySideStackedBar3DChartItem3, CreateStackedBar3DChartItem3})
            '
            'CreateCylinderBar3DChartItem3
            '
            CreateCylinderBar3DChartItem3.Caption = "Cilindros Agrupados"
            CreateCylinderBar3DChartItem3.Description = "Comparar valores a través de las categorías."
            CreateCylinderBar3DChartItem3.Hint = "Comparar valores a través de las categorías."
            '
            'CreateCylinderFullStackedBar3DChartItem3
            '
            CreateCylinderFullStackedBar3DChartItem3.Caption = "Cilindros Apilados 100%"
            CreateCylinderFullStackedBar3DChartItem3.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
            CreateCylinderFullStackedBar3DChartItem3.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
            '
            'CreateCylinderManhattanBarChartItem3
            '
            CreateCylinderManhattanBarChartItem3.Caption = "Cilindro 3D"
            CreateCylinderManhattanBarChartItem3.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" &
        "ilindros con 3 ejes."
            CreateCylinderManhattanBarChartItem3.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" &
        "ilindros con 3 ejes."
            '
            'CreateCylinderSideBySideFullStackedBar3DChartItem3
            '
            CreateCylinderSideBySideFullStackedBar3DChartItem3.Caption = "Cilindros Apilados y Agrupados 100%"
            CreateCylinderSideBySideFullStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados" &
        ", para poder apilar los cilindros y agruparlos en el mismo eje."
            CreateCylinderSideBySideFullStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados" &
        ", para poder apilar los cilindros y agruparlos en el mismo eje."
            '
            'CreateCylinderSideBySideStackedBar3DChartItem3
            '
            CreateCylinderSideBySideStackedBar3DChartItem3.Caption = "Cilindros Apilados y Agrupados"
            CreateCylinderSideBySideStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados" &
        ", para poder apilar los cilindros y agruparlos en el mismo eje."
            CreateCylinderSideBySideStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados" &
        ", para poder apilar los cilindros y agruparlos en el mismo eje."
            '
            'CreateCylinderStackedBar3DChartItem3
            '
            CreateCylinderStackedBar3DChartItem3.Caption = "Cilindros Apilados"
            CreateCylinderStackedBar3DChartItem3.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
            CreateCylinderStackedBar3DChartItem3.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
            ChartControlCommandGalleryItemGroupCylinderColumn2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem3, CreateCylinderFullStackedBar3DChartItem3, CreateCylinderManhattanBarChartItem3, CreateCylinderSideBySideFullStackedBar3DChartItem3, CreateCylinderSideBySideStackedBar3DChartItem3, CreateCylinderStackedBar3DChartItem3})
            '
            'CreateConeBar3DChartItem3
            '
            CreateConeBar3DChartItem3.Caption = "Conos Agrupados"
            CreateConeBar3DChartItem3.Description = "Comparar valores a través de las categorías."
            CreateConeBar3DChartItem3.Hint = "Comparar valores a través de las categorías."
            '
            'CreateConeFullStackedBar3DChartItem3
            '
            CreateConeFullStackedBar3DChartItem3.Caption = "Conos Apilados 100%"
            CreateConeFullStackedBar3DChartItem3.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
            CreateConeFullStackedBar3DChartItem3.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
            '
            'CreateConeManhattanBarChartItem3
            '
            CreateConeManhattanBarChartItem3.Caption = "Cono 3D"
            CreateConeManhattanBarChartItem3.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" &
        "onos con 3 ejes."
            CreateConeManhattanBarChartItem3.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" &
        "onos con 3 ejes."
            '
            'CreateConeSideBySideFullStackedBar3DChartItem3
            '
            CreateConeSideBySideFullStackedBar3DChartItem3.Caption = "Conos Apilados y Agrupados 100%"
            CreateConeSideBySideFullStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" &
        "der apilar los conos y agruparlos en el mismo eje."
            CreateConeSideBySideFullStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" &
        "der apilar los conos y agruparlos en el mismo eje."
            '
            'CreateConeSideBySideStackedBar3DChartItem3
            '
            CreateConeSideBySideStackedBar3DChartItem3.Caption = "Conos Apilados y Agrupados"
            CreateConeSideBySideStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" &
        "der apilar los conos y agruparlos en el mismo eje."
            CreateConeSideBySideStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" &
        "der apilar los conos y agruparlos en el mismo eje."
            '
            'CreateConeStackedBar3DChartItem3
            '
            CreateConeStackedBar3DChartItem3.Caption = "Conos Apilados"
            CreateConeStackedBar3DChartItem3.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
            CreateConeStackedBar3DChartItem3.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
            ChartControlCommandGalleryItemGroupConeColumn2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem3, CreateConeFullStackedBar3DChartItem3, CreateConeManhattanBarChartItem3, CreateConeSideBySideFullStackedBar3DChartItem3, CreateConeSideBySideStackedBar3DChartItem3, CreateConeStackedBar3DChartItem3})
            '
            'CreatePyramidBar3DChartItem3
            '
            CreatePyramidBar3DChartItem3.Caption = "Pirámide Agrupado"
            CreatePyramidBar3DChartItem3.Description = "Comparar valores a través de las categorías."
            CreatePyramidBar3DChartItem3.Hint = "Comparar valores a través de las categorías."
            '
            'CreatePyramidFullStackedBar3DChartItem3
            '
            CreatePyramidFullStackedBar3DChartItem3.Caption = "Pirámides Apilados 100%"
            CreatePyramidFullStackedBar3DChartItem3.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
            CreatePyramidFullStackedBar3DChartItem3.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
            '
            'CreatePyramidManhattanBarChartItem3
            '
            CreatePyramidManhattanBarChartItem3.Caption = "Pirámide en 3D"
            CreatePyramidManhattanBarChartItem3.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" &
        "irámides con 3 ejes."
            CreatePyramidManhattanBarChartItem3.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" &
        "irámides con 3 ejes."
            '
            'CreatePyramidSideBySideFullStackedBar3DChartItem3
            '
            CreatePyramidSideBySideFullStackedBar3DChartItem3.Caption = "Pirámides Apilados y Agrupados 100%"
            CreatePyramidSideBySideFullStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados" &
        ", para poder apilar los pirámides y agruparlos en el mismo eje."
            CreatePyramidSideBySideFullStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados" &
        ", para poder apilar los pirámides y agruparlos en el mismo eje."
            '
            'CreatePyramidSideBySideStackedBar3DChartItem3
            '
            CreatePyramidSideBySideStackedBar3DChartItem3.Caption = "Pirámides Apilados y Agrupados"
            CreatePyramidSideBySideStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados" &
        ", para poder apilar los pirámides y agruparlos en el mismo eje."
            CreatePyramidSideBySideStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados" &
        ", para poder apilar los pirámides y agruparlos en el mismo eje."
            '
            'CreatePyramidStackedBar3DChartItem3
            '
            CreatePyramidStackedBar3DChartItem3.Caption = "Pirámide Apilada"
            CreatePyramidStackedBar3DChartItem3.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
            CreatePyramidStackedBar3DChartItem3.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
            ChartControlCommandGalleryItemGroupPyramidColumn2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem3, CreatePyramidFullStackedBar3DChartItem3, CreatePyramidManhattanBarChartItem3, CreatePyramidSideBySideFullStackedBar3DChartItem3, CreatePyramidSideBySideStackedBar3DChartItem3, CreatePyramidStackedBar3DChartItem3})
            Me.CommandBarGalleryDropDown9.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DColumn2, ChartControlCommandGalleryItemGroup3DColumn2, ChartControlCommandGalleryItemGroupCylinderColumn2, ChartControlCommandGalleryItemGroupConeColumn2, ChartControlCommandGalleryItemGroupPyramidColumn2})
            Me.CommandBarGalleryDropDown9.Gallery.ImageSize = New System.Drawing.Size(32, 32)
            Me.CommandBarGalleryDropDown9.Gallery.RowCount = 10
            Me.CommandBarGalleryDropDown9.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
            Me.CommandBarGalleryDropDown9.Manager = Nothing
            Me.CommandBarGalleryDropDown9.Name = "CommandBarGalleryDropDown9"
            Me.CommandBarGalleryDropDown12.Gallery.AllowFilter = False
            Me.CommandBarGalleryDropDown12.Gallery.ColumnCount = 3
            '
            'CreateRotatedBarChartItem3
            '
            CreateRotatedBarChartItem3.Caption = "Barras"
            CreateRotatedBarChartItem3.Description = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras " &
        "son los mejores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
            CreateRotatedBarChartItem3.Hint = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras " &
        "son los mejores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
            '
            'CreateRotatedFullStackedBarChartItem3
            '
            CreateRotatedFullStackedBarChartItem3.Caption = "Barras Apiladas al 100%"
            CreateRotatedFullStackedBarChartItem3.Description = resources.GetString("CreateRotatedFullStackedBarChartItem3.Description")
            CreateRotatedFullStackedBarChartItem3.Hint = resources.GetString("CreateRotatedFullStackedBarChartItem3.Hint")
            '
            'CreateRotatedSideBySideFullStackedBarChartItem3
            '
            CreateRotatedSideBySideFullStackedBarChartItem3.Caption = "Barras Apiladas y Agrupadas 100%"
            CreateRotatedSideBySideFullStackedBarChartItem3.Description = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas," &
        " para poder apilar las barras y agruparlas en el mismo eje."
            CreateRotatedSideBySideFullStackedBarChartItem3.Hint = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas," &
        " para poder apilar las barras y agruparlas en el mismo eje."
            '
            'CreateRotatedSideBySideStackedBarChartItem3
            '
            CreateRotatedSideBySideStackedBarChartItem3.Caption = "Barras Apiladas y Agrupadas"
            CreateRotatedSideBySideStackedBarChartItem3.Description = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para p" &
        "oder apilar las barras y agruparlos en el mismo eje."
            CreateRotatedSideBySideStackedBarChartItem3.Hint = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para p" &
        "oder apilar las barras y agruparlos en el mismo eje."
            '
            'CreateRotatedStackedBarChartItem3
            '
            CreateRotatedStackedBarChartItem3.Caption = "Barras Apiladas"
            CreateRotatedStackedBarChartItem3.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" &
        "n el formato de rectángulos horizontales."
            CreateRotatedStackedBarChartItem3.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" &
        "n el formato de rectángulos horizontales."
            ChartControlCommandGalleryItemGroup2DBar.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem3, CreateRotatedFullStackedBarChartItem3, CreateRotatedSideBySideFullStackedBarChartItem3, CreateRotatedSideBySideStackedBarChartItem3, CreateRotatedStackedBarChartItem3})
            Me.CommandBarGalleryDropDown12.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DBar})
            Me.CommandBarGalleryDropDown12.Gallery.ImageSize = New System.Drawing.Size(32, 32)
            Me.CommandBarGalleryDropDown12.Gallery.RowCount = 2
            Me.CommandBarGalleryDropDown12.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
            Me.CommandBarGalleryDropDown12.Manager = Nothing
            Me.CommandBarGalleryDropDown12.Name = "CommandBarGalleryDropDown12"
            Me.CommandBarGalleryDropDown10.Gallery.AllowFilter = False
            Me.CommandBarGalleryDropDown10.Gallery.ColumnCount = 3

        End Sub

    End Class
