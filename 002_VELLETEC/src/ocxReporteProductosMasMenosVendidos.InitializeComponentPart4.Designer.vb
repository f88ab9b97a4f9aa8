Partial Class ocxReporteProductosMasMenosVendidos
Inherits DevExpress.XtraEditors.XtraUserControl

'NOTE: The following procedure is required by the Windows Form Designer
'It can be modified using the Windows Form Designer.  
'Do not modify it using the code editor.
<System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart4()
Dim ChartControlCommandGalleryItemGroup2DColumn2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn()
Dim CreateBarChartItem4 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem()
Dim CreateFullStackedBarChartItem3 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem()
Dim CreateSideBySideFullStackedBarChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem()
Dim CreateSideBySideStackedBarChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem()
Dim CreateStackedBarChartItem4 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem()
Dim ChartControlCommandGalleryItemGroup3DColumn2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn()
Dim CreateBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem()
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
Dim ChartControlCommandGalleryItemGroupPoint2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
Dim CreatePointChartItem2 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
Dim CreateBubbleChartItem2 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
Dim ChartControlCommandGalleryItemGroupFunnel2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
Dim CreateFunnelChartItem2 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
Dim CreateFunnel3DChartItem2 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
Dim ChartControlCommandGalleryItemGroupFinancial2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
Dim CreateStockChartItem2 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
Dim CreateCandleStickChartItem2 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
Dim ChartControlCommandGalleryItemGroupRadar2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
Dim CreateRadarPointChartItem2 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
Dim CreateRadarLineChartItem2 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
Dim CreateRadarAreaChartItem2 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
Dim ChartControlCommandGalleryItemGroupPolar2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
Dim CreatePolarPointChartItem2 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
Dim CreatePolarLineChartItem2 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
Dim CreatePolarAreaChartItem2 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
Dim ChartControlCommandGalleryItemGroupRange2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
Dim CreateRangeBarChartItem2 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
Dim CreateSideBySideRangeBarChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
Dim CreateRangeAreaChartItem2 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
Dim CreateRangeArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
Dim ChartControlCommandGalleryItemGroupGantt2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
Dim CreateGanttChartItem2 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
Dim CreateSideBySideGanttChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
Dim ChartControlCommandGalleryItemGroup2DColumn3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn()
Dim CreateBarChartItem7 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem()
Dim CreateFullStackedBarChartItem4 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem()
Dim CreateSideBySideFullStackedBarChartItem3 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem()
Dim CreateSideBySideStackedBarChartItem3 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem()
Dim CreateStackedBarChartItem5 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem()
Dim ChartControlCommandGalleryItemGroup3DColumn3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn()
Dim CreateBar3DChartItem7 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem()
Dim CreateFullStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem()
Dim CreateManhattanBarChartItem3 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem()
Dim CreateSideBySideFullStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem()
Dim CreateSideBySideStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem()
Dim CreateStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem()
Dim ChartControlCommandGalleryItemGroupCylinderColumn3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn()
Dim CreateCylinderBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem()
Dim CreateCylinderFullStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem()
Dim CreateCylinderManhattanBarChartItem3 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem()
Dim CreateCylinderSideBySideFullStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem()
Dim CreateCylinderSideBySideStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem()
Dim CreateCylinderStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem()
Dim ChartControlCommandGalleryItemGroupConeColumn3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn()
Dim CreateConeBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem()
Dim CreateConeFullStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem()
Dim CreateConeManhattanBarChartItem3 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem()
Dim CreateConeSideBySideFullStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem()
Dim CreateConeSideBySideStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem()
Dim CreateConeStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem()
Dim ChartControlCommandGalleryItemGroupPyramidColumn3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn()
Dim CreatePyramidBar3DChartItem3 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem()
Dim CreatePyramidFullStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem()
Dim CreatePyramidManhattanBarChartItem3 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem()
Dim CreatePyramidSideBySideFullStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem()
Dim CreatePyramidSideBySideStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem()
Dim CreatePyramidStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem()

