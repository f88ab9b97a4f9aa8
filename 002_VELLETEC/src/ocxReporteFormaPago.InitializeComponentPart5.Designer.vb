Partial Class ocxReporteFormaPago
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteFormaPago))
        Dim ChartControlCommandGalleryItemGroup1Area As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem29 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem29 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem29 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem29 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem29 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem29 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem29 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup1Area1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem29 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem29 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem29 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem29 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem29 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem29 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem29 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroup1Bar As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
        Dim CreateRotatedBarChartItem29 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
        Dim CreateRotatedFullStackedBarChartItem29 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
        Dim CreateRotatedSideBySideFullStackedBarChartItem29 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
        Dim CreateRotatedSideBySideStackedBarChartItem29 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
        Dim CreateRotatedStackedBarChartItem29 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup1Column As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn()
        Dim CreateBarChartItem29 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem()
        Dim CreateFullStackedBarChartItem29 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem()
        Dim CreateSideBySideFullStackedBarChartItem29 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem()
        Dim CreateSideBySideStackedBarChartItem29 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem()
        Dim CreateStackedBarChartItem29 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup1Column1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn()
        Dim CreateBar3DChartItem29 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem()
        Dim CreateFullStackedBar3DChartItem29 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem()
        Dim CreateManhattanBarChartItem29 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem()
        Dim CreateSideBySideFullStackedBar3DChartItem29 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem()
        Dim CreateSideBySideStackedBar3DChartItem29 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem()
        Dim CreateStackedBar3DChartItem29 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroup1CylinderColumn As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn()
        Dim CreateCylinderBar3DChartItem29 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem()
        Dim CreateCylinderFullStackedBar3DChartItem29 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem()
        Dim CreateCylinderManhattanBarChartItem29 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem()
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem29 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem()
        Dim CreateCylinderSideBySideStackedBar3DChartItem29 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem()
        Dim CreateCylinderStackedBar3DChartItem29 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroup1ConeColumn As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn()
        Dim CreateConeBar3DChartItem29 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem()
        Dim CreateConeFullStackedBar3DChartItem29 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem()
        Dim CreateConeManhattanBarChartItem29 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem()
        Dim CreateConeSideBySideFullStackedBar3DChartItem29 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem()
        Dim CreateConeSideBySideStackedBar3DChartItem29 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem()
        Dim CreateConeStackedBar3DChartItem29 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroup1PyramidColumn As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn()
        Dim CreatePyramidBar3DChartItem29 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem()
        Dim CreatePyramidFullStackedBar3DChartItem29 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem()
        Dim CreatePyramidManhattanBarChartItem29 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem()
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem29 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem()
        Dim CreatePyramidSideBySideStackedBar3DChartItem29 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem()
        Dim CreatePyramidStackedBar3DChartItem29 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupColumn As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn()
        Dim CreateBarChartItem30 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem()
        Dim CreateFullStackedBarChartItem30 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem()
        Dim CreateSideBySideFullStackedBarChartItem30 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem()
        Dim CreateSideBySideStackedBarChartItem30 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem()
        Dim CreateStackedBarChartItem30 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroupColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn()
        Dim CreateBar3DChartItem30 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem()
        Dim CreateFullStackedBar3DChartItem30 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem()
        Dim CreateManhattanBarChartItem30 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem()
        Dim CreateSideBySideFullStackedBar3DChartItem30 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem()
        Dim CreateSideBySideStackedBar3DChartItem30 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem()
        Dim CreateStackedBar3DChartItem30 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupCylinderColumn As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn()
        Dim CreateCylinderBar3DChartItem30 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem()
        Dim CreateCylinderFullStackedBar3DChartItem30 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem()
        Dim CreateCylinderManhattanBarChartItem30 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem()
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem30 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem()
        Dim CreateCylinderSideBySideStackedBar3DChartItem30 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem()
        Dim CreateCylinderStackedBar3DChartItem30 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupConeColumn As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn()
        Dim CreateConeBar3DChartItem30 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem()
        Dim CreateConeFullStackedBar3DChartItem30 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem()
        Dim CreateConeManhattanBarChartItem30 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem()
        Dim CreateConeSideBySideFullStackedBar3DChartItem30 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem()
        Dim CreateConeSideBySideStackedBar3DChartItem30 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem()
        Dim CreateConeStackedBar3DChartItem30 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupPyramidColumn As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn()
        Dim CreatePyramidBar3DChartItem30 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem()
        Dim CreatePyramidFullStackedBar3DChartItem30 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem()
        Dim CreatePyramidManhattanBarChartItem30 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem()
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem30 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem()
        Dim CreatePyramidSideBySideStackedBar3DChartItem30 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem()
        Dim CreatePyramidStackedBar3DChartItem30 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem()
        '
        'CreateAreaChartItem29
        '
        CreateAreaChartItem29.Caption = "Área"
        CreateAreaChartItem29.Description = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráfico" & _
            "s de área resaltan las diferencias entre distintos conjuntos de datos durante un " & _
            "periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateAreaChartItem29.Hint = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráfico" & _
            "s de área resaltan las diferencias entre distintos conjuntos de datos durante un " & _
            "periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateFullStackedAreaChartItem29
        '
        CreateFullStackedAreaChartItem29.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem29.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de c" & _
            "ategorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporció" & _
            "n a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem29.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de c" & _
            "ategorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporció" & _
            "n a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateFullStackedSplineAreaChartItem29
        '
        CreateFullStackedSplineAreaChartItem29.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem29.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem29.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        '
        'CreateSplineAreaChartItem29
        '
        CreateSplineAreaChartItem29.Caption = "Contorno Área"
        CreateSplineAreaChartItem29.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada" & _
            " punto en una serie ."
        CreateSplineAreaChartItem29.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada" & _
            " punto en una serie ."
        '
        'CreateStackedAreaChartItem29
        '
        CreateStackedAreaChartItem29.Caption = "Área de Contorno"
        CreateStackedAreaChartItem29.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las ca" & _
            "tegorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los total" & _
            "es a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedAreaChartItem29.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las ca" & _
            "tegorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los total" & _
            "es a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateStackedSplineAreaChartItem29
        '
        CreateStackedSplineAreaChartItem29.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem29.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través d" & _
            "e cada punto en una serie ."
        CreateStackedSplineAreaChartItem29.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través d" & _
            "e cada punto en una serie ."
        '
        'CreateStepAreaChartItem29
        '
        CreateStepAreaChartItem29.Caption = "Área de Escalón"
        CreateStepAreaChartItem29.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la mi" & _
            "sma serie"
        CreateStepAreaChartItem29.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la mi" & _
            "sma serie"
        '
        'ChartControlCommandGalleryItemGroup1Area
        '
        ChartControlCommandGalleryItemGroup1Area.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem29, CreateFullStackedAreaChartItem29, CreateFullStackedSplineAreaChartItem29, CreateSplineAreaChartItem29, CreateStackedAreaChartItem29, CreateStackedSplineAreaChartItem29, CreateStepAreaChartItem29})
        '
        'CreateArea3DChartItem29
        '
        CreateArea3DChartItem29.Caption = "Área 3D"
        CreateArea3DChartItem29.Description = resources.GetString("CreateArea3DChartItem7.Description")
        CreateArea3DChartItem29.Hint = resources.GetString("CreateArea3DChartItem7.Hint")
        '
        'CreateFullStackedArea3DChartItem29
        '
        CreateFullStackedArea3DChartItem29.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem29.Description = resources.GetString("CreateFullStackedArea3DChartItem7.Description")
        CreateFullStackedArea3DChartItem29.Hint = resources.GetString("CreateFullStackedArea3DChartItem7.Hint")
        '
        'CreateFullStackedSplineArea3DChartItem29
        '
        CreateFullStackedSplineArea3DChartItem29.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem29.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una líne" & _
            "a a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem29.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una líne" & _
            "a a través de cada punto de los datos."
        '
        'CreateSplineArea3DChartItem29
        '
        CreateSplineArea3DChartItem29.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem29.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los punt" & _
            "os de cada serie."
        CreateSplineArea3DChartItem29.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los punt" & _
            "os de cada serie."
        '
        'CreateStackedArea3DChartItem29
        '
        CreateStackedArea3DChartItem29.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem29.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos" & _
            " se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem29.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos" & _
            " se agrega con los valores de datos subyacentes."
        '
        'CreateStackedSplineArea3DChartItem29
        '
        CreateStackedSplineArea3DChartItem29.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem29.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem29.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        '
        'CreateStepArea3DChartItem29
        '
        CreateStepArea3DChartItem29.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem29.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mis" & _
            "ma serie"
        CreateStepArea3DChartItem29.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mis" & _
            "ma serie"
        '
        'ChartControlCommandGalleryItemGroup1Area1
        '
        ChartControlCommandGalleryItemGroup1Area1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem29, CreateFullStackedArea3DChartItem29, CreateFullStackedSplineArea3DChartItem29, CreateSplineArea3DChartItem29, CreateStackedArea3DChartItem29, CreateStackedSplineArea3DChartItem29, CreateStepArea3DChartItem29})
        '
        'CommandBarGalleryDropDown13
        '
        CommandBarGalleryDropDown13.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup1Area, ChartControlCommandGalleryItemGroup1Area1})
        CommandBarGalleryDropDown13.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        CommandBarGalleryDropDown13.Gallery.RowCount = 4
        CommandBarGalleryDropDown13.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        CommandBarGalleryDropDown13.Manager = Nothing
        CommandBarGalleryDropDown13.Name = "CommandBarGalleryDropDown13"
        '
        'CommandBarGalleryDropDown20
        '
        CommandBarGalleryDropDown20.Gallery.AllowFilter = False
        CommandBarGalleryDropDown20.Gallery.ColumnCount = 3
        '
        'ChartControlCommandGalleryItemGroup1Bar
        '
        ChartControlCommandGalleryItemGroup1Bar.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem29, CreateRotatedFullStackedBarChartItem29, CreateRotatedSideBySideFullStackedBarChartItem29, CreateRotatedSideBySideStackedBarChartItem29, CreateRotatedStackedBarChartItem29})
        CommandBarGalleryDropDown20.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup1Bar})
        CommandBarGalleryDropDown20.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        CommandBarGalleryDropDown20.Gallery.RowCount = 2
        CommandBarGalleryDropDown20.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        CommandBarGalleryDropDown20.Manager = Nothing
        CommandBarGalleryDropDown20.Name = "CommandBarGalleryDropDown20"
        '
        'CommandBarGalleryDropDown17
        '
        CommandBarGalleryDropDown17.Gallery.AllowFilter = False
        CommandBarGalleryDropDown17.Gallery.ColumnCount = 4
        '
        'ChartControlCommandGalleryItemGroup1Column
        '
        ChartControlCommandGalleryItemGroup1Column.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem29, CreateFullStackedBarChartItem29, CreateSideBySideFullStackedBarChartItem29, CreateSideBySideStackedBarChartItem29, CreateStackedBarChartItem29})
        '
        'ChartControlCommandGalleryItemGroup1Column1
        '
        ChartControlCommandGalleryItemGroup1Column1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem29, CreateFullStackedBar3DChartItem29, CreateManhattanBarChartItem29, CreateSideBySideFullStackedBar3DChartItem29, CreateSideBySideStackedBar3DChartItem29, CreateStackedBar3DChartItem29})
        '
        'ChartControlCommandGalleryItemGroup1CylinderColumn
        '
        ChartControlCommandGalleryItemGroup1CylinderColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem29, CreateCylinderFullStackedBar3DChartItem29, CreateCylinderManhattanBarChartItem29, CreateCylinderSideBySideFullStackedBar3DChartItem29, CreateCylinderSideBySideStackedBar3DChartItem29, CreateCylinderStackedBar3DChartItem29})
        '
        'ChartControlCommandGalleryItemGroup1ConeColumn
        '
        ChartControlCommandGalleryItemGroup1ConeColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem29, CreateConeFullStackedBar3DChartItem29, CreateConeManhattanBarChartItem29, CreateConeSideBySideFullStackedBar3DChartItem29, CreateConeSideBySideStackedBar3DChartItem29, CreateConeStackedBar3DChartItem29})
        '
        'ChartControlCommandGalleryItemGroup1PyramidColumn
        '
        ChartControlCommandGalleryItemGroup1PyramidColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem29, CreatePyramidFullStackedBar3DChartItem29, CreatePyramidManhattanBarChartItem29, CreatePyramidSideBySideFullStackedBar3DChartItem29, CreatePyramidSideBySideStackedBar3DChartItem29, CreatePyramidStackedBar3DChartItem29})
        CommandBarGalleryDropDown17.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup1Column, ChartControlCommandGalleryItemGroup1Column1, ChartControlCommandGalleryItemGroup1CylinderColumn, ChartControlCommandGalleryItemGroup1ConeColumn, ChartControlCommandGalleryItemGroup1PyramidColumn})
        CommandBarGalleryDropDown17.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        CommandBarGalleryDropDown17.Gallery.RowCount = 10
        CommandBarGalleryDropDown17.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        CommandBarGalleryDropDown17.Manager = Nothing
        CommandBarGalleryDropDown17.Name = "CommandBarGalleryDropDown17"
        '
        'CommandBarGalleryDropDown24
        '
        CommandBarGalleryDropDown24.Gallery.AllowFilter = False
        CommandBarGalleryDropDown24.Gallery.ColumnCount = 4
        '
        'CreateBarChartItem30
        '
        CreateBarChartItem30.Caption = "Columnas Agrupadas"
        CreateBarChartItem30.Description = resources.GetString("CreateBarChartItem8.Description")
        CreateBarChartItem30.Hint = resources.GetString("CreateBarChartItem8.Hint")
        '
        'CreateFullStackedBarChartItem30
        '
        CreateFullStackedBarChartItem30.Caption = "Columnas Apiladas 100%"
        CreateFullStackedBarChartItem30.Description = "Compara el porcentaje que cada valor aporta al total a través de las categorías us" & _
            "ando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar l" & _
            "a proporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedBarChartItem30.Hint = "Compara el porcentaje que cada valor aporta al total a través de las categorías us" & _
            "ando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar l" & _
            "a proporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBarChartItem30
        '
        CreateSideBySideFullStackedBarChartItem30.Caption = "Columnas Apiladas y Agrupadas 100%"
        CreateSideBySideFullStackedBarChartItem30.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBarChartItem30.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBarChartItem30
        '
        CreateSideBySideStackedBarChartItem30.Caption = "Columnas Apiladas Agrupadas"
        CreateSideBySideStackedBarChartItem30.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBarChartItem30.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBarChartItem30
        '
        CreateStackedBarChartItem30.Caption = "Columnas Apiladas"
        CreateStackedBarChartItem30.Description = "Comparar la contribución de cada valor a través de todas las categorías usando rect" & _
            "ángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de l" & _
            "as series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedBarChartItem30.Hint = "Comparar la contribución de cada valor a través de todas las categorías usando rect" & _
            "ángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de l" & _
            "as series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'ChartControlCommandGalleryItemGroupColumn
        '
        ChartControlCommandGalleryItemGroupColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem30, CreateFullStackedBarChartItem30, CreateSideBySideFullStackedBarChartItem30, CreateSideBySideStackedBarChartItem30, CreateStackedBarChartItem30})
        '
        'CreateBar3DChartItem30
        '
        CreateBar3DChartItem30.Caption = "Columnas Agrupadas 3D"
        CreateBar3DChartItem30.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
            "columnas agrupadas en 3D."
        CreateBar3DChartItem30.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
            "columnas agrupadas en 3D."
        '
        'CreateFullStackedBar3DChartItem30
        '
        CreateFullStackedBar3DChartItem30.Caption = "Columnas Apiladas  3D 100%"
        CreateFullStackedBar3DChartItem30.Description = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con " & _
            "el formato de columnas apiladas en 3D."
        CreateFullStackedBar3DChartItem30.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con " & _
            "el formato de columnas apiladas en 3D."
        '
        'CreateManhattanBarChartItem30
        '
        CreateManhattanBarChartItem30.Caption = "Columnas 3D"
        CreateManhattanBarChartItem30.Description = "Compara los valores a través de todas las categorías y a través de las series en lo" & _
            "s tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las s" & _
            "eries tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateManhattanBarChartItem30.Hint = "Compara los valores a través de todas las categorías y a través de las series en lo" & _
            "s tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las s" & _
            "eries tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBar3DChartItem30
        '
        CreateSideBySideFullStackedBar3DChartItem30.Caption = "Columnas Apiladas y Agrupadas 100% en 3D"
        CreateSideBySideFullStackedBar3DChartItem30.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBar3DChartItem30.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBar3DChartItem30
        '
        CreateSideBySideStackedBar3DChartItem30.Caption = "Columnas Apiladas Agrupadas en 3D"
        CreateSideBySideStackedBar3DChartItem30.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBar3DChartItem30.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBar3DChartItem30
        '
        CreateStackedBar3DChartItem30.Caption = "Columnas Apiladas en 3D"
        CreateStackedBar3DChartItem30.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
            "n el formato de columnas apiladas en 3D."
        CreateStackedBar3DChartItem30.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
            "n el formato de columnas apiladas en 3D."
        '
        'ChartControlCommandGalleryItemGroupColumn1
        '
        ChartControlCommandGalleryItemGroupColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem30, CreateFullStackedBar3DChartItem30, CreateManhattanBarChartItem30, CreateSideBySideFullStackedBar3DChartItem30, CreateSideBySideStackedBar3DChartItem30, CreateStackedBar3DChartItem30})
        '
        'CreateCylinderBar3DChartItem30
        '
        CreateCylinderBar3DChartItem30.Caption = "Cilindros Agrupados"
        CreateCylinderBar3DChartItem30.Description = "Comparar valores a través de las categorías."
        CreateCylinderBar3DChartItem30.Hint = "Comparar valores a través de las categorías."
        '
        'CreateCylinderFullStackedBar3DChartItem30
        '
        CreateCylinderFullStackedBar3DChartItem30.Caption = "Cilindros Apilados 100%"
        CreateCylinderFullStackedBar3DChartItem30.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateCylinderFullStackedBar3DChartItem30.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreateCylinderManhattanBarChartItem30
        '
        CreateCylinderManhattanBarChartItem30.Caption = "Cilindro 3D"
        CreateCylinderManhattanBarChartItem30.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
            "ilindros con 3 ejes."
        CreateCylinderManhattanBarChartItem30.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
            "ilindros con 3 ejes."
        '
        'CreateCylinderSideBySideFullStackedBar3DChartItem30
        '
        CreateCylinderSideBySideFullStackedBar3DChartItem30.Caption = "Cilindros Apilados y Agrupados 100%"
        CreateCylinderSideBySideFullStackedBar3DChartItem30.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
            "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideFullStackedBar3DChartItem30.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
            "para poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderSideBySideStackedBar3DChartItem30
        '
        CreateCylinderSideBySideStackedBar3DChartItem30.Caption = "Cilindros Apilados y Agrupados"
        CreateCylinderSideBySideStackedBar3DChartItem30.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
            "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideStackedBar3DChartItem30.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
            "para poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderStackedBar3DChartItem30
        '
        CreateCylinderStackedBar3DChartItem30.Caption = "Cilindros Apilados"
        CreateCylinderStackedBar3DChartItem30.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateCylinderStackedBar3DChartItem30.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupCylinderColumn
        '
        ChartControlCommandGalleryItemGroupCylinderColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem30, CreateCylinderFullStackedBar3DChartItem30, CreateCylinderManhattanBarChartItem30, CreateCylinderSideBySideFullStackedBar3DChartItem30, CreateCylinderSideBySideStackedBar3DChartItem30, CreateCylinderStackedBar3DChartItem30})
        '
        'CreateConeBar3DChartItem30
        '
        CreateConeBar3DChartItem30.Caption = "Conos Agrupados"
        CreateConeBar3DChartItem30.Description = "Comparar valores a través de las categorías."
        CreateConeBar3DChartItem30.Hint = "Comparar valores a través de las categorías."
        '
        'CreateConeFullStackedBar3DChartItem30
        '
        CreateConeFullStackedBar3DChartItem30.Caption = "Conos Apilados 100%"
        CreateConeFullStackedBar3DChartItem30.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateConeFullStackedBar3DChartItem30.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreateConeManhattanBarChartItem30
        '
        CreateConeManhattanBarChartItem30.Caption = "Cono 3D"
        CreateConeManhattanBarChartItem30.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
            "onos con 3 ejes."
        CreateConeManhattanBarChartItem30.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
            "onos con 3 ejes."
        '
        'CreateConeSideBySideFullStackedBar3DChartItem30
        '
        CreateConeSideBySideFullStackedBar3DChartItem30.Caption = "Conos Apilados y Agrupados 100%"
        CreateConeSideBySideFullStackedBar3DChartItem30.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pod" & _
            "er apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideFullStackedBar3DChartItem30.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pod" & _
            "er apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeSideBySideStackedBar3DChartItem30
        '
        CreateConeSideBySideStackedBar3DChartItem30.Caption = "Conos Apilados y Agrupados"
        CreateConeSideBySideStackedBar3DChartItem30.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pod" & _
            "er apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideStackedBar3DChartItem30.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pod" & _
            "er apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeStackedBar3DChartItem30
        '
        CreateConeStackedBar3DChartItem30.Caption = "Conos Apilados"
        CreateConeStackedBar3DChartItem30.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateConeStackedBar3DChartItem30.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupConeColumn
        '
        ChartControlCommandGalleryItemGroupConeColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem30, CreateConeFullStackedBar3DChartItem30, CreateConeManhattanBarChartItem30, CreateConeSideBySideFullStackedBar3DChartItem30, CreateConeSideBySideStackedBar3DChartItem30, CreateConeStackedBar3DChartItem30})
        '
        'CreatePyramidBar3DChartItem30
        '
        CreatePyramidBar3DChartItem30.Caption = "Pirámide Agrupado"
        CreatePyramidBar3DChartItem30.Description = "Comparar valores a través de las categorías."
        CreatePyramidBar3DChartItem30.Hint = "Comparar valores a través de las categorías."
        '
        'CreatePyramidFullStackedBar3DChartItem30
        '
        CreatePyramidFullStackedBar3DChartItem30.Caption = "Pirámides Apilados 100%"
        CreatePyramidFullStackedBar3DChartItem30.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreatePyramidFullStackedBar3DChartItem30.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreatePyramidManhattanBarChartItem30
        '
        CreatePyramidManhattanBarChartItem30.Caption = "Pirámide en 3D"
        CreatePyramidManhattanBarChartItem30.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" & _
            "irámides con 3 ejes."
        CreatePyramidManhattanBarChartItem30.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" & _
            "irámides con 3 ejes."
        '
        'CreatePyramidSideBySideFullStackedBar3DChartItem30
        '
        CreatePyramidSideBySideFullStackedBar3DChartItem30.Caption = "Pirámides Apilados y Agrupados 100%"
        CreatePyramidSideBySideFullStackedBar3DChartItem30.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, " & _
            "para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideFullStackedBar3DChartItem30.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, " & _
            "para poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidSideBySideStackedBar3DChartItem30
        '
        CreatePyramidSideBySideStackedBar3DChartItem30.Caption = "Pirámides Apilados y Agrupados"
        CreatePyramidSideBySideStackedBar3DChartItem30.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, " & _
            "para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideStackedBar3DChartItem30.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, " & _
            "para poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidStackedBar3DChartItem30
        '
        CreatePyramidStackedBar3DChartItem30.Caption = "Pirámide Apilada"
        CreatePyramidStackedBar3DChartItem30.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreatePyramidStackedBar3DChartItem30.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupPyramidColumn
        '
        ChartControlCommandGalleryItemGroupPyramidColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem30, CreatePyramidFullStackedBar3DChartItem30, CreatePyramidManhattanBarChartItem30, CreatePyramidSideBySideFullStackedBar3DChartItem30, CreatePyramidSideBySideStackedBar3DChartItem30, CreatePyramidStackedBar3DChartItem30})
        CommandBarGalleryDropDown24.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupColumn, ChartControlCommandGalleryItemGroupColumn1, ChartControlCommandGalleryItemGroupCylinderColumn, ChartControlCommandGalleryItemGroupConeColumn, ChartControlCommandGalleryItemGroupPyramidColumn})
        CommandBarGalleryDropDown24.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        CommandBarGalleryDropDown24.Gallery.RowCount = 10
        CommandBarGalleryDropDown24.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        CommandBarGalleryDropDown24.Manager = Nothing
        CommandBarGalleryDropDown24.Name = "CommandBarGalleryDropDown24"
        '
        'GridControl1
        '
        TableLayoutPanel1.SetColumnSpan(Me.GridControl1, 2)
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 92)
        Me.GridControl1.MainView = Me.dgv
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(978, 363)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgv, Me.GridView1})
        '
        'dgv
        '
        Me.dgv.GridControl = Me.GridControl1
        Me.dgv.Name = "dgv"
        Me.dgv.OptionsView.ShowFooter = True
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'btnTerminalNull
        '
        Me.btnTerminalNull.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnTerminalNull.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTerminalNull.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnTerminalNull.Appearance.Options.UseBackColor = True
        Me.btnTerminalNull.Appearance.Options.UseFont = True
        Me.btnTerminalNull.Appearance.Options.UseForeColor = True
        Me.btnTerminalNull.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnTerminalNull.Image = CType(resources.GetObject("btnTerminalNull.Image"), System.Drawing.Image)
        Me.btnTerminalNull.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnTerminalNull.Location = New System.Drawing.Point(219, 6)
        Me.btnTerminalNull.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnTerminalNull.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnTerminalNull.Margin = New System.Windows.Forms.Padding(0, 6, 3, 3)
        Me.btnTerminalNull.Name = "btnTerminalNull"
        Me.btnTerminalNull.Size = New System.Drawing.Size(23, 18)
        Me.btnTerminalNull.TabIndex = 2
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.DimGray
        Me.FlowLayoutPanel1.Controls.Add(Me.txtDesde)
        Me.FlowLayoutPanel1.Controls.Add(Me.txtHasta)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnHoy)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSemana)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnMes)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnEsteAño)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 33)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(902, 30)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'txtDesde
        '
        Me.txtDesde.EditValue = New Date(2016, 9, 9, 10, 46, 5, 0)
        Me.txtDesde.Location = New System.Drawing.Point(0, 4)
        Me.txtDesde.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.txtDesde.Name = "txtDesde"
        Me.txtDesde.Properties.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.txtDesde.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesde.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.txtDesde.Properties.Appearance.Options.UseBackColor = True
        Me.txtDesde.Properties.Appearance.Options.UseFont = True
        Me.txtDesde.Properties.Appearance.Options.UseForeColor = True
        Me.txtDesde.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDesde.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDesde.Properties.AutoHeight = False
        Me.txtDesde.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtDesde.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDesde.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDesde.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.txtDesde.Properties.DisplayFormat.FormatString = "dddd, dd ""de"" MMMM ""de"" yyyy"
        Me.txtDesde.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtDesde.Properties.EditFormat.FormatString = "dddd, dd ""de"" MMMM ""de"" yyyy"
        Me.txtDesde.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtDesde.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtDesde.Size = New System.Drawing.Size(200, 22)
        Me.txtDesde.TabIndex = 0
        '
        'txtHasta
        '
        Me.txtHasta.EditValue = New Date(2016, 9, 9, 10, 46, 5, 0)
        Me.txtHasta.Location = New System.Drawing.Point(200, 4)
        Me.txtHasta.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.txtHasta.Name = "txtHasta"
        Me.txtHasta.Properties.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.txtHasta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHasta.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.txtHasta.Properties.Appearance.Options.UseBackColor = True
        Me.txtHasta.Properties.Appearance.Options.UseFont = True
        Me.txtHasta.Properties.Appearance.Options.UseForeColor = True
        Me.txtHasta.Properties.Appearance.Options.UseTextOptions = True
        Me.txtHasta.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtHasta.Properties.AutoHeight = False
        Me.txtHasta.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtHasta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtHasta.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtHasta.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.txtHasta.Properties.DisplayFormat.FormatString = "dddd, dd ""de"" MMMM ""de"" yyyy"
        Me.txtHasta.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtHasta.Properties.EditFormat.FormatString = "dddd, dd ""de"" MMMM ""de"" yyyy"
        Me.txtHasta.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtHasta.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtHasta.Size = New System.Drawing.Size(200, 22)
        Me.txtHasta.TabIndex = 1
        '
        'btnHoy
        '
        Me.btnHoy.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnHoy.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHoy.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnHoy.Appearance.Options.UseBackColor = True
        Me.btnHoy.Appearance.Options.UseFont = True
        Me.btnHoy.Appearance.Options.UseForeColor = True
        Me.btnHoy.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnHoy.Location = New System.Drawing.Point(400, 4)
        Me.btnHoy.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnHoy.LookAndFeel.UseDefaultLookAndFeel = False
    End Sub

End Class
