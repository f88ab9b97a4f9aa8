Partial Class ocxReporteExistenciaValorizada
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteExistenciaValorizada))
        Dim ChartControlCommandGalleryItemGroupPoint11 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem6 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem6 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroupFunnel6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem6 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem6 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroupFinancial11 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem11 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem11 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartControlCommandGalleryItemGroupRadar6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem6 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem6 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem6 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupPolar6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem6 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem6 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem6 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupRange6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem6 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem6 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem6 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem6 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupGantt6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem6 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem6 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        Dim GalleryItemGroup2 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim ChangePaletteGalleryItem1 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem2 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem3 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem4 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem5 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem6 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem7 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem8 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem9 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem10 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem11 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem12 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem13 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem14 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem15 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem16 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem17 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem18 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem19 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem20 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem21 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem22 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem23 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem24 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem25 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem26 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem27 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem28 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem29 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem30 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem31 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim SkinPaddingEdges11 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim SkinPaddingEdges12 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim ChartControlCommandGalleryItemGroup2DArea8 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem14 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem14 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem14 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem14 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem14 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem14 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem14 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup3DArea6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem14 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem14 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem14 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem14 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem14 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem14 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem14 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        '
        'CreatePointChartItem6
        '
        CreatePointChartItem6.Caption = "Puntos"
        CreatePointChartItem6.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem6.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        '
        'CreateBubbleChartItem6
        '
        CreateBubbleChartItem6.Caption = "Burbuja"
        CreateBubbleChartItem6.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en" & _
            " lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem6.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en l" & _
            "ugar de dos. El tercer valor indica el valor del marcador de burbuja."
        ChartControlCommandGalleryItemGroupPoint11.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem6, CreateBubbleChartItem6})
        '
        'CreateFunnelChartItem6
        '
        CreateFunnelChartItem6.Caption = "Embudo"
        CreateFunnelChartItem6.Description = resources.GetString("CreateFunnelChartItem3.Description")
        CreateFunnelChartItem6.Hint = resources.GetString("CreateFunnelChartItem3.Hint")
        '
        'CreateFunnel3DChartItem6
        '
        CreateFunnel3DChartItem6.Caption = "Embudo 3D"
        CreateFunnel3DChartItem6.Description = resources.GetString("CreateFunnel3DChartItem3.Description")
        CreateFunnel3DChartItem6.Hint = resources.GetString("CreateFunnel3DChartItem3.Hint")
        ChartControlCommandGalleryItemGroupFunnel6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem6, CreateFunnel3DChartItem6})
        '
        'CreateStockChartItem11
        '
        CreateStockChartItem11.Caption = "Stock"
        CreateStockChartItem11.Description = resources.GetString("CreateStockChartItem3.Description")
        CreateStockChartItem11.Hint = resources.GetString("CreateStockChartItem3.Hint")
        '
        'CreateCandleStickChartItem11
        '
        CreateCandleStickChartItem11.Caption = "Vela"
        CreateCandleStickChartItem11.Description = resources.GetString("CreateCandleStickChartItem3.Description")
        CreateCandleStickChartItem11.Hint = resources.GetString("CreateCandleStickChartItem3.Hint")
        ChartControlCommandGalleryItemGroupFinancial11.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem11, CreateCandleStickChartItem11})
        '
        'CreateRadarPointChartItem6
        '
        CreateRadarPointChartItem6.Caption = "Punto Radar"
        CreateRadarPointChartItem6.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una re" & _
            "jilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem6.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una r" & _
            "ejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        '
        'CreateRadarLineChartItem6
        '
        CreateRadarLineChartItem6.Caption = "Línea Radar"
        CreateRadarLineChartItem6.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos" & _
            " de argumentos en una rejilla circular que contiene múltiples ejes donde se traz" & _
            "aran sus datos."
        CreateRadarLineChartItem6.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos punt" & _
            "os de argumentos en una rejilla circular que contiene múltiples ejes donde se tr" & _
            "azaran sus datos."
        '
        'CreateRadarAreaChartItem6
        '
        CreateRadarAreaChartItem6.Caption = "Área Radar"
        CreateRadarAreaChartItem6.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene mú" & _
            "ltiples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem6.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene mú" & _
            "ltiples ejes, a través de los cuales se tramará los puntos."
        ChartControlCommandGalleryItemGroupRadar6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem6, CreateRadarLineChartItem6, CreateRadarAreaChartItem6})
        '
        'CreatePolarPointChartItem6
        '
        CreatePolarPointChartItem6.Caption = "Punto Polar"
        CreatePolarPointChartItem6.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los á" & _
            "ngulos."
        CreatePolarPointChartItem6.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los á" & _
            "ngulos."
        '
        'CreatePolarLineChartItem6
        '
        CreatePolarLineChartItem6.Caption = "Línea Polar"
        CreatePolarLineChartItem6.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos punt" & _
            "os de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem6.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos punt" & _
            "os de argumentos en un gráfico circular basándose en los ángulos."
        '
        'CreatePolarAreaChartItem6
        '
        CreatePolarAreaChartItem6.Caption = "Área Polar"
        CreatePolarAreaChartItem6.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem6.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        ChartControlCommandGalleryItemGroupPolar6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem6, CreatePolarLineChartItem6, CreatePolarAreaChartItem6})
        '
        'CreateRangeBarChartItem6
        '
        CreateRangeBarChartItem6.Caption = "Rango de Columnas"
        CreateRangeBarChartItem6.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _
            "resenta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem6.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _
            "resenta un rango de datos para cada valor de argumento."
        '
        'CreateSideBySideRangeBarChartItem6
        '
        CreateSideBySideRangeBarChartItem6.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem6.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada" & _
            " columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem6.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada" & _
            " columna representa un rango de datos con dos valores cada uno."
        '
        'CreateRangeAreaChartItem6
        '
        CreateRangeAreaChartItem6.Caption = "Área de Rango"
        CreateRangeAreaChartItem6.Description = resources.GetString("CreateRangeAreaChartItem3.Description")
        CreateRangeAreaChartItem6.Hint = resources.GetString("CreateRangeAreaChartItem3.Hint")
        '
        'CreateRangeArea3DChartItem6
        '
        CreateRangeArea3DChartItem6.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem6.Description = resources.GetString("CreateRangeArea3DChartItem3.Description")
        CreateRangeArea3DChartItem6.Hint = resources.GetString("CreateRangeArea3DChartItem3.Hint")
        ChartControlCommandGalleryItemGroupRange6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem6, CreateSideBySideRangeBarChartItem6, CreateRangeAreaChartItem6, CreateRangeArea3DChartItem6})
        '
        'CreateGanttChartItem6
        '
        CreateGanttChartItem6.Caption = "Gantt"
        CreateGanttChartItem6.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem6.Hint = "Trazar distintas actividades durante el mismo periodo."
        '
        'CreateSideBySideGanttChartItem6
        '
        CreateSideBySideGanttChartItem6.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem6.Description = resources.GetString("CreateSideBySideGanttChartItem3.Description")
        CreateSideBySideGanttChartItem6.Hint = resources.GetString("CreateSideBySideGanttChartItem3.Hint")
        ChartControlCommandGalleryItemGroupGantt6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem6, CreateSideBySideGanttChartItem6})
        Me.CommandBarGalleryDropDown14.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint11, ChartControlCommandGalleryItemGroupFunnel6, ChartControlCommandGalleryItemGroupFinancial11, ChartControlCommandGalleryItemGroupRadar6, ChartControlCommandGalleryItemGroupPolar6, ChartControlCommandGalleryItemGroupRange6, ChartControlCommandGalleryItemGroupGantt6})
        Me.CommandBarGalleryDropDown14.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown14.Gallery.RowCount = 7
        Me.CommandBarGalleryDropDown14.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown14.Manager = Nothing
        Me.CommandBarGalleryDropDown14.Name = "CommandBarGalleryDropDown14"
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
        '
        'ChangePaletteGalleryItem1
        '
        ChangePaletteGalleryItem1.Caption = "Ápice"
        ChangePaletteGalleryItem1.Image = CType(resources.GetObject("ChangePaletteGalleryItem1.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem1.Tag = "Apex"
        '
        'ChangePaletteGalleryItem2
        '
        ChangePaletteGalleryItem2.Caption = "Árboles"
        ChangePaletteGalleryItem2.Image = CType(resources.GetObject("ChangePaletteGalleryItem2.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem2.Tag = "The Trees"
        '
        'ChangePaletteGalleryItem3
        '
        ChangePaletteGalleryItem3.Caption = "Aspecto"
        ChangePaletteGalleryItem3.Image = CType(resources.GetObject("ChangePaletteGalleryItem3.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem3.Tag = "Aspect"
        '
        'ChangePaletteGalleryItem4
        '
        ChangePaletteGalleryItem4.Caption = "Blanco y Negro"
        ChangePaletteGalleryItem4.Image = CType(resources.GetObject("ChangePaletteGalleryItem4.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem4.Tag = "Black and White"
        '
        'ChangePaletteGalleryItem5
        '
        ChangePaletteGalleryItem5.Caption = "Chameleon"
        ChangePaletteGalleryItem5.Image = CType(resources.GetObject("ChangePaletteGalleryItem5.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem5.Tag = "Chameleon"
        '
        'ChangePaletteGalleryItem6
        '
        ChangePaletteGalleryItem6.Caption = "Cívico"
        ChangePaletteGalleryItem6.Image = CType(resources.GetObject("ChangePaletteGalleryItem6.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem6.Tag = "Civic"
        '
        'ChangePaletteGalleryItem7
        '
        ChangePaletteGalleryItem7.Caption = "Colores Naturales"
        ChangePaletteGalleryItem7.Image = CType(resources.GetObject("ChangePaletteGalleryItem7.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem7.Tag = "Nature Colors"
        '
        'ChangePaletteGalleryItem8
        '
        ChangePaletteGalleryItem8.Caption = "Concurso"
        ChangePaletteGalleryItem8.Image = CType(resources.GetObject("ChangePaletteGalleryItem8.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem8.Tag = "Concourse"
        '
        'ChangePaletteGalleryItem9
        '
        ChangePaletteGalleryItem9.Caption = "Equidad"
        ChangePaletteGalleryItem9.Image = CType(resources.GetObject("ChangePaletteGalleryItem9.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem9.Tag = "Equity"
        '
        'ChangePaletteGalleryItem10
        '
        ChangePaletteGalleryItem10.Caption = "Escala de grises"
        ChangePaletteGalleryItem10.Image = CType(resources.GetObject("ChangePaletteGalleryItem10.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem10.Tag = "Grayscale"
        '
        'ChangePaletteGalleryItem11
        '
        ChangePaletteGalleryItem11.Caption = "Flujo"
        ChangePaletteGalleryItem11.Image = CType(resources.GetObject("ChangePaletteGalleryItem11.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem11.Tag = "Flow"
        '
        'ChangePaletteGalleryItem12
        '
        ChangePaletteGalleryItem12.Caption = "Fundución"
        ChangePaletteGalleryItem12.Image = CType(resources.GetObject("ChangePaletteGalleryItem12.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem12.Tag = "Foundry"
        '
        'ChangePaletteGalleryItem13
        '
        ChangePaletteGalleryItem13.Caption = "Luces Septentrional "
        ChangePaletteGalleryItem13.Image = CType(resources.GetObject("ChangePaletteGalleryItem13.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem13.Tag = "Northern Lights"
        '
        'ChangePaletteGalleryItem14
        '
        ChangePaletteGalleryItem14.Caption = "Metro"
        ChangePaletteGalleryItem14.Image = CType(resources.GetObject("ChangePaletteGalleryItem14.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem14.Tag = "Metro"
        '
        'ChangePaletteGalleryItem15
        '
        ChangePaletteGalleryItem15.Caption = "Mezclado"
        ChangePaletteGalleryItem15.Image = CType(resources.GetObject("ChangePaletteGalleryItem15.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem15.Tag = "Mixed"
        '
        'ChangePaletteGalleryItem16
        '
        ChangePaletteGalleryItem16.Caption = "Mirador"
        ChangePaletteGalleryItem16.Image = CType(resources.GetObject("ChangePaletteGalleryItem16.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem16.Tag = "Oriel"
        '
        'ChangePaletteGalleryItem17
        '
        ChangePaletteGalleryItem17.Caption = "Módulo"
        ChangePaletteGalleryItem17.Image = CType(resources.GetObject("ChangePaletteGalleryItem17.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem17.Tag = "Module"
        '
        'ChangePaletteGalleryItem18
        '
        ChangePaletteGalleryItem18.Caption = "Neblina"
        ChangePaletteGalleryItem18.Image = CType(resources.GetObject("ChangePaletteGalleryItem18.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem18.Tag = "In A Fog"
        '
        'ChangePaletteGalleryItem19
        '
        ChangePaletteGalleryItem19.Caption = "Office"
        ChangePaletteGalleryItem19.Image = CType(resources.GetObject("ChangePaletteGalleryItem19.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem19.Tag = "Office"
        '
        'ChangePaletteGalleryItem20
        '
        ChangePaletteGalleryItem20.Caption = "Opulento"
        ChangePaletteGalleryItem20.Image = CType(resources.GetObject("ChangePaletteGalleryItem20.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem20.Tag = "Opulent"
        '
        'ChangePaletteGalleryItem21
        '
        ChangePaletteGalleryItem21.Caption = "Origen"
        ChangePaletteGalleryItem21.Image = CType(resources.GetObject("ChangePaletteGalleryItem21.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem21.Tag = "Origin"
        '
        'ChangePaletteGalleryItem22
        '
        ChangePaletteGalleryItem22.Caption = "Papel"
        ChangePaletteGalleryItem22.Image = CType(resources.GetObject("ChangePaletteGalleryItem22.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem22.Tag = "Paper"
        '
        'ChangePaletteGalleryItem23
        '
        ChangePaletteGalleryItem23.Caption = "Pastel"
        ChangePaletteGalleryItem23.Image = CType(resources.GetObject("ChangePaletteGalleryItem23.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem23.Tag = "Pastel Kit"
        '
        'ChangePaletteGalleryItem24
        '
        ChangePaletteGalleryItem24.Caption = "Predeterminado"
        ChangePaletteGalleryItem24.Checked = True
        ChangePaletteGalleryItem24.Image = CType(resources.GetObject("ChangePaletteGalleryItem24.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem24.Tag = "Default"
        '
        'ChangePaletteGalleryItem25
        '
        ChangePaletteGalleryItem25.Caption = "Promedio"
        ChangePaletteGalleryItem25.Image = CType(resources.GetObject("ChangePaletteGalleryItem25.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem25.Tag = "Median"
        '
        'ChangePaletteGalleryItem26
        '
        ChangePaletteGalleryItem26.Caption = "Solstice"
        ChangePaletteGalleryItem26.Image = CType(resources.GetObject("ChangePaletteGalleryItem26.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem26.Tag = "Solstice"
        '
        'ChangePaletteGalleryItem27
        '
        ChangePaletteGalleryItem27.Caption = "Tarta de Arcilla"
        ChangePaletteGalleryItem27.Image = CType(resources.GetObject("ChangePaletteGalleryItem27.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem27.Tag = "Terracotta Pie"
        '
        'ChangePaletteGalleryItem28
        '
        ChangePaletteGalleryItem28.Caption = "Técnico"
        ChangePaletteGalleryItem28.Image = CType(resources.GetObject("ChangePaletteGalleryItem28.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem28.Tag = "Technic"
        '
        'ChangePaletteGalleryItem29
        '
        ChangePaletteGalleryItem29.Caption = "Trek"
        ChangePaletteGalleryItem29.Image = CType(resources.GetObject("ChangePaletteGalleryItem29.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem29.Tag = "Trek"
        '
        'ChangePaletteGalleryItem30
        '
        ChangePaletteGalleryItem30.Caption = "Urbano"
        ChangePaletteGalleryItem30.Image = CType(resources.GetObject("ChangePaletteGalleryItem30.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem30.Tag = "Urban"
        '
        'ChangePaletteGalleryItem31
        '
        ChangePaletteGalleryItem31.Caption = "Vigor"
        ChangePaletteGalleryItem31.Image = CType(resources.GetObject("ChangePaletteGalleryItem31.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem31.Tag = "Verve"
        GalleryItemGroup2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {ChangePaletteGalleryItem1, ChangePaletteGalleryItem2, ChangePaletteGalleryItem3, ChangePaletteGalleryItem4, ChangePaletteGalleryItem5, ChangePaletteGalleryItem6, ChangePaletteGalleryItem7, ChangePaletteGalleryItem8, ChangePaletteGalleryItem9, ChangePaletteGalleryItem10, ChangePaletteGalleryItem11, ChangePaletteGalleryItem12, ChangePaletteGalleryItem13, ChangePaletteGalleryItem14, ChangePaletteGalleryItem15, ChangePaletteGalleryItem16, ChangePaletteGalleryItem17, ChangePaletteGalleryItem18, ChangePaletteGalleryItem19, ChangePaletteGalleryItem20, ChangePaletteGalleryItem21, ChangePaletteGalleryItem22, ChangePaletteGalleryItem23, ChangePaletteGalleryItem24, ChangePaletteGalleryItem25, ChangePaletteGalleryItem26, ChangePaletteGalleryItem27, ChangePaletteGalleryItem28, ChangePaletteGalleryItem29, ChangePaletteGalleryItem30, ChangePaletteGalleryItem31})
        Me.CommandBarGalleryDropDown23.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup2})
        Me.CommandBarGalleryDropDown23.Gallery.ImageSize = New System.Drawing.Size(160, 10)
        Me.CommandBarGalleryDropDown23.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.ZoomInside
        Me.CommandBarGalleryDropDown23.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Left
        SkinPaddingEdges11.Bottom = -3
        SkinPaddingEdges11.Top = -3
        Me.CommandBarGalleryDropDown23.Gallery.ItemImagePadding = SkinPaddingEdges11
        SkinPaddingEdges12.Bottom = -3
        SkinPaddingEdges12.Top = -3
        Me.CommandBarGalleryDropDown23.Gallery.ItemTextPadding = SkinPaddingEdges12
        Me.CommandBarGalleryDropDown23.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown23.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown23.Gallery.ShowItemText = True
        Me.CommandBarGalleryDropDown23.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown23.Manager = Nothing
        Me.CommandBarGalleryDropDown23.Name = "CommandBarGalleryDropDown23"
        '
        'CommandBarGalleryDropDown13
        '
        Me.CommandBarGalleryDropDown13.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown13.Gallery.ColumnCount = 4
        '
        'CreateAreaChartItem14
        '
        CreateAreaChartItem14.Caption = "Área"
        CreateAreaChartItem14.Description = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las diferencias entre distintos co" & _
            "njuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateAreaChartItem14.Hint = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resalta" & _
            "n las diferencias entre distintos conjuntos de datos durante un periodo de tiemp" & _
            "o." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateFullStackedAreaChartItem14
        '
        CreateFullStackedAreaChartItem14.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem14.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o d" & _
            "e categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporción a" & _
            " cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem14.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o d" & _
            "e categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporció" & _
            "n a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateFullStackedSplineAreaChartItem14
        '
        CreateFullStackedSplineAreaChartItem14.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem14.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a t" & _
            "ravés de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem14.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        '
        'CreateSplineAreaChartItem14
        '
        CreateSplineAreaChartItem14.Caption = "Contorno Área"
        CreateSplineAreaChartItem14.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cad" & _
            "a punto en una serie ."
        CreateSplineAreaChartItem14.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de c" & _
            "ada punto en una serie ."
        '
        'CreateStackedAreaChartItem14
        '
        CreateStackedAreaChartItem14.Caption = "Área de Contorno"
        CreateStackedAreaChartItem14.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las c" & _
            "ategorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los totales a través" & _
            " de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedAreaChartItem14.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y la" & _
            "s categorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los totales a tr" & _
            "avés de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateStackedSplineAreaChartItem14
        '
        CreateStackedSplineAreaChartItem14.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem14.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través " & _
            "de cada punto en una serie ."
        CreateStackedSplineAreaChartItem14.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través " & _
            "de cada punto en una serie ."
        '
        'CreateStepAreaChartItem14
        '
        CreateStepAreaChartItem14.Caption = "Área de Escalón"
        CreateStepAreaChartItem14.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la m" & _
            "isma serie"
        CreateStepAreaChartItem14.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la" & _
            " misma serie"
        ChartControlCommandGalleryItemGroup2DArea8.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem14, CreateFullStackedAreaChartItem14, CreateFullStackedSplineAreaChartItem14, CreateSplineAreaChartItem14, CreateStackedAreaChartItem14, CreateStackedSplineAreaChartItem14, CreateStepAreaChartItem14})
        '
        'CreateArea3DChartItem14
        '
        CreateArea3DChartItem14.Caption = "Área 3D"
        CreateArea3DChartItem14.Description = resources.GetString("CreateArea3DChartItem4.Description")
        CreateArea3DChartItem14.Hint = resources.GetString("CreateArea3DChartItem4.Hint")
        '
        'CreateFullStackedArea3DChartItem14
        '
        CreateFullStackedArea3DChartItem14.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem14.Description = resources.GetString("CreateFullStackedArea3DChartItem4.Description")
        CreateFullStackedArea3DChartItem14.Hint = resources.GetString("CreateFullStackedArea3DChartItem4.Hint")
        '
        'CreateFullStackedSplineArea3DChartItem14
        '
        CreateFullStackedSplineArea3DChartItem14.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem14.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lín" & _
            "ea a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem14.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una línea" & _
            " a través de cada punto de los datos."
        '
        'CreateSplineArea3DChartItem14
        '
        CreateSplineArea3DChartItem14.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem14.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los pun" & _
            "tos de cada serie."
        CreateSplineArea3DChartItem14.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los " & _
            "puntos de cada serie."
        '
        'CreateStackedArea3DChartItem14
        '
        CreateStackedArea3DChartItem14.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem14.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de dato" & _
            "s se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem14.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de d" & _
            "atos se agrega con los valores de datos subyacentes."
        '
        'CreateStackedSplineArea3DChartItem14
        '
        CreateStackedSplineArea3DChartItem14.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem14.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a " & _
            "través de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem14.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a t" & _
            "ravés de cada punto en una serie ."
        '
        'CreateStepArea3DChartItem14
        '
        CreateStepArea3DChartItem14.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem14.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
            "sma serie"
        CreateStepArea3DChartItem14.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
            "misma serie"
        ChartControlCommandGalleryItemGroup3DArea6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem14, CreateFullStackedArea3DChartItem14, CreateFullStackedSplineArea3DChartItem14, CreateSplineArea3DChartItem14, CreateStackedArea3DChartItem14, CreateStackedSplineArea3DChartItem14, CreateStepArea3DChartItem14})
        Me.CommandBarGalleryDropDown13.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DArea8, ChartControlCommandGalleryItemGroup3DArea6})
        Me.CommandBarGalleryDropDown13.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown13.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown13.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown13.Manager = Nothing
        Me.CommandBarGalleryDropDown13.Name = "CommandBarGalleryDropDown13"
    End Sub

End Class