'
'CreateBarChartItem4
'
CreateBarChartItem4.Caption = "Columnas Agrupadas"
'
'CreateFullStackedBarChartItem3
'
CreateFullStackedBarChartItem3.Caption = "Columnas Apiladas 100%"
CreateFullStackedBarChartItem3.Description = "Compara el porcentaje que cada valor aporta al total a través de las categorías u" & _
    "sando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea p" & _
    "ara resaltar la proporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
CreateFullStackedBarChartItem3.Hint = "Compara el porcentaje que cada valor aporta al total a través de las categorías u" & _
    "sando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea p" & _
    "ara resaltar la proporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
'
'CreateSideBySideFullStackedBarChartItem2
'
CreateSideBySideFullStackedBarChartItem2.Caption = "Columnas Apiladas y Agrupadas 100%"
CreateSideBySideFullStackedBarChartItem2.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, " & _
    "para poder apilar las columnas y agruparlas en el mismo eje."
CreateSideBySideFullStackedBarChartItem2.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, " & _
    "para poder apilar las columnas y agruparlas en el mismo eje."
'
'CreateSideBySideStackedBarChartItem2
'
CreateSideBySideStackedBarChartItem2.Caption = "Columnas Apiladas Agrupadas"
CreateSideBySideStackedBarChartItem2.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, " & _
    "para poder apilar las columnas y agruparlas en el mismo eje."
CreateSideBySideStackedBarChartItem2.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, " & _
    "para poder apilar las columnas y agruparlas en el mismo eje."
'
'CreateStackedBarChartItem4
'
CreateStackedBarChartItem4.Caption = "Columnas Apiladas"
CreateStackedBarChartItem4.Description = "Comparar la contribución de cada valor a través de todas las categorías usando re" & _
    "ctángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado p" & _
    "ara resaltar el total de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
CreateStackedBarChartItem4.Hint = "Comparar la contribución de cada valor a través de todas las categorías usando re" & _
    "ctángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado p" & _
    "ara resaltar el total de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
'
'ChartControlCommandGalleryItemGroup2DColumn2
'
ChartControlCommandGalleryItemGroup2DColumn2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem4, CreateFullStackedBarChartItem3, CreateSideBySideFullStackedBarChartItem2, CreateSideBySideStackedBarChartItem2, CreateStackedBarChartItem4})
'
'CreateBar3DChartItem4
'
CreateBar3DChartItem4.Caption = "Columnas Agrupadas 3D"
CreateBar3DChartItem4.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de" & _
    " columnas agrupadas en 3D."
CreateBar3DChartItem4.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de" & _
    " columnas agrupadas en 3D."
'
'CreateFullStackedBar3DChartItem2
'
CreateFullStackedBar3DChartItem2.Caption = "Columnas Apiladas  3D 100%"
CreateFullStackedBar3DChartItem2.Description = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar c" & _
    "on el formato de columnas apiladas en 3D."
CreateFullStackedBar3DChartItem2.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar c" & _
    "on el formato de columnas apiladas en 3D."
'
'CreateManhattanBarChartItem2
'
CreateManhattanBarChartItem2.Caption = "Columnas 3D"
CreateManhattanBarChartItem2.Description = "Compara los valores a través de todas las categorías y a través de las series en " & _
    "los tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando l" & _
    "as categoría y las series tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
CreateManhattanBarChartItem2.Hint = "Compara los valores a través de todas las categorías y a través de las series en " & _
    "los tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando l" & _
    "as categoría y las series tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
'
'CreateSideBySideFullStackedBar3DChartItem2
'
CreateSideBySideFullStackedBar3DChartItem2.Caption = "Columnas Apiladas y Agrupadas 100% en 3D"
CreateSideBySideFullStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, " & _
    "para poder apilar las columnas y agruparlas en el mismo eje."
CreateSideBySideFullStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, " & _
    "para poder apilar las columnas y agruparlas en el mismo eje."
