Partial Class ocxReporteExistenciaDeposito
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteExistenciaDeposito))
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
        Dim GalleryItemGroup28 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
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
        Dim SkinPaddingEdges1 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim SkinPaddingEdges2 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim ChartControlCommandGalleryItemGroupPoint As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroupFunnel As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroupFinancial As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartControlCommandGalleryItemGroupRadar As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupPolar As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupRange As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupGantt As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        Dim ChartControlCommandGalleryItemGroup2DArea As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup3DArea As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        ChartControlCommandGalleryItemGroup2DColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem, CreateFullStackedBarChartItem, CreateSideBySideFullStackedBarChartItem, CreateSideBySideStackedBarChartItem, CreateStackedBarChartItem})
        ChartControlCommandGalleryItemGroup3DColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem, CreateFullStackedBar3DChartItem, CreateManhattanBarChartItem, CreateSideBySideFullStackedBar3DChartItem, CreateSideBySideStackedBar3DChartItem, CreateStackedBar3DChartItem})
        ChartControlCommandGalleryItemGroupCylinderColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem, CreateCylinderFullStackedBar3DChartItem, CreateCylinderManhattanBarChartItem, CreateCylinderSideBySideFullStackedBar3DChartItem, CreateCylinderSideBySideStackedBar3DChartItem, CreateCylinderStackedBar3DChartItem})
        ChartControlCommandGalleryItemGroupConeColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem, CreateConeFullStackedBar3DChartItem, CreateConeManhattanBarChartItem, CreateConeSideBySideFullStackedBar3DChartItem, CreateConeSideBySideStackedBar3DChartItem, CreateConeStackedBar3DChartItem})
        ChartControlCommandGalleryItemGroupPyramidColumn.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem, CreatePyramidFullStackedBar3DChartItem, CreatePyramidManhattanBarChartItem, CreatePyramidSideBySideFullStackedBar3DChartItem, CreatePyramidSideBySideStackedBar3DChartItem, CreatePyramidStackedBar3DChartItem})
        Me.CommandBarGalleryDropDown17.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DColumn, ChartControlCommandGalleryItemGroup3DColumn, ChartControlCommandGalleryItemGroupCylinderColumn, ChartControlCommandGalleryItemGroupConeColumn, ChartControlCommandGalleryItemGroupPyramidColumn})
        Me.CommandBarGalleryDropDown17.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown17.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown17.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown17.Manager = Nothing
        Me.CommandBarGalleryDropDown17.Name = "CommandBarGalleryDropDown17"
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
        ChangePaletteGalleryItem1.Caption = "Ápice"
        ChangePaletteGalleryItem1.Image = CType(resources.GetObject("ChangePaletteGalleryItem32.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem1.Tag = "Apex"
        ChangePaletteGalleryItem2.Caption = "Árboles"
        ChangePaletteGalleryItem2.Image = CType(resources.GetObject("ChangePaletteGalleryItem33.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem2.Tag = "The Trees"
        ChangePaletteGalleryItem3.Caption = "Aspecto"
        ChangePaletteGalleryItem3.Image = CType(resources.GetObject("ChangePaletteGalleryItem34.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem3.Tag = "Aspect"
        ChangePaletteGalleryItem4.Caption = "Blanco y Negro"
        ChangePaletteGalleryItem4.Image = CType(resources.GetObject("ChangePaletteGalleryItem35.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem4.Tag = "Black and White"
        ChangePaletteGalleryItem5.Caption = "Chameleon"
        ChangePaletteGalleryItem5.Image = CType(resources.GetObject("ChangePaletteGalleryItem36.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem5.Tag = "Chameleon"
        ChangePaletteGalleryItem6.Caption = "Cívico"
        ChangePaletteGalleryItem6.Image = CType(resources.GetObject("ChangePaletteGalleryItem37.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem6.Tag = "Civic"
        ChangePaletteGalleryItem7.Caption = "Colores Naturales"
        ChangePaletteGalleryItem7.Image = CType(resources.GetObject("ChangePaletteGalleryItem38.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem7.Tag = "Nature Colors"
        ChangePaletteGalleryItem8.Caption = "Concurso"
        ChangePaletteGalleryItem8.Image = CType(resources.GetObject("ChangePaletteGalleryItem39.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem8.Tag = "Concourse"
        ChangePaletteGalleryItem9.Caption = "Equidad"
        ChangePaletteGalleryItem9.Image = CType(resources.GetObject("ChangePaletteGalleryItem40.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem9.Tag = "Equity"
        ChangePaletteGalleryItem10.Caption = "Escala de grises"
        ChangePaletteGalleryItem10.Image = CType(resources.GetObject("ChangePaletteGalleryItem41.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem10.Tag = "Grayscale"
        ChangePaletteGalleryItem11.Caption = "Flujo"
        ChangePaletteGalleryItem11.Image = CType(resources.GetObject("ChangePaletteGalleryItem42.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem11.Tag = "Flow"
        ChangePaletteGalleryItem12.Caption = "Fundución"
        ChangePaletteGalleryItem12.Image = CType(resources.GetObject("ChangePaletteGalleryItem43.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem12.Tag = "Foundry"
        ChangePaletteGalleryItem13.Caption = "Luces Septentrional "
        ChangePaletteGalleryItem13.Image = CType(resources.GetObject("ChangePaletteGalleryItem44.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem13.Tag = "Northern Lights"
        ChangePaletteGalleryItem14.Caption = "Metro"
        ChangePaletteGalleryItem14.Image = CType(resources.GetObject("ChangePaletteGalleryItem45.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem14.Tag = "Metro"
        ChangePaletteGalleryItem15.Caption = "Mezclado"
        ChangePaletteGalleryItem15.Image = CType(resources.GetObject("ChangePaletteGalleryItem46.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem15.Tag = "Mixed"
        ChangePaletteGalleryItem16.Caption = "Mirador"
        ChangePaletteGalleryItem16.Image = CType(resources.GetObject("ChangePaletteGalleryItem47.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem16.Tag = "Oriel"
        ChangePaletteGalleryItem17.Caption = "Módulo"
        ChangePaletteGalleryItem17.Image = CType(resources.GetObject("ChangePaletteGalleryItem48.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem17.Tag = "Module"
        ChangePaletteGalleryItem18.Caption = "Neblina"
        ChangePaletteGalleryItem18.Image = CType(resources.GetObject("ChangePaletteGalleryItem49.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem18.Tag = "In A Fog"
        ChangePaletteGalleryItem19.Caption = "Office"
        ChangePaletteGalleryItem19.Image = CType(resources.GetObject("ChangePaletteGalleryItem50.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem19.Tag = "Office"
        ChangePaletteGalleryItem20.Caption = "Opulento"
        ChangePaletteGalleryItem20.Image = CType(resources.GetObject("ChangePaletteGalleryItem51.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem20.Tag = "Opulent"
        ChangePaletteGalleryItem21.Caption = "Origen"
        ChangePaletteGalleryItem21.Image = CType(resources.GetObject("ChangePaletteGalleryItem52.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem21.Tag = "Origin"
        ChangePaletteGalleryItem22.Caption = "Papel"
        ChangePaletteGalleryItem22.Image = CType(resources.GetObject("ChangePaletteGalleryItem53.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem22.Tag = "Paper"
        ChangePaletteGalleryItem23.Caption = "Pastel"
        ChangePaletteGalleryItem23.Image = CType(resources.GetObject("ChangePaletteGalleryItem54.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem23.Tag = "Pastel Kit"
        ChangePaletteGalleryItem24.Caption = "Predeterminado"
        ChangePaletteGalleryItem24.Checked = True
        ChangePaletteGalleryItem24.Image = CType(resources.GetObject("ChangePaletteGalleryItem55.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem24.Tag = "Default"
        ChangePaletteGalleryItem25.Caption = "Promedio"
        ChangePaletteGalleryItem25.Image = CType(resources.GetObject("ChangePaletteGalleryItem56.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem25.Tag = "Median"
        ChangePaletteGalleryItem26.Caption = "Solstice"
        ChangePaletteGalleryItem26.Image = CType(resources.GetObject("ChangePaletteGalleryItem57.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem26.Tag = "Solstice"
        ChangePaletteGalleryItem27.Caption = "Tarta de Arcilla"
        ChangePaletteGalleryItem27.Image = CType(resources.GetObject("ChangePaletteGalleryItem58.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem27.Tag = "Terracotta Pie"
        ChangePaletteGalleryItem28.Caption = "Técnico"
        ChangePaletteGalleryItem28.Image = CType(resources.GetObject("ChangePaletteGalleryItem59.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem28.Tag = "Technic"
        ChangePaletteGalleryItem29.Caption = "Trek"
        ChangePaletteGalleryItem29.Image = CType(resources.GetObject("ChangePaletteGalleryItem60.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem29.Tag = "Trek"
        ChangePaletteGalleryItem30.Caption = "Urbano"
        ChangePaletteGalleryItem30.Image = CType(resources.GetObject("ChangePaletteGalleryItem61.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem30.Tag = "Urban"
        ChangePaletteGalleryItem31.Caption = "Vigor"
        ChangePaletteGalleryItem31.Image = CType(resources.GetObject("ChangePaletteGalleryItem62.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem31.Tag = "Verve"
        GalleryItemGroup28.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {ChangePaletteGalleryItem1, ChangePaletteGalleryItem2, ChangePaletteGalleryItem3, ChangePaletteGalleryItem4, ChangePaletteGalleryItem5, ChangePaletteGalleryItem6, ChangePaletteGalleryItem7, ChangePaletteGalleryItem8, ChangePaletteGalleryItem9, ChangePaletteGalleryItem10, ChangePaletteGalleryItem11, ChangePaletteGalleryItem12, ChangePaletteGalleryItem13, ChangePaletteGalleryItem14, ChangePaletteGalleryItem15, ChangePaletteGalleryItem16, ChangePaletteGalleryItem17, ChangePaletteGalleryItem18, ChangePaletteGalleryItem19, ChangePaletteGalleryItem20, ChangePaletteGalleryItem21, ChangePaletteGalleryItem22, ChangePaletteGalleryItem23, ChangePaletteGalleryItem24, ChangePaletteGalleryItem25, ChangePaletteGalleryItem26, ChangePaletteGalleryItem27, ChangePaletteGalleryItem28, ChangePaletteGalleryItem29, ChangePaletteGalleryItem30, ChangePaletteGalleryItem31})
        Me.CommandBarGalleryDropDown23.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup28})
        Me.CommandBarGalleryDropDown23.Gallery.ImageSize = New System.Drawing.Size(160, 10)
        Me.CommandBarGalleryDropDown23.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleLeft
        Me.CommandBarGalleryDropDown23.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Left
        SkinPaddingEdges1.Bottom = -3
        SkinPaddingEdges1.Top = -3
        Me.CommandBarGalleryDropDown23.Gallery.ItemImagePadding = SkinPaddingEdges1
        SkinPaddingEdges2.Bottom = -3
        SkinPaddingEdges2.Top = -3
        Me.CommandBarGalleryDropDown23.Gallery.ItemTextPadding = SkinPaddingEdges2
        Me.CommandBarGalleryDropDown23.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown23.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown23.Gallery.ShowItemText = True
        Me.CommandBarGalleryDropDown23.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown23.Manager = Nothing
        Me.CommandBarGalleryDropDown23.Name = "CommandBarGalleryDropDown23"
        CreatePointChartItem.Caption = "Puntos"
        CreatePointChartItem.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreateBubbleChartItem.Caption = "Burbuja"
        CreateBubbleChartItem.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores e" &
            "n lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores e" &
            "n lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        ChartControlCommandGalleryItemGroupPoint.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem, CreateBubbleChartItem})
        CreateFunnelChartItem.Caption = "Embudo"
        CreateFunnelChartItem.Description = resources.GetString("CreateFunnelChartItem7.Description")
        CreateFunnelChartItem.Hint = resources.GetString("CreateFunnelChartItem7.Hint")
        CreateFunnel3DChartItem.Caption = "Embudo 3D"
        CreateFunnel3DChartItem.Description = resources.GetString("CreateFunnel3DChartItem7.Description")
        CreateFunnel3DChartItem.Hint = resources.GetString("CreateFunnel3DChartItem7.Hint")
        ChartControlCommandGalleryItemGroupFunnel.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem, CreateFunnel3DChartItem})
        CreateStockChartItem.Caption = "Stock"
        CreateStockChartItem.Description = resources.GetString("CreateStockChartItem7.Description")
        CreateStockChartItem.Hint = resources.GetString("CreateStockChartItem7.Hint")
        CreateCandleStickChartItem.Caption = "Vela"
        CreateCandleStickChartItem.Description = resources.GetString("CreateCandleStickChartItem7.Description")
        CreateCandleStickChartItem.Hint = resources.GetString("CreateCandleStickChartItem7.Hint")
        ChartControlCommandGalleryItemGroupFinancial.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem, CreateCandleStickChartItem})
        CreateRadarPointChartItem.Caption = "Punto Radar"
        CreateRadarPointChartItem.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una " &
            "rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una " &
            "rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarLineChartItem.Caption = "Línea Radar"
        CreateRadarLineChartItem.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos " &
            "de argumentos en una rejilla circular que contiene múltiples ejes donde se trazar" &
            "an sus datos."
        CreateRadarLineChartItem.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos puntos " &
            "de argumentos en una rejilla circular que contiene múltiples ejes donde se trazar" &
            "an sus datos."
        CreateRadarAreaChartItem.Caption = "Área Radar"
        CreateRadarAreaChartItem.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt" &
            "iples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt" &
            "iples ejes, a través de los cuales se tramará los puntos."
        ChartControlCommandGalleryItemGroupRadar.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem, CreateRadarLineChartItem, CreateRadarAreaChartItem})
        CreatePolarPointChartItem.Caption = "Punto Polar"
        CreatePolarPointChartItem.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los ángu" &
            "los."
        CreatePolarPointChartItem.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los ángu" &
            "los."
        CreatePolarLineChartItem.Caption = "Línea Polar"
        CreatePolarLineChartItem.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos punto" &
            "s de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos punto" &
            "s de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem.Caption = "Área Polar"
        CreatePolarAreaChartItem.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        ChartControlCommandGalleryItemGroupPolar.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem, CreatePolarLineChartItem, CreatePolarAreaChartItem})
        CreateRangeBarChartItem.Caption = "Rango de Columnas"
        CreateRangeBarChartItem.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna repr" &
            "esenta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna repr" &
            "esenta un rango de datos para cada valor de argumento."
        CreateSideBySideRangeBarChartItem.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada " &
            "columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada " &
            "columna representa un rango de datos con dos valores cada uno."
        CreateRangeAreaChartItem.Caption = "Área de Rango"
        CreateRangeAreaChartItem.Description = resources.GetString("CreateRangeAreaChartItem7.Description")
        CreateRangeAreaChartItem.Hint = resources.GetString("CreateRangeAreaChartItem7.Hint")
        CreateRangeArea3DChartItem.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem.Description = resources.GetString("CreateRangeArea3DChartItem7.Description")
        CreateRangeArea3DChartItem.Hint = resources.GetString("CreateRangeArea3DChartItem7.Hint")
        ChartControlCommandGalleryItemGroupRange.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem, CreateSideBySideRangeBarChartItem, CreateRangeAreaChartItem, CreateRangeArea3DChartItem})
        CreateGanttChartItem.Caption = "Gantt"
        CreateGanttChartItem.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem.Hint = "Trazar distintas actividades durante el mismo periodo."
        CreateSideBySideGanttChartItem.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem.Description = resources.GetString("CreateSideBySideGanttChartItem7.Description")
        CreateSideBySideGanttChartItem.Hint = resources.GetString("CreateSideBySideGanttChartItem7.Hint")
        ChartControlCommandGalleryItemGroupGantt.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem, CreateSideBySideGanttChartItem})
        Me.CommandBarGalleryDropDown6.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint, ChartControlCommandGalleryItemGroupFunnel, ChartControlCommandGalleryItemGroupFinancial, ChartControlCommandGalleryItemGroupRadar, ChartControlCommandGalleryItemGroupPolar, ChartControlCommandGalleryItemGroupRange, ChartControlCommandGalleryItemGroupGantt})
        Me.CommandBarGalleryDropDown6.Manager = Nothing
        Me.CommandBarGalleryDropDown6.Name = "CommandBarGalleryDropDown6"
        Me.CommandBarGalleryDropDown13.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown13.Gallery.ColumnCount = 4
        CreateAreaChartItem.Caption = "Área"
        CreateAreaChartItem.Description = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las diferencias entre disti" &
            "ntos conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateAreaChartItem.Hint = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las diferencias entre disti" &
            "ntos conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o " &
            "de categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporción" &
            " a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o " &
            "de categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporción" &
            " a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedSplineAreaChartItem.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a " &
            "través de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a " &
            "través de cada punto en una serie ."
        CreateSplineAreaChartItem.Caption = "Contorno Área"
        CreateSplineAreaChartItem.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada " &
            "punto en una serie ."
        CreateSplineAreaChartItem.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada " &
            "punto en una serie ."
        CreateStackedAreaChartItem.Caption = "Área de Contorno"
        CreateStackedAreaChartItem.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las c" &
            "ategorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los totales a través " &
            "de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedAreaChartItem.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las c" &
            "ategorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los totales a través " &
            "de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedSplineAreaChartItem.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través" &
            " de cada punto en una serie ."
        CreateStackedSplineAreaChartItem.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través" &
            " de cada punto en una serie ."
        CreateStepAreaChartItem.Caption = "Área de Escalón"
        CreateStepAreaChartItem.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la mism" &
            "a serie"
        CreateStepAreaChartItem.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la mism" &
            "a serie"
        ChartControlCommandGalleryItemGroup2DArea.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem, CreateFullStackedAreaChartItem, CreateFullStackedSplineAreaChartItem, CreateSplineAreaChartItem, CreateStackedAreaChartItem, CreateStackedSplineAreaChartItem, CreateStepAreaChartItem})
        CreateArea3DChartItem.Caption = "Área 3D"
        CreateArea3DChartItem.Description = resources.GetString("CreateArea3DChartItem6.Description")
        CreateArea3DChartItem.Hint = resources.GetString("CreateArea3DChartItem6.Hint")
        CreateFullStackedArea3DChartItem.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem.Description = resources.GetString("CreateFullStackedArea3DChartItem6.Description")
        CreateFullStackedArea3DChartItem.Hint = resources.GetString("CreateFullStackedArea3DChartItem6.Hint")
        CreateFullStackedSplineArea3DChartItem.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lí" &
            "nea a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lí" &
            "nea a través de cada punto de los datos."
        CreateSplineArea3DChartItem.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los punt" &
            "os de cada serie."
        CreateSplineArea3DChartItem.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los punt" &
            "os de cada serie."
        CreateStackedArea3DChartItem.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de dato" &
            "s se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de dato" &
            "s se agrega con los valores de datos subyacentes."
        CreateStackedSplineArea3DChartItem.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a t" &
            "ravés de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a t" &
            "ravés de cada punto en una serie ."
        CreateStepArea3DChartItem.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma" &
            " serie"
        CreateStepArea3DChartItem.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma" &
            " serie"
        ChartControlCommandGalleryItemGroup3DArea.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem, CreateFullStackedArea3DChartItem, CreateFullStackedSplineArea3DChartItem, CreateSplineArea3DChartItem, CreateStackedArea3DChartItem, CreateStackedSplineArea3DChartItem, CreateStepArea3DChartItem})
        Me.CommandBarGalleryDropDown13.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DArea, ChartControlCommandGalleryItemGroup3DArea})
        Me.CommandBarGalleryDropDown13.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown13.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown13.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown13.Manager = Nothing
        Me.CommandBarGalleryDropDown13.Name = "CommandBarGalleryDropDown13"
        Me.CommandBarGalleryDropDown9.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown9.Gallery.ColumnCount = 4
    End Sub
End Class
