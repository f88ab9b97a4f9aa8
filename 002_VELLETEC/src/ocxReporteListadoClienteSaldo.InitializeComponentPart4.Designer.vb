Partial Class ocxReporteListadoClienteSaldo
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteListadoClienteSaldo))
        Dim ChartControlCommandGalleryItemGroupPoint6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem1 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem1 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroupFunnel3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem11 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem11 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroupFinancial2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem11 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem11 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartControlCommandGalleryItemGroupRadar7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem1 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem1 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem1 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupPolar6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem1 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem1 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem1 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupRange6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem1 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem11 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem11 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupGantt10 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem1 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        Dim GalleryItemGroup1 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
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
        Dim SkinPaddingEdges3 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim SkinPaddingEdges4 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim ChartControlCommandGalleryItemGroup2DArea4 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem1 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem4 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem1 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem4 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem2 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup3DArea4 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        'CreatePointChartItem1
        CreatePointChartItem1.Caption = "Puntos"
        CreatePointChartItem1.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem1.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        'CreateBubbleChartItem1
        CreateBubbleChartItem1.Caption = "Burbuja"
        CreateBubbleChartItem1.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en" & _
            " lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem1.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en " & _
            "lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        'ChartControlCommandGalleryItemGroupPoint6
        ChartControlCommandGalleryItemGroupPoint6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem1, CreateBubbleChartItem1})
        'CreateFunnelChartItem11
        CreateFunnelChartItem11.Caption = "Embudo"
        CreateFunnelChartItem11.Description = resources.GetString("CreateFunnelChartItem11.Description")
        CreateFunnelChartItem11.Hint = resources.GetString("CreateFunnelChartItem11.Hint")
        'CreateFunnel3DChartItem11
        CreateFunnel3DChartItem11.Caption = "Embudo 3D"
        CreateFunnel3DChartItem11.Description = resources.GetString("CreateFunnel3DChartItem11.Description")
        CreateFunnel3DChartItem11.Hint = resources.GetString("CreateFunnel3DChartItem11.Hint")
        'ChartControlCommandGalleryItemGroupFunnel3
        ChartControlCommandGalleryItemGroupFunnel3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem11, CreateFunnel3DChartItem11})
        'CreateStockChartItem11
        CreateStockChartItem11.Caption = "Stock"
        CreateStockChartItem11.Description = resources.GetString("CreateStockChartItem11.Description")
        CreateStockChartItem11.Hint = resources.GetString("CreateStockChartItem11.Hint")
        'CreateCandleStickChartItem11
        CreateCandleStickChartItem11.Caption = "Vela"
        CreateCandleStickChartItem11.Description = resources.GetString("CreateCandleStickChartItem11.Description")
        CreateCandleStickChartItem11.Hint = resources.GetString("CreateCandleStickChartItem11.Hint")
        'ChartControlCommandGalleryItemGroupFinancial2
        ChartControlCommandGalleryItemGroupFinancial2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem11, CreateCandleStickChartItem11})
        'CreateRadarPointChartItem1
        CreateRadarPointChartItem1.Caption = "Punto Radar"
        CreateRadarPointChartItem1.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una r" & _
            "ejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem1.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una r" & _
            "ejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        'CreateRadarLineChartItem1
        CreateRadarLineChartItem1.Caption = "Línea Radar"
        CreateRadarLineChartItem1.Description = "Muestra tendencias para varias series y compara sus valores para los mismos punt" & _
            "os de argumentos en una rejilla circular que contiene múltiples ejes donde se tr" & _
            "azaran sus datos."
        CreateRadarLineChartItem1.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos punt" & _
            "os de argumentos en una rejilla circular que contiene múltiples ejes donde se tr" & _
            "azaran sus datos."
        'CreateRadarAreaChartItem1
        CreateRadarAreaChartItem1.Caption = "Área Radar"
        CreateRadarAreaChartItem1.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múl" & _
            "tiples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem1.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múl" & _
            "tiples ejes, a través de los cuales se tramará los puntos."
        'ChartControlCommandGalleryItemGroupRadar7
        ChartControlCommandGalleryItemGroupRadar7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem1, CreateRadarLineChartItem1, CreateRadarAreaChartItem1})
        'CreatePolarPointChartItem1
        CreatePolarPointChartItem1.Caption = "Punto Polar"
        CreatePolarPointChartItem1.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los " & _
            "ángulos."
        CreatePolarPointChartItem1.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los " & _
            "ángulos."
        'CreatePolarLineChartItem1
        CreatePolarLineChartItem1.Caption = "Línea Polar"
        CreatePolarLineChartItem1.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos punt" & _
            "os de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem1.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos punt" & _
            "os de argumentos en un gráfico circular basándose en los ángulos."
        'CreatePolarAreaChartItem1
        CreatePolarAreaChartItem1.Caption = "Área Polar"
        CreatePolarAreaChartItem1.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem1.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        'ChartControlCommandGalleryItemGroupPolar6
        ChartControlCommandGalleryItemGroupPolar6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem1, CreatePolarLineChartItem1, CreatePolarAreaChartItem1})
        'CreateRangeBarChartItem1
        CreateRangeBarChartItem1.Caption = "Rango de Columnas"
        CreateRangeBarChartItem1.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna re" & _
            "presenta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem1.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna re" & _
            "presenta un rango de datos para cada valor de argumento."
        'CreateSideBySideRangeBarChartItem1
        CreateSideBySideRangeBarChartItem1.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem1.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada" & _
            " columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem1.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada" & _
            " columna representa un rango de datos con dos valores cada uno."
        'CreateRangeAreaChartItem11
        CreateRangeAreaChartItem11.Caption = "Área de Rango"
        CreateRangeAreaChartItem11.Description = resources.GetString("CreateRangeAreaChartItem11.Description")
        CreateRangeAreaChartItem11.Hint = resources.GetString("CreateRangeAreaChartItem11.Hint")
        'CreateRangeArea3DChartItem11
        CreateRangeArea3DChartItem11.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem11.Description = resources.GetString("CreateRangeArea3DChartItem11.Description")
        CreateRangeArea3DChartItem11.Hint = resources.GetString("CreateRangeArea3DChartItem11.Hint")
        'ChartControlCommandGalleryItemGroupRange6
        ChartControlCommandGalleryItemGroupRange6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem1, CreateSideBySideRangeBarChartItem1, CreateRangeAreaChartItem11, CreateRangeArea3DChartItem11})
        'CreateGanttChartItem1
        CreateGanttChartItem1.Caption = "Gantt"
        CreateGanttChartItem1.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem1.Hint = "Trazar distintas actividades durante el mismo periodo."
        'CreateSideBySideGanttChartItem1
        CreateSideBySideGanttChartItem1.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem1.Description = resources.GetString("CreateSideBySideGanttChartItem11.Description")
        CreateSideBySideGanttChartItem1.Hint = resources.GetString("CreateSideBySideGanttChartItem11.Hint")
        'ChartControlCommandGalleryItemGroupGantt10
        ChartControlCommandGalleryItemGroupGantt10.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem1, CreateSideBySideGanttChartItem1})
        'CommandBarGalleryDropDown14
        Me.CommandBarGalleryDropDown14.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint6, ChartControlCommandGalleryItemGroupFunnel3, ChartControlCommandGalleryItemGroupFinancial2, ChartControlCommandGalleryItemGroupRadar7, ChartControlCommandGalleryItemGroupPolar6, ChartControlCommandGalleryItemGroupRange6, ChartControlCommandGalleryItemGroupGantt10})
        Me.CommandBarGalleryDropDown14.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown14.Gallery.RowCount = 7
        Me.CommandBarGalleryDropDown14.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown14.Manager = Nothing
        Me.CommandBarGalleryDropDown14.Name = "CommandBarGalleryDropDown14"
        'CommandBarGalleryDropDown23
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
        'ChangePaletteGalleryItem1
        ChangePaletteGalleryItem1.Caption = "Ápice"
        ChangePaletteGalleryItem1.Image = CType(resources.GetObject("ChangePaletteGalleryItem63.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem1.Tag = "Apex"
        'ChangePaletteGalleryItem2
        ChangePaletteGalleryItem2.Caption = "Árboles"
        ChangePaletteGalleryItem2.Image = CType(resources.GetObject("ChangePaletteGalleryItem64.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem2.Tag = "The Trees"
        'ChangePaletteGalleryItem3
        ChangePaletteGalleryItem3.Caption = "Aspecto"
        ChangePaletteGalleryItem3.Image = CType(resources.GetObject("ChangePaletteGalleryItem65.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem3.Tag = "Aspect"
        'ChangePaletteGalleryItem4
        ChangePaletteGalleryItem4.Caption = "Blanco y Negro"
        ChangePaletteGalleryItem4.Image = CType(resources.GetObject("ChangePaletteGalleryItem66.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem4.Tag = "Black and White"
        'ChangePaletteGalleryItem5
        ChangePaletteGalleryItem5.Caption = "Chameleon"
        ChangePaletteGalleryItem5.Image = CType(resources.GetObject("ChangePaletteGalleryItem67.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem5.Tag = "Chameleon"
        'ChangePaletteGalleryItem6
        ChangePaletteGalleryItem6.Caption = "Cívico"
        ChangePaletteGalleryItem6.Image = CType(resources.GetObject("ChangePaletteGalleryItem68.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem6.Tag = "Civic"
        'ChangePaletteGalleryItem7
        ChangePaletteGalleryItem7.Caption = "Colores Naturales"
        ChangePaletteGalleryItem7.Image = CType(resources.GetObject("ChangePaletteGalleryItem69.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem7.Tag = "Nature Colors"
        'ChangePaletteGalleryItem8
        ChangePaletteGalleryItem8.Caption = "Concurso"
        ChangePaletteGalleryItem8.Image = CType(resources.GetObject("ChangePaletteGalleryItem70.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem8.Tag = "Concourse"
        'ChangePaletteGalleryItem9
        ChangePaletteGalleryItem9.Caption = "Equidad"
        ChangePaletteGalleryItem9.Image = CType(resources.GetObject("ChangePaletteGalleryItem71.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem9.Tag = "Equity"
        'ChangePaletteGalleryItem10
        ChangePaletteGalleryItem10.Caption = "Escala de grises"
        ChangePaletteGalleryItem10.Image = CType(resources.GetObject("ChangePaletteGalleryItem72.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem10.Tag = "Grayscale"
        'ChangePaletteGalleryItem11
        ChangePaletteGalleryItem11.Caption = "Flujo"
        ChangePaletteGalleryItem11.Image = CType(resources.GetObject("ChangePaletteGalleryItem73.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem11.Tag = "Flow"
        'ChangePaletteGalleryItem12
        ChangePaletteGalleryItem12.Caption = "Fundución"
        ChangePaletteGalleryItem12.Image = CType(resources.GetObject("ChangePaletteGalleryItem74.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem12.Tag = "Foundry"
        'ChangePaletteGalleryItem13
        ChangePaletteGalleryItem13.Caption = "Luces Septentrional "
        ChangePaletteGalleryItem13.Image = CType(resources.GetObject("ChangePaletteGalleryItem75.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem13.Tag = "Northern Lights"
        'ChangePaletteGalleryItem14
        ChangePaletteGalleryItem14.Caption = "Metro"
        ChangePaletteGalleryItem14.Image = CType(resources.GetObject("ChangePaletteGalleryItem76.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem14.Tag = "Metro"
        'ChangePaletteGalleryItem15
        ChangePaletteGalleryItem15.Caption = "Mezclado"
        ChangePaletteGalleryItem15.Image = CType(resources.GetObject("ChangePaletteGalleryItem77.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem15.Tag = "Mixed"
        'ChangePaletteGalleryItem16
        ChangePaletteGalleryItem16.Caption = "Mirador"
        ChangePaletteGalleryItem16.Image = CType(resources.GetObject("ChangePaletteGalleryItem78.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem16.Tag = "Oriel"
        'ChangePaletteGalleryItem17
        ChangePaletteGalleryItem17.Caption = "Módulo"
        ChangePaletteGalleryItem17.Image = CType(resources.GetObject("ChangePaletteGalleryItem79.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem17.Tag = "Module"
        'ChangePaletteGalleryItem18
        ChangePaletteGalleryItem18.Caption = "Neblina"
        ChangePaletteGalleryItem18.Image = CType(resources.GetObject("ChangePaletteGalleryItem80.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem18.Tag = "In A Fog"
        'ChangePaletteGalleryItem19
        ChangePaletteGalleryItem19.Caption = "Office"
        ChangePaletteGalleryItem19.Image = CType(resources.GetObject("ChangePaletteGalleryItem81.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem19.Tag = "Office"
        'ChangePaletteGalleryItem20
        ChangePaletteGalleryItem20.Caption = "Opulento"
        ChangePaletteGalleryItem20.Image = CType(resources.GetObject("ChangePaletteGalleryItem82.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem20.Tag = "Opulent"
        'ChangePaletteGalleryItem21
        ChangePaletteGalleryItem21.Caption = "Origen"
        ChangePaletteGalleryItem21.Image = CType(resources.GetObject("ChangePaletteGalleryItem83.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem21.Tag = "Origin"
        'ChangePaletteGalleryItem22
        ChangePaletteGalleryItem22.Caption = "Papel"
        ChangePaletteGalleryItem22.Image = CType(resources.GetObject("ChangePaletteGalleryItem84.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem22.Tag = "Paper"
        'ChangePaletteGalleryItem23
        ChangePaletteGalleryItem23.Caption = "Pastel"
        ChangePaletteGalleryItem23.Image = CType(resources.GetObject("ChangePaletteGalleryItem85.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem23.Tag = "Pastel Kit"
        'ChangePaletteGalleryItem24
        ChangePaletteGalleryItem24.Caption = "Predeterminado"
        ChangePaletteGalleryItem24.Checked = True
        ChangePaletteGalleryItem24.Image = CType(resources.GetObject("ChangePaletteGalleryItem86.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem24.Tag = "Default"
        'ChangePaletteGalleryItem25
        ChangePaletteGalleryItem25.Caption = "Promedio"
        ChangePaletteGalleryItem25.Image = CType(resources.GetObject("ChangePaletteGalleryItem87.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem25.Tag = "Median"
        'ChangePaletteGalleryItem26
        ChangePaletteGalleryItem26.Caption = "Solstice"
        ChangePaletteGalleryItem26.Image = CType(resources.GetObject("ChangePaletteGalleryItem88.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem26.Tag = "Solstice"
        'ChangePaletteGalleryItem27
        ChangePaletteGalleryItem27.Caption = "Tarta de Arcilla"
        ChangePaletteGalleryItem27.Image = CType(resources.GetObject("ChangePaletteGalleryItem89.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem27.Tag = "Terracotta Pie"
        'ChangePaletteGalleryItem28
        ChangePaletteGalleryItem28.Caption = "Técnico"
        ChangePaletteGalleryItem28.Image = CType(resources.GetObject("ChangePaletteGalleryItem90.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem28.Tag = "Technic"
        'ChangePaletteGalleryItem29
        ChangePaletteGalleryItem29.Caption = "Trek"
        ChangePaletteGalleryItem29.Image = CType(resources.GetObject("ChangePaletteGalleryItem91.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem29.Tag = "Trek"
        'ChangePaletteGalleryItem30
        ChangePaletteGalleryItem30.Caption = "Urbano"
        ChangePaletteGalleryItem30.Image = CType(resources.GetObject("ChangePaletteGalleryItem92.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem30.Tag = "Urban"
        'ChangePaletteGalleryItem31
        ChangePaletteGalleryItem31.Caption = "Vigor"
        ChangePaletteGalleryItem31.Image = CType(resources.GetObject("ChangePaletteGalleryItem93.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem31.Tag = "Verve"
        'GalleryItemGroup1
        GalleryItemGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {ChangePaletteGalleryItem1, ChangePaletteGalleryItem2, ChangePaletteGalleryItem3, ChangePaletteGalleryItem4, ChangePaletteGalleryItem5, ChangePaletteGalleryItem6, ChangePaletteGalleryItem7, ChangePaletteGalleryItem8, ChangePaletteGalleryItem9, ChangePaletteGalleryItem10, ChangePaletteGalleryItem11, ChangePaletteGalleryItem12, ChangePaletteGalleryItem13, ChangePaletteGalleryItem14, ChangePaletteGalleryItem15, ChangePaletteGalleryItem16, ChangePaletteGalleryItem17, ChangePaletteGalleryItem18, _
            ChangePaletteGalleryItem19, ChangePaletteGalleryItem20, ChangePaletteGalleryItem21, ChangePaletteGalleryItem22, ChangePaletteGalleryItem23, ChangePaletteGalleryItem24, ChangePaletteGalleryItem25, ChangePaletteGalleryItem26, ChangePaletteGalleryItem27, ChangePaletteGalleryItem28, ChangePaletteGalleryItem29, ChangePaletteGalleryItem30, ChangePaletteGalleryItem31})
        'CommandBarGalleryDropDown23
        Me.CommandBarGalleryDropDown23.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup1})
        Me.CommandBarGalleryDropDown23.Gallery.ImageSize = New System.Drawing.Size(160, 10)
        Me.CommandBarGalleryDropDown23.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleLeft
        Me.CommandBarGalleryDropDown23.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Left
        SkinPaddingEdges3.Bottom = -3
        SkinPaddingEdges3.Top = -3
        Me.CommandBarGalleryDropDown23.Gallery.ItemImagePadding = SkinPaddingEdges3
        SkinPaddingEdges4.Bottom = -3
        SkinPaddingEdges4.Top = -3
        Me.CommandBarGalleryDropDown23.Gallery.ItemTextPadding = SkinPaddingEdges4
        Me.CommandBarGalleryDropDown23.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown23.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown23.Gallery.ShowItemText = True
        Me.CommandBarGalleryDropDown23.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown23.Manager = Nothing
        Me.CommandBarGalleryDropDown23.Name = "CommandBarGalleryDropDown23"
        'CommandBarGalleryDropDown13
        Me.CommandBarGalleryDropDown13.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown13.Gallery.ColumnCount = 4
        'CreateAreaChartItem1
        CreateAreaChartItem1.Caption = "Área"
        CreateAreaChartItem1.Description = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las diferencias entr" & _
            "e distintos conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateAreaChartItem1.Hint = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las diferencias entr" & _
            "e distintos conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        'CreateFullStackedAreaChartItem1
        CreateFullStackedAreaChartItem1.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem1.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de" & _
            " categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "    "
        CreateFullStackedAreaChartItem1.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de" & _
            " categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "    "
        'CreateFullStackedSplineAreaChartItem4
        CreateFullStackedSplineAreaChartItem4.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem4.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tra" & _
            "vés de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem4.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tra" & _
            "vés de cada punto en una serie ."
        'CreateSplineAreaChartItem1
        CreateSplineAreaChartItem1.Caption = "Contorno Área"
        CreateSplineAreaChartItem1.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada" & _
            " punto en una serie ."
        CreateSplineAreaChartItem1.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada" & _
            " punto en una serie ."
        'CreateStackedAreaChartItem1
        CreateStackedAreaChartItem1.Caption = "Área de Contorno"
        CreateStackedAreaChartItem1.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las c" & _
            "ategorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los totales a través de las serie" & _
            "s para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedAreaChartItem1.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las c" & _
            "ategorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los totales a través de las serie" & _
            "s para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        'CreateStackedSplineAreaChartItem4
        CreateStackedSplineAreaChartItem4.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem4.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través d" & _
            "e cada punto en una serie ."
        CreateStackedSplineAreaChartItem4.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través d" & _
            "e cada punto en una serie ."
        'CreateStepAreaChartItem2
        CreateStepAreaChartItem2.Caption = "Área de Escalón"
        CreateStepAreaChartItem2.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la m" & _
            "isma serie"
        CreateStepAreaChartItem2.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la m" & _
            "isma serie"
        'ChartControlCommandGalleryItemGroup2DArea4
        ChartControlCommandGalleryItemGroup2DArea4.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem1, CreateFullStackedAreaChartItem1, CreateFullStackedSplineAreaChartItem4, CreateSplineAreaChartItem1, CreateStackedAreaChartItem1, CreateStackedSplineAreaChartItem4, CreateStepAreaChartItem2})
        'CreateArea3DChartItem2
        CreateArea3DChartItem2.Caption = "Área 3D"
        CreateArea3DChartItem2.Description = resources.GetString("CreateArea3DChartItem12.Description")
        CreateArea3DChartItem2.Hint = resources.GetString("CreateArea3DChartItem12.Hint")
        'CreateFullStackedArea3DChartItem2
        CreateFullStackedArea3DChartItem2.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem2.Description = resources.GetString("CreateFullStackedArea3DChartItem12.Description")
        CreateFullStackedArea3DChartItem2.Hint = resources.GetString("CreateFullStackedArea3DChartItem12.Hint")
        'CreateFullStackedSplineArea3DChartItem2
        CreateFullStackedSplineArea3DChartItem2.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem2.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una líne" & _
            "a a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem2.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una líne" & _
            "a a través de cada punto de los datos."
        'CreateSplineArea3DChartItem4
        CreateSplineArea3DChartItem4.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem4.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los punt" & _
            "os de cada serie."
        CreateSplineArea3DChartItem4.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los punt" & _
            "os de cada serie."
        'CreateStackedArea3DChartItem2
        CreateStackedArea3DChartItem2.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem2.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de dato" & _
            "s se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem2.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de dato" & _
            "s se agrega con los valores de datos subyacentes."
        'CreateStackedSplineArea3DChartItem4
        CreateStackedSplineArea3DChartItem4.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem4.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem4.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        'CreateStepArea3DChartItem2
        CreateStepArea3DChartItem2.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem2.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mis" & _
            "ma serie"
        CreateStepArea3DChartItem2.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mis" & _
            "ma serie"
        'ChartControlCommandGalleryItemGroup3DArea4
        ChartControlCommandGalleryItemGroup3DArea4.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem2, CreateFullStackedArea3DChartItem2, CreateFullStackedSplineArea3DChartItem2, CreateSplineArea3DChartItem4, CreateStackedArea3DChartItem2, CreateStackedSplineArea3DChartItem4, CreateStepArea3DChartItem2})
        'CommandBarGalleryDropDown13
        Me.CommandBarGalleryDropDown13.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DArea4, ChartControlCommandGalleryItemGroup3DArea4})
        Me.CommandBarGalleryDropDown13.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown13.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown13.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown13.Manager = Nothing
        Me.CommandBarGalleryDropDown13.Name = "CommandBarGalleryDropDown13"
    End Sub

End Class