'
'CreateSideBySideStackedBar3DChartItem2
'
CreateSideBySideStackedBar3DChartItem2.Caption = "Columnas Apiladas Agrupadas en 3D"
CreateSideBySideStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, " & _
    "para poder apilar las columnas y agruparlas en el mismo eje."
CreateSideBySideStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, " & _
    "para poder apilar las columnas y agruparlas en el mismo eje."
'
'CreateStackedBar3DChartItem2
'
CreateStackedBar3DChartItem2.Caption = "Columnas Apiladas en 3D"
CreateStackedBar3DChartItem2.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar " & _
    "con el formato de columnas apiladas en 3D."
CreateStackedBar3DChartItem2.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar " & _
    "con el formato de columnas apiladas en 3D."
'
'ChartControlCommandGalleryItemGroup3DColumn2
'
ChartControlCommandGalleryItemGroup3DColumn2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem4, CreateFullStackedBar3DChartItem2, CreateManhattanBarChartItem2, CreateSideBySideFullStackedBar3DChartItem2, CreateSideBySideStackedBar3DChartItem2, CreateStackedBar3DChartItem2})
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
CreateCylinderManhattanBarChartItem2.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de" & _
    " cilindros con 3 ejes."
CreateCylinderManhattanBarChartItem2.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de" & _
    " cilindros con 3 ejes."
'
'CreateCylinderSideBySideFullStackedBar3DChartItem2
'
CreateCylinderSideBySideFullStackedBar3DChartItem2.Caption = "Cilindros Apilados y Agrupados 100%"
CreateCylinderSideBySideFullStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _
    " para poder apilar los cilindros y agruparlos en el mismo eje."
CreateCylinderSideBySideFullStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _
    " para poder apilar los cilindros y agruparlos en el mismo eje."
'
'CreateCylinderSideBySideStackedBar3DChartItem2
'
CreateCylinderSideBySideStackedBar3DChartItem2.Caption = "Cilindros Apilados y Agrupados"
CreateCylinderSideBySideStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _
    " para poder apilar los cilindros y agruparlos en el mismo eje."
CreateCylinderSideBySideStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _
    " para poder apilar los cilindros y agruparlos en el mismo eje."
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
'CommandBarGalleryDropDown9
'
Me.CommandBarGalleryDropDown9.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DColumn2, ChartControlCommandGalleryItemGroup3DColumn2, ChartControlCommandGalleryItemGroupCylinderColumn2, ChartControlCommandGalleryItemGroupConeColumn2, ChartControlCommandGalleryItemGroupPyramidColumn2})
Me.CommandBarGalleryDropDown9.Gallery.ImageSize = New System.Drawing.Size(32, 32)
Me.CommandBarGalleryDropDown9.Gallery.RowCount = 10
Me.CommandBarGalleryDropDown9.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
Me.CommandBarGalleryDropDown9.Manager = Nothing
Me.CommandBarGalleryDropDown9.Name = "CommandBarGalleryDropDown9"
Me.CommandBarGalleryDropDown14.Gallery.AllowFilter = False
Me.CommandBarGalleryDropDown14.Gallery.ColumnCount = 4
'
'CreatePointChartItem2
'
CreatePointChartItem2.Caption = "Puntos"
CreatePointChartItem2.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
CreatePointChartItem2.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
'
'CreateBubbleChartItem2
'
CreateBubbleChartItem2.Caption = "Burbuja"
CreateBubbleChartItem2.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en l" & _
    "ugar de dos. El tercer valor indica el valor del marcador de burbuja."
CreateBubbleChartItem2.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en l" & _
    "ugar de dos. El tercer valor indica el valor del marcador de burbuja."
