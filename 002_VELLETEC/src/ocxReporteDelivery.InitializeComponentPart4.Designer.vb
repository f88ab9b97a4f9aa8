Partial Class ocxReporteDelivery
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Requerido por el Diseñador de Windows Forms
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteDelivery))
        Dim GalleryItemGroup23 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim ChangePaletteGalleryItem63 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem64 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem65 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem66 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem67 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem68 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem69 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem70 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem71 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem72 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem73 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem74 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem75 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem76 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem77 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem78 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem79 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem80 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem81 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem82 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem83 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem84 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem85 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem86 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem87 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem88 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem89 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem90 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem91 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem92 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem93 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim SkinPaddingEdges1 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim SkinPaddingEdges2 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim ChartControlCommandGalleryItemGroup2DBar14 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
        Dim CreateRotatedBarChartItem5 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
        Dim CreateRotatedFullStackedBarChartItem5 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
        Dim CreateRotatedSideBySideFullStackedBarChartItem5 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
        Dim CreateRotatedSideBySideStackedBarChartItem5 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
        Dim CreateRotatedStackedBarChartItem5 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup2DArea14 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem5 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem5 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem5 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem5 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem5 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem5 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem5 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup3DArea5 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem10 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem10 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem10 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem10 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem10 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem10 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem10 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupPoint31 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem10 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem10 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroupFunnel22 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem10 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem10 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroupFinancial26 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem10 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem10 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartControlCommandGalleryItemGroupRadar7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem5 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem5 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem5 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupPolar5 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem5 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem5 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem5 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupRange10 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem5 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem5 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem10 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem10 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupGantt38 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem5 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem5 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        '
        'CommandBarGalleryDropDown23
        '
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
        ChangePaletteGalleryItem63.Caption = "Ápice"
        ChangePaletteGalleryItem63.Image = CType(resources.GetObject("ChangePaletteGalleryItem63.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem63.Tag = "Apex"
        ChangePaletteGalleryItem64.Caption = "Árboles"
        ChangePaletteGalleryItem64.Image = CType(resources.GetObject("ChangePaletteGalleryItem64.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem64.Tag = "The Trees"
        ChangePaletteGalleryItem65.Caption = "Aspecto"
        ChangePaletteGalleryItem65.Image = CType(resources.GetObject("ChangePaletteGalleryItem65.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem65.Tag = "Aspect"
        ChangePaletteGalleryItem66.Caption = "Blanco y Negro"
        ChangePaletteGalleryItem66.Image = CType(resources.GetObject("ChangePaletteGalleryItem66.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem66.Tag = "Black and White"
        ChangePaletteGalleryItem67.Caption = "Chameleon"
        ChangePaletteGalleryItem67.Image = CType(resources.GetObject("ChangePaletteGalleryItem67.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem67.Tag = "Chameleon"
        ChangePaletteGalleryItem68.Caption = "Cívico"
        ChangePaletteGalleryItem68.Image = CType(resources.GetObject("ChangePaletteGalleryItem68.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem68.Tag = "Civic"
        ChangePaletteGalleryItem69.Caption = "Colores Naturales"
        ChangePaletteGalleryItem69.Image = CType(resources.GetObject("ChangePaletteGalleryItem69.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem69.Tag = "Nature Colors"
        ChangePaletteGalleryItem70.Caption = "Concurso"
        ChangePaletteGalleryItem70.Image = CType(resources.GetObject("ChangePaletteGalleryItem70.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem70.Tag = "Concourse"
        ChangePaletteGalleryItem71.Caption = "Equidad"
        ChangePaletteGalleryItem71.Image = CType(resources.GetObject("ChangePaletteGalleryItem71.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem71.Tag = "Equity"
        ChangePaletteGalleryItem72.Caption = "Escala de grises"
        ChangePaletteGalleryItem72.Image = CType(resources.GetObject("ChangePaletteGalleryItem72.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem72.Tag = "Grayscale"
        ChangePaletteGalleryItem73.Caption = "Flujo"
        ChangePaletteGalleryItem73.Image = CType(resources.GetObject("ChangePaletteGalleryItem73.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem73.Tag = "Flow"
        ChangePaletteGalleryItem74.Caption = "Fundución"
        ChangePaletteGalleryItem74.Image = CType(resources.GetObject("ChangePaletteGalleryItem74.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem74.Tag = "Foundry"
        ChangePaletteGalleryItem75.Caption = "Luces Septentrional "
        ChangePaletteGalleryItem75.Image = CType(resources.GetObject("ChangePaletteGalleryItem75.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem75.Tag = "Northern Lights"
        ChangePaletteGalleryItem76.Caption = "Metro"
        ChangePaletteGalleryItem76.Image = CType(resources.GetObject("ChangePaletteGalleryItem76.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem76.Tag = "Metro"
        ChangePaletteGalleryItem77.Caption = "Mezclado"
        ChangePaletteGalleryItem77.Image = CType(resources.GetObject("ChangePaletteGalleryItem77.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem77.Tag = "Mixed"
        ChangePaletteGalleryItem78.Caption = "Mirador"
        ChangePaletteGalleryItem78.Image = CType(resources.GetObject("ChangePaletteGalleryItem78.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem78.Tag = "Oriel"
        ChangePaletteGalleryItem79.Caption = "Módulo"
        ChangePaletteGalleryItem79.Image = CType(resources.GetObject("ChangePaletteGalleryItem79.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem79.Tag = "Module"
        ChangePaletteGalleryItem80.Caption = "Neblina"
        ChangePaletteGalleryItem80.Image = CType(resources.GetObject("ChangePaletteGalleryItem80.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem80.Tag = "In A Fog"
        ChangePaletteGalleryItem81.Caption = "Office"
        ChangePaletteGalleryItem81.Image = CType(resources.GetObject("ChangePaletteGalleryItem81.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem81.Tag = "Office"
        ChangePaletteGalleryItem82.Caption = "Opulento"
        ChangePaletteGalleryItem82.Image = CType(resources.GetObject("ChangePaletteGalleryItem82.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem82.Tag = "Opulent"
        ChangePaletteGalleryItem83.Caption = "Origen"
        ChangePaletteGalleryItem83.Image = CType(resources.GetObject("ChangePaletteGalleryItem83.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem83.Tag = "Origin"
        ChangePaletteGalleryItem84.Caption = "Papel"
        ChangePaletteGalleryItem84.Image = CType(resources.GetObject("ChangePaletteGalleryItem84.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem84.Tag = "Paper"
        ChangePaletteGalleryItem85.Caption = "Pastel"
        ChangePaletteGalleryItem85.Image = CType(resources.GetObject("ChangePaletteGalleryItem85.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem85.Tag = "Pastel Kit"
        ChangePaletteGalleryItem86.Caption = "Predeterminado"
        ChangePaletteGalleryItem86.Checked = True
        ChangePaletteGalleryItem86.Image = CType(resources.GetObject("ChangePaletteGalleryItem86.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem86.Tag = "Default"
        ChangePaletteGalleryItem87.Caption = "Promedio"
        ChangePaletteGalleryItem87.Image = CType(resources.GetObject("ChangePaletteGalleryItem87.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem87.Tag = "Median"
        ChangePaletteGalleryItem88.Caption = "Solstice"
        ChangePaletteGalleryItem88.Image = CType(resources.GetObject("ChangePaletteGalleryItem88.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem88.Tag = "Solstice"
        ChangePaletteGalleryItem89.Caption = "Tarta de Arcilla"
        ChangePaletteGalleryItem89.Image = CType(resources.GetObject("ChangePaletteGalleryItem89.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem89.Tag = "Terracotta Pie"
        ChangePaletteGalleryItem90.Caption = "Técnico"
        ChangePaletteGalleryItem90.Image = CType(resources.GetObject("ChangePaletteGalleryItem90.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem90.Tag = "Technic"
        ChangePaletteGalleryItem91.Caption = "Trek"
        ChangePaletteGalleryItem91.Image = CType(resources.GetObject("ChangePaletteGalleryItem91.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem91.Tag = "Trek"
        ChangePaletteGalleryItem92.Caption = "Urbano"
        ChangePaletteGalleryItem92.Image = CType(resources.GetObject("ChangePaletteGalleryItem92.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem92.Tag = "Urban"
        ChangePaletteGalleryItem93.Caption = "Vigor"
        ChangePaletteGalleryItem93.Image = CType(resources.GetObject("ChangePaletteGalleryItem93.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem93.Tag = "Verve"
        GalleryItemGroup23.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {ChangePaletteGalleryItem63, ChangePaletteGalleryItem64, ChangePaletteGalleryItem65, ChangePaletteGalleryItem66, ChangePaletteGalleryItem67, ChangePaletteGalleryItem68, ChangePaletteGalleryItem69, ChangePaletteGalleryItem70, ChangePaletteGalleryItem71, ChangePaletteGalleryItem72, ChangePaletteGalleryItem73, ChangePaletteGalleryItem74, ChangePaletteGalleryItem75, ChangePaletteGalleryItem76, ChangePaletteGalleryItem77, ChangePaletteGalleryItem78, ChangePaletteGalleryItem79, ChangePaletteGalleryItem80, ChangePaletteGalleryItem81, ChangePaletteGalleryItem82, ChangePaletteGalleryItem83, ChangePaletteGalleryItem84, ChangePaletteGalleryItem85, ChangePaletteGalleryItem86, ChangePaletteGalleryItem87, ChangePaletteGalleryItem88, ChangePaletteGalleryItem89, ChangePaletteGalleryItem90, ChangePaletteGalleryItem91, ChangePaletteGalleryItem92, ChangePaletteGalleryItem93})
        Me.CommandBarGalleryDropDown23.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup23})
        Me.CommandBarGalleryDropDown23.Gallery.ImageSize = New System.Drawing.Size(160, 10)
        Me.CommandBarGalleryDropDown23.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.Stretch
        Me.CommandBarGalleryDropDown23.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Top
        SkinPaddingEdges1.Bottom = -3
        SkinPaddingEdges1.Top = -3
        Me.CommandBarGalleryDropDown23.Gallery.ItemImagePadding = SkinPaddingEdges1
        SkinPaddingEdges2.Bottom = -3
        SkinPaddingEdges2.Top = -3
        Me.CommandBarGalleryDropDown23.Gallery.ItemTextPadding = SkinPaddingEdges2
        Me.CommandBarGalleryDropDown23.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown23.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown23.Gallery.ShowItemText = True
        Me.CommandBarGalleryDropDown23.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown23.Manager = Nothing
        Me.CommandBarGalleryDropDown23.Name = "CommandBarGalleryDropDown23"
        '
        'CommandBarGalleryDropDown20
        '
        Me.CommandBarGalleryDropDown20.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown20.Gallery.ColumnCount = 3
        ChartControlCommandGalleryItemGroup2DBar14.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem5, CreateRotatedFullStackedBarChartItem5, CreateRotatedSideBySideFullStackedBarChartItem5, CreateRotatedSideBySideStackedBarChartItem5, CreateRotatedStackedBarChartItem5})
        Me.CommandBarGalleryDropDown20.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DBar14})
        Me.CommandBarGalleryDropDown20.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown20.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown20.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown20.Manager = Nothing
        Me.CommandBarGalleryDropDown20.Name = "CommandBarGalleryDropDown20"
        '
        'CommandBarGalleryDropDown13
        '
        Me.CommandBarGalleryDropDown13.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown13.Gallery.ColumnCount = 4
        CreateAreaChartItem5.Caption = "Área"
        CreateAreaChartItem5.Description = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos" & _
            " de área resaltan las diferencias entre distintos conjuntos de" & _
            " datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateAreaChartItem5.Hint = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las dif" & _
            "erencias entre distintos conjuntos de datos durante un periodo de" & _
            " tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem5.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem5.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o " & _
            "de categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en p" & _
            "roporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem5.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o " & _
            "de categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendenc" & _
            "ia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedSplineAreaChartItem5.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem5.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a" & _
            " través de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem5.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a" & _
            " través de cada punto en una serie ."
        CreateSplineAreaChartItem5.Caption = "Contorno Área"
        CreateSplineAreaChartItem5.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de c" & _
            "ada punto en una serie ."
        CreateSplineAreaChartItem5.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de c" & _
            "ada punto en una serie ."
        CreateStackedAreaChartItem5.Caption = "Área de Contorno"
        CreateStackedAreaChartItem5.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las" & _
            " categorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los" & _
            " totales a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedAreaChartItem5.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las" & _
            " categorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los" & _
            " totales a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedSplineAreaChartItem5.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem5.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a trav" & _
            "és de cada punto en una serie ."
        CreateStackedSplineAreaChartItem5.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a trav" & _
            "és de cada punto en una serie ."
        CreateStepAreaChartItem5.Caption = "Área de Escalón"
        CreateStepAreaChartItem5.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la" & _
            " misma serie"
        CreateStepAreaChartItem5.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la" & _
            " misma serie"
        ChartControlCommandGalleryItemGroup2DArea14.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem5, CreateFullStackedAreaChartItem5, CreateFullStackedSplineAreaChartItem5, CreateSplineAreaChartItem5, CreateStackedAreaChartItem5, CreateStackedSplineAreaChartItem5, CreateStepAreaChartItem5})
        CreateArea3DChartItem10.Caption = "Área 3D"
        CreateArea3DChartItem10.Description = resources.GetString("CreateArea3DChartItem10.Description")
        CreateArea3DChartItem10.Hint = resources.GetString("CreateArea3DChartItem10.Hint")
        CreateFullStackedArea3DChartItem10.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem10.Description = resources.GetString("CreateFullStackedArea3DChartItem10.Description")
        CreateFullStackedArea3DChartItem10.Hint = resources.GetString("CreateFullStackedArea3DChartItem10.Hint")
        CreateFullStackedSplineArea3DChartItem10.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem10.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lí" & _
            "nea a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem10.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lí" & _
            "nea a través de cada punto de los datos."
        CreateSplineArea3DChartItem10.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem10.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los pu" & _
            "ntos de cada serie."
        CreateSplineArea3DChartItem10.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los pu" & _
            "ntos de cada serie."
        CreateStackedArea3DChartItem10.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem10.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de dat" & _
            "os se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem10.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de dat" & _
            "os se agrega con los valores de datos subyacentes."
        CreateStackedSplineArea3DChartItem10.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem10.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a " & _
            "través de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem10.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a " & _
            "través de cada punto en una serie ."
        CreateStepArea3DChartItem10.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem10.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la m" & _
            "isma serie"
        CreateStepArea3DChartItem10.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la m" & _
            "isma serie"
        ChartControlCommandGalleryItemGroup3DArea5.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem10, CreateFullStackedArea3DChartItem10, CreateFullStackedSplineArea3DChartItem10, CreateSplineArea3DChartItem10, CreateStackedArea3DChartItem10, CreateStackedSplineArea3DChartItem10, CreateStepArea3DChartItem10})
        Me.CommandBarGalleryDropDown13.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DArea14, ChartControlCommandGalleryItemGroup3DArea5})
        Me.CommandBarGalleryDropDown13.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown13.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown13.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown13.Manager = Nothing
        Me.CommandBarGalleryDropDown13.Name = "CommandBarGalleryDropDown13"
        '
        'CommandBarGalleryDropDown14
        '
        Me.CommandBarGalleryDropDown14.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown14.Gallery.ColumnCount = 4
        CreatePointChartItem10.Caption = "Puntos"
        CreatePointChartItem10.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem10.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreateBubbleChartItem10.Caption = "Burbuja"
        CreateBubbleChartItem10.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en " & _
            "lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem10.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en " & _
            "lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        ChartControlCommandGalleryItemGroupPoint31.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem10, CreateBubbleChartItem10})
        CreateFunnelChartItem10.Caption = "Embudo"
        CreateFunnelChartItem10.Description = resources.GetString("CreateFunnelChartItem10.Description")
        CreateFunnelChartItem10.Hint = resources.GetString("CreateFunnelChartItem10.Hint")
        CreateFunnel3DChartItem10.Caption = "Embudo 3D"
        CreateFunnel3DChartItem10.Description = resources.GetString("CreateFunnel3DChartItem10.Description")
        CreateFunnel3DChartItem10.Hint = resources.GetString("CreateFunnel3DChartItem10.Hint")
        ChartControlCommandGalleryItemGroupFunnel22.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem10, CreateFunnel3DChartItem10})
        CreateStockChartItem10.Caption = "Stock"
        CreateStockChartItem10.Description = resources.GetString("CreateStockChartItem10.Description")
        CreateStockChartItem10.Hint = resources.GetString("CreateStockChartItem10.Hint")
        CreateCandleStickChartItem10.Caption = "Vela"
        CreateCandleStickChartItem10.Description = resources.GetString("CreateCandleStickChartItem10.Description")
        CreateCandleStickChartItem10.Hint = resources.GetString("CreateCandleStickChartItem10.Hint")
        ChartControlCommandGalleryItemGroupFinancial26.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem10, CreateCandleStickChartItem10})
        CreateRadarPointChartItem5.Caption = "Punto Radar"
        CreateRadarPointChartItem5.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una re" & _
            "jilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem5.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una re" & _
            "jilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarLineChartItem5.Caption = "Línea Radar"
        CreateRadarLineChartItem5.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos " & _
            "de argumentos en una rejilla circular que contiene múltiples ejes donde se trazar" & _
            "an sus datos."
        CreateRadarLineChartItem5.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos puntos " & _
            "de argumentos en una rejilla circular que contiene múltiples ejes donde se trazar" & _
            "an sus datos."
        CreateRadarAreaChartItem5.Caption = "Área Radar"
        CreateRadarAreaChartItem5.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múl" & _
            "tiples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem5.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múl" & _
            "tiples ejes, a través de los cuales se tramará los puntos."
        ChartControlCommandGalleryItemGroupRadar7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem5, CreateRadarLineChartItem5, CreateRadarAreaChartItem5})
        CreatePolarPointChartItem5.Caption = "Punto Polar"
        CreatePolarPointChartItem5.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los á" & _
            "ngulos."
        CreatePolarPointChartItem5.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los á" & _
            "ngulos."
        CreatePolarLineChartItem5.Caption = "Línea Polar"
        CreatePolarLineChartItem5.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos punto" & _
            "s de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem5.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos punto" & _
            "s de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem5.Caption = "Área Polar"
        CreatePolarAreaChartItem5.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem5.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        ChartControlCommandGalleryItemGroupPolar5.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem5, CreatePolarLineChartItem5, CreatePolarAreaChartItem5})
        CreateRangeBarChartItem5.Caption = "Rango de Columnas"
        CreateRangeBarChartItem5.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _
            "resenta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem5.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _
            "resenta un rango de datos para cada valor de argumento."
        CreateSideBySideRangeBarChartItem5.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem5.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada" & _
            " columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem5.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada" & _
            " columna representa un rango de datos con dos valores cada uno."
        CreateRangeAreaChartItem10.Caption = "Área de Rango"
        CreateRangeAreaChartItem10.Description = resources.GetString("CreateRangeAreaChartItem10.Description")
        CreateRangeAreaChartItem10.Hint = resources.GetString("CreateRangeAreaChartItem10.Hint")
        CreateRangeArea3DChartItem10.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem10.Description = resources.GetString("CreateRangeArea3DChartItem10.Description")
        CreateRangeArea3DChartItem10.Hint = resources.GetString("CreateRangeArea3DChartItem10.Hint")
        ChartControlCommandGalleryItemGroupRange10.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem5, CreateSideBySideRangeBarChartItem5, CreateRangeAreaChartItem10, CreateRangeArea3DChartItem10})
        CreateGanttChartItem5.Caption = "Gantt"
        CreateGanttChartItem5.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem5.Hint = "Trazar distintas actividades durante el mismo periodo."
        CreateSideBySideGanttChartItem5.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem5.Description = resources.GetString("CreateSideBySideGanttChartItem10.Description")
        CreateSideBySideGanttChartItem5.Hint = resources.GetString("CreateSideBySideGanttChartItem10.Hint")
        ChartControlCommandGalleryItemGroupGantt38.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem5, CreateSideBySideGanttChartItem5})
        Me.CommandBarGalleryDropDown14.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint31, ChartControlCommandGalleryItemGroupFunnel22, ChartControlCommandGalleryItemGroupFinancial26, ChartControlCommandGalleryItemGroupRadar7, ChartControlCommandGalleryItemGroupPolar5, ChartControlCommandGalleryItemGroupRange10, ChartControlCommandGalleryItemGroupGantt38})
        Me.CommandBarGalleryDropDown14.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown14.Gallery.RowCount = 7
        Me.CommandBarGalleryDropDown14.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown14.Manager = Nothing
        Me.CommandBarGalleryDropDown14.Name = "CommandBarGalleryDropDown14"

    End Sub

End Class
