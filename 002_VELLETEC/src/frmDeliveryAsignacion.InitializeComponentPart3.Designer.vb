Partial Class frmDeliveryAsignacion
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDeliveryAsignacion))
        Dim ChartControlCommandGalleryItemGroup10 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
        Dim CreateLineChartItem82 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem()
        Dim CreateFullStackedLineChartItem8 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem()
        Dim CreateScatterLineChartItem6 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem()
        Dim CreateSplineChartItem4 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem()
        Dim CreateStackedLineChartItem6 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem()
        Dim CreateStepLineChartItem2 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem()
        Dim ChartControlCommandGalleryItemGroup11 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine()
        Dim CreateLine3DChartItem40 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem()
        Dim CreateFullStackedLine3DChartItem8 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem()
        Dim CreateSpline3DChartItem4 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem()
        Dim CreateStackedLine3DChartItem8 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem()
        Dim CreateStepLine3DChartItem2 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem()
        Dim ChartControlCommandGalleryItemGroup4 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn()
        Dim CreateBarChartItem14 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem()
        Dim CreateFullStackedBarChartItem14 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem()
        Dim CreateSideBySideFullStackedBarChartItem4 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem()
        Dim CreateSideBySideStackedBarChartItem4 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem()
        Dim CreateStackedBarChartItem14 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup5 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn()
        Dim CreateBar3DChartItem7 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem()
        Dim CreateFullStackedBar3DChartItem7 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem()
        Dim CreateManhattanBarChartItem3 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem()
        Dim CreateSideBySideFullStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem()
        Dim CreateSideBySideStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem()
        Dim CreateStackedBar3DChartItem7 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroup6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn()
        Dim CreateCylinderBar3DChartItem5 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem()
        Dim CreateCylinderFullStackedBar3DChartItem5 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem()
        Dim CreateCylinderManhattanBarChartItem3 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem()
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem()
        Dim CreateCylinderSideBySideStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem()
        Dim CreateCylinderStackedBar3DChartItem5 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroup7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn()
        Dim CreateConeBar3DChartItem5 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem()
        Dim CreateConeFullStackedBar3DChartItem5 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem()
        Dim CreateConeManhattanBarChartItem3 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem()
        Dim CreateConeSideBySideFullStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem()
        Dim CreateConeSideBySideStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem()
        Dim CreateConeStackedBar3DChartItem5 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroup8 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn()
        Dim CreatePyramidBar3DChartItem5 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem()
        Dim CreatePyramidFullStackedBar3DChartItem5 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem()
        Dim CreatePyramidManhattanBarChartItem3 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem()
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem()
        Dim CreatePyramidSideBySideStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem()
        Dim CreatePyramidStackedBar3DChartItem5 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroup9 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn()
        Dim CreateBarChartItem12 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem()
        Dim CreateFullStackedBarChartItem12 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem()
        Dim CreateSideBySideFullStackedBarChartItem3 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem()
        Dim CreateSideBySideStackedBarChartItem3 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem()
        Dim CreateStackedBarChartItem12 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup12 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn()
        Dim CreateBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem()
        Dim CreateFullStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem()
        Dim CreateManhattanBarChartItem2 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem()
        Dim CreateSideBySideFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem()
        Dim CreateSideBySideStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem()
        Dim CreateStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroup13 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn()
        Dim CreateCylinderBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem()
        Dim CreateCylinderFullStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem()
        Dim CreateCylinderManhattanBarChartItem6 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem()
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem()
        Dim CreateCylinderSideBySideStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem()
        Dim CreateCylinderStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroup14 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn()
        Dim CreateConeBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem()
        Dim CreateConeFullStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem()
        Dim CreateConeManhattanBarChartItem6 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem()
        Dim CreateConeSideBySideFullStackedBar3DChartItem7 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem()
        Dim CreateConeSideBySideStackedBar3DChartItem7 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem()
        Dim CreateConeStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroup15 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn()
        Dim CreatePyramidBar3DChartItem9 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem()
        Dim CreatePyramidFullStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem()
        Dim CreatePyramidManhattanBarChartItem6 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem()
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem7 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem()
        Dim CreatePyramidSideBySideStackedBar3DChartItem7 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem()
        Dim CreatePyramidStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroup1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim CreatePieChartItem8 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim CreateDoughnutChartItem5 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim ChartControlCommandGalleryItemGroup2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim CreatePie3DChartItem7 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim CreateDoughnut3DChartItem5 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        Dim options10 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim options11 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim ChartControlCommandGalleryItemGroup4_3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
        Dim CreateRotatedBarChartItem4_6 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
        Dim CreateRotatedFullStackedBarChartItem4_2 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
        Dim CreateRotatedSideBySideFullStackedBarChartItem4_2 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
        Dim CreateRotatedSideBySideStackedBarChartItem4_2 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
        Dim CreateRotatedStackedBarChartItem4_2 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
        '
        'CreateLineChartItem82
        '
        CreateLineChartItem82.Caption = "Línea"
        CreateLineChartItem82.Description = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenada" & _
    "s. Sirve para mostrar muchos puntos de datos cuando el orden carece de importanc" & _
    "ia."
        CreateLineChartItem82.Hint = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenada" & _
    "s. Sirve para mostrar muchos puntos de datos cuando el orden carece de importanc" & _
    "ia."
        '
        'CreateFullStackedLineChartItem8
        '
        CreateFullStackedLineChartItem8.Caption = "Líneas Apiladas 100%"
        CreateFullStackedLineChartItem8.Description = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordena" & _
    "das." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usando el gráfico de Área Apilada 100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateFullStackedLineChartItem8.Hint = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordena" & _
    "das." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usando el gráfico de Área Apilada 100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        '
        'CreateScatterLineChartItem6
        '
        CreateScatterLineChartItem6.Caption = "Línea Dispersión"
        CreateScatterLineChartItem6.Description = "Representa puntos de una serie en el mismo orden que la colección."
        CreateScatterLineChartItem6.Hint = "Representa puntos de una serie en el mismo orden que la colección."
        '
        'CreateSplineChartItem4
        '
        CreateSplineChartItem4.Caption = "Contorno"
        CreateSplineChartItem4.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSplineChartItem4.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        '
        'CreateStackedLineChartItem6
        '
        CreateStackedLineChartItem6.Caption = "Líneas Apiladas"
        CreateStackedLineChartItem6.Description = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por " & _
    "categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería considerar el gráfico de Área Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedLineChartItem6.Hint = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por " & _
    "categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería considerar el gráfico de Área Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateStepLineChartItem2
        '
        CreateStepLineChartItem2.Caption = "Línea Escalonada"
        CreateStepLineChartItem2.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
    "misma serie"
        CreateStepLineChartItem2.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
    "misma serie"
        '
        'ChartControlCommandGalleryItemGroup10
        '
        ChartControlCommandGalleryItemGroup10.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem82, CreateFullStackedLineChartItem8, CreateScatterLineChartItem6, CreateSplineChartItem4, CreateStackedLineChartItem6, CreateStepLineChartItem2})
        '
        'CreateLine3DChartItem40
        '
        CreateLine3DChartItem40.Caption = "Líneas 3D"
        CreateLine3DChartItem40.Description = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres " & _
    "ejes."
        CreateLine3DChartItem40.Hint = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres " & _
    "ejes."
        '
        'CreateFullStackedLine3DChartItem8
        '
        CreateFullStackedLine3DChartItem8.Caption = "Líneas Apiladas 3D 100%"
        CreateFullStackedLine3DChartItem8.Description = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada " & _
    "serie al total agregado para los argumentos específicos (por ejemplo porcentajes" & _
    ")."
        CreateFullStackedLine3DChartItem8.Hint = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada " & _
    "serie al total agregado para los argumentos específicos (por ejemplo porcentajes" & _
    ")."
        '
        'CreateSpline3DChartItem4
        '
        CreateSpline3DChartItem4.Caption = "Contorno 3D"
        CreateSpline3DChartItem4.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSpline3DChartItem4.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        '
        'CreateStackedLine3DChartItem8
        '
        CreateStackedLine3DChartItem8.Caption = "Líneas Apiladas en 3D"
        CreateStackedLine3DChartItem8.Description = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente ú" & _
    "til para comparar cuanto de cada series contribuye al total agregado para los ar" & _
    "gumentos específicos."
        CreateStackedLine3DChartItem8.Hint = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente ú" & _
    "til para comparar cuanto de cada series contribuye al total agregado para los ar" & _
    "gumentos específicos."
        '
        'CreateStepLine3DChartItem2
        '
        CreateStepLine3DChartItem2.Caption = "Línea de Escalones en 3D"
        CreateStepLine3DChartItem2.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
    "misma serie"
        CreateStepLine3DChartItem2.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
    "misma serie"
        '
        'ChartControlCommandGalleryItemGroup11
        '
        ChartControlCommandGalleryItemGroup11.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem40, CreateFullStackedLine3DChartItem8, CreateSpline3DChartItem4, CreateStackedLine3DChartItem8, CreateStepLine3DChartItem2})
        '
        'CommandBarGalleryDropDown25
        '
        Me.CommandBarGalleryDropDown25.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup10, ChartControlCommandGalleryItemGroup11})
        Me.CommandBarGalleryDropDown25.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown25.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown25.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown25.Manager = Nothing
        Me.CommandBarGalleryDropDown25.Name = "CommandBarGalleryDropDown25"
        '
        'CommandBarGalleryDropDown24
        '
        Me.CommandBarGalleryDropDown24.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown24.Gallery.ColumnCount = 4
        '
        'CreateBarChartItem14
        '
        CreateBarChartItem14.Caption = "Columnas Agrupadas"
        CreateBarChartItem14.Description = resources.GetString("CreateBarChartItem46.Description")
        CreateBarChartItem14.Hint = resources.GetString("CreateBarChartItem46.Hint")
        '
        'CreateFullStackedBarChartItem14
        '
        CreateFullStackedBarChartItem14.Caption = "Columnas Apiladas 100%"
        CreateFullStackedBarChartItem14.Description = "Compara el porcentaje que cada valor aporta al total a través de las categorías usa" & _
    "ndo rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la proporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedBarChartItem14.Hint = "Compara el porcentaje que cada valor aporta al total a través de las categorías usa" & _
    "ndo rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la proporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBarChartItem4
        '
        CreateSideBySideFullStackedBarChartItem4.Caption = "Columnas Apiladas y Agrupadas 100%"
        CreateSideBySideFullStackedBarChartItem4.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, par" & _
    "a poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBarChartItem4.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, par" & _
    "a poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBarChartItem4
        '
        CreateSideBySideStackedBarChartItem4.Caption = "Columnas Apiladas Agrupadas"
        CreateSideBySideStackedBarChartItem4.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, par" & _
    "a poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBarChartItem4.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, par" & _
    "a poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBarChartItem14
        '
        CreateStackedBarChartItem14.Caption = "Columnas Apiladas"
        CreateStackedBarChartItem14.Description = "Comparar la contribución de cada valor a través de todas las categorías usando rect" & _
    "ángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedBarChartItem14.Hint = "Comparar la contribución de cada valor a través de todas las categorías usando rect" & _
    "ángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'ChartControlCommandGalleryItemGroup4
        '
        ChartControlCommandGalleryItemGroup4.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem14, CreateFullStackedBarChartItem14, CreateSideBySideFullStackedBarChartItem4, CreateSideBySideStackedBarChartItem4, CreateStackedBarChartItem14})
        '
        'CreateBar3DChartItem7
        '
        CreateBar3DChartItem7.Caption = "Columnas Agrupadas 3D"
        CreateBar3DChartItem7.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
    "columnas agrupadas en 3D."
        CreateBar3DChartItem7.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
    "columnas agrupadas en 3D."
        '
        'CreateFullStackedBar3DChartItem7
        '
        CreateFullStackedBar3DChartItem7.Caption = "Columnas Apiladas  3D 100%"
        CreateFullStackedBar3DChartItem7.Description = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con " & _
    "el formato de columnas apiladas en 3D."
        CreateFullStackedBar3DChartItem7.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con " & _
    "el formato de columnas apiladas en 3D."
        '
        'CreateManhattanBarChartItem3
        '
        CreateManhattanBarChartItem3.Caption = "Columnas 3D"
        CreateManhattanBarChartItem3.Description = "Compara los valores a través de todas las categorías y a través de las series en los" & _
    " tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las series tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateManhattanBarChartItem3.Hint = "Compara los valores a través de todas las categorías y a través de las series en los" & _
    " tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las series tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBar3DChartItem3
        '
        CreateSideBySideFullStackedBar3DChartItem3.Caption = "Columnas Apiladas y Agrupadas 100% en 3D"
        CreateSideBySideFullStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, par" & _
    "a poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, par" & _
    "a poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBar3DChartItem3
        '
        CreateSideBySideStackedBar3DChartItem3.Caption = "Columnas Apiladas Agrupadas en 3D"
        CreateSideBySideStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, par" & _
    "a poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, par" & _
    "a poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBar3DChartItem7
        '
        CreateStackedBar3DChartItem7.Caption = "Columnas Apiladas en 3D"
        CreateStackedBar3DChartItem7.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con" & _
    " el formato de columnas apiladas en 3D."
        CreateStackedBar3DChartItem7.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con" & _
    " el formato de columnas apiladas en 3D."
        '
        'ChartControlCommandGalleryItemGroup5
        '
        ChartControlCommandGalleryItemGroup5.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem7, CreateFullStackedBar3DChartItem7, CreateManhattanBarChartItem3, CreateSideBySideFullStackedBar3DChartItem3, CreateSideBySideStackedBar3DChartItem3, CreateStackedBar3DChartItem7})
        '
        'CreateCylinderBar3DChartItem5
        '
        CreateCylinderBar3DChartItem5.Caption = "Cilindros Agrupados"
        CreateCylinderBar3DChartItem5.Description = "Comparar valores a través de las categorías."
        CreateCylinderBar3DChartItem5.Hint = "Comparar valores a través de las categorías."
        '
        'CreateCylinderFullStackedBar3DChartItem5
        '
        CreateCylinderFullStackedBar3DChartItem5.Caption = "Cilindros Apilados 100%"
        CreateCylinderFullStackedBar3DChartItem5.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateCylinderFullStackedBar3DChartItem5.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreateCylinderManhattanBarChartItem3
        '
        CreateCylinderManhattanBarChartItem3.Caption = "Cilindro 3D"
        CreateCylinderManhattanBarChartItem3.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
    "ilindros con 3 ejes."
        CreateCylinderManhattanBarChartItem3.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
    "ilindros con 3 ejes."
        '
        'CreateCylinderSideBySideFullStackedBar3DChartItem3
        '
        CreateCylinderSideBySideFullStackedBar3DChartItem3.Caption = "Cilindros Apilados y Agrupados 100%"
        CreateCylinderSideBySideFullStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, p" & _
    "ara poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideFullStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, p" & _
    "ara poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderSideBySideStackedBar3DChartItem3
        '
        CreateCylinderSideBySideStackedBar3DChartItem3.Caption = "Cilindros Apilados y Agrupados"
        CreateCylinderSideBySideStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, p" & _
    "ara poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, p" & _
    "ara poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderStackedBar3DChartItem5
        '
        CreateCylinderStackedBar3DChartItem5.Caption = "Cilindros Apilados"
        CreateCylinderStackedBar3DChartItem5.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateCylinderStackedBar3DChartItem5.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroup6
        '
        ChartControlCommandGalleryItemGroup6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem5, CreateCylinderFullStackedBar3DChartItem5, CreateCylinderManhattanBarChartItem3, CreateCylinderSideBySideFullStackedBar3DChartItem3, CreateCylinderSideBySideStackedBar3DChartItem3, CreateCylinderStackedBar3DChartItem5})
        '
        'CreateConeBar3DChartItem5
        '
        CreateConeBar3DChartItem5.Caption = "Conos Agrupados"
        CreateConeBar3DChartItem5.Description = "Comparar valores a través de las categorías."
        CreateConeBar3DChartItem5.Hint = "Comparar valores a través de las categorías."
        '
        'CreateConeFullStackedBar3DChartItem5
        '
        CreateConeFullStackedBar3DChartItem5.Caption = "Conos Apilados 100%"
        CreateConeFullStackedBar3DChartItem5.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateConeFullStackedBar3DChartItem5.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreateConeManhattanBarChartItem3
        '
        CreateConeManhattanBarChartItem3.Caption = "Cono 3D"
        CreateConeManhattanBarChartItem3.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
    "onos con 3 ejes."
        CreateConeManhattanBarChartItem3.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
    "onos con 3 ejes."
        '
        'CreateConeSideBySideFullStackedBar3DChartItem3
        '
        CreateConeSideBySideFullStackedBar3DChartItem3.Caption = "Conos Apilados y Agrupados 100%"
        CreateConeSideBySideFullStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pode" & _
    "r apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideFullStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pode" & _
    "r apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeSideBySideStackedBar3DChartItem3
        '
        CreateConeSideBySideStackedBar3DChartItem3.Caption = "Conos Apilados y Agrupados"
        CreateConeSideBySideStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pode" & _
    "r apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pode" & _
    "r apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeStackedBar3DChartItem5
        '
        CreateConeStackedBar3DChartItem5.Caption = "Conos Apilados"
        CreateConeStackedBar3DChartItem5.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateConeStackedBar3DChartItem5.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroup7
        '
        ChartControlCommandGalleryItemGroup7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem5, CreateConeFullStackedBar3DChartItem5, CreateConeManhattanBarChartItem3, CreateConeSideBySideFullStackedBar3DChartItem3, CreateConeSideBySideStackedBar3DChartItem3, CreateConeStackedBar3DChartItem5})
        '
        'CreatePyramidBar3DChartItem5
        '
        CreatePyramidBar3DChartItem5.Caption = "Pirámide Agrupado"
        CreatePyramidBar3DChartItem5.Description = "Comparar valores a través de las categorías."
        CreatePyramidBar3DChartItem5.Hint = "Comparar valores a través de las categorías."
        '
        'CreatePyramidFullStackedBar3DChartItem5
        '
        CreatePyramidFullStackedBar3DChartItem5.Caption = "Pirámides Apilados 100%"
        CreatePyramidFullStackedBar3DChartItem5.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreatePyramidFullStackedBar3DChartItem5.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreatePyramidManhattanBarChartItem3
        '
        CreatePyramidManhattanBarChartItem3.Caption = "Pirámide en 3D"
        CreatePyramidManhattanBarChartItem3.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" & _
    "irámides con 3 ejes."
        CreatePyramidManhattanBarChartItem3.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" & _
    "irámides con 3 ejes."
        '
        'CreatePyramidSideBySideFullStackedBar3DChartItem3
        '
        CreatePyramidSideBySideFullStackedBar3DChartItem3.Caption = "Pirámides Apilados y Agrupados 100%"
        CreatePyramidSideBySideFullStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, " & _
    "para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideFullStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, " & _
    "para poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidSideBySideStackedBar3DChartItem3
        '
        CreatePyramidSideBySideStackedBar3DChartItem3.Caption = "Pirámides Apilados y Agrupados"
        CreatePyramidSideBySideStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, " & _
    "para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, " & _
    "para poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidStackedBar3DChartItem5
        '
        CreatePyramidStackedBar3DChartItem5.Caption = "Pirámide Apilada"
        CreatePyramidStackedBar3DChartItem5.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreatePyramidStackedBar3DChartItem5.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroup8
        '
        ChartControlCommandGalleryItemGroup8.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem5, CreatePyramidFullStackedBar3DChartItem5, CreatePyramidManhattanBarChartItem3, CreatePyramidSideBySideFullStackedBar3DChartItem3, CreatePyramidSideBySideStackedBar3DChartItem3, CreatePyramidStackedBar3DChartItem5})
        '
        'CommandBarGalleryDropDown24
        '
        Me.CommandBarGalleryDropDown24.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup4, ChartControlCommandGalleryItemGroup5, ChartControlCommandGalleryItemGroup6, ChartControlCommandGalleryItemGroup7, ChartControlCommandGalleryItemGroup8})
        Me.CommandBarGalleryDropDown24.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown24.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown24.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown24.Manager = Nothing
        Me.CommandBarGalleryDropDown24.Name = "CommandBarGalleryDropDown24"
        '
        'CommandBarGalleryDropDown17
        '
        Me.CommandBarGalleryDropDown17.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown17.Gallery.ColumnCount = 4
        '
        'ChartControlCommandGalleryItemGroup9
        '
        ChartControlCommandGalleryItemGroup9.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem12, CreateFullStackedBarChartItem12, CreateSideBySideFullStackedBarChartItem3, CreateSideBySideStackedBarChartItem3, CreateStackedBarChartItem12})
        '
        'ChartControlCommandGalleryItemGroup12
        '
        ChartControlCommandGalleryItemGroup12.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem6, CreateFullStackedBar3DChartItem6, CreateManhattanBarChartItem2, CreateSideBySideFullStackedBar3DChartItem2, CreateSideBySideStackedBar3DChartItem2, CreateStackedBar3DChartItem6})
        '
        'ChartControlCommandGalleryItemGroup13
        '
        ChartControlCommandGalleryItemGroup13.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem9, CreateCylinderFullStackedBar3DChartItem9, CreateCylinderManhattanBarChartItem6, CreateCylinderSideBySideFullStackedBar3DChartItem6, CreateCylinderSideBySideStackedBar3DChartItem6, CreateCylinderStackedBar3DChartItem9})
        '
        'ChartControlCommandGalleryItemGroup14
        '
        ChartControlCommandGalleryItemGroup14.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem9, CreateConeFullStackedBar3DChartItem9, CreateConeManhattanBarChartItem6, CreateConeSideBySideFullStackedBar3DChartItem7, CreateConeSideBySideStackedBar3DChartItem7, CreateConeStackedBar3DChartItem9})
        '
        'ChartControlCommandGalleryItemGroup15
        '
        ChartControlCommandGalleryItemGroup15.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem9, CreatePyramidFullStackedBar3DChartItem9, CreatePyramidManhattanBarChartItem6, CreatePyramidSideBySideFullStackedBar3DChartItem7, CreatePyramidSideBySideStackedBar3DChartItem7, CreatePyramidStackedBar3DChartItem9})
        '
        'CommandBarGalleryDropDown17
        '
        Me.CommandBarGalleryDropDown17.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup9, ChartControlCommandGalleryItemGroup12, ChartControlCommandGalleryItemGroup13, ChartControlCommandGalleryItemGroup14, ChartControlCommandGalleryItemGroup15})
        Me.CommandBarGalleryDropDown17.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown17.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown17.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown17.Manager = Nothing
        Me.CommandBarGalleryDropDown17.Name = "CommandBarGalleryDropDown17"
        '
        'CommandBarGalleryDropDown31
        '
        Me.CommandBarGalleryDropDown31.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown31.Gallery.ColumnCount = 7
        Me.CommandBarGalleryDropDown31.Gallery.ImageSize = New System.Drawing.Size(80, 50)
        Me.CommandBarGalleryDropDown31.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown31.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown31.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown31.Manager = Nothing
        Me.CommandBarGalleryDropDown31.Name = "CommandBarGalleryDropDown31"
        '
        'CommandBarGalleryDropDown19
        '
        Me.CommandBarGalleryDropDown19.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown19.Gallery.ColumnCount = 2
        '
        'ChartControlCommandGalleryItemGroup1
        '
        ChartControlCommandGalleryItemGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem8, CreateDoughnutChartItem5})
        '
        'ChartControlCommandGalleryItemGroup2
        '
        ChartControlCommandGalleryItemGroup2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem7, CreateDoughnut3DChartItem5})
        '
        'CommandBarGalleryDropDown19
        '
        Me.CommandBarGalleryDropDown19.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup1, ChartControlCommandGalleryItemGroup2})
        Me.CommandBarGalleryDropDown19.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown19.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown19.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown19.Manager = Nothing
        Me.CommandBarGalleryDropDown19.Name = "CommandBarGalleryDropDown19"
        '
        'CommandBarGalleryDropDown30
        '
        Me.CommandBarGalleryDropDown30.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Hovered.Options.UseFont = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Hovered.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Hovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Normal.Options.UseFont = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Normal.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Pressed.Options.UseFont = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Pressed.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Pressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Hovered.Options.UseFont = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Hovered.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Hovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Normal.Options.UseFont = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Normal.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Pressed.Options.UseFont = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Pressed.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Pressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown30.Gallery.ColumnCount = 1
        Me.CommandBarGalleryDropDown30.Gallery.ImageSize = New System.Drawing.Size(160, 10)
        Me.CommandBarGalleryDropDown30.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleLeft
        Me.CommandBarGalleryDropDown30.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Top
        options10.Bottom = -3
        options10.Top = -3
        Me.CommandBarGalleryDropDown30.Gallery.ItemImagePadding = options10
        options11.Bottom = -3
        options11.Top = -3
        Me.CommandBarGalleryDropDown30.Gallery.ItemTextPadding = options11
        Me.CommandBarGalleryDropDown30.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown30.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown30.Gallery.ShowItemText = True
        Me.CommandBarGalleryDropDown30.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown30.Manager = Nothing
        Me.CommandBarGalleryDropDown30.Name = "CommandBarGalleryDropDown30"
        '
        'CommandBarGalleryDropDown20
        '
        Me.CommandBarGalleryDropDown20.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown20.Gallery.ColumnCount = 3
        '
        'ChartControlCommandGalleryItemGroup4_3
        '
        ChartControlCommandGalleryItemGroup4_3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem4_6, CreateRotatedFullStackedBarChartItem4_2, CreateRotatedSideBySideFullStackedBarChartItem4_2, CreateRotatedSideBySideStackedBarChartItem4_2, CreateRotatedStackedBarChartItem4_2})
        '
        'CommandBarGalleryDropDown20
        '
        Me.CommandBarGalleryDropDown20.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup4_3})
        Me.CommandBarGalleryDropDown20.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown20.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown20.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown20.Manager = Nothing
        Me.CommandBarGalleryDropDown20.Name = "CommandBarGalleryDropDown20"

    End Sub
End Class