'
'ChartControlCommandGalleryItemGroupPoint2
'
ChartControlCommandGalleryItemGroupPoint2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem2, CreateBubbleChartItem2})
'
'CreateFunnelChartItem2
'
CreateFunnelChartItem2.Caption = "Embudo"
'
'CreateFunnel3DChartItem2
'
CreateFunnel3DChartItem2.Caption = "Embudo 3D"
'
'ChartControlCommandGalleryItemGroupFunnel2
'
ChartControlCommandGalleryItemGroupFunnel2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem2, CreateFunnel3DChartItem2})
'
'CreateStockChartItem2
'
CreateStockChartItem2.Caption = "Stock"
'
'CreateCandleStickChartItem2
'
CreateCandleStickChartItem2.Caption = "Vela"
'
'ChartControlCommandGalleryItemGroupFinancial2
'
ChartControlCommandGalleryItemGroupFinancial2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem2, CreateCandleStickChartItem2})
'
'CreateRadarPointChartItem2
'
CreateRadarPointChartItem2.Caption = "Punto Radar"
CreateRadarPointChartItem2.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una re" & _
    "jilla circular que contiene múltiples ejes donde se trazaran sus datos."
CreateRadarPointChartItem2.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una re" & _
    "jilla circular que contiene múltiples ejes donde se trazaran sus datos."
'
'CreateRadarLineChartItem2
'
CreateRadarLineChartItem2.Caption = "Línea Radar"
CreateRadarLineChartItem2.Description = "Muestra tendencias para varias series y compara sus valores para los mismos punto" & _
    "s de argumentos en una rejilla circular que contiene múltiples ejes donde se tra" & _
    "zaran sus datos."
CreateRadarLineChartItem2.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos punto" & _
    "s de argumentos en una rejilla circular que contiene múltiples ejes donde se tra" & _
    "zaran sus datos."
'
'CreateRadarAreaChartItem2
'
CreateRadarAreaChartItem2.Caption = "Área Radar"
CreateRadarAreaChartItem2.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt" & _
    "iples ejes, a través de los cuales se tramará los puntos."
CreateRadarAreaChartItem2.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt" & _
    "iples ejes, a través de los cuales se tramará los puntos."
'
'ChartControlCommandGalleryItemGroupRadar2
'
ChartControlCommandGalleryItemGroupRadar2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem2, CreateRadarLineChartItem2, CreateRadarAreaChartItem2})
'
'CreatePolarPointChartItem2
'
CreatePolarPointChartItem2.Caption = "Punto Polar"
CreatePolarPointChartItem2.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los " & _
    "ángulos."
CreatePolarPointChartItem2.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los " & _
    "ángulos."
'
'CreatePolarLineChartItem2
'
CreatePolarLineChartItem2.Caption = "Línea Polar"
CreatePolarLineChartItem2.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos punto" & _
    "s de argumentos en un gráfico circular basándose en los ángulos."
CreatePolarLineChartItem2.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos punto" & _
    "s de argumentos en un gráfico circular basándose en los ángulos."
'
'CreatePolarAreaChartItem2
'
CreatePolarAreaChartItem2.Caption = "Área Polar"
CreatePolarAreaChartItem2.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
CreatePolarAreaChartItem2.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
'
'ChartControlCommandGalleryItemGroupPolar2
'
ChartControlCommandGalleryItemGroupPolar2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem2, CreatePolarLineChartItem2, CreatePolarAreaChartItem2})
'
'CreateRangeBarChartItem2
'
CreateRangeBarChartItem2.Caption = "Rango de Columnas"
CreateRangeBarChartItem2.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _
    "resenta un rango de datos para cada valor de argumento."
CreateRangeBarChartItem2.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _
    "resenta un rango de datos para cada valor de argumento."
'
'CreateSideBySideRangeBarChartItem2
'
CreateSideBySideRangeBarChartItem2.Caption = "Columnas Agrupadas por Rango"
CreateSideBySideRangeBarChartItem2.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Ca" & _
    "da columna representa un rango de datos con dos valores cada uno."
CreateSideBySideRangeBarChartItem2.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Ca" & _
    "da columna representa un rango de datos con dos valores cada uno."
