Partial Class ocxReporteHistorialMascota
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim ChartControlCommandGalleryItemGroup2DColumn As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn()
        Dim CreateBarChartItem As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem()
        Dim CreateFullStackedBarChartItem As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem()
        Dim CreateSideBySideFullStackedBarChartItem As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem()
        Dim CreateSideBySideStackedBarChartItem As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem()
        Dim CreateStackedBarChartItem As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup3DColumn As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn()
        Dim CreateBar3DChartItem As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem()
        Dim CreateFullStackedBar3DChartItem As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem()
        Dim CreateManhattanBarChartItem As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem()
        Dim CreateSideBySideFullStackedBar3DChartItem As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem()
        Dim CreateSideBySideStackedBar3DChartItem As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem()
        Dim CreateStackedBar3DChartItem As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupCylinderColumn As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn()
        Dim CreateCylinderBar3DChartItem As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem()
        Dim CreateCylinderFullStackedBar3DChartItem As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem()
        Dim CreateCylinderManhattanBarChartItem As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem()
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem()
        Dim CreateCylinderSideBySideStackedBar3DChartItem As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem()
        Dim CreateCylinderStackedBar3DChartItem As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupConeColumn As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn()
        Dim CreateConeBar3DChartItem As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem()
        Dim CreateConeFullStackedBar3DChartItem As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem()
        Dim CreateConeManhattanBarChartItem As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem()
        Dim CreateConeSideBySideFullStackedBar3DChartItem As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem()
        Dim CreateConeSideBySideStackedBar3DChartItem As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem()
        Dim CreateConeStackedBar3DChartItem As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupPyramidColumn As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn()
        Dim CreatePyramidBar3DChartItem As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem()
        Dim CreatePyramidFullStackedBar3DChartItem As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem()
        Dim CreatePyramidManhattanBarChartItem As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem()
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem()
        Dim CreatePyramidSideBySideStackedBar3DChartItem As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem()
        Dim CreatePyramidStackedBar3DChartItem As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DLine As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
        Dim CreateLineChartItem As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem()
        Dim CreateFullStackedLineChartItem As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem()
        Dim CreateScatterLineChartItem As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem()
        Dim CreateSplineChartItem As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem()
        Dim CreateStackedLineChartItem As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem()
        Dim CreateStepLineChartItem As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem()
        Dim ChartControlCommandGalleryItemGroup3DLine As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine()
        Dim CreateLine3DChartItem As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem()
        Dim CreateFullStackedLine3DChartItem As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem()
        Dim CreateSpline3DChartItem As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem()
        Dim CreateStackedLine3DChartItem As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem()
        Dim CreateStepLine3DChartItem As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem()
        Dim SkinPaddingEdges13 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim SkinPaddingEdges14 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim ChartControlCommandGalleryItemGroup2DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim CreatePieChartItem1 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim CreateDoughnutChartItem1 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim ChartControlCommandGalleryItemGroup3DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim CreatePie3DChartItem1 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim CreateDoughnut3DChartItem1 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DPie As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim CreatePieChartItem As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim CreateDoughnutChartItem As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim ChartControlCommandGalleryItemGroup3DPie As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim CreatePie3DChartItem As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim CreateDoughnut3DChartItem As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DLine2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
        Dim CreateLineChartItem2 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem()
        Dim CreateFullStackedLineChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem()
        Dim CreateScatterLineChartItem2 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem()
        Dim CreateSplineChartItem2 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem()
        Dim CreateStackedLineChartItem2 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem()
        Dim CreateStepLineChartItem2 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem()
        Dim ChartControlCommandGalleryItemGroup3DLine2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine()
        Dim CreateLine3DChartItem2 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem()
        Dim CreateFullStackedLine3DChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem()
        Dim CreateSpline3DChartItem2 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem()
        Dim CreateStackedLine3DChartItem2 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem()
        Dim CreateStepLine3DChartItem2 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DPie2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim CreatePieChartItem2 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim CreateDoughnutChartItem2 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim ChartControlCommandGalleryItemGroup3DPie2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim CreatePie3DChartItem2 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim CreateDoughnut3DChartItem2 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        '
        'CreateBarChartItem
        '
        CreateBarChartItem.Caption = "Columnas Agrupadas"
        '
        'CreateFullStackedBarChartItem
        '
        CreateFullStackedBarChartItem.Caption = "Columnas Apiladas 100%"
        CreateFullStackedBarChartItem.Description = "Compara el porcentaje que cada valor aporta al total a través de las categorías us" & _
    "ando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la propor" & _
    "ción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedBarChartItem.Hint = "Compara el porcentaje que cada valor aporta al total a través de las categorías us" & _
    "ando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la propor" & _
    "ción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBarChartItem
        '
        CreateSideBySideFullStackedBarChartItem.Caption = "Columnas Apiladas y Agrupadas 100%"
        CreateSideBySideFullStackedBarChartItem.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
    "ara poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBarChartItem.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
    "ara poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBarChartItem
        '
        CreateSideBySideStackedBarChartItem.Caption = "Columnas Apiladas Agrupadas"
        CreateSideBySideStackedBarChartItem.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
    "ara poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBarChartItem.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
    "ara poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBarChartItem
        '
        CreateStackedBarChartItem.Caption = "Columnas Apiladas"
        CreateStackedBarChartItem.Description = "Comparar la contribución de cada valor a través de todas las categorías usando r" & _
    "ectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de las serie" & _
    "s para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedBarChartItem.Hint = "Comparar la contribución de cada valor a través de todas las categorías usando r" & _
    "ectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de las serie" & _
    "s para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        ChartControlCommandGalleryItemGroup2DColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem, CreateFullStackedBarChartItem, CreateSideBySideFullStackedBarChartItem, CreateSideBySideStackedBarChartItem, CreateStackedBarChartItem})
        '
        'CreateBar3DChartItem
        '
        CreateBar3DChartItem.Caption = "Columnas Agrupadas 3D"
        CreateBar3DChartItem.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato d" & _
    "e columnas agrupadas en 3D."
        CreateBar3DChartItem.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato d" & _
    "e columnas agrupadas en 3D."
        '
        'CreateFullStackedBar3DChartItem
        '
        CreateFullStackedBar3DChartItem.Caption = "Columnas Apiladas  3D 100%"
        CreateFullStackedBar3DChartItem.Description = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con " & _
    "el formato de columnas apiladas en 3D."
        CreateFullStackedBar3DChartItem.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con " & _
    "el formato de columnas apiladas en 3D."
        '
        'CreateManhattanBarChartItem
        '
        CreateManhattanBarChartItem.Caption = "Columnas 3D"
        CreateManhattanBarChartItem.Description = "Compara los valores a través de todas las categorías y a través de las series en l" & _
    "os tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las s" & _
    "eries tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateManhattanBarChartItem.Hint = "Compara los valores a través de todas las categorías y a través de las series en l" & _
    "os tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las s" & _
    "eries tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBar3DChartItem
        '
        CreateSideBySideFullStackedBar3DChartItem.Caption = "Columnas Apiladas y Agrupadas 100% en 3D"
        CreateSideBySideFullStackedBar3DChartItem.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
    "ara poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBar3DChartItem.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
    "ara poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBar3DChartItem
        '
        CreateSideBySideStackedBar3DChartItem.Caption = "Columnas Apiladas Agrupadas en 3D"
        CreateSideBySideStackedBar3DChartItem.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
    "ara poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBar3DChartItem.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
    "ara poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBar3DChartItem
        '
        CreateStackedBar3DChartItem.Caption = "Columnas Apiladas en 3D"
        CreateStackedBar3DChartItem.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar " & _
    "con el formato de columnas apiladas en 3D."
        CreateStackedBar3DChartItem.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar " & _
    "con el formato de columnas apiladas en 3D."
        ChartControlCommandGalleryItemGroup3DColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem, CreateFullStackedBar3DChartItem, CreateManhattanBarChartItem, CreateSideBySideFullStackedBar3DChartItem, CreateSideBySideStackedBar3DChartItem, CreateStackedBar3DChartItem})
        '
        'CreateCylinderBar3DChartItem
        '
        CreateCylinderBar3DChartItem.Caption = "Cilindros Agrupados"
        CreateCylinderBar3DChartItem.Description = "Comparar valores a través de las categorías."
        CreateCylinderBar3DChartItem.Hint = "Comparar valores a través de las categorías."
        '
        'CreateCylinderFullStackedBar3DChartItem
        '
        CreateCylinderFullStackedBar3DChartItem.Caption = "Cilindros Apilados 100%"
        CreateCylinderFullStackedBar3DChartItem.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateCylinderFullStackedBar3DChartItem.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreateCylinderManhattanBarChartItem
        '
        CreateCylinderManhattanBarChartItem.Caption = "Cilindro 3D"
        CreateCylinderManhattanBarChartItem.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
    "ilindros con 3 ejes."
        CreateCylinderManhattanBarChartItem.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
    "ilindros con 3 ejes."
        '
        'CreateCylinderSideBySideFullStackedBar3DChartItem
        '
        CreateCylinderSideBySideFullStackedBar3DChartItem.Caption = "Cilindros Apilados y Agrupados 100%"
        CreateCylinderSideBySideFullStackedBar3DChartItem.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _
    " para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideFullStackedBar3DChartItem.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _
    " para poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderSideBySideStackedBar3DChartItem
        '
        CreateCylinderSideBySideStackedBar3DChartItem.Caption = "Cilindros Apilados y Agrupados"
        CreateCylinderSideBySideStackedBar3DChartItem.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _
    " para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideStackedBar3DChartItem.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _
    " para poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderStackedBar3DChartItem
        '
        CreateCylinderStackedBar3DChartItem.Caption = "Cilindros Apilados"
        CreateCylinderStackedBar3DChartItem.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateCylinderStackedBar3DChartItem.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        ChartControlCommandGalleryItemGroupCylinderColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem, CreateCylinderFullStackedBar3DChartItem, CreateCylinderManhattanBarChartItem, CreateCylinderSideBySideFullStackedBar3DChartItem, CreateCylinderSideBySideStackedBar3DChartItem, CreateCylinderStackedBar3DChartItem})
        '
        'CreateConeBar3DChartItem
        '
        CreateConeBar3DChartItem.Caption = "Conos Agrupados"
        CreateConeBar3DChartItem.Description = "Comparar valores a través de las categorías."
        CreateConeBar3DChartItem.Hint = "Comparar valores a través de las categorías."
        '
        'CreateConeFullStackedBar3DChartItem
        '
        CreateConeFullStackedBar3DChartItem.Caption = "Conos Apilados 100%"
        CreateConeFullStackedBar3DChartItem.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateConeFullStackedBar3DChartItem.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreateConeManhattanBarChartItem
        '
        CreateConeManhattanBarChartItem.Caption = "Cono 3D"
        CreateConeManhattanBarChartItem.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
    "onos con 3 ejes."
        CreateConeManhattanBarChartItem.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
    "onos con 3 ejes."
        '
        'CreateConeSideBySideFullStackedBar3DChartItem
        '
        CreateConeSideBySideFullStackedBar3DChartItem.Caption = "Conos Apilados y Agrupados 100%"
        CreateConeSideBySideFullStackedBar3DChartItem.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideFullStackedBar3DChartItem.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeSideBySideStackedBar3DChartItem
        '
        CreateConeSideBySideStackedBar3DChartItem.Caption = "Conos Apilados y Agrupados"
        CreateConeSideBySideStackedBar3DChartItem.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideStackedBar3DChartItem.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeStackedBar3DChartItem
        '
        CreateConeStackedBar3DChartItem.Caption = "Conos Apilados"
        CreateConeStackedBar3DChartItem.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateConeStackedBar3DChartItem.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        ChartControlCommandGalleryItemGroupConeColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem, CreateConeFullStackedBar3DChartItem, CreateConeManhattanBarChartItem, CreateConeSideBySideFullStackedBar3DChartItem, CreateConeSideBySideStackedBar3DChartItem, CreateConeStackedBar3DChartItem})
        '
        'CreatePyramidBar3DChartItem
        '
        CreatePyramidBar3DChartItem.Caption = "Pirámide Agrupado"
        CreatePyramidBar3DChartItem.Description = "Comparar valores a través de las categorías."
        CreatePyramidBar3DChartItem.Hint = "Comparar valores a través de las categorías."
        '
        'CreatePyramidFullStackedBar3DChartItem
        '
        CreatePyramidFullStackedBar3DChartItem.Caption = "Pirámides Apilados 100%"
        CreatePyramidFullStackedBar3DChartItem.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreatePyramidFullStackedBar3DChartItem.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreatePyramidManhattanBarChartItem
        '
        CreatePyramidManhattanBarChartItem.Caption = "Pirámide en 3D"
        CreatePyramidManhattanBarChartItem.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" & _
    "irámides con 3 ejes."
        CreatePyramidManhattanBarChartItem.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" & _
    "irámides con 3 ejes."
        '
        'CreatePyramidSideBySideFullStackedBar3DChartItem
        '
        CreatePyramidSideBySideFullStackedBar3DChartItem.Caption = "Pirámides Apilados y Agrupados 100%"
        CreatePyramidSideBySideFullStackedBar3DChartItem.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideFullStackedBar3DChartItem.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidSideBySideStackedBar3DChartItem
        '
        CreatePyramidSideBySideStackedBar3DChartItem.Caption = "Pirámides Apilados y Agrupados"
        CreatePyramidSideBySideStackedBar3DChartItem.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideStackedBar3DChartItem.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidStackedBar3DChartItem
        '
        CreatePyramidStackedBar3DChartItem.Caption = "Pirámide Apilada"
        CreatePyramidStackedBar3DChartItem.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreatePyramidStackedBar3DChartItem.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        ChartControlCommandGalleryItemGroupPyramidColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem, CreatePyramidFullStackedBar3DChartItem, CreatePyramidManhattanBarChartItem, CreatePyramidSideBySideFullStackedBar3DChartItem, CreatePyramidSideBySideStackedBar3DChartItem, CreatePyramidStackedBar3DChartItem})
        Me.CommandBarGalleryDropDown24.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DColumn, ChartControlCommandGalleryItemGroup3DColumn, ChartControlCommandGalleryItemGroupCylinderColumn, ChartControlCommandGalleryItemGroupConeColumn, ChartControlCommandGalleryItemGroupPyramidColumn})
        Me.CommandBarGalleryDropDown24.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown24.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown24.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Show
        Me.CommandBarGalleryDropDown24.Manager = Nothing
        Me.CommandBarGalleryDropDown24.Name = "CommandBarGalleryDropDown24"
        '
        'CommandBarGalleryDropDown25
        '
        Me.CommandBarGalleryDropDown25.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown25.Gallery.ColumnCount = 3
        '
        'CreateLineChartItem
        '
        CreateLineChartItem.Caption = "Línea"
        CreateLineChartItem.Description = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas" & _
    ". Sirve para mostrar muchos puntos de datos cuando el orden carece de importanci" & _
    "a."
        CreateLineChartItem.Hint = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas" & _
    ". Sirve para mostrar muchos puntos de datos cuando el orden carece de importanci" & _
    "a."
        '
        'CreateFullStackedLineChartItem
        '
        CreateFullStackedLineChartItem.Caption = "Líneas Apiladas 100%"
        CreateFullStackedLineChartItem.Description = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías orden" & _
    "adas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usando el gráfico de Área Ap" & _
    "ilada 100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateFullStackedLineChartItem.Hint = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías orden" & _
    "adas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usando el gráfico de Área Ap" & _
    "ilada 100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        '
        'CreateScatterLineChartItem
        '
        CreateScatterLineChartItem.Caption = "Línea Dispersión"
        CreateScatterLineChartItem.Description = "Representa puntos de una serie en el mismo orden que la colección."
        CreateScatterLineChartItem.Hint = "Representa puntos de una serie en el mismo orden que la colección."
        '
        'CreateSplineChartItem
        '
        CreateSplineChartItem.Caption = "Contorno"
        CreateSplineChartItem.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSplineChartItem.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        '
        'CreateStackedLineChartItem
        '
        CreateStackedLineChartItem.Caption = "Líneas Apiladas"
        CreateStackedLineChartItem.Description = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por " & _
    "categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería considerar el gráfic" & _
    "o de Área Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedLineChartItem.Hint = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por " & _
    "categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería considerar el gráfic" & _
    "o de Área Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateStepLineChartItem
        '
        CreateStepLineChartItem.Caption = "Línea Escalonada"
        CreateStepLineChartItem.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
    "misma serie"
        CreateStepLineChartItem.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
    "misma serie"
        ChartControlCommandGalleryItemGroup2DLine.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem, CreateFullStackedLineChartItem, CreateScatterLineChartItem, CreateSplineChartItem, CreateStackedLineChartItem, CreateStepLineChartItem})
        '
        'CreateLine3DChartItem
        '
        CreateLine3DChartItem.Caption = "Líneas 3D"
        CreateLine3DChartItem.Description = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres" & _
    " ejes."
        CreateLine3DChartItem.Hint = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres" & _
    " ejes."
        '
        'CreateFullStackedLine3DChartItem
        '
        CreateFullStackedLine3DChartItem.Caption = "Líneas Apiladas 3D 100%"
        CreateFullStackedLine3DChartItem.Description = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada " & _
    "serie al total agregado para los argumentos específicos (por ejemplo porcentajes" & _
    ")."
        CreateFullStackedLine3DChartItem.Hint = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada " & _
    "serie al total agregado para los argumentos específicos (por ejemplo porcentajes" & _
    ")."
        '
        'CreateSpline3DChartItem
        '
        CreateSpline3DChartItem.Caption = "Contorno 3D"
        CreateSpline3DChartItem.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSpline3DChartItem.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        '
        'CreateStackedLine3DChartItem
        '
        CreateStackedLine3DChartItem.Caption = "Líneas Apiladas en 3D"
        CreateStackedLine3DChartItem.Description = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente" & _
    " útil para comparar cuanto de cada series contribuye al total agregado para los " & _
    "argumentos específicos."
        CreateStackedLine3DChartItem.Hint = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente" & _
    " útil para comparar cuanto de cada series contribuye al total agregado para los " & _
    "argumentos específicos."
        '
        'CreateStepLine3DChartItem
        '
        CreateStepLine3DChartItem.Caption = "Línea de Escalones en 3D"
        CreateStepLine3DChartItem.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
    "misma serie"
        CreateStepLine3DChartItem.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
    "misma serie"
        ChartControlCommandGalleryItemGroup3DLine.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem, CreateFullStackedLine3DChartItem, CreateSpline3DChartItem, CreateStackedLine3DChartItem, CreateStepLine3DChartItem})
        Me.CommandBarGalleryDropDown25.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DLine, ChartControlCommandGalleryItemGroup3DLine})
        Me.CommandBarGalleryDropDown25.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown25.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown25.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Show
        Me.CommandBarGalleryDropDown25.Manager = Nothing
        Me.CommandBarGalleryDropDown25.Name = "CommandBarGalleryDropDown25"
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
        Me.CommandBarGalleryDropDown30.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Left
        SkinPaddingEdges13.Bottom = -3
        SkinPaddingEdges13.Top = -3
        Me.CommandBarGalleryDropDown30.Gallery.ItemImagePadding = SkinPaddingEdges13
        SkinPaddingEdges14.Bottom = -3
        SkinPaddingEdges14.Top = -3
        Me.CommandBarGalleryDropDown30.Gallery.ItemTextPadding = SkinPaddingEdges14
        Me.CommandBarGalleryDropDown30.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown30.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown30.Gallery.ShowItemText = True
        Me.CommandBarGalleryDropDown30.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Show
        Me.CommandBarGalleryDropDown30.Manager = Nothing
        Me.CommandBarGalleryDropDown30.Name = "CommandBarGalleryDropDown30"
        '
        'CommandBarGalleryDropDown19
        '
        Me.CommandBarGalleryDropDown19.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown19.Gallery.ColumnCount = 2
        ChartControlCommandGalleryItemGroup2DPie1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem1, CreateDoughnutChartItem1})
        ChartControlCommandGalleryItemGroup3DPie1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem1, CreateDoughnut3DChartItem1})
        Me.CommandBarGalleryDropDown19.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DPie1, ChartControlCommandGalleryItemGroup3DPie1})
        Me.CommandBarGalleryDropDown19.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown19.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown19.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Show
        Me.CommandBarGalleryDropDown19.Manager = Nothing
        Me.CommandBarGalleryDropDown19.Name = "CommandBarGalleryDropDown19"
        '
        'CommandBarGalleryDropDown31
        '
        Me.CommandBarGalleryDropDown31.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown31.Gallery.ColumnCount = 7
        Me.CommandBarGalleryDropDown31.Gallery.ImageSize = New System.Drawing.Size(80, 50)
        Me.CommandBarGalleryDropDown31.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown31.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown31.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Show
        Me.CommandBarGalleryDropDown31.Manager = Nothing
        Me.CommandBarGalleryDropDown31.Name = "CommandBarGalleryDropDown31"
        '
        'CommandBarGalleryDropDown26
        '
        Me.CommandBarGalleryDropDown26.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown26.Gallery.ColumnCount = 2
        '
        'CreatePieChartItem
        '
        CreatePieChartItem.Caption = "Tarta"
        '
        'CreateDoughnutChartItem
        '
        CreateDoughnutChartItem.Caption = "Donut"
        CreateDoughnutChartItem.Description = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, per" & _
    "o permite múltiples series."
        CreateDoughnutChartItem.Hint = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, per" & _
    "o permite múltiples series."
        ChartControlCommandGalleryItemGroup2DPie.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem, CreateDoughnutChartItem})
        '
        'CreatePie3DChartItem
        '
        CreatePie3DChartItem.Caption = "Tarta en 3D"
        CreatePie3DChartItem.Description = "Mostrar la contribución de cada punto sobre un total."
        CreatePie3DChartItem.Hint = "Mostrar la contribución de cada punto sobre un total."
        '
        'CreateDoughnut3DChartItem
        '
        CreateDoughnut3DChartItem.Caption = "Donut en 3D"
        CreateDoughnut3DChartItem.Description = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el form" & _
    "ato de tarta, pero con un agujero en medio."
        CreateDoughnut3DChartItem.Hint = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el form" & _
    "ato de tarta, pero con un agujero en medio."
        ChartControlCommandGalleryItemGroup3DPie.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem, CreateDoughnut3DChartItem})
        Me.CommandBarGalleryDropDown26.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DPie, ChartControlCommandGalleryItemGroup3DPie})
        Me.CommandBarGalleryDropDown26.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown26.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown26.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Show
        Me.CommandBarGalleryDropDown26.Manager = Nothing
        Me.CommandBarGalleryDropDown26.Name = "CommandBarGalleryDropDown26"
        '
        'CommandBarGalleryDropDown18
        '
        Me.CommandBarGalleryDropDown18.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown18.Gallery.ColumnCount = 3
        ChartControlCommandGalleryItemGroup2DLine2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem2, CreateFullStackedLineChartItem2, CreateScatterLineChartItem2, CreateSplineChartItem2, CreateStackedLineChartItem2, CreateStepLineChartItem2})
        ChartControlCommandGalleryItemGroup3DLine2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem2, CreateFullStackedLine3DChartItem2, CreateSpline3DChartItem2, CreateStackedLine3DChartItem2, CreateStepLine3DChartItem2})
        Me.CommandBarGalleryDropDown18.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DLine2, ChartControlCommandGalleryItemGroup3DLine2})
        Me.CommandBarGalleryDropDown18.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown18.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown18.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Show
        Me.CommandBarGalleryDropDown18.Manager = Nothing
        Me.CommandBarGalleryDropDown18.Name = "CommandBarGalleryDropDown18"
        '
        'CreatePieChartItem2
        '
        CreatePieChartItem2.Caption = "Tarta"
        '
        'CreateDoughnutChartItem2
        '
        CreateDoughnutChartItem2.Caption = "Donut"
        CreateDoughnutChartItem2.Description = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, per" & _
    "o permite múltiples series."
        CreateDoughnutChartItem2.Hint = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, per" & _
    "o permite múltiples series."
        ChartControlCommandGalleryItemGroup2DPie2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem2, CreateDoughnutChartItem2})
        '
        'CreatePie3DChartItem2
        '
        CreatePie3DChartItem2.Caption = "Tarta en 3D"
        CreatePie3DChartItem2.Description = "Mostrar la contribución de cada punto sobre un total."
        CreatePie3DChartItem2.Hint = "Mostrar la contribución de cada punto sobre un total."
        '
        'CreateDoughnut3DChartItem2
        '
        CreateDoughnut3DChartItem2.Caption = "Donut en 3D"
        CreateDoughnut3DChartItem2.Description = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el form" & _
    "ato de tarta, pero con un agujero en medio."
        CreateDoughnut3DChartItem2.Hint = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el form" & _
    "ato de tarta, pero con un agujero en medio."
        ChartControlCommandGalleryItemGroup3DPie2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem2, CreateDoughnut3DChartItem2})
        Me.CommandBarGalleryDropDown3.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DPie2, ChartControlCommandGalleryItemGroup3DPie2})
        Me.CommandBarGalleryDropDown3.Manager = Nothing
        Me.CommandBarGalleryDropDown3.Name = "CommandBarGalleryDropDown3"
        '
        'CommandBarGalleryDropDown16
        '
        Me.CommandBarGalleryDropDown16.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown16.Gallery.ColumnCount = 7
        Me.CommandBarGalleryDropDown16.Gallery.ImageSize = New System.Drawing.Size(80, 50)
        Me.CommandBarGalleryDropDown16.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown16.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown16.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Show
        Me.CommandBarGalleryDropDown16.Manager = Nothing
        Me.CommandBarGalleryDropDown16.Name = "CommandBarGalleryDropDown16"

    End Sub

End Class
