Partial Class ocxReporteReposicionSugerida
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteReposicionSugerida))
        Dim ChartControlCommandGalleryItemGroup2DColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn
        Dim CreateBarChartItem9 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem
        Dim CreateFullStackedBarChartItem9 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem
        Dim CreateSideBySideFullStackedBarChartItem9 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem
        Dim CreateSideBySideStackedBarChartItem9 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem
        Dim CreateStackedBarChartItem9 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem
        Dim ChartControlCommandGalleryItemGroup3DColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn
        Dim CreateBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem
        Dim CreateFullStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem
        Dim CreateManhattanBarChartItem9 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem
        Dim CreateSideBySideFullStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem
        Dim CreateSideBySideStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem
        Dim CreateStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem
        Dim ChartControlCommandGalleryItemGroupCylinderColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn
        Dim CreateCylinderBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem
        Dim CreateCylinderFullStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem
        Dim CreateCylinderManhattanBarChartItem9 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem
        Dim CreateCylinderSideBySideStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem
        Dim CreateCylinderStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem
        Dim ChartControlCommandGalleryItemGroupConeColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn
        Dim CreateConeBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem
        Dim CreateConeFullStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem
        Dim CreateConeManhattanBarChartItem9 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem
        Dim CreateConeSideBySideFullStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem
        Dim CreateConeSideBySideStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem
        Dim CreateConeStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem
        Dim ChartControlCommandGalleryItemGroupPyramidColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn
        Dim CreatePyramidBar3DChartItem9 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem
        Dim CreatePyramidFullStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem
        Dim CreatePyramidManhattanBarChartItem9 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem
        Dim CreatePyramidSideBySideStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem
        Dim CreatePyramidStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem
        Dim ChartControlCommandGalleryItemGroup2DColumn As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn
        Dim CreateBarChartItem10 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem
        Dim CreateFullStackedBarChartItem10 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem
        Dim CreateSideBySideFullStackedBarChartItem10 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem
        Dim CreateSideBySideStackedBarChartItem10 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem
        Dim CreateStackedBarChartItem10 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem
        Dim ChartControlCommandGalleryItemGroup3DColumn As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn
        Dim CreateBar3DChartItem10 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem
        Dim CreateFullStackedBar3DChartItem10 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem
        Dim CreateManhattanBarChartItem10 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem
        Dim CreateSideBySideFullStackedBar3DChartItem10 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem
        Dim CreateSideBySideStackedBar3DChartItem10 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem
        Dim CreateStackedBar3DChartItem10 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem
        Dim ChartControlCommandGalleryItemGroupCylinderColumn As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn
        Dim CreateCylinderBar3DChartItem10 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem
        Dim CreateCylinderFullStackedBar3DChartItem10 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem
        Dim CreateCylinderManhattanBarChartItem10 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem10 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem
        Dim CreateCylinderSideBySideStackedBar3DChartItem10 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem
        Dim CreateCylinderStackedBar3DChartItem10 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem
        Dim ChartControlCommandGalleryItemGroupConeColumn As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn
        Dim CreateConeBar3DChartItem10 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem
        Dim CreateConeFullStackedBar3DChartItem10 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem
        Dim CreateConeManhattanBarChartItem10 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem
        Dim CreateConeSideBySideFullStackedBar3DChartItem10 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem
        Dim CreateConeSideBySideStackedBar3DChartItem10 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem
        Dim CreateConeStackedBar3DChartItem10 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem
        Dim ChartControlCommandGalleryItemGroupPyramidColumn As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn
        Dim CreatePyramidBar3DChartItem10 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem
        Dim CreatePyramidFullStackedBar3DChartItem10 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem
        Dim CreatePyramidManhattanBarChartItem10 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem10 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem
        Dim CreatePyramidSideBySideStackedBar3DChartItem10 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem
        Dim CreatePyramidStackedBar3DChartItem10 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem
        Dim GalleryItemGroup6 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup
        Dim ChangePaletteGalleryItem63 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem64 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem65 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem66 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem67 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem68 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem69 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem70 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem71 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem72 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem73 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem74 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem75 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem76 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem77 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem78 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem79 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem80 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem81 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem82 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem83 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem84 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem85 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem86 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem87 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem88 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem89 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem90 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem91 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem92 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim ChangePaletteGalleryItem93 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem
        Dim SkinPaddingEdges1 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges
        Dim SkinPaddingEdges2 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges
        Dim ChartControlCommandGalleryItemGroup2DPie3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie
        Dim CreatePieChartItem6 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem
        Dim CreateDoughnutChartItem6 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem
        Dim ChartControlCommandGalleryItemGroup3DPie3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie
        Dim CreatePie3DChartItem6 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem
        Dim CreateDoughnut3DChartItem6 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem
        Dim ChartControlCommandGalleryItemGroup2DBar3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar
        Dim CreateRotatedBarChartItem2 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem
        Dim CreateRotatedFullStackedBarChartItem2 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem
        Dim CreateRotatedSideBySideFullStackedBarChartItem2 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem
        Dim CreateRotatedSideBySideStackedBarChartItem2 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem
        Dim CreateRotatedStackedBarChartItem2 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem
        '
        'CreateBarChartItem9
        '
        CreateBarChartItem9.Caption = "Columnas Agrupadas"
        CreateBarChartItem9.Description = resources.GetString("CreateBarChartItem9.Description")
        CreateBarChartItem9.Hint = resources.GetString("CreateBarChartItem9.Hint")
        '
        'CreateFullStackedBarChartItem9
        '
        CreateFullStackedBarChartItem9.Caption = "Columnas Apiladas 100%"
        CreateFullStackedBarChartItem9.Description = "Compara el porcentaje que cada valor aporta al total a través de las categorías us" & _
            "ando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emple" & _
            "a para resaltar la proporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedBarChartItem9.Hint = "Compara el porcentaje que cada valor aporta al total a través de las categorías us" & _
            "ando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emple" & _
            "a para resaltar la proporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBarChartItem9
        '
        CreateSideBySideFullStackedBarChartItem9.Caption = "Columnas Apiladas y Agrupadas 100%"
        CreateSideBySideFullStackedBarChartItem9.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBarChartItem9.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBarChartItem9
        '
        CreateSideBySideStackedBarChartItem9.Caption = "Columnas Apiladas Agrupadas"
        CreateSideBySideStackedBarChartItem9.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBarChartItem9.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBarChartItem9
        '
        CreateStackedBarChartItem9.Caption = "Columnas Apiladas"
        CreateStackedBarChartItem9.Description = "Comparar la contribución de cada valor a través de todas las categorías usando ren" & _
            "tángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado par" & _
            "a resaltar el total de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedBarChartItem9.Hint = "Comparar la contribución de cada valor a través de todas las categorías usando ren" & _
            "tángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado par" & _
            "a resaltar el total de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'ChartControlCommandGalleryItemGroup2DColumn1
        '
        ChartControlCommandGalleryItemGroup2DColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem9, CreateFullStackedBarChartItem9, CreateSideBySideFullStackedBarChartItem9, CreateSideBySideStackedBarChartItem9, CreateStackedBarChartItem9})
        '
        'CreateBar3DChartItem9
        '
        CreateBar3DChartItem9.Caption = "Columnas Agrupadas 3D"
        CreateBar3DChartItem9.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de" & _
            " columnas agrupadas en 3D."
        CreateBar3DChartItem9.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de" & _
            " columnas agrupadas en 3D."
        '
        'CreateFullStackedBar3DChartItem9
        '
        CreateFullStackedBar3DChartItem9.Caption = "Columnas Apiladas  3D 100%"
        CreateFullStackedBar3DChartItem9.Description = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con e" & _
            "l formato de columnas apiladas en 3D."
        CreateFullStackedBar3DChartItem9.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con e" & _
            "l formato de columnas apiladas en 3D."
        '
        'CreateManhattanBarChartItem9
        '
        CreateManhattanBarChartItem9.Caption = "Columnas 3D"
        CreateManhattanBarChartItem9.Description = "Compara los valores a través de todas las categorías y a través de las series en lo" & _
            "s tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando l" & _
            "as categoría y las series tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateManhattanBarChartItem9.Hint = "Compara los valores a través de todas las categorías y a través de las series en lo" & _
            "s tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando l" & _
            "as categoría y las series tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBar3DChartItem9
        '
        CreateSideBySideFullStackedBar3DChartItem9.Caption = "Columnas Apiladas y Agrupadas 100% en 3D"
        CreateSideBySideFullStackedBar3DChartItem9.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBar3DChartItem9.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBar3DChartItem9
        '
        CreateSideBySideStackedBar3DChartItem9.Caption = "Columnas Apiladas Agrupadas en 3D"
        CreateSideBySideStackedBar3DChartItem9.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBar3DChartItem9.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBar3DChartItem9
        '
        CreateStackedBar3DChartItem9.Caption = "Columnas Apiladas en 3D"
        CreateStackedBar3DChartItem9.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
            "n el formato de columnas apiladas en 3D."
        CreateStackedBar3DChartItem9.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
            "n el formato de columnas apiladas en 3D."
        '
        'ChartControlCommandGalleryItemGroup3DColumn1
        '
        ChartControlCommandGalleryItemGroup3DColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem9, CreateFullStackedBar3DChartItem9, CreateManhattanBarChartItem9, CreateSideBySideFullStackedBar3DChartItem9, CreateSideBySideStackedBar3DChartItem9, CreateStackedBar3DChartItem9})
        '
        'CreateCylinderBar3DChartItem9
        '
        CreateCylinderBar3DChartItem9.Caption = "Cilindros Agrupados"
        CreateCylinderBar3DChartItem9.Description = "Comparar valores a través de las categorías."
        CreateCylinderBar3DChartItem9.Hint = "Comparar valores a través de las categorías."
        '
        'CreateCylinderFullStackedBar3DChartItem9
        '
        CreateCylinderFullStackedBar3DChartItem9.Caption = "Cilindros Apilados 100%"
        CreateCylinderFullStackedBar3DChartItem9.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateCylinderFullStackedBar3DChartItem9.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreateCylinderManhattanBarChartItem9
        '
        CreateCylinderManhattanBarChartItem9.Caption = "Cilindro 3D"
        CreateCylinderManhattanBarChartItem9.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
            "ilindros con 3 ejes."
        CreateCylinderManhattanBarChartItem9.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
            "ilindros con 3 ejes."
        '
        'CreateCylinderSideBySideFullStackedBar3DChartItem9
        '
        CreateCylinderSideBySideFullStackedBar3DChartItem9.Caption = "Cilindros Apilados y Agrupados 100%"
        CreateCylinderSideBySideFullStackedBar3DChartItem9.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
            "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideFullStackedBar3DChartItem9.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
            "para poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderSideBySideStackedBar3DChartItem9
        '
        CreateCylinderSideBySideStackedBar3DChartItem9.Caption = "Cilindros Apilados y Agrupados"
        CreateCylinderSideBySideStackedBar3DChartItem9.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
            "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideStackedBar3DChartItem9.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
            "para poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderStackedBar3DChartItem9
        '
        CreateCylinderStackedBar3DChartItem9.Caption = "Cilindros Apilados"
        CreateCylinderStackedBar3DChartItem9.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateCylinderStackedBar3DChartItem9.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupCylinderColumn1
        '
        ChartControlCommandGalleryItemGroupCylinderColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem9, CreateCylinderFullStackedBar3DChartItem9, CreateCylinderManhattanBarChartItem9, CreateCylinderSideBySideFullStackedBar3DChartItem9, CreateCylinderSideBySideStackedBar3DChartItem9, CreateCylinderStackedBar3DChartItem9})
        '
        'CreateConeBar3DChartItem9
        '
        CreateConeBar3DChartItem9.Caption = "Conos Agrupados"
        CreateConeBar3DChartItem9.Description = "Comparar valores a través de las categorías."
        CreateConeBar3DChartItem9.Hint = "Comparar valores a través de las categorías."
        '
        'CreateConeFullStackedBar3DChartItem9
        '
        CreateConeFullStackedBar3DChartItem9.Caption = "Conos Apilados 100%"
        CreateConeFullStackedBar3DChartItem9.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateConeFullStackedBar3DChartItem9.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreateConeManhattanBarChartItem9
        '
        CreateConeManhattanBarChartItem9.Caption = "Cono 3D"
        CreateConeManhattanBarChartItem9.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
            "onos con 3 ejes."
        CreateConeManhattanBarChartItem9.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
            "onos con 3 ejes."
        '
        'CreateConeSideBySideFullStackedBar3DChartItem9
        '
        CreateConeSideBySideFullStackedBar3DChartItem9.Caption = "Conos Apilados y Agrupados 100%"
        CreateConeSideBySideFullStackedBar3DChartItem9.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, " & _
    "para poder apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideFullStackedBar3DChartItem9.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, " & _
    "para poder apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeSideBySideStackedBar3DChartItem9
        '
        CreateConeSideBySideStackedBar3DChartItem9.Caption = "Conos Apilados y Agrupados"
        CreateConeSideBySideStackedBar3DChartItem9.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, p" & _
    "ara poder apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideStackedBar3DChartItem9.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, p" & _
    "ara poder apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeStackedBar3DChartItem9
        '
        CreateConeStackedBar3DChartItem9.Caption = "Conos Apilados"
        CreateConeStackedBar3DChartItem9.Description = "Comparar la contribución de cada punto sobre el total" & _
    " a través de las categorías."
        CreateConeStackedBar3DChartItem9.Hint = "Comparar la contribución de cada punto sobre el total" & _
    " a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupConeColumn1
        '
        ChartControlCommandGalleryItemGroupConeColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem9, CreateConeFullStackedBar3DChartItem9, CreateConeManhattanBarChartItem9, CreateConeSideBySideFullStackedBar3DChartItem9, CreateConeSideBySideStackedBar3DChartItem9, CreateConeStackedBar3DChartItem9})
        '
        'CreatePyramidBar3DChartItem9
        '
        CreatePyramidBar3DChartItem9.Caption = "Pirámide Agrupado"
        CreatePyramidBar3DChartItem9.Description = "Comparar valores a través de las categorías."
        CreatePyramidBar3DChartItem9.Hint = "Comparar valores a través de las categorías."
        '
        'CreatePyramidFullStackedBar3DChartItem9
        '
        CreatePyramidFullStackedBar3DChartItem9.Caption = "Pirámides Apilados 100%"
        CreatePyramidFullStackedBar3DChartItem9.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreatePyramidFullStackedBar3DChartItem9.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreatePyramidManhattanBarChartItem9
        '
        CreatePyramidManhattanBarChartItem9.Caption = "Pirámide en 3D"
        CreatePyramidManhattanBarChartItem9.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" & _
            "irámides con 3 ejes."
        CreatePyramidManhattanBarChartItem9.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" & _
            "irámides con 3 ejes."
        '
        'CreatePyramidSideBySideFullStackedBar3DChartItem9
        '
        CreatePyramidSideBySideFullStackedBar3DChartItem9.Caption = "Pirámides Apilados y Agrupados 100%"
        CreatePyramidSideBySideFullStackedBar3DChartItem9.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados" & _
    ", para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideFullStackedBar3DChartItem9.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados" & _
    ", para poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidSideBySideStackedBar3DChartItem9
        '
        CreatePyramidSideBySideStackedBar3DChartItem9.Caption = "Pirámides Apilados y Agrupados"
        CreatePyramidSideBySideStackedBar3DChartItem9.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados" & _
    ", para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideStackedBar3DChartItem9.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados" & _
    ", para poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidStackedBar3DChartItem9
        '
        CreatePyramidStackedBar3DChartItem9.Caption = "Pirámide Apilada"
        CreatePyramidStackedBar3DChartItem9.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreatePyramidStackedBar3DChartItem9.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupPyramidColumn1
        '
        ChartControlCommandGalleryItemGroupPyramidColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem9, CreatePyramidFullStackedBar3DChartItem9, CreatePyramidManhattanBarChartItem9, CreatePyramidSideBySideFullStackedBar3DChartItem9, CreatePyramidSideBySideStackedBar3DChartItem9, CreatePyramidStackedBar3DChartItem9})
        '
        'CommandBarGalleryDropDown24
        '
        Me.CommandBarGalleryDropDown24.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DColumn1, ChartControlCommandGalleryItemGroup3DColumn1, ChartControlCommandGalleryItemGroupCylinderColumn1, ChartControlCommandGalleryItemGroupConeColumn1, ChartControlCommandGalleryItemGroupPyramidColumn1})
        Me.CommandBarGalleryDropDown24.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown24.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown24.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown24.Manager = Nothing
        Me.CommandBarGalleryDropDown24.Name = "CommandBarGalleryDropDown24"
        '
        'CommandBarGalleryDropDown17
        '
        Me.CommandBarGalleryDropDown17.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown17.Gallery.ColumnCount = 4
        '
        'ChartControlCommandGalleryItemGroup2DColumn
        '
        ChartControlCommandGalleryItemGroup2DColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem10, CreateFullStackedBarChartItem10, CreateSideBySideFullStackedBarChartItem10, CreateSideBySideStackedBarChartItem10, CreateStackedBarChartItem10})
        '
        'ChartControlCommandGalleryItemGroup3DColumn
        '
        ChartControlCommandGalleryItemGroup3DColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem10, CreateFullStackedBar3DChartItem10, CreateManhattanBarChartItem10, CreateSideBySideFullStackedBar3DChartItem10, CreateSideBySideStackedBar3DChartItem10, CreateStackedBar3DChartItem10})
        '
        'ChartControlCommandGalleryItemGroupCylinderColumn
        '
        ChartControlCommandGalleryItemGroupCylinderColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem10, CreateCylinderFullStackedBar3DChartItem10, CreateCylinderManhattanBarChartItem10, CreateCylinderSideBySideFullStackedBar3DChartItem10, CreateCylinderSideBySideStackedBar3DChartItem10, CreateCylinderStackedBar3DChartItem10})
        '
        'ChartControlCommandGalleryItemGroupConeColumn
        '
        ChartControlCommandGalleryItemGroupConeColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem10, CreateConeFullStackedBar3DChartItem10, CreateConeManhattanBarChartItem10, CreateConeSideBySideFullStackedBar3DChartItem10, CreateConeSideBySideStackedBar3DChartItem10, CreateConeStackedBar3DChartItem10})
        '
        'ChartControlCommandGalleryItemGroupPyramidColumn
        '
        ChartControlCommandGalleryItemGroupPyramidColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem10, CreatePyramidFullStackedBar3DChartItem10, CreatePyramidManhattanBarChartItem10, CreatePyramidSideBySideFullStackedBar3DChartItem10, CreatePyramidSideBySideStackedBar3DChartItem10, CreatePyramidStackedBar3DChartItem10})
        '
        'CommandBarGalleryDropDown17
        '
        Me.CommandBarGalleryDropDown17.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DColumn, ChartControlCommandGalleryItemGroup3DColumn, ChartControlCommandGalleryItemGroupCylinderColumn, ChartControlCommandGalleryItemGroupConeColumn, ChartControlCommandGalleryItemGroupPyramidColumn})
        Me.CommandBarGalleryDropDown17.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown17.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown17.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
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
        Me.CommandBarGalleryDropDown23.Gallery.Appearance.ItemDescriptionAppearance.Pressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown23.Gallery.ColumnCount = 1
        ChangePaletteGalleryItem63.Caption = "Ápice"
        ChangePaletteGalleryItem63.Image = CType(resources.GetObject("ChangePaletteGalleryItem63.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem63.Tag = "Apex"
        ChangePaletteGalleryItem64.Caption = "Árboles"
        ChangePaletteGalleryItem64.Image = CType(resources.GetObject("ChangePaletteGalleryItem64.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem64.Tag = "The Trees"
        ChangePaletteGalleryItem65.Caption = "Aspecto"
        ChangePaletteGalleryItem65.Image = CType(resources.GetObject("ChangePaletteGalleryItem65.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem65.Tag = "Aspect"
        ChangePaletteGalleryItem66.Caption = "Blanco y Negro"
        ChangePaletteGalleryItem66.Image = CType(resources.GetObject("ChangePaletteGalleryItem66.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem66.Tag = "Black and White"
        ChangePaletteGalleryItem67.Caption = "Chameleon"
        ChangePaletteGalleryItem67.Image = CType(resources.GetObject("ChangePaletteGalleryItem67.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem67.Tag = "Chameleon"
        ChangePaletteGalleryItem68.Caption = "Cívico"
        ChangePaletteGalleryItem68.Image = CType(resources.GetObject("ChangePaletteGalleryItem68.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem68.Tag = "Civic"
        ChangePaletteGalleryItem69.Caption = "Colores Naturales"
        ChangePaletteGalleryItem69.Image = CType(resources.GetObject("ChangePaletteGalleryItem69.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem69.Tag = "Nature Colors"
        ChangePaletteGalleryItem70.Caption = "Concurso"
        ChangePaletteGalleryItem70.Image = CType(resources.GetObject("ChangePaletteGalleryItem70.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem70.Tag = "Concourse"
        ChangePaletteGalleryItem71.Caption = "Equidad"
        ChangePaletteGalleryItem71.Image = CType(resources.GetObject("ChangePaletteGalleryItem71.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem71.Tag = "Equity"
        ChangePaletteGalleryItem72.Caption = "Escala de grises"
        ChangePaletteGalleryItem72.Image = CType(resources.GetObject("ChangePaletteGalleryItem72.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem72.Tag = "Grayscale"
        ChangePaletteGalleryItem73.Caption = "Flujo"
        ChangePaletteGalleryItem73.Image = CType(resources.GetObject("ChangePaletteGalleryItem73.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem73.Tag = "Flow"
        ChangePaletteGalleryItem74.Caption = "Fundución"
        ChangePaletteGalleryItem74.Image = CType(resources.GetObject("ChangePaletteGalleryItem74.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem74.Tag = "Foundry"
        ChangePaletteGalleryItem75.Caption = "Luces Septentrional "
        ChangePaletteGalleryItem75.Image = CType(resources.GetObject("ChangePaletteGalleryItem75.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem75.Tag = "Northern Lights"
        ChangePaletteGalleryItem76.Caption = "Metro"
        ChangePaletteGalleryItem76.Image = CType(resources.GetObject("ChangePaletteGalleryItem76.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem76.Tag = "Metro"
        ChangePaletteGalleryItem77.Caption = "Mezclado"
        ChangePaletteGalleryItem77.Image = CType(resources.GetObject("ChangePaletteGalleryItem77.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem77.Tag = "Mixed"
        ChangePaletteGalleryItem78.Caption = "Mirador"
        ChangePaletteGalleryItem78.Image = CType(resources.GetObject("ChangePaletteGalleryItem78.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem78.Tag = "Oriel"
        ChangePaletteGalleryItem79.Caption = "Módulo"
        ChangePaletteGalleryItem79.Image = CType(resources.GetObject("ChangePaletteGalleryItem79.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem79.Tag = "Module"
        ChangePaletteGalleryItem80.Caption = "Neblina"
        ChangePaletteGalleryItem80.Image = CType(resources.GetObject("ChangePaletteGalleryItem80.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem80.Tag = "In A Fog"
        ChangePaletteGalleryItem81.Caption = "Office"
        ChangePaletteGalleryItem81.Image = CType(resources.GetObject("ChangePaletteGalleryItem81.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem81.Tag = "Office"
        ChangePaletteGalleryItem82.Caption = "Opulento"
        ChangePaletteGalleryItem82.Image = CType(resources.GetObject("ChangePaletteGalleryItem82.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem82.Tag = "Opulent"
        ChangePaletteGalleryItem83.Caption = "Origen"
        ChangePaletteGalleryItem83.Image = CType(resources.GetObject("ChangePaletteGalleryItem83.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem83.Tag = "Origin"
        ChangePaletteGalleryItem84.Caption = "Papel"
        ChangePaletteGalleryItem84.Image = CType(resources.GetObject("ChangePaletteGalleryItem84.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem84.Tag = "Paper"
        ChangePaletteGalleryItem85.Caption = "Pastel"
        ChangePaletteGalleryItem85.Image = CType(resources.GetObject("ChangePaletteGalleryItem85.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem85.Tag = "Pastel Kit"
        ChangePaletteGalleryItem86.Caption = "Predeterminado"
        ChangePaletteGalleryItem86.Checked = True
        ChangePaletteGalleryItem86.Image = CType(resources.GetObject("ChangePaletteGalleryItem86.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem86.Tag = "Default"
        ChangePaletteGalleryItem87.Caption = "Promedio"
        ChangePaletteGalleryItem87.Image = CType(resources.GetObject("ChangePaletteGalleryItem87.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem87.Tag = "Median"
        ChangePaletteGalleryItem88.Caption = "Solstice"
        ChangePaletteGalleryItem88.Image = CType(resources.GetObject("ChangePaletteGalleryItem88.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem88.Tag = "Solstice"
        ChangePaletteGalleryItem89.Caption = "Tarta de Arcilla"
        ChangePaletteGalleryItem89.Image = CType(resources.GetObject("ChangePaletteGalleryItem89.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem89.Tag = "Terracotta Pie"
        ChangePaletteGalleryItem90.Caption = "Técnico"
        ChangePaletteGalleryItem90.Image = CType(resources.GetObject("ChangePaletteGalleryItem90.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem90.Tag = "Technic"
        ChangePaletteGalleryItem91.Caption = "Trek"
        ChangePaletteGalleryItem91.Image = CType(resources.GetObject("ChangePaletteGalleryItem91.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem91.Tag = "Trek"
        ChangePaletteGalleryItem92.Caption = "Urbano"
        ChangePaletteGalleryItem92.Image = CType(resources.GetObject("ChangePaletteGalleryItem92.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem92.Tag = "Urban"
        ChangePaletteGalleryItem93.Caption = "Vigor"
        ChangePaletteGalleryItem93.Image = CType(resources.GetObject("ChangePaletteGalleryItem93.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem93.Tag = "Verve"
        GalleryItemGroup6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {ChangePaletteGalleryItem63, ChangePaletteGalleryItem64, ChangePaletteGalleryItem65, ChangePaletteGalleryItem66, ChangePaletteGalleryItem67, ChangePaletteGalleryItem68, ChangePaletteGalleryItem69, ChangePaletteGalleryItem70, ChangePaletteGalleryItem71, ChangePaletteGalleryItem72, ChangePaletteGalleryItem73, ChangePaletteGalleryItem74, ChangePaletteGalleryItem75, ChangePaletteGalleryItem76, ChangePaletteGalleryItem77, ChangePaletteGalleryItem78, ChangePaletteGalleryItem79, ChangePaletteGalleryItem80, ChangePaletteGalleryItem81, ChangePaletteGalleryItem82, ChangePaletteGalleryItem83, ChangePaletteGalleryItem84, ChangePaletteGalleryItem85, ChangePaletteGalleryItem86, ChangePaletteGalleryItem87, ChangePaletteGalleryItem88, ChangePaletteGalleryItem89, ChangePaletteGalleryItem90, ChangePaletteGalleryItem91, ChangePaletteGalleryItem92, ChangePaletteGalleryItem93})
        Me.CommandBarGalleryDropDown23.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup6})
        Me.CommandBarGalleryDropDown23.Gallery.ImageSize = New System.Drawing.Size(160, 10)
        Me.CommandBarGalleryDropDown23.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleLeft
        Me.CommandBarGalleryDropDown23.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Top
        SkinPaddingEdges1.Bottom = -3
        SkinPaddingEdges1.Top = -3
        Me.CommandBarGalleryDropDown23.Gallery.ItemImagePadding = SkinPaddingEdges1
        SkinPaddingEdges2.Bottom = -3
        SkinPaddingEdges2.Top = -3
        Me.CommandBarGalleryDropDown23.Gallery.ItemTextPadding = SkinPaddingEdges2
        Me.CommandBarGalleryDropDown23.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown23.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown23.Gallery.ShowItemText = True
        Me.CommandBarGalleryDropDown23.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown23.Manager = Nothing
        Me.CommandBarGalleryDropDown23.Name = "CommandBarGalleryDropDown23"
        '
        'CreatePieChartItem6
        '
        CreatePieChartItem6.Caption = "Tarta"
        CreatePieChartItem6.Description = resources.GetString("CreatePieChartItem11.Description")
        CreatePieChartItem6.Hint = resources.GetString("CreatePieChartItem11.Hint")
        '
        'CreateDoughnutChartItem6
        '
        CreateDoughnutChartItem6.Caption = "Donut"
        CreateDoughnutChartItem6.Description = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pe" & _
    "ro permite múltiples series."
        CreateDoughnutChartItem6.Hint = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pe" & _
    "ro permite múltiples series."
        '
        'ChartControlCommandGalleryItemGroup2DPie3
        '
        ChartControlCommandGalleryItemGroup2DPie3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem6, CreateDoughnutChartItem6})
        '
        'CreatePie3DChartItem6
        '
        CreatePie3DChartItem6.Caption = "Tarta en 3D"
        CreatePie3DChartItem6.Description = "Mostrar la contribución de cada punto sobre un total."
        CreatePie3DChartItem6.Hint = "Mostrar la contribución de cada punto sobre un total."
        '
        'CreateDoughnut3DChartItem6
        '
        CreateDoughnut3DChartItem6.Caption = "Donut en 3D"
        CreateDoughnut3DChartItem6.Description = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el format" & _
    "o de tarta, pero con un agujero en medio."
        CreateDoughnut3DChartItem6.Hint = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el format" & _
    "o de tarta, pero con un agujero en medio."
        '
        'ChartControlCommandGalleryItemGroup3DPie3
        '
        ChartControlCommandGalleryItemGroup3DPie3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem6, CreateDoughnut3DChartItem6})
        '
        'CommandBarGalleryDropDown3
        '
        Me.CommandBarGalleryDropDown3.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DPie3, ChartControlCommandGalleryItemGroup3DPie3})
        Me.CommandBarGalleryDropDown3.Manager = Nothing
        Me.CommandBarGalleryDropDown3.Name = "CommandBarGalleryDropDown3"
        '
        'CommandBarGalleryDropDown20
        '
        Me.CommandBarGalleryDropDown20.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown20.Gallery.ColumnCount = 3
        '
        'ChartControlCommandGalleryItemGroup2DBar3
        '
        ChartControlCommandGalleryItemGroup2DBar3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem2, CreateRotatedFullStackedBarChartItem2, CreateRotatedSideBySideFullStackedBarChartItem2, CreateRotatedSideBySideStackedBarChartItem2, CreateRotatedStackedBarChartItem2})
        '
        'CommandBarGalleryDropDown20
        '
        Me.CommandBarGalleryDropDown20.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DBar3})
        Me.CommandBarGalleryDropDown20.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown20.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown20.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown20.Manager = Nothing
        Me.CommandBarGalleryDropDown20.Name = "CommandBarGalleryDropDown20"
        '
        'CommandBarGalleryDropDown7
        '
        Me.CommandBarGalleryDropDown7.Manager = Nothing

    End Sub

End Class