'
'CreateRangeAreaChartItem2
'
CreateRangeAreaChartItem2.Caption = "Área de Rango"
'
'CreateRangeArea3DChartItem2
'
CreateRangeArea3DChartItem2.Caption = "Área de Rango en 3D"
'
'ChartControlCommandGalleryItemGroupRange2
'
ChartControlCommandGalleryItemGroupRange2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem2, CreateSideBySideRangeBarChartItem2, CreateRangeAreaChartItem2, CreateRangeArea3DChartItem2})
'
'CreateGanttChartItem2
'
CreateGanttChartItem2.Caption = "Gantt"
CreateGanttChartItem2.Description = "Trazar distintas actividades durante el mismo periodo."
CreateGanttChartItem2.Hint = "Trazar distintas actividades durante el mismo periodo."
'
'CreateSideBySideGanttChartItem2
'
CreateSideBySideGanttChartItem2.Caption = "Gantt Agrupado"
'
'ChartControlCommandGalleryItemGroupGantt2
'
ChartControlCommandGalleryItemGroupGantt2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem2, CreateSideBySideGanttChartItem2})
'
'CommandBarGalleryDropDown14
'
Me.CommandBarGalleryDropDown14.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint2, ChartControlCommandGalleryItemGroupFunnel2, ChartControlCommandGalleryItemGroupFinancial2, ChartControlCommandGalleryItemGroupRadar2, ChartControlCommandGalleryItemGroupPolar2, ChartControlCommandGalleryItemGroupRange2, ChartControlCommandGalleryItemGroupGantt2})
Me.CommandBarGalleryDropDown14.Gallery.ImageSize = New System.Drawing.Size(32, 32)
Me.CommandBarGalleryDropDown14.Gallery.RowCount = 7
Me.CommandBarGalleryDropDown14.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
Me.CommandBarGalleryDropDown14.Manager = Nothing
Me.CommandBarGalleryDropDown14.Name = "CommandBarGalleryDropDown14"
'
'CreateBarChartItem7
'
CreateBarChartItem7.Caption = "Columnas Agrupadas"
'
'CreateFullStackedBarChartItem4
'
CreateFullStackedBarChartItem4.Caption = "Columnas Apiladas 100%"
CreateFullStackedBarChartItem4.Description = "Compara el porcentaje que cada valor aporta al total a través de las categorías u" & _
    "sando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea p" & _
    "ara resaltar la proporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
CreateFullStackedBarChartItem4.Hint = "Compara el porcentaje que cada valor aporta al total a través de las categorías u" & _
    "sando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea p" & _
    "ara resaltar la proporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
'
'CreateSideBySideFullStackedBarChartItem3
'
CreateSideBySideFullStackedBarChartItem3.Caption = "Columnas Apiladas y Agrupadas 100%"
CreateSideBySideFullStackedBarChartItem3.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, " & _
    "para poder apilar las columnas y agruparlas en el mismo eje."
CreateSideBySideFullStackedBarChartItem3.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, " & _
    "para poder apilar las columnas y agruparlas en el mismo eje."
'
'CreateSideBySideStackedBarChartItem3
'
CreateSideBySideStackedBarChartItem3.Caption = "Columnas Apiladas Agrupadas"
CreateSideBySideStackedBarChartItem3.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, " & _
    "para poder apilar las columnas y agruparlas en el mismo eje."
CreateSideBySideStackedBarChartItem3.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, " & _
    "para poder apilar las columnas y agruparlas en el mismo eje."
'
'CreateStackedBarChartItem5
'
CreateStackedBarChartItem5.Caption = "Columnas Apiladas"
CreateStackedBarChartItem5.Description = "Comparar la contribución de cada valor a través de todas las categorías usando re" & _
    "ctángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado p" & _
    "ara resaltar el total de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
CreateStackedBarChartItem5.Hint = "Comparar la contribución de cada valor a través de todas las categorías usando re" & _
    "ctángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado p" & _
    "ara resaltar el total de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
