Partial Class ocxReporteLibroCompra
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteLibroCompra))
        Dim GroupArea2D As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea
        Dim CreateAreaChartItem1 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem
        Dim CreateFullStackedAreaChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem
        Dim CreateFullStackedSplineAreaChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem
        Dim CreateSplineAreaChartItem1 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem
        Dim CreateStackedAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem
        Dim CreateStackedSplineAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem
        Dim CreateStepAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem
        Dim GroupArea3D As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea
        Dim CreateArea3DChartItem3 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem
        Dim CreateFullStackedArea3DChartItem3 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem
        Dim CreateFullStackedSplineArea3DChartItem3 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem
        Dim CreateSplineArea3DChartItem3 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem
        Dim CreateStackedArea3DChartItem3 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem
        Dim CreateStackedSplineArea3DChartItem3 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem
        Dim CreateStepArea3DChartItem3 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem
        Dim GroupBar2D As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar
        Dim CreateRotatedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem
        Dim CreateRotatedFullStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem
        Dim CreateRotatedSideBySideFullStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem
        Dim CreateRotatedSideBySideStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem
        Dim CreateRotatedStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem
        Dim GroupBarSideBySide2D As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn
        Dim CreateBarChartItem1 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem
        Dim CreateFullStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem
        Dim CreateSideBySideFullStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem
        Dim CreateSideBySideStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem
        Dim CreateStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem
        Dim GroupBarSideBySide3D As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn
        Dim CreateBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem
        Dim CreateFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem
        Dim CreateManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem
        Dim CreateSideBySideFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem
        Dim CreateSideBySideStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem
        Dim CreateStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem
        Dim GroupCylinderBar As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn
        Dim CreateCylinderBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem
        Dim CreateCylinderFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem
        Dim CreateCylinderManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem
        Dim CreateCylinderSideBySideStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem
        Dim CreateCylinderStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem
        Dim GroupConeBar As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn
        Dim CreateConeBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem
        Dim CreateConeFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem
        Dim CreateConeManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem
        Dim CreateConeSideBySideFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem
        Dim CreateConeSideBySideStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem
        Dim CreateConeStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem
        Dim GroupPyramidBar As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn
        Dim CreatePyramidBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem
        Dim CreatePyramidFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem
        Dim CreatePyramidManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem
        Dim CreatePyramidSideBySideStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem
        Dim CreatePyramidStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem
        Dim GroupBarSideBySide2D2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn
        Dim CreateBarChartItem4 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem
        Dim CreateFullStackedBarChartItem4 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem
        Dim CreateSideBySideFullStackedBarChartItem4 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem
        Dim CreateSideBySideStackedBarChartItem4 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem
        Dim CreateStackedBarChartItem4 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem
        Dim GroupBarSideBySide3D2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn
        Dim CreateBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem
        Dim CreateFullStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem
        Dim CreateManhattanBarChartItem4 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem
        Dim CreateSideBySideFullStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem
        Dim CreateSideBySideStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem
        Dim CreateStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem
        Dim GroupCylinderBar2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn
        Dim CreateCylinderBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem
        Dim CreateCylinderFullStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem
        Dim CreateCylinderManhattanBarChartItem4 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem
        Dim CreateCylinderSideBySideStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem
        Dim CreateCylinderStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem
        Dim GroupConeBar2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn
        Dim CreateConeBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem
        Dim CreateConeFullStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem
        Dim CreateConeManhattanBarChartItem4 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem
        Dim CreateConeSideBySideFullStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem
        Dim CreateConeSideBySideStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem
        Dim CreateConeStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem
        Dim GroupPyramidBar2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn
        Dim CreatePyramidBar3DChartItem4 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem
        Dim CreatePyramidFullStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem
        Dim CreatePyramidManhattanBarChartItem4 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem
        Dim CreatePyramidSideBySideStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem
        Dim CreatePyramidStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem
        '
        'CommandBarGalleryDropDown13
        '
        CreateAreaChartItem1.Caption = "Área"
        CreateAreaChartItem1.Description = "Insertar un gráfico de área."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Los gráficos de área resaltan las diferencias ent"& _
                    "re distintos conjuntos de datos durante un periodo de tiempo."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "
        CreateAreaChartItem1.Hint = "Insertar un gráfico de área."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Los gráficos de área resaltan las diferencias ent"& _
                    "re distintos conjuntos de datos durante un periodo de tiempo."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "
        CreateFullStackedAreaChartItem1.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem1.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de cat"& _
                    "egorías ordenadas."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Se emplea para re"& _
                    "saltar la tendencia en proporción a cada serie."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "
        CreateFullStackedAreaChartItem1.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de cat"& _
                    "egorías ordenadas."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Se emplea para re"& _
                    "saltar la tendencia en proporción a cada serie."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "
        CreateFullStackedSplineAreaChartItem1.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem1.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tr"& _
                    "avés de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem1.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tr"& _
                    "avés de cada punto en una serie ."
        CreateSplineAreaChartItem1.Caption = "Contorno Área"
        CreateSplineAreaChartItem1.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada punto "& _
                    "en una serie ."
        CreateSplineAreaChartItem1.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada punto "& _
                    "en una serie ."
        CreateStackedAreaChartItem1.Caption = "Área de Contorno"
        CreateStackedAreaChartItem1.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las categorí"& _
                    "as."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Se emplea para resaltar la"& _
                    "s tendencias en los totales a través de las series para una categoría."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "
        CreateStackedAreaChartItem1.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las categorí"& _
                    "as."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Se emplea para resaltar la"& _
                    "s tendencias en los totales a través de las series para una categoría."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "
        CreateStackedSplineAreaChartItem1.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem1.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través de"& _
                    " cada punto en una serie ."
        CreateStackedSplineAreaChartItem1.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través de"& _
                    " cada punto en una serie ."
        CreateStepAreaChartItem1.Caption = "Área de Escalón"
        CreateStepAreaChartItem1.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la misma serie"
        CreateStepAreaChartItem1.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la misma serie"
        GroupArea2D.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem1, CreateFullStackedAreaChartItem1, CreateFullStackedSplineAreaChartItem1, CreateSplineAreaChartItem1, CreateStackedAreaChartItem1, CreateStackedSplineAreaChartItem1, CreateStepAreaChartItem1})
        CreateArea3DChartItem3.Caption = "Área 3D"
        CreateArea3DChartItem3.Description = resources.GetString("CreateArea3DChartItem3.Description")
        CreateArea3DChartItem3.Hint = resources.GetString("CreateArea3DChartItem3.Hint")
        CreateFullStackedArea3DChartItem3.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem3.Description = resources.GetString("CreateFullStackedArea3DChartItem3.Description")
        CreateFullStackedArea3DChartItem3.Hint = resources.GetString("CreateFullStackedArea3DChartItem3.Hint")
        CreateFullStackedSplineArea3DChartItem3.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem3.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lí"& _
                    "nea a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem3.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lí"& _
                    "nea a través de cada punto de los datos."
        CreateSplineArea3DChartItem3.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem3.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los puntos "& _
                    "de cada serie."
        CreateSplineArea3DChartItem3.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los puntos "& _
                    "de cada serie."
        CreateStackedArea3DChartItem3.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem3.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos se "& _
                    "agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem3.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos se "& _
                    "agrega con los valores de datos subyacentes."
        CreateStackedSplineArea3DChartItem3.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem3.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a trav"& _
                    "és de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem3.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a trav"& _
                    "és de cada punto en una serie ."
        CreateStepArea3DChartItem3.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem3.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma ser"& _
                    "ie"
        CreateStepArea3DChartItem3.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma ser"& _
                    "ie"
        GroupArea3D.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem3, CreateFullStackedArea3DChartItem3, CreateFullStackedSplineArea3DChartItem3, CreateSplineArea3DChartItem3, CreateStackedArea3DChartItem3, CreateStackedSplineArea3DChartItem3, CreateStepArea3DChartItem3})
        Me.CommandBarGalleryDropDown13.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GroupArea2D, GroupArea3D})
        Me.CommandBarGalleryDropDown13.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown13.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown13.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown13.Manager = Nothing
        Me.CommandBarGalleryDropDown13.Name = "CommandBarGalleryDropDown13"
        '
        'CommandBarGalleryDropDown20
        '
        Me.CommandBarGalleryDropDown20.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown20.Gallery.ColumnCount = 3
        GroupBar2D.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem1, CreateRotatedFullStackedBarChartItem1, CreateRotatedSideBySideFullStackedBarChartItem1, CreateRotatedSideBySideStackedBarChartItem1, CreateRotatedStackedBarChartItem1})
        Me.CommandBarGalleryDropDown20.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GroupBar2D})
        Me.CommandBarGalleryDropDown20.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown20.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown20.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown20.Manager = Nothing
        Me.CommandBarGalleryDropDown20.Name = "CommandBarGalleryDropDown20"
        '
        'CommandBarGalleryDropDown17
        '
        Me.CommandBarGalleryDropDown17.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown17.Gallery.ColumnCount = 4
        GroupBarSideBySide2D.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem1, CreateFullStackedBarChartItem1, CreateSideBySideFullStackedBarChartItem1, CreateSideBySideStackedBarChartItem1, CreateStackedBarChartItem1})
        GroupBarSideBySide3D.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem1, CreateFullStackedBar3DChartItem1, CreateManhattanBarChartItem1, CreateSideBySideFullStackedBar3DChartItem1, CreateSideBySideStackedBar3DChartItem1, CreateStackedBar3DChartItem1})
        GroupCylinderBar.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem1, CreateCylinderFullStackedBar3DChartItem1, CreateCylinderManhattanBarChartItem1, CreateCylinderSideBySideFullStackedBar3DChartItem1, CreateCylinderSideBySideStackedBar3DChartItem1, CreateCylinderStackedBar3DChartItem1})
        GroupConeBar.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem1, CreateConeFullStackedBar3DChartItem1, CreateConeManhattanBarChartItem1, CreateConeSideBySideFullStackedBar3DChartItem1, CreateConeSideBySideStackedBar3DChartItem1, CreateConeStackedBar3DChartItem1})
        GroupPyramidBar.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem1, CreatePyramidFullStackedBar3DChartItem1, CreatePyramidManhattanBarChartItem1, CreatePyramidSideBySideFullStackedBar3DChartItem1, CreatePyramidSideBySideStackedBar3DChartItem1, CreatePyramidStackedBar3DChartItem1})
        Me.CommandBarGalleryDropDown17.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GroupBarSideBySide2D, GroupBarSideBySide3D, GroupCylinderBar, GroupConeBar, GroupPyramidBar})
        Me.CommandBarGalleryDropDown17.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown17.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown17.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown17.Manager = Nothing
        Me.CommandBarGalleryDropDown17.Name = "CommandBarGalleryDropDown17"
        '
        'CommandBarGalleryDropDown24
        '
        Me.CommandBarGalleryDropDown24.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown24.Gallery.ColumnCount = 4
        CreateBarChartItem4.Caption = "Columnas Agrupadas"
        CreateBarChartItem4.Description = resources.GetString("CreateBarChartItem4.Description")
        CreateBarChartItem4.Hint = resources.GetString("CreateBarChartItem4.Hint")
        CreateFullStackedBarChartItem4.Caption = "Columnas Apiladas 100%"
        CreateFullStackedBarChartItem4.Description = "Compara el porcentaje que cada valor aporta al total a través de las categorías usan"& _
                    "do rectángulos verticales."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Se empl"& _
                    "ea para resaltar la proporción de cada serie de datos."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "
        CreateFullStackedBarChartItem4.Hint = "Compara el porcentaje que cada valor aporta al total a través de las categorías usan"& _
                    "do rectángulos verticales."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Se empl"& _
                    "ea para resaltar la proporción de cada serie de datos."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "
        CreateSideBySideFullStackedBarChartItem4.Caption = "Columnas Apiladas y Agrupadas 100%"
        CreateSideBySideFullStackedBarChartItem4.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, para p"& _
                    "oder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBarChartItem4.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, para p"& _
                    "oder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBarChartItem4.Caption = "Columnas Apiladas Agrupadas"
        CreateSideBySideStackedBarChartItem4.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, para p"& _
                    "oder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBarChartItem4.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, para p"& _
                    "oder apilar las columnas y agruparlas en el mismo eje."
        CreateStackedBarChartItem4.Caption = "Columnas Apiladas"
        CreateStackedBarChartItem4.Description = "Comparar la contribución de cada valor a través de todas las categorías usando rectángulos"& _
                    " verticales."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Ideado para resaltar "& _
                    "el total de las series para una categoría."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "
        CreateStackedBarChartItem4.Hint = "Comparar la contribución de cada valor a través de todas las categorías usando rectángulos"& _
                    " verticales."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Ideado para resaltar "& _
                    "el total de las series para una categoría."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "
        GroupBarSideBySide2D2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem4, CreateFullStackedBarChartItem4, CreateSideBySideFullStackedBarChartItem4, CreateSideBySideStackedBarChartItem4, CreateStackedBarChartItem4})
        CreateBar3DChartItem4.Caption = "Columnas Agrupadas 3D"
        CreateBar3DChartItem4.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de co"& _
                    "lumnas agrupadas en 3D."
        CreateBar3DChartItem4.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de co"& _
                    "lumnas agrupadas en 3D."
        CreateFullStackedBar3DChartItem4.Caption = "Columnas Apiladas  3D 100%"
        CreateFullStackedBar3DChartItem4.Description = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con el fo"& _
                    "rmato de columnas apiladas en 3D."
        CreateFullStackedBar3DChartItem4.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con el fo"& _
                    "rmato de columnas apiladas en 3D."
        CreateManhattanBarChartItem4.Caption = "Columnas 3D"
        CreateManhattanBarChartItem4.Description = "Compara los valores a través de todas las categorías y a través de las series en los tres ej"& _
                    "es."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Se emplea cuando las catego"& _
                    "ría y las series tienen la misma importancia."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "
        CreateManhattanBarChartItem4.Hint = "Compara los valores a través de todas las categorías y a través de las series en los tres ej"& _
                    "es."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Se emplea cuando las catego"& _
                    "ría y las series tienen la misma importancia."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "
        CreateSideBySideFullStackedBar3DChartItem4.Caption = "Columnas Apiladas y Agrupadas 100% en 3D"
        CreateSideBySideFullStackedBar3DChartItem4.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, para p"& _
                    "oder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBar3DChartItem4.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, para p"& _
                    "oder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBar3DChartItem4.Caption = "Columnas Apiladas Agrupadas en 3D"
        CreateSideBySideStackedBar3DChartItem4.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, para p"& _
                    "oder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBar3DChartItem4.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, para p"& _
                    "oder apilar las columnas y agruparlas en el mismo eje."
        CreateStackedBar3DChartItem4.Caption = "Columnas Apiladas en 3D"
        CreateStackedBar3DChartItem4.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con el fo"& _
                    "rmato de columnas apiladas en 3D."
        CreateStackedBar3DChartItem4.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con el fo"& _
                    "rmato de columnas apiladas en 3D."
        GroupBarSideBySide3D2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem4, CreateFullStackedBar3DChartItem4, CreateManhattanBarChartItem4, CreateSideBySideFullStackedBar3DChartItem4, CreateSideBySideStackedBar3DChartItem4, CreateStackedBar3DChartItem4})
        CreateCylinderBar3DChartItem4.Caption = "Cilindros Agrupados"
        CreateCylinderBar3DChartItem4.Description = "Comparar valores a través de las categorías."
        CreateCylinderBar3DChartItem4.Hint = "Comparar valores a través de las categorías."
        CreateCylinderFullStackedBar3DChartItem4.Caption = "Cilindros Apilados 100%"
        CreateCylinderFullStackedBar3DChartItem4.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateCylinderFullStackedBar3DChartItem4.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateCylinderManhattanBarChartItem4.Caption = "Cilindro 3D"
        CreateCylinderManhattanBarChartItem4.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de cili"& _
                    "ndros con 3 ejes."
        CreateCylinderManhattanBarChartItem4.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de cili"& _
                    "ndros con 3 ejes."
        CreateCylinderSideBySideFullStackedBar3DChartItem4.Caption = "Cilindros Apilados y Agrupados 100%"
        CreateCylinderSideBySideFullStackedBar3DChartItem4.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, pa"& _
                    "ra poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideFullStackedBar3DChartItem4.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, pa"& _
                    "ra poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideStackedBar3DChartItem4.Caption = "Cilindros Apilados y Agrupados"
        CreateCylinderSideBySideStackedBar3DChartItem4.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, pa"& _
                    "ra poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideStackedBar3DChartItem4.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, pa"& _
                    "ra poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderStackedBar3DChartItem4.Caption = "Cilindros Apilados"
        CreateCylinderStackedBar3DChartItem4.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateCylinderStackedBar3DChartItem4.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        GroupCylinderBar2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem4, CreateCylinderFullStackedBar3DChartItem4, CreateCylinderManhattanBarChartItem4, CreateCylinderSideBySideFullStackedBar3DChartItem4, CreateCylinderSideBySideStackedBar3DChartItem4, CreateCylinderStackedBar3DChartItem4})
        CreateConeBar3DChartItem4.Caption = "Conos Agrupados"
        CreateConeBar3DChartItem4.Description = "Comparar valores a través de las categorías."
        CreateConeBar3DChartItem4.Hint = "Comparar valores a través de las categorías."
        CreateConeFullStackedBar3DChartItem4.Caption = "Conos Apilados 100%"
        CreateConeFullStackedBar3DChartItem4.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateConeFullStackedBar3DChartItem4.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateConeManhattanBarChartItem4.Caption = "Cono 3D"
        CreateConeManhattanBarChartItem4.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de cono"& _
                    "s con 3 ejes."
        CreateConeManhattanBarChartItem4.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de cono"& _
                    "s con 3 ejes."
        CreateConeSideBySideFullStackedBar3DChartItem4.Caption = "Conos Apilados y Agrupados 100%"
        CreateConeSideBySideFullStackedBar3DChartItem4.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para poder"& _
                    " apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideFullStackedBar3DChartItem4.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para poder"& _
                    " apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideStackedBar3DChartItem4.Caption = "Conos Apilados y Agrupados"
        CreateConeSideBySideStackedBar3DChartItem4.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para poder"& _
                    " apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideStackedBar3DChartItem4.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para poder"& _
                    " apilar los conos y agruparlos en el mismo eje."
        CreateConeStackedBar3DChartItem4.Caption = "Conos Apilados"
        CreateConeStackedBar3DChartItem4.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateConeStackedBar3DChartItem4.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        GroupConeBar2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem4, CreateConeFullStackedBar3DChartItem4, CreateConeManhattanBarChartItem4, CreateConeSideBySideFullStackedBar3DChartItem4, CreateConeSideBySideStackedBar3DChartItem4, CreateConeStackedBar3DChartItem4})
        CreatePyramidBar3DChartItem4.Caption = "Pirámide Agrupado"
        CreatePyramidBar3DChartItem4.Description = "Comparar valores a través de las categorías."
        CreatePyramidBar3DChartItem4.Hint = "Comparar valores a través de las categorías."
        CreatePyramidFullStackedBar3DChartItem4.Caption = "Pirámides Apilados 100%"
        CreatePyramidFullStackedBar3DChartItem4.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreatePyramidFullStackedBar3DChartItem4.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreatePyramidManhattanBarChartItem4.Caption = "Pirámide en 3D"
        CreatePyramidManhattanBarChartItem4.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de pirá"& _
                    "mides con 3 ejes."
        CreatePyramidManhattanBarChartItem4.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de pirá"& _
                    "mides con 3 ejes."
        CreatePyramidSideBySideFullStackedBar3DChartItem4.Caption = "Pirámides Apilados y Agrupados 100%"
        CreatePyramidSideBySideFullStackedBar3DChartItem4.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, p"& _
                    "ara poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideFullStackedBar3DChartItem4.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, p"& _
                    "ara poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideStackedBar3DChartItem4.Caption = "Pirámides Apilados y Agrupados"
        CreatePyramidSideBySideStackedBar3DChartItem4.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, p"& _
                    "ara poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideStackedBar3DChartItem4.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, p"& _
                    "ara poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidStackedBar3DChartItem4.Caption = "Pirámide Apilada"
        CreatePyramidStackedBar3DChartItem4.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreatePyramidStackedBar3DChartItem4.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        GroupPyramidBar2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem4, CreatePyramidFullStackedBar3DChartItem4, CreatePyramidManhattanBarChartItem4, CreatePyramidSideBySideFullStackedBar3DChartItem4, CreatePyramidSideBySideStackedBar3DChartItem4, CreatePyramidStackedBar3DChartItem4})
        Me.CommandBarGalleryDropDown24.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GroupBarSideBySide2D2, GroupBarSideBySide3D2, GroupCylinderBar2, GroupConeBar2, GroupPyramidBar2})
        Me.CommandBarGalleryDropDown24.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown24.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown24.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown24.Manager = Nothing
        Me.CommandBarGalleryDropDown24.Name = "CommandBarGalleryDropDown24"
        '
        'lblOrdenado
        '
        Me.lblOrdenado.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrdenado.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblOrdenado.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblOrdenado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblOrdenado.Location = New System.Drawing.Point(199, 4)
        Me.lblOrdenado.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
        Me.lblOrdenado.Name = "lblOrdenado"
        Me.lblOrdenado.Size = New System.Drawing.Size(64, 27)
        Me.lblOrdenado.TabIndex = 7
        Me.lblOrdenado.Text = "Ordenado:"
        '
        'GridControl1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.GridControl1, 2)
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 92)
        Me.GridControl1.MainView = Me.dgv
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1109, 337)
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
        'cbxOrdenado
        '
        Me.cbxOrdenado.BackColor = System.Drawing.Color.DimGray
        Me.cbxOrdenado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxOrdenado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbxOrdenado.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.cbxOrdenado.FormattingEnabled = True
        Me.cbxOrdenado.Items.AddRange(New Object() {"Cantidad", "Total Vendido", "Utilidad"})
        Me.cbxOrdenado.Location = New System.Drawing.Point(269, 6)
        Me.cbxOrdenado.Margin = New System.Windows.Forms.Padding(3, 6, 0, 3)
        Me.cbxOrdenado.Name = "cbxOrdenado"
        Me.cbxOrdenado.Size = New System.Drawing.Size(94, 21)
        Me.cbxOrdenado.TabIndex = 8
        '
        'cbxOrdenadoTipo
        '
        Me.cbxOrdenadoTipo.BackColor = System.Drawing.Color.DimGray
        Me.cbxOrdenadoTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxOrdenadoTipo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbxOrdenadoTipo.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.cbxOrdenadoTipo.FormattingEnabled = True
        Me.cbxOrdenadoTipo.Items.AddRange(New Object() {"ASC", "DESC"})
        Me.cbxOrdenadoTipo.Location = New System.Drawing.Point(364, 6)
        Me.cbxOrdenadoTipo.Margin = New System.Windows.Forms.Padding(1, 6, 3, 3)
        Me.cbxOrdenadoTipo.Name = "cbxOrdenadoTipo"
        Me.cbxOrdenadoTipo.Size = New System.Drawing.Size(54, 21)
        Me.cbxOrdenadoTipo.TabIndex = 9
        '
        'btnSucursalNull
        '
        Me.btnSucursalNull.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnSucursalNull.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSucursalNull.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnSucursalNull.Appearance.Options.UseBackColor = True
        Me.btnSucursalNull.Appearance.Options.UseFont = True
        Me.btnSucursalNull.Appearance.Options.UseForeColor = True
        Me.btnSucursalNull.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnSucursalNull.Image = CType(resources.GetObject("btnSucursalNull.Image"), System.Drawing.Image)
        Me.btnSucursalNull.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnSucursalNull.Location = New System.Drawing.Point(193, 6)
        Me.btnSucursalNull.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSucursalNull.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSucursalNull.Margin = New System.Windows.Forms.Padding(0, 6, 3, 3)
        Me.btnSucursalNull.Name = "btnSucursalNull"
        Me.btnSucursalNull.Size = New System.Drawing.Size(23, 18)
        Me.btnSucursalNull.TabIndex = 2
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
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1033, 30)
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
        Me.txtDesde.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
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
    End Sub

End Class
