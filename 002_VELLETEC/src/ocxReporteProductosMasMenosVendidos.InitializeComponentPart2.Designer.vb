Partial Class ocxReporteProductosMasMenosVendidos
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim GalleryItemGroupBarChart2DMN As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn
        Dim CreateMN_BarChartSMN As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem
        Dim CreateMN_FullStackedBarChartSMN As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem
        Dim CreateMN_SideBySideFullStackedBarChartSMN As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem
        Dim CreateMN_SideBySideStackedBarChartSMN As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem
        Dim CreateMN_StackedBarChartSMN As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem
        Dim GalleryItemGroupBar3DChartMN As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn
        Dim CreateMN_Bar3DChartSMN As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem
        Dim CreateMN_FullStackedBar3DChartSMN As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem
        Dim CreateMN_ManhattanBarChartSMN As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem
        Dim CreateMN_SideBySideFullStackedBar3DChartSMN As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem
        Dim CreateMN_SideBySideStackedBar3DChartSMN As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem
        Dim CreateMN_StackedBar3DChartSMN As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem
        Dim GalleryItemGroupCylinderChartMN As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn
        Dim CreateMN_CylinderBar3DChartSMN As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem
        Dim CreateMN_CylinderFullStackedBar3DChartSMN As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem
        Dim CreateMN_CylinderManhattanBarChartSMN As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem
        Dim CreateMN_CylinderSideBySideFullStackedBar3DChartSMN As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem
        Dim CreateMN_CylinderSideBySideStackedBar3DChartSMN As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem
        Dim CreateMN_CylinderStackedBar3DChartSMN As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem
        Dim GalleryItemGroupConeChartMN As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn
        Dim CreateMN_ConeBar3DChartSMN As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem
        Dim CreateMN_ConeFullStackedBar3DChartSMN As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem
        Dim CreateMN_ConeManhattanBarChartSMN As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem
        Dim CreateMN_ConeSideBySideFullStackedBar3DChartSMN As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem
        Dim CreateMN_ConeSideBySideStackedBar3DChartSMN As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem
        Dim CreateMN_ConeStackedBar3DChartSMN As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem
        Dim GalleryItemGroupPyramidChartMN As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn
        Dim CreateMN_PyramidBar3DChartSMN As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem
        Dim CreateMN_PyramidFullStackedBar3DChartSMN As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem
        Dim CreateMN_PyramidManhattanBarChartSMN As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem
        Dim CreateMN_PyramidSideBySideFullStackedBar3DChartSMN As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem
        Dim CreateMN_PyramidSideBySideStackedBar3DChartSMN As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem
        Dim CreateMN_PyramidStackedBar3DChartSMN As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem
        Dim GalleryItemGroupPointMN As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine
        Dim CreateMN_LineChartSMN As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem
        Dim CreateMN_FullStackedLineChartSMN As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem
        Dim CreateMN_PointChartSMN As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem
        Dim CreateMN_SplineChartSMN As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem
        Dim CreateMN_StackedLineChartSMN As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem
        Dim CreateMN_StepLineChartSMN As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem
        Dim GalleryItemGroupLine3DMN As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine
        Dim CreateMN_Line3DChartSMN As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem
        Dim CreateMN_FullStackedLine3DChartSMN As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem
        Dim CreateMN_Spline3DChartSMN As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem
        Dim CreateMN_StackedLine3DChartSMN As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem
        Dim CreateMN_StepLine3DChartSMN As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem
        Dim GalleryItemGroupSideBarMN As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine
        Dim CreateMN_PointChartSMN1 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem
        Dim CreateMN_FullStackedLineChartSMN1 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem
        Dim CreateMN_LineChartSMN1 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem
        Dim CreateMN_SplineChartSMN1 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem
        Dim CreateMN_StackedLineChartSMN1 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem
        Dim CreateMN_StepLineChartSMN1 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem
        Dim GalleryItemGroupSideBar3DMN As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine
        Dim CreateMN_PointChartSMN2 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem
        Dim CreateMN_FullStackedLineChartSMN2 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem
        Dim CreateMN_LineChartSMN2 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem
        Dim CreateMN_SplineChartSMN2 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem
        Dim CreateMN_StepLineChartSMN2 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem
        Dim GalleryItemGroupFunnelChartMN As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar
        Dim CreateMN_RotatedBarChartSMN As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem
        Dim CreateMN_RotatedFullStackedBarChartSMN As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem
        Dim CreateMN_RotatedSideBySideFullStackedBarChartSMN As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem
        Dim CreateMN_RotatedSideBySideStackedBarChartSMN As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem
        Dim CreateMN_RotatedStackedBarChartSMN As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem
        Dim SkinPaddingEdges27 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges
        Dim SkinPaddingEdges28 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges
        Dim GalleryItemGroupPieBarMN As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie
        Dim CreateMN_PieChartSMN As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem
        Dim CreateMN_DoughnutChartSMN As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem
        Dim GalleryItemGroupPie3DMN As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie
        Dim CreateMN_Pie3DChartSMN As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem
        Dim CreateMN_Doughnut3DChartSMN As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem
        Dim GalleryItemGroupPieBar2MN As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie
        Dim CreateMN_PieChartSMN1 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem
        Dim CreateMN_DoughnutChartSMN1 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem
        Dim GalleryItemGroupPie3D2MN As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie
        Dim CreateMN_Pie3DChartSMN1 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem
        Dim CreateMN_Doughnut3DChartSMN1 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem
        CreateMN_BarChartSMN.Caption = "Columnas Agrupadas"
        CreateMN_FullStackedBarChartSMN.Caption = "Columnas Apiladas 100%"
        CreateMN_FullStackedBarChartSMN.Description = "Compara el porcentaje que cada valor aporta al total a través de las categorías us" & _
        "ando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la p" & _
        "roporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateMN_FullStackedBarChartSMN.Hint = "Compara el porcentaje que cada valor aporta al total a través de las categorías us" & _
        "ando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la p" & _
        "roporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateMN_SideBySideFullStackedBarChartSMN.Caption = "Columnas Apiladas y Agrupadas 100%"
        CreateMN_SideBySideFullStackedBarChartSMN.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
        "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateMN_SideBySideFullStackedBarChartSMN.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
        "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateMN_SideBySideStackedBarChartSMN.Caption = "Columnas Apiladas Agrupadas"
        CreateMN_SideBySideStackedBarChartSMN.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
        "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateMN_SideBySideStackedBarChartSMN.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
        "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateMN_StackedBarChartSMN.Caption = "Columnas Apiladas"
        CreateMN_StackedBarChartSMN.Description = "Comparar la contribución de cada valor a través de todas las categorías usando rect" & _
        "ángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de l" & _
        "as series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateMN_StackedBarChartSMN.Hint = "Comparar la contribución de cada valor a través de todas las categorías usando rect" & _
        "ángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de l" & _
        "as series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        GalleryItemGroupBarChart2DMN.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateMN_BarChartSMN, CreateMN_FullStackedBarChartSMN, CreateMN_SideBySideFullStackedBarChartSMN, CreateMN_SideBySideStackedBarChartSMN, CreateMN_StackedBarChartSMN})
        CreateMN_Bar3DChartSMN.Caption = "Columnas Agrupadas 3D"
        CreateMN_Bar3DChartSMN.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato d" & _
        "e columnas agrupadas en 3D."
        CreateMN_Bar3DChartSMN.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato d" & _
        "e columnas agrupadas en 3D."
        CreateMN_FullStackedBar3DChartSMN.Caption = "Columnas Apiladas  3D 100%"
        CreateMN_FullStackedBar3DChartSMN.Description = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con " & _
        "el formato de columnas apiladas en 3D."
        CreateMN_FullStackedBar3DChartSMN.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con " & _
        "el formato de columnas apiladas en 3D."
        CreateMN_ManhattanBarChartSMN.Caption = "Columnas 3D"
        CreateMN_ManhattanBarChartSMN.Description = "Compara los valores a través de todas las categorías y a través de las series en los t" & _
        "res ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las series t" & _
        "ienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateMN_ManhattanBarChartSMN.Hint = "Compara los valores a través de todas las categorías y a través de las series en los t" & _
        "res ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las series t" & _
        "ienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateMN_SideBySideFullStackedBar3DChartSMN.Caption = "Columnas Apiladas y Agrupadas 100% en 3D"
        CreateMN_SideBySideFullStackedBar3DChartSMN.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
        "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateMN_SideBySideFullStackedBar3DChartSMN.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
        "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateMN_SideBySideStackedBar3DChartSMN.Caption = "Columnas Apiladas Agrupadas en 3D"
        CreateMN_SideBySideStackedBar3DChartSMN.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
        "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateMN_SideBySideStackedBar3DChartSMN.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
        "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateMN_StackedBar3DChartSMN.Caption = "Columnas Apiladas en 3D"
        CreateMN_StackedBar3DChartSMN.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar c" & _
        "on el formato de columnas apiladas en 3D."
        CreateMN_StackedBar3DChartSMN.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar c" & _
        "on el formato de columnas apiladas en 3D."
        GalleryItemGroupBar3DChartMN.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateMN_Bar3DChartSMN, CreateMN_FullStackedBar3DChartSMN, CreateMN_ManhattanBarChartSMN, CreateMN_SideBySideFullStackedBar3DChartSMN, CreateMN_SideBySideStackedBar3DChartSMN, CreateMN_StackedBar3DChartSMN})
        CreateMN_CylinderBar3DChartSMN.Caption = "Cilindros Agrupados"
        CreateMN_CylinderBar3DChartSMN.Description = "Comparar valores a través de las categorías."
        CreateMN_CylinderBar3DChartSMN.Hint = "Comparar valores a través de las categorías."
        CreateMN_CylinderFullStackedBar3DChartSMN.Caption = "Cilindros Apilados 100%"
        CreateMN_CylinderFullStackedBar3DChartSMN.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateMN_CylinderFullStackedBar3DChartSMN.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateMN_CylinderManhattanBarChartSMN.Caption = "Cilindro 3D"
        CreateMN_CylinderManhattanBarChartSMN.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de ci" & _
        "lindros con 3 ejes."
        CreateMN_CylinderManhattanBarChartSMN.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de ci" & _
        "lindros con 3 ejes."
        CreateMN_CylinderSideBySideFullStackedBar3DChartSMN.Caption = "Cilindros Apilados y Agrupados 100%"
        CreateMN_CylinderSideBySideFullStackedBar3DChartSMN.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados" & _
        ", para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateMN_CylinderSideBySideFullStackedBar3DChartSMN.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados" & _
        ", para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateMN_CylinderSideBySideStackedBar3DChartSMN.Caption = "Cilindros Apilados y Agrupados"
        CreateMN_CylinderSideBySideStackedBar3DChartSMN.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados" & _
        ", para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateMN_CylinderSideBySideStackedBar3DChartSMN.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados" & _
        ", para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateMN_CylinderStackedBar3DChartSMN.Caption = "Cilindros Apilados"
        CreateMN_CylinderStackedBar3DChartSMN.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateMN_CylinderStackedBar3DChartSMN.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        GalleryItemGroupCylinderChartMN.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateMN_CylinderBar3DChartSMN, CreateMN_CylinderFullStackedBar3DChartSMN, CreateMN_CylinderManhattanBarChartSMN, CreateMN_CylinderSideBySideFullStackedBar3DChartSMN, CreateMN_CylinderSideBySideStackedBar3DChartSMN, CreateMN_CylinderStackedBar3DChartSMN})
        CreateMN_ConeBar3DChartSMN.Caption = "Conos Agrupados"
        CreateMN_ConeBar3DChartSMN.Description = "Comparar valores a través de las categorías."
        CreateMN_ConeBar3DChartSMN.Hint = "Comparar valores a través de las categorías."
        CreateMN_ConeFullStackedBar3DChartSMN.Caption = "Conos Apilados 100%"
        CreateMN_ConeFullStackedBar3DChartSMN.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateMN_ConeFullStackedBar3DChartSMN.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateMN_ConeManhattanBarChartSMN.Caption = "Cono 3D"
        CreateMN_ConeManhattanBarChartSMN.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de co" & _
        "nos con 3 ejes."
        CreateMN_ConeManhattanBarChartSMN.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de co" & _
        "nos con 3 ejes."
        CreateMN_ConeSideBySideFullStackedBar3DChartSMN.Caption = "Conos Apilados y Agrupados 100%"
        CreateMN_ConeSideBySideFullStackedBar3DChartSMN.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pod" & _
        "er apilar los conos y agruparlos en el mismo eje."
        CreateMN_ConeSideBySideFullStackedBar3DChartSMN.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pod" & _
        "er apilar los conos y agruparlos en el mismo eje."
        CreateMN_ConeSideBySideStackedBar3DChartSMN.Caption = "Conos Apilados y Agrupados"
        CreateMN_ConeSideBySideStackedBar3DChartSMN.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pod" & _
        "er apilar los conos y agruparlos en el mismo eje."
        CreateMN_ConeSideBySideStackedBar3DChartSMN.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pod" & _
        "er apilar los conos y agruparlos en el mismo eje."
        CreateMN_ConeStackedBar3DChartSMN.Caption = "Conos Apilados"
        CreateMN_ConeStackedBar3DChartSMN.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateMN_ConeStackedBar3DChartSMN.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        GalleryItemGroupConeChartMN.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateMN_ConeBar3DChartSMN, CreateMN_ConeFullStackedBar3DChartSMN, CreateMN_ConeManhattanBarChartSMN, CreateMN_ConeSideBySideFullStackedBar3DChartSMN, CreateMN_ConeSideBySideStackedBar3DChartSMN, CreateMN_ConeStackedBar3DChartSMN})
        CreateMN_PyramidBar3DChartSMN.Caption = "Pirámide Agrupado"
        CreateMN_PyramidBar3DChartSMN.Description = "Comparar valores a través de las categorías."
        CreateMN_PyramidBar3DChartSMN.Hint = "Comparar valores a través de las categorías."
        CreateMN_PyramidFullStackedBar3DChartSMN.Caption = "Pirámides Apilados 100%"
        CreateMN_PyramidFullStackedBar3DChartSMN.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateMN_PyramidFullStackedBar3DChartSMN.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateMN_PyramidManhattanBarChartSMN.Caption = "Pirámide en 3D"
        CreateMN_PyramidManhattanBarChartSMN.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de pi" & _
        "rámides con 3 ejes."
        CreateMN_PyramidManhattanBarChartSMN.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de pi" & _
        "rámides con 3 ejes."
        CreateMN_PyramidSideBySideFullStackedBar3DChartSMN.Caption = "Pirámides Apilados y Agrupados 100%"
        CreateMN_PyramidSideBySideFullStackedBar3DChartSMN.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
        " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreateMN_PyramidSideBySideFullStackedBar3DChartSMN.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
        " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreateMN_PyramidSideBySideStackedBar3DChartSMN.Caption = "Pirámides Apilados y Agrupados"
        CreateMN_PyramidSideBySideStackedBar3DChartSMN.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
        " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreateMN_PyramidSideBySideStackedBar3DChartSMN.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
        " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreateMN_PyramidStackedBar3DChartSMN.Caption = "Pirámide Apilada"
        CreateMN_PyramidStackedBar3DChartSMN.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateMN_PyramidStackedBar3DChartSMN.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        GalleryItemGroupPyramidChartMN.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateMN_PyramidBar3DChartSMN, CreateMN_PyramidFullStackedBar3DChartSMN, CreateMN_PyramidManhattanBarChartSMN, CreateMN_PyramidSideBySideFullStackedBar3DChartSMN, CreateMN_PyramidSideBySideStackedBar3DChartSMN, CreateMN_PyramidStackedBar3DChartSMN})
        Me.CommandBarGalleryDropDown24.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroupBarChart2DMN, GalleryItemGroupBar3DChartMN, GalleryItemGroupCylinderChartMN, GalleryItemGroupConeChartMN, GalleryItemGroupPyramidChartMN})
        Me.CommandBarGalleryDropDown24.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown24.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown24.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown24.Manager = Nothing
        Me.CommandBarGalleryDropDown24.Name = "CommandBarGalleryDropDown24"
        Me.CommandBarGalleryDropDown25.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown25.Gallery.ColumnCount = 3
        CreateMN_LineChartSMN.Caption = "Línea"
        CreateMN_LineChartSMN.Description = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas. " & _
        "Sirve para mostrar muchos puntos de datos cuando el orden carece de importancia." & _
        ""
        CreateMN_LineChartSMN.Hint = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas. " & _
        "Sirve para mostrar muchos puntos de datos cuando el orden carece de importancia." & _
        ""
        CreateMN_FullStackedLineChartSMN.Caption = "Líneas Apiladas 100%"
        CreateMN_FullStackedLineChartSMN.Description = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenadas." & _
        "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usando el gráfico de Área Apilada " & _
        "100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateMN_FullStackedLineChartSMN.Hint = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenadas." & _
        "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usando el gráfico de Área Apilada " & _
        "100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateMN_PointChartSMN.Caption = "Línea Dispersión"
        CreateMN_PointChartSMN.Description = "Representa puntos de una serie en el mismo orden que la colección."
        CreateMN_PointChartSMN.Hint = "Representa puntos de una serie en el mismo orden que la colección."
        CreateMN_SplineChartSMN.Caption = "Contorno"
        CreateMN_SplineChartSMN.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateMN_SplineChartSMN.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateMN_StackedLineChartSMN.Caption = "Líneas Apiladas"
        CreateMN_StackedLineChartSMN.Description = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por categ" & _
        "orías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería considerar el gráfico d" & _
        "e Área Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateMN_StackedLineChartSMN.Hint = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por categ" & _
        "orías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería considerar el gráfico d" & _
        "e Área Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateMN_StepLineChartSMN.Caption = "Línea Escalonada"
        CreateMN_StepLineChartSMN.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mism" & _
        "a serie"
        CreateMN_StepLineChartSMN.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mism" & _
        "a serie"
        GalleryItemGroupPointMN.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateMN_LineChartSMN, CreateMN_FullStackedLineChartSMN, CreateMN_PointChartSMN, CreateMN_SplineChartSMN, CreateMN_StackedLineChartSMN, CreateMN_StepLineChartSMN})
        CreateMN_Line3DChartSMN.Caption = "Líneas 3D"
        CreateMN_Line3DChartSMN.Description = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres ejes" & _
        "."
        CreateMN_Line3DChartSMN.Hint = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres ejes" & _
        "."
        CreateMN_FullStackedLine3DChartSMN.Caption = "Líneas Apiladas 3D 100%"
        CreateMN_FullStackedLine3DChartSMN.Description = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada s" & _
        "erie al total agregado para los argumentos específicos (por ejemplo porcentajes)."
        CreateMN_FullStackedLine3DChartSMN.Hint = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada s" & _
        "erie al total agregado para los argumentos específicos (por ejemplo porcentajes)."
        CreateMN_Spline3DChartSMN.Caption = "Contorno 3D"
        CreateMN_Spline3DChartSMN.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateMN_Spline3DChartSMN.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateMN_StackedLine3DChartSMN.Caption = "Líneas Apiladas en 3D"
        CreateMN_StackedLine3DChartSMN.Description = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente útil" & _
        " para comparar cuanto de cada series contribuye al total agregado para los argumen" & _
        "tos específicos."
        CreateMN_StackedLine3DChartSMN.Hint = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente útil" & _
        " para comparar cuanto de cada series contribuye al total agregado para los argumen" & _
        "tos específicos."
        CreateMN_StepLine3DChartSMN.Caption = "Línea de Escalones en 3D"
        CreateMN_StepLine3DChartSMN.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mism" & _
        "a serie"
        CreateMN_StepLine3DChartSMN.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mism" & _
        "a serie"
        GalleryItemGroupLine3DMN.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateMN_Line3DChartSMN, CreateMN_FullStackedLine3DChartSMN, CreateMN_Spline3DChartSMN, CreateMN_StackedLine3DChartSMN, CreateMN_StepLine3DChartSMN})
        Me.CommandBarGalleryDropDown25.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroupPointMN, GalleryItemGroupLine3DMN})
        Me.CommandBarGalleryDropDown25.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown25.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown25.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown25.Manager = Nothing
        Me.CommandBarGalleryDropDown25.Name = "CommandBarGalleryDropDown25"
        Me.CommandBarGalleryDropDown18.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown18.Gallery.ColumnCount = 3
        GalleryItemGroupSideBarMN.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateMN_PointChartSMN1, CreateMN_FullStackedLineChartSMN1, CreateMN_LineChartSMN1, CreateMN_SplineChartSMN1, CreateMN_StackedLineChartSMN1, CreateMN_StepLineChartSMN1})
        GalleryItemGroupSideBar3DMN.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateMN_PointChartSMN2, CreateMN_FullStackedLineChartSMN2, CreateMN_LineChartSMN2, CreateMN_SplineChartSMN2, CreateMN_StepLineChartSMN2})
        Me.CommandBarGalleryDropDown18.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroupSideBarMN, GalleryItemGroupSideBar3DMN})
        Me.CommandBarGalleryDropDown18.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown18.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown18.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown18.Manager = Nothing
        Me.CommandBarGalleryDropDown18.Name = "CommandBarGalleryDropDown18"
        Me.CommandBarGalleryDropDown27.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown27.Gallery.ColumnCount = 3
        CreateMN_RotatedBarChartSMN.Caption = "Barras"
        CreateMN_RotatedBarChartSMN.Description = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras son los mejor" & _
        "es gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateMN_RotatedBarChartSMN.Hint = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras son los mejor" & _
        "es gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateMN_RotatedFullStackedBarChartSMN.Caption = "Barras Apiladas al 100%"
        CreateMN_RotatedSideBySideFullStackedBarChartSMN.Caption = "Barras Apiladas y Agrupadas 100%"
        CreateMN_RotatedSideBySideFullStackedBarChartSMN.Description = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, " & _
        "para poder apilar las barras y agruparlas en el mismo eje."
        CreateMN_RotatedSideBySideFullStackedBarChartSMN.Hint = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, " & _
        "para poder apilar las barras y agruparlas en el mismo eje."
        CreateMN_RotatedSideBySideStackedBarChartSMN.Caption = "Barras Apiladas y Agrupadas"
        CreateMN_RotatedSideBySideStackedBarChartSMN.Description = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para " & _
        "poder apilar las barras y agruparlos en el mismo eje."
        CreateMN_RotatedSideBySideStackedBarChartSMN.Hint = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para " & _
        "poder apilar las barras y agruparlos en el mismo eje."
        CreateMN_RotatedStackedBarChartSMN.Caption = "Barras Apiladas"
        CreateMN_RotatedStackedBarChartSMN.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
        "n el formato de rectángulos horizontales."
        CreateMN_RotatedStackedBarChartSMN.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
        "n el formato de rectángulos horizontales."
        GalleryItemGroupFunnelChartMN.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateMN_RotatedBarChartSMN, CreateMN_RotatedFullStackedBarChartSMN, CreateMN_RotatedSideBySideFullStackedBarChartSMN, CreateMN_RotatedSideBySideStackedBarChartSMN, CreateMN_RotatedStackedBarChartSMN})
        Me.CommandBarGalleryDropDown27.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroupFunnelChartMN})
        Me.CommandBarGalleryDropDown27.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown27.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown27.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown27.Manager = Nothing
        Me.CommandBarGalleryDropDown27.Name = "CommandBarGalleryDropDown27"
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
        SkinPaddingEdges27.Bottom = -3
        SkinPaddingEdges27.Top = -3
        Me.CommandBarGalleryDropDown30.Gallery.ItemImagePadding = SkinPaddingEdges27
        SkinPaddingEdges28.Bottom = -3
        SkinPaddingEdges28.Top = -3
        Me.CommandBarGalleryDropDown30.Gallery.ItemTextPadding = SkinPaddingEdges28
        Me.CommandBarGalleryDropDown30.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown30.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown30.Gallery.ShowItemText = True
        Me.CommandBarGalleryDropDown30.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown30.Manager = Nothing
        Me.CommandBarGalleryDropDown30.Name = "CommandBarGalleryDropDown30"
        Me.CommandBarGalleryDropDown19.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown19.Gallery.ColumnCount = 2
        GalleryItemGroupPieBarMN.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateMN_PieChartSMN, CreateMN_DoughnutChartSMN})
        GalleryItemGroupPie3DMN.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateMN_Pie3DChartSMN, CreateMN_Doughnut3DChartSMN})
        Me.CommandBarGalleryDropDown19.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroupPieBarMN, GalleryItemGroupPie3DMN})
        Me.CommandBarGalleryDropDown19.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown19.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown19.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown19.Manager = Nothing
        Me.CommandBarGalleryDropDown19.Name = "CommandBarGalleryDropDown19"
        Me.CommandBarGalleryDropDown31.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown31.Gallery.ColumnCount = 7
        Me.CommandBarGalleryDropDown31.Gallery.ImageSize = New System.Drawing.Size(80, 50)
        Me.CommandBarGalleryDropDown31.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown31.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown31.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown31.Manager = Nothing
        Me.CommandBarGalleryDropDown31.Name = "CommandBarGalleryDropDown31"
        Me.CommandBarGalleryDropDown26.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown26.Gallery.ColumnCount = 2
        CreateMN_PieChartSMN1.Caption = "Tarta"
        CreateMN_DoughnutChartSMN1.Caption = "Donut"
        CreateMN_DoughnutChartSMN1.Description = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pe" & _
        "ro permite múltiples series."
        CreateMN_DoughnutChartSMN1.Hint = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pe" & _
        "ro permite múltiples series."
        GalleryItemGroupPieBar2MN.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateMN_PieChartSMN1, CreateMN_DoughnutChartSMN1})
        CreateMN_Pie3DChartSMN1.Caption = "Tarta en 3D"
        CreateMN_Pie3DChartSMN1.Description = "Mostrar la contribución de cada punto sobre un total."
        CreateMN_Pie3DChartSMN1.Hint = "Mostrar la contribución de cada punto sobre un total."
        CreateMN_Doughnut3DChartSMN1.Caption = "Donut en 3D"
        CreateMN_Doughnut3DChartSMN1.Description = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el formato" & _
        " de tarta, pero con un agujero en medio."
        CreateMN_Doughnut3DChartSMN1.Hint = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el formato" & _
        " de tarta, pero con un agujero en medio."
        GalleryItemGroupPie3D2MN.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateMN_Pie3DChartSMN1, CreateMN_Doughnut3DChartSMN1})
        Me.CommandBarGalleryDropDown26.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroupPieBar2MN, GalleryItemGroupPie3D2MN})
        Me.CommandBarGalleryDropDown26.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown26.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown26.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown26.Manager = Nothing
        Me.CommandBarGalleryDropDown26.Name = "CommandBarGalleryDropDown26"
    End Sub
End Class