'
'ChartControlCommandGalleryItemGroup2DColumn3
'
ChartControlCommandGalleryItemGroup2DColumn3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem7, CreateFullStackedBarChartItem4, CreateSideBySideFullStackedBarChartItem3, CreateSideBySideStackedBarChartItem3, CreateStackedBarChartItem5})
'
'CreateBar3DChartItem7
'
CreateBar3DChartItem7.Caption = "Columnas Agrupadas 3D"
CreateBar3DChartItem7.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de" & _
    " columnas agrupadas en 3D."
CreateBar3DChartItem7.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de" & _
    " columnas agrupadas en 3D."
'
'CreateFullStackedBar3DChartItem3
'
CreateFullStackedBar3DChartItem3.Caption = "Columnas Apiladas  3D 100%"
CreateFullStackedBar3DChartItem3.Description = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar c" & _
    "on el formato de columnas apiladas en 3D."
CreateFullStackedBar3DChartItem3.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar c" & _
    "on el formato de columnas apiladas en 3D."
'
'CreateManhattanBarChartItem3
'
CreateManhattanBarChartItem3.Caption = "Columnas 3D"
CreateManhattanBarChartItem3.Description = "Compara los valores a través de todas las categorías y a través de las series en " & _
    "los tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando l" & _
    "as categoría y las series tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
CreateManhattanBarChartItem3.Hint = "Compara los valores a través de todas las categorías y a través de las series en " & _
    "los tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando l" & _
    "as categoría y las series tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
'
'CreateSideBySideFullStackedBar3DChartItem3
'
CreateSideBySideFullStackedBar3DChartItem3.Caption = "Columnas Apiladas y Agrupadas 100% en 3D"
CreateSideBySideFullStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, " & _
    "para poder apilar las columnas y agruparlas en el mismo eje."
CreateSideBySideFullStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, " & _
    "para poder apilar las columnas y agruparlas en el mismo eje."
'
'CreateSideBySideStackedBar3DChartItem3
'
CreateSideBySideStackedBar3DChartItem3.Caption = "Columnas Apiladas Agrupadas en 3D"
CreateSideBySideStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, " & _
    "para poder apilar las columnas y agruparlas en el mismo eje."
CreateSideBySideStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, " & _
    "para poder apilar las columnas y agruparlas en el mismo eje."
'
'CreateStackedBar3DChartItem3
'
CreateStackedBar3DChartItem3.Caption = "Columnas Apiladas en 3D"
CreateStackedBar3DChartItem3.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar " & _
    "con el formato de columnas apiladas en 3D."
CreateStackedBar3DChartItem3.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar " & _
    "con el formato de columnas apiladas en 3D."
'
'ChartControlCommandGalleryItemGroup3DColumn3
'
ChartControlCommandGalleryItemGroup3DColumn3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem7, CreateFullStackedBar3DChartItem3, CreateManhattanBarChartItem3, CreateSideBySideFullStackedBar3DChartItem3, CreateSideBySideStackedBar3DChartItem3, CreateStackedBar3DChartItem3})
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
CreateCylinderManhattanBarChartItem3.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de" & _
    " cilindros con 3 ejes."
CreateCylinderManhattanBarChartItem3.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de" & _
    " cilindros con 3 ejes."
'
'CreateCylinderSideBySideFullStackedBar3DChartItem3
'
CreateCylinderSideBySideFullStackedBar3DChartItem3.Caption = "Cilindros Apilados y Agrupados 100%"
CreateCylinderSideBySideFullStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _
    " para poder apilar los cilindros y agruparlos en el mismo eje."
CreateCylinderSideBySideFullStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _
    " para poder apilar los cilindros y agruparlos en el mismo eje."
'
'CreateCylinderSideBySideStackedBar3DChartItem3
'
CreateCylinderSideBySideStackedBar3DChartItem3.Caption = "Cilindros Apilados y Agrupados"
CreateCylinderSideBySideStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _
    " para poder apilar los cilindros y agruparlos en el mismo eje."
CreateCylinderSideBySideStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _
    " para poder apilar los cilindros y agruparlos en el mismo eje."
