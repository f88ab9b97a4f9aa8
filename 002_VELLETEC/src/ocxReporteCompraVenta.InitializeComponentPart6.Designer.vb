Partial Class ocxReporteCompraVenta
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteCompraVenta))
        Dim ChartControlCommandGalleryItemGroupPoint1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem11 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem1 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroupFunnel1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem3 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem3 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroupFinancial1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem3 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem3 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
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
        Dim CreateSideBySideRangeBarChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem1 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupGantt1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem1 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem3 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        Dim ChartControlCommandGalleryItemGroup2DColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn()
        Dim CreateBarChartItem3 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem()
        Dim CreateFullStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem()
        Dim CreateSideBySideFullStackedBarChartItem4 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem()
        Dim CreateSideBySideStackedBarChartItem3 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem()
        Dim CreateStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup3DColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn()
        Dim CreateBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem()
        Dim CreateFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem()
        Dim CreateManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem()
        Dim CreateSideBySideFullStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem()
        Dim CreateSideBySideStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem()
        Dim CreateStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupCylinderColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn()
        Dim CreateCylinderBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem()
        Dim CreateCylinderFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem()
        Dim CreateCylinderManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem()
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem()
        Dim CreateCylinderSideBySideStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem()
        Dim CreateCylinderStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupConeColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn()
        Dim CreateConeBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem()
        Dim CreateConeFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem()
        Dim CreateConeManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem()
        Dim CreateConeSideBySideFullStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem()
        Dim CreateConeSideBySideStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem()
        Dim CreateConeStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupPyramidColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn()
        Dim CreatePyramidBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem()
        Dim CreatePyramidFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem()
        Dim CreatePyramidManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem()
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem()
        Dim CreatePyramidSideBySideStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem()
        Dim CreatePyramidStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DArea1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem1 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem1 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup3DArea1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim SkinPaddingEdges1 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim SkinPaddingEdges2 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim ChartControlCommandGalleryItemGroup2DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim CreatePieChartItem4 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim CreateDoughnutChartItem3 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim ChartControlCommandGalleryItemGroup3DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim CreatePie3DChartItem1 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim CreateDoughnut3DChartItem3 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        CType(Me.CommandBarGalleryDropDown22.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).RowCount = 7
        CType(Me.CommandBarGalleryDropDown22.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown22.Manager = Nothing
        Me.CommandBarGalleryDropDown22.Name = "CommandBarGalleryDropDown22"
        CreatePointChartItem11.Caption = "Puntos"
        CreatePointChartItem11.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem11.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreateBubbleChartItem1.Caption = "Burbuja"
        CreateBubbleChartItem1.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en " & _ 
            "lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem1.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en " & _ 
            "lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CType(ChartControlCommandGalleryItemGroupPoint1.Items, DevExpress.XtraBars.Ribbon.GalleryItemCollection).AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem11, CreateBubbleChartItem1})
        CreateFunnelChartItem3.Caption = "Embudo"
        CreateFunnelChartItem3.Description = resources.GetString("CreateFunnelChartItem4.Description")
        CreateFunnelChartItem3.Hint = resources.GetString("CreateFunnelChartItem4.Hint")
        CreateFunnel3DChartItem3.Caption = "Embudo 3D"
        CreateFunnel3DChartItem3.Description = resources.GetString("CreateFunnel3DChartItem4.Description")
        CreateFunnel3DChartItem3.Hint = resources.GetString("CreateFunnel3DChartItem4.Hint")
        CType(ChartControlCommandGalleryItemGroupFunnel1.Items, DevExpress.XtraBars.Ribbon.GalleryItemCollection).AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem3, CreateFunnel3DChartItem3})
        CreateStockChartItem3.Caption = "Stock"
        CreateStockChartItem3.Description = resources.GetString("CreateStockChartItem4.Description")
        CreateStockChartItem3.Hint = resources.GetString("CreateStockChartItem4.Hint")
        CreateCandleStickChartItem3.Caption = "Vela"
        CreateCandleStickChartItem3.Description = resources.GetString("CreateCandleStickChartItem4.Description")
        CreateCandleStickChartItem3.Hint = resources.GetString("CreateCandleStickChartItem4.Hint")
        CType(ChartControlCommandGalleryItemGroupFinancial1.Items, DevExpress.XtraBars.Ribbon.GalleryItemCollection).AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem3, CreateCandleStickChartItem3})
        CreateRadarPointChartItem1.Caption = "Punto Radar"
        CreateRadarPointChartItem1.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una re" & _ 
            "jilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem1.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una re" & _ 
            "jilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarLineChartItem1.Caption = "Línea Radar"
        CreateRadarLineChartItem1.Description = "Muestra tendencias para varias series y compara sus valores para los mismos punto" & _ 
            "s de argumentos en una rejilla circular que contiene múltiples ejes donde se tra" & _ 
            "zaran sus datos."
        CreateRadarLineChartItem1.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos punto" & _ 
            "s de argumentos en una rejilla circular que contiene múltiples ejes donde se tra" & _ 
            "zaran sus datos."
        CreateRadarAreaChartItem1.Caption = "Área Radar"
        CreateRadarAreaChartItem1.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene mú" & _ 
            "ltiples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem1.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene mú" & _ 
            "ltiples ejes, a través de los cuales se tramará los puntos."
        CType(ChartControlCommandGalleryItemGroupRadar1.Items, DevExpress.XtraBars.Ribbon.GalleryItemCollection).AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem1, CreateRadarLineChartItem1, CreateRadarAreaChartItem1})
        CreatePolarPointChartItem1.Caption = "Punto Polar"
        CreatePolarPointChartItem1.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los á" & _ 
            "ngulos."
        CreatePolarPointChartItem1.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los á" & _ 
            "ngulos."
        CreatePolarLineChartItem1.Caption = "Línea Polar"
        CreatePolarLineChartItem1.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos punt" & _ 
            "os de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem1.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos punt" & _ 
            "os de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem1.Caption = "Área Polar"
        CreatePolarAreaChartItem1.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem1.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CType(ChartControlCommandGalleryItemGroupPolar1.Items, DevExpress.XtraBars.Ribbon.GalleryItemCollection).AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem1, CreatePolarLineChartItem1, CreatePolarAreaChartItem1})
        CreateRangeBarChartItem1.Caption = "Rango de Columnas"
        CreateRangeBarChartItem1.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _ 
            "resenta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem1.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _ 
            "resenta un rango de datos para cada valor de argumento."
        CreateSideBySideRangeBarChartItem2.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem2.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cad" & _ 
            "a columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem2.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cad" & _ 
            "a columna representa un rango de datos con dos valores cada uno."
        CreateRangeAreaChartItem1.Caption = "Área de Rango"
        CreateRangeAreaChartItem1.Description = resources.GetString("CreateRangeAreaChartItem4.Description")
        CreateRangeAreaChartItem1.Hint = resources.GetString("CreateRangeAreaChartItem4.Hint")
        CreateRangeArea3DChartItem1.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem1.Description = resources.GetString("CreateRangeArea3DChartItem4.Description")
        CreateRangeArea3DChartItem1.Hint = resources.GetString("CreateRangeArea3DChartItem4.Hint")
        CType(ChartControlCommandGalleryItemGroupRange1.Items, DevExpress.XtraBars.Ribbon.GalleryItemCollection).AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem1, CreateSideBySideRangeBarChartItem2, CreateRangeAreaChartItem1, CreateRangeArea3DChartItem1})
        CreateGanttChartItem1.Caption = "Gantt"
        CreateGanttChartItem1.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem1.Hint = "Trazar distintas actividades durante el mismo periodo."
        CreateSideBySideGanttChartItem3.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem3.Description = resources.GetString("CreateSideBySideGanttChartItem4.Description")
        CreateSideBySideGanttChartItem3.Hint = resources.GetString("CreateSideBySideGanttChartItem4.Hint")
        CType(ChartControlCommandGalleryItemGroupGantt1.Items, DevExpress.XtraBars.Ribbon.GalleryItemCollection).AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem1, CreateSideBySideGanttChartItem3})
        CType(Me.CommandBarGalleryDropDown6.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint1, ChartControlCommandGalleryItemGroupFunnel1, ChartControlCommandGalleryItemGroupFinancial1, ChartControlCommandGalleryItemGroupRadar1, ChartControlCommandGalleryItemGroupPolar1, ChartControlCommandGalleryItemGroupRange1, ChartControlCommandGalleryItemGroupGantt1})
        Me.CommandBarGalleryDropDown6.Manager = Nothing
        Me.CommandBarGalleryDropDown6.Name = "CommandBarGalleryDropDown6"
        CType(Me.CommandBarGalleryDropDown9.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).AllowFilter = False
        CType(Me.CommandBarGalleryDropDown9.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ColumnCount = 4
        CreateBarChartItem3.Caption = "Columnas Agrupadas"
        CreateBarChartItem3.Description = resources.GetString("CreateBarChartItem4.Description")
        CreateBarChartItem3.Hint = resources.GetString("CreateBarChartItem4.Hint")
        CreateFullStackedBarChartItem1.Caption = "Columnas Apiladas 100%"
        CreateFullStackedBarChartItem1.Description = "Compara el porcentaje que cada valor aporta al total a través de las categorías usa" & _ 
            "ndo rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la p" & _ 
            "roporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedBarChartItem1.Hint = "Compara el porcentaje que cada valor aporta al total a través de las categorías usa" & _ 
            "ndo rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la p" & _ 
            "roporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateSideBySideFullStackedBarChartItem4.Caption = "Columnas Apiladas y Agrupadas 100%"
        CreateSideBySideFullStackedBarChartItem4.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _ 
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBarChartItem4.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _ 
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBarChartItem3.Caption = "Columnas Apiladas Agrupadas"
        CreateSideBySideStackedBarChartItem3.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _ 
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBarChartItem3.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _ 
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateStackedBarChartItem1.Caption = "Columnas Apiladas"
        CreateStackedBarChartItem1.Description = "Comparar la contribución de cada valor a través de todas las categorías usando rec" & _ 
            "tángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total d" & _ 
            "e las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedBarChartItem1.Hint = "Comparar la contribución de cada valor a través de todas las categorías usando rec" & _ 
            "tángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total d" & _ 
            "e las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CType(ChartControlCommandGalleryItemGroup2DColumn1.Items, DevExpress.XtraBars.Ribbon.GalleryItemCollection).AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem3, CreateFullStackedBarChartItem1, CreateSideBySideFullStackedBarChartItem4, CreateSideBySideStackedBarChartItem3, CreateStackedBarChartItem1})
        CreateBar3DChartItem2.Caption = "Columnas Agrupadas 3D"
        CreateBar3DChartItem2.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _ 
            "columnas agrupadas en 3D."
        CreateBar3DChartItem2.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _ 
            "columnas agrupadas en 3D."
        CreateFullStackedBar3DChartItem1.Caption = "Columnas Apiladas  3D 100%"
        CreateFullStackedBar3DChartItem1.Description = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con" & _ 
            " el formato de columnas apiladas en 3D."
        CreateFullStackedBar3DChartItem1.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con" & _ 
            " el formato de columnas apiladas en 3D."
        CreateManhattanBarChartItem1.Caption = "Columnas 3D"
        CreateManhattanBarChartItem1.Description = "Compara los valores a través de todas las categorías y a través de las series en l" & _ 
            "os tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y la" & _ 
            "s series tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateManhattanBarChartItem1.Hint = "Compara los valores a través de todas las categorías y a través de las series en l" & _ 
            "os tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y la" & _ 
            "s series tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateSideBySideFullStackedBar3DChartItem4.Caption = "Columnas Apiladas y Agrupadas 100% en 3D"
        CreateSideBySideFullStackedBar3DChartItem4.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _ 
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBar3DChartItem4.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _ 
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBar3DChartItem3.Caption = "Columnas Apiladas Agrupadas en 3D"
        CreateSideBySideStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _ 
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _ 
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateStackedBar3DChartItem1.Caption = "Columnas Apiladas en 3D"
        CreateStackedBar3DChartItem1.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con" & _ 
            " el formato de columnas apiladas en 3D."
        CreateStackedBar3DChartItem1.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con" & _ 
            " el formato de columnas apiladas en 3D."
        CType(ChartControlCommandGalleryItemGroup3DColumn1.Items, DevExpress.XtraBars.Ribbon.GalleryItemCollection).AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem2, CreateFullStackedBar3DChartItem1, CreateManhattanBarChartItem1, CreateSideBySideFullStackedBar3DChartItem4, CreateSideBySideStackedBar3DChartItem3, CreateStackedBar3DChartItem1})
        CreateCylinderBar3DChartItem1.Caption = "Cilindros Agrupados"
        CreateCylinderBar3DChartItem1.Description = "Comparar valores a través de las categorías."
        CreateCylinderBar3DChartItem1.Hint = "Comparar valores a través de las categorías."
        CreateCylinderFullStackedBar3DChartItem1.Caption = "Cilindros Apilados 100%"
        CreateCylinderFullStackedBar3DChartItem1.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateCylinderFullStackedBar3DChartItem1.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateCylinderManhattanBarChartItem1.Caption = "Cilindro 3D"
        CreateCylinderManhattanBarChartItem1.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _ 
            "ilindros con 3 ejes."
        CreateCylinderManhattanBarChartItem1.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _ 
            "ilindros con 3 ejes."
        CreateCylinderSideBySideFullStackedBar3DChartItem4.Caption = "Cilindros Apilados y Agrupados 100%"
        CreateCylinderSideBySideFullStackedBar3DChartItem4.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _ 
            " para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideFullStackedBar3DChartItem4.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _ 
            " para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideStackedBar3DChartItem3.Caption = "Cilindros Apilados y Agrupados"
        CreateCylinderSideBySideStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _ 
            " para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados," & _ 
            " para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderStackedBar3DChartItem1.Caption = "Cilindros Apilados"
        CreateCylinderStackedBar3DChartItem1.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateCylinderStackedBar3DChartItem1.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CType(ChartControlCommandGalleryItemGroupCylinderColumn1.Items, DevExpress.XtraBars.Ribbon.GalleryItemCollection).AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem1, CreateCylinderFullStackedBar3DChartItem1, CreateCylinderManhattanBarChartItem1, CreateCylinderSideBySideFullStackedBar3DChartItem4, CreateCylinderSideBySideStackedBar3DChartItem3, CreateCylinderStackedBar3DChartItem1})
        CreateConeBar3DChartItem1.Caption = "Conos Agrupados"
        CreateConeBar3DChartItem1.Description = "Comparar valores a través de las categorías."
        CreateConeBar3DChartItem1.Hint = "Comparar valores a través de las categorías."
        CreateConeFullStackedBar3DChartItem1.Caption = "Conos Apilados 100%"
        CreateConeFullStackedBar3DChartItem1.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateConeFullStackedBar3DChartItem1.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateConeManhattanBarChartItem1.Caption = "Cono 3D"
        CreateConeManhattanBarChartItem1.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _ 
            "onos con 3 ejes."
        CreateConeManhattanBarChartItem1.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _ 
            "onos con 3 ejes."
        CreateConeSideBySideFullStackedBar3DChartItem4.Caption = "Conos Apilados y Agrupados 100%"
        CreateConeSideBySideFullStackedBar3DChartItem4.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para p" & _ 
            "oder apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideFullStackedBar3DChartItem4.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para p" & _ 
            "oder apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideStackedBar3DChartItem3.Caption = "Conos Apilados y Agrupados"
        CreateConeSideBySideStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para p" & _ 
            "oder apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para p" & _ 
            "oder apilar los conos y agruparlos en el mismo eje."
        CreateConeStackedBar3DChartItem1.Caption = "Conos Apilados"
        CreateConeStackedBar3DChartItem1.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateConeStackedBar3DChartItem1.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CType(ChartControlCommandGalleryItemGroupConeColumn1.Items, DevExpress.XtraBars.Ribbon.GalleryItemCollection).AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem1, CreateConeFullStackedBar3DChartItem1, CreateConeManhattanBarChartItem1, CreateConeSideBySideFullStackedBar3DChartItem4, CreateConeSideBySideStackedBar3DChartItem3, CreateConeStackedBar3DChartItem1})
        CreatePyramidBar3DChartItem1.Caption = "Pirámide Agrupado"
        CreatePyramidBar3DChartItem1.Description = "Comparar valores a través de las categorías."
        CreatePyramidBar3DChartItem1.Hint = "Comparar valores a través de las categorías."
        CreatePyramidFullStackedBar3DChartItem1.Caption = "Pirámides Apilados 100%"
        CreatePyramidFullStackedBar3DChartItem1.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreatePyramidFullStackedBar3DChartItem1.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreatePyramidManhattanBarChartItem1.Caption = "Pirámide en 3D"
        CreatePyramidManhattanBarChartItem1.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" & _ 
            "irámides con 3 ejes."
        CreatePyramidManhattanBarChartItem1.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" & _ 
            "irámides con 3 ejes."
        CreatePyramidSideBySideFullStackedBar3DChartItem4.Caption = "Pirámides Apilados y Agrupados 100%"
        CreatePyramidSideBySideFullStackedBar3DChartItem4.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _ 
            " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideFullStackedBar3DChartItem4.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _ 
            " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideStackedBar3DChartItem3.Caption = "Pirámides Apilados y Agrupados"
        CreatePyramidSideBySideStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _ 
            " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _ 
            " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidStackedBar3DChartItem1.Caption = "Pirámide Apilada"
        CreatePyramidStackedBar3DChartItem1.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreatePyramidStackedBar3DChartItem1.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CType(ChartControlCommandGalleryItemGroupPyramidColumn1.Items, DevExpress.XtraBars.Ribbon.GalleryItemCollection).AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem1, CreatePyramidFullStackedBar3DChartItem1, CreatePyramidManhattanBarChartItem1, CreatePyramidSideBySideFullStackedBar3DChartItem4, CreatePyramidSideBySideStackedBar3DChartItem3, CreatePyramidStackedBar3DChartItem1})
        CType(Me.CommandBarGalleryDropDown9.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DColumn1, ChartControlCommandGalleryItemGroup3DColumn1, ChartControlCommandGalleryItemGroupCylinderColumn1, ChartControlCommandGalleryItemGroupConeColumn1, ChartControlCommandGalleryItemGroupPyramidColumn1})
        CType(Me.CommandBarGalleryDropDown9.Gallery, DevExpress.XtraBars.Ribbon.Gallery.InDropDownGallery).ImageSize = New System.Drawing.Size(32, 32)
        CType(Me.CommandBarGalleryDropDown9.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).RowCount = 10
        CType(Me.CommandBarGalleryDropDown9.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown9.Manager = Nothing
        Me.CommandBarGalleryDropDown9.Name = "CommandBarGalleryDropDown9"
        CType(Me.CommandBarGalleryDropDown21.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).AllowFilter = False
        CType(Me.CommandBarGalleryDropDown21.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ColumnCount = 4
        CType(ChartControlCommandGalleryItemGroup2DArea1.Items, DevExpress.XtraBars.Ribbon.GalleryItemCollection).AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem1, CreateFullStackedAreaChartItem1, CreateFullStackedSplineAreaChartItem1, CreateSplineAreaChartItem1, CreateStackedAreaChartItem1, CreateStackedSplineAreaChartItem1, CreateStepAreaChartItem1})
        CType(ChartControlCommandGalleryItemGroup3DArea1.Items, DevExpress.XtraBars.Ribbon.GalleryItemCollection).AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem1, CreateFullStackedArea3DChartItem1, CreateFullStackedSplineArea3DChartItem1, CreateSplineArea3DChartItem1, CreateStackedArea3DChartItem1, CreateStackedSplineArea3DChartItem1, CreateStepArea3DChartItem1})
        CType(Me.CommandBarGalleryDropDown21.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DArea1, ChartControlCommandGalleryItemGroup3DArea1})
        CType(Me.CommandBarGalleryDropDown21.Gallery, DevExpress.XtraBars.Ribbon.Gallery.InDropDownGallery).ImageSize = New System.Drawing.Size(32, 32)
        CType(Me.CommandBarGalleryDropDown21.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).RowCount = 4
        CType(Me.CommandBarGalleryDropDown21.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown21.Manager = Nothing
        Me.CommandBarGalleryDropDown21.Name = "CommandBarGalleryDropDown21"
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).AllowFilter = False
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Appearance.ItemCaptionAppearance.Hovered.Options.UseFont = True
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Appearance.ItemCaptionAppearance.Hovered.Options.UseTextOptions = True
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Appearance.ItemCaptionAppearance.Hovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Appearance.ItemCaptionAppearance.Normal.Options.UseFont = True
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Appearance.ItemCaptionAppearance.Normal.Options.UseTextOptions = True
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Appearance.ItemCaptionAppearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Appearance.ItemCaptionAppearance.Pressed.Options.UseFont = True
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Appearance.ItemCaptionAppearance.Pressed.Options.UseTextOptions = True
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Appearance.ItemCaptionAppearance.Pressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Appearance.ItemDescriptionAppearance.Hovered.Options.UseFont = True
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Appearance.ItemDescriptionAppearance.Hovered.Options.UseTextOptions = True
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Appearance.ItemDescriptionAppearance.Hovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Appearance.ItemDescriptionAppearance.Normal.Options.UseFont = True
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Appearance.ItemDescriptionAppearance.Normal.Options.UseTextOptions = True
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Appearance.ItemDescriptionAppearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Appearance.ItemDescriptionAppearance.Pressed.Options.UseFont = True
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Appearance.ItemDescriptionAppearance.Pressed.Options.UseTextOptions = True
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Appearance.ItemDescriptionAppearance.Pressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ColumnCount = 1
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.InDropDownGallery).ImageSize = New System.Drawing.Size(160, 10)
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleLeft
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ItemImageLocation = DevExpress.Utils.Locations.Right
        SkinPaddingEdges1.Bottom = -3
        SkinPaddingEdges1.Top = -3
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ItemImagePadding = SkinPaddingEdges1
        SkinPaddingEdges2.Bottom = -3
        SkinPaddingEdges2.Top = -3
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ItemTextPadding = SkinPaddingEdges2
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).RowCount = 10
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ShowGroupCaption = False
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ShowItemText = True
        CType(Me.CommandBarGalleryDropDown15.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown15.Manager = Nothing
        Me.CommandBarGalleryDropDown15.Name = "CommandBarGalleryDropDown15"
        CreatePieChartItem4.Caption = "Tarta"
        CreatePieChartItem4.Description = resources.GetString("CreatePieChartItem4.Description")
        CreatePieChartItem4.Hint = resources.GetString("CreatePieChartItem4.Hint")
        CreateDoughnutChartItem3.Caption = "Donut"
        CreateDoughnutChartItem3.Description = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, per" & _ 
            "o permite múltiples series."
        CreateDoughnutChartItem3.Hint = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, per" & _ 
            "o permite múltiples series."
        CType(ChartControlCommandGalleryItemGroup2DPie1.Items, DevExpress.XtraBars.Ribbon.GalleryItemCollection).AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem4, CreateDoughnutChartItem3})
        CreatePie3DChartItem1.Caption = "Tarta en 3D"
        CreatePie3DChartItem1.Description = "Mostrar la contribución de cada punto sobre un total."
        CreatePie3DChartItem1.Hint = "Mostrar la contribución de cada punto sobre un total."
        CreateDoughnut3DChartItem3.Caption = "Donut en 3D"
        CreateDoughnut3DChartItem3.Description = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el forma" & _ 
            "to de tarta, pero con un agujero en medio."
        CreateDoughnut3DChartItem3.Hint = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el forma" & _ 
            "to de tarta, pero con un agujero en medio."
        CType(ChartControlCommandGalleryItemGroup3DPie1.Items, DevExpress.XtraBars.Ribbon.GalleryItemCollection).AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem1, CreateDoughnut3DChartItem3})
        CType(Me.CommandBarGalleryDropDown3.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DPie1, ChartControlCommandGalleryItemGroup3DPie1})
        Me.CommandBarGalleryDropDown3.Manager = Nothing
        Me.CommandBarGalleryDropDown3.Name = "CommandBarGalleryDropDown3"
    End Sub

End Class