'
'CreateCylinderStackedBar3DChartItem3
'
CreateCylinderStackedBar3DChartItem3.Caption = "Cilindros Apilados"
CreateCylinderStackedBar3DChartItem3.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
CreateCylinderStackedBar3DChartItem3.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
'
'ChartControlCommandGalleryItemGroupCylinderColumn3
'
ChartControlCommandGalleryItemGroupCylinderColumn3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem3, CreateCylinderFullStackedBar3DChartItem3, CreateCylinderManhattanBarChartItem3, CreateCylinderSideBySideFullStackedBar3DChartItem3, CreateCylinderSideBySideStackedBar3DChartItem3, CreateCylinderStackedBar3DChartItem3})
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
CreateConeManhattanBarChartItem3.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
    "conos con 3 ejes."
CreateConeManhattanBarChartItem3.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
    "conos con 3 ejes."
'
'CreateConeSideBySideFullStackedBar3DChartItem3
'
CreateConeSideBySideFullStackedBar3DChartItem3.Caption = "Conos Apilados y Agrupados 100%"
CreateConeSideBySideFullStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
CreateConeSideBySideFullStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
'
'CreateConeSideBySideStackedBar3DChartItem3
'
CreateConeSideBySideStackedBar3DChartItem3.Caption = "Conos Apilados y Agrupados"
CreateConeSideBySideStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
CreateConeSideBySideStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
    "der apilar los conos y agruparlos en el mismo eje."
'
'CreateConeStackedBar3DChartItem3
'
CreateConeStackedBar3DChartItem3.Caption = "Conos Apilados"
CreateConeStackedBar3DChartItem3.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
CreateConeStackedBar3DChartItem3.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
'
'ChartControlCommandGalleryItemGroupConeColumn3
'
ChartControlCommandGalleryItemGroupConeColumn3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem3, CreateConeFullStackedBar3DChartItem3, CreateConeManhattanBarChartItem3, CreateConeSideBySideFullStackedBar3DChartItem3, CreateConeSideBySideStackedBar3DChartItem3, CreateConeStackedBar3DChartItem3})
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
CreatePyramidManhattanBarChartItem3.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
    "pirámides con 3 ejes."
CreatePyramidManhattanBarChartItem3.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
    "pirámides con 3 ejes."
'
'CreatePyramidSideBySideFullStackedBar3DChartItem3
'
CreatePyramidSideBySideFullStackedBar3DChartItem3.Caption = "Pirámides Apilados y Agrupados 100%"
CreatePyramidSideBySideFullStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
CreatePyramidSideBySideFullStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
'
'CreatePyramidSideBySideStackedBar3DChartItem3
'
CreatePyramidSideBySideStackedBar3DChartItem3.Caption = "Pirámides Apilados y Agrupados"
CreatePyramidSideBySideStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
CreatePyramidSideBySideStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
'
'CreatePyramidStackedBar3DChartItem3
'
CreatePyramidStackedBar3DChartItem3.Caption = "Pirámide Apilada"
CreatePyramidStackedBar3DChartItem3.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
CreatePyramidStackedBar3DChartItem3.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
'
'ChartControlCommandGalleryItemGroupPyramidColumn3
'
ChartControlCommandGalleryItemGroupPyramidColumn3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem3, CreatePyramidFullStackedBar3DChartItem3, CreatePyramidManhattanBarChartItem3, CreatePyramidSideBySideFullStackedBar3DChartItem3, CreatePyramidSideBySideStackedBar3DChartItem3, CreatePyramidStackedBar3DChartItem3})
'
'CommandBarGalleryDropDown1
'
Me.CommandBarGalleryDropDown1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DColumn3, ChartControlCommandGalleryItemGroup3DColumn3, ChartControlCommandGalleryItemGroupCylinderColumn3, ChartControlCommandGalleryItemGroupConeColumn3, ChartControlCommandGalleryItemGroupPyramidColumn3})
Me.CommandBarGalleryDropDown1.Manager = Nothing
Me.CommandBarGalleryDropDown1.Name = "CommandBarGalleryDropDown1"
End Sub
End Class
