Partial Class ocxReporteResumenCaja
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteResumenCaja))
        Dim GalleryItemGroup1 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim ChangePaletteGalleryItem32 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem33 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem34 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem35 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem36 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem37 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem38 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem39 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem40 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem41 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem42 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem43 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem44 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem45 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem46 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem47 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem48 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem49 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem50 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem51 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem52 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem53 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem54 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem55 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem56 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem57 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem58 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem59 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem60 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem61 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem62 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim SkinPaddingEdges1 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim SkinPaddingEdges2 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim ChartControlCommandGalleryItemGroup2DArea1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem8 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem8 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem8 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem8 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem8 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem8 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem8 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup3DArea1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim CreatePieChartItem8 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim CreateDoughnutChartItem8 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim ChartControlCommandGalleryItemGroup3DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim CreatePie3DChartItem8 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim CreateDoughnut3DChartItem8 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn()
        Dim CreateBarChartItem8 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem()
        Dim CreateFullStackedBarChartItem8 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem()
        Dim CreateSideBySideFullStackedBarChartItem8 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem()
        Dim CreateSideBySideStackedBarChartItem8 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem()
        Dim CreateStackedBarChartItem8 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup3DColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn()
        Dim CreateBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem()
        Dim CreateFullStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem()
        Dim CreateManhattanBarChartItem8 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem()
        Dim CreateSideBySideFullStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem()
        Dim CreateSideBySideStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem()
        Dim CreateStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupCylinderColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn()
        Dim CreateCylinderBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem()
        Dim CreateCylinderFullStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem()
        Dim CreateCylinderManhattanBarChartItem8 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem()
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem()
        Dim CreateCylinderSideBySideStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem()
        Dim CreateCylinderStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupConeColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn()
        Dim CreateConeBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem()
        Dim CreateConeFullStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem()
        Dim CreateConeManhattanBarChartItem8 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem()
        Dim CreateConeSideBySideFullStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem()
        Dim CreateConeSideBySideStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem()
        Dim CreateConeStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupPyramidColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn()
        Dim CreatePyramidBar3DChartItem8 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem()
        Dim CreatePyramidFullStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem()
        Dim CreatePyramidManhattanBarChartItem8 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem()
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem()
        Dim CreatePyramidSideBySideStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem()
        Dim CreatePyramidStackedBar3DChartItem8 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DBar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
        Dim CreateRotatedBarChartItem8 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
        Dim CreateRotatedFullStackedBarChartItem8 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
        Dim CreateRotatedSideBySideFullStackedBarChartItem8 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
        Dim CreateRotatedSideBySideStackedBarChartItem8 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
        Dim CreateRotatedStackedBarChartItem8 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
        CType(Me.CommandBarGalleryDropDown23.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Appearance.ItemDescriptionAppearance.Pressed.Options.UseFont = True
        CType(Me.CommandBarGalleryDropDown23.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Appearance.ItemDescriptionAppearance.Pressed.Options.UseTextOptions = True
        CType(Me.CommandBarGalleryDropDown23.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Appearance.ItemDescriptionAppearance.Pressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        CType(Me.CommandBarGalleryDropDown23.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ColumnCount = 1
        ChangePaletteGalleryItem32.Caption = "Ápice"
        ChangePaletteGalleryItem32.Image = CType(resources.GetObject("ChangePaletteGalleryItem32.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem32.Tag = "Apex"
        ChangePaletteGalleryItem33.Caption = "Árboles"
        ChangePaletteGalleryItem33.Image = CType(resources.GetObject("ChangePaletteGalleryItem33.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem33.Tag = "The Trees"
        ChangePaletteGalleryItem34.Caption = "Aspecto"
        ChangePaletteGalleryItem34.Image = CType(resources.GetObject("ChangePaletteGalleryItem34.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem34.Tag = "Aspect"
        ChangePaletteGalleryItem35.Caption = "Blanco y Negro"
        ChangePaletteGalleryItem35.Image = CType(resources.GetObject("ChangePaletteGalleryItem35.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem35.Tag = "Black and White"
        ChangePaletteGalleryItem36.Caption = "Chameleon"
        ChangePaletteGalleryItem36.Image = CType(resources.GetObject("ChangePaletteGalleryItem36.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem36.Tag = "Chameleon"
        ChangePaletteGalleryItem37.Caption = "Cívico"
        ChangePaletteGalleryItem37.Image = CType(resources.GetObject("ChangePaletteGalleryItem37.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem37.Tag = "Civic"
        ChangePaletteGalleryItem38.Caption = "Colores Naturales"
        ChangePaletteGalleryItem38.Image = CType(resources.GetObject("ChangePaletteGalleryItem38.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem38.Tag = "Nature Colors"
        ChangePaletteGalleryItem39.Caption = "Concurso"
        ChangePaletteGalleryItem39.Image = CType(resources.GetObject("ChangePaletteGalleryItem39.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem39.Tag = "Concourse"
        ChangePaletteGalleryItem40.Caption = "Equidad"
        ChangePaletteGalleryItem40.Image = CType(resources.GetObject("ChangePaletteGalleryItem40.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem40.Tag = "Equity"
        ChangePaletteGalleryItem41.Caption = "Escala de grises"
        ChangePaletteGalleryItem41.Image = CType(resources.GetObject("ChangePaletteGalleryItem41.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem41.Tag = "Grayscale"
        ChangePaletteGalleryItem42.Caption = "Flujo"
        ChangePaletteGalleryItem42.Image = CType(resources.GetObject("ChangePaletteGalleryItem42.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem42.Tag = "Flow"
        ChangePaletteGalleryItem43.Caption = "Fundución"
        ChangePaletteGalleryItem43.Image = CType(resources.GetObject("ChangePaletteGalleryItem43.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem43.Tag = "Foundry"
        ChangePaletteGalleryItem44.Caption = "Luces Septentrional "
        ChangePaletteGalleryItem44.Image = CType(resources.GetObject("ChangePaletteGalleryItem44.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem44.Tag = "Northern Lights"
        ChangePaletteGalleryItem45.Caption = "Metro"
        ChangePaletteGalleryItem45.Image = CType(resources.GetObject("ChangePaletteGalleryItem45.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem45.Tag = "Metro"
        ChangePaletteGalleryItem46.Caption = "Mezclado"
        ChangePaletteGalleryItem46.Image = CType(resources.GetObject("ChangePaletteGalleryItem46.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem46.Tag = "Mixed"
        ChangePaletteGalleryItem47.Caption = "Mirador"
        ChangePaletteGalleryItem47.Image = CType(resources.GetObject("ChangePaletteGalleryItem47.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem47.Tag = "Oriel"
        ChangePaletteGalleryItem48.Caption = "Módulo"
        ChangePaletteGalleryItem48.Image = CType(resources.GetObject("ChangePaletteGalleryItem48.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem48.Tag = "Module"
        ChangePaletteGalleryItem49.Caption = "Neblina"
        ChangePaletteGalleryItem49.Image = CType(resources.GetObject("ChangePaletteGalleryItem49.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem49.Tag = "In A Fog"
        ChangePaletteGalleryItem50.Caption = "Office"
        ChangePaletteGalleryItem50.Image = CType(resources.GetObject("ChangePaletteGalleryItem50.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem50.Tag = "Office"
        ChangePaletteGalleryItem51.Caption = "Opulento"
        ChangePaletteGalleryItem51.Image = CType(resources.GetObject("ChangePaletteGalleryItem51.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem51.Tag = "Opulent"
        ChangePaletteGalleryItem52.Caption = "Origen"
        ChangePaletteGalleryItem52.Image = CType(resources.GetObject("ChangePaletteGalleryItem52.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem52.Tag = "Origin"
        ChangePaletteGalleryItem53.Caption = "Papel"
        ChangePaletteGalleryItem53.Image = CType(resources.GetObject("ChangePaletteGalleryItem53.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem53.Tag = "Paper"
        ChangePaletteGalleryItem54.Caption = "Pastel"
        ChangePaletteGalleryItem54.Image = CType(resources.GetObject("ChangePaletteGalleryItem54.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem54.Tag = "Pastel Kit"
        ChangePaletteGalleryItem55.Caption = "Predeterminado"
        ChangePaletteGalleryItem55.Checked = True
        ChangePaletteGalleryItem55.Image = CType(resources.GetObject("ChangePaletteGalleryItem55.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem55.Tag = "Default"
        ChangePaletteGalleryItem56.Caption = "Promedio"
        ChangePaletteGalleryItem56.Image = CType(resources.GetObject("ChangePaletteGalleryItem56.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem56.Tag = "Median"
        ChangePaletteGalleryItem57.Caption = "Solstice"
        ChangePaletteGalleryItem57.Image = CType(resources.GetObject("ChangePaletteGalleryItem57.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem57.Tag = "Solstice"
        ChangePaletteGalleryItem58.Caption = "Tarta de Arcilla"
        ChangePaletteGalleryItem58.Image = CType(resources.GetObject("ChangePaletteGalleryItem58.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem58.Tag = "Terracotta Pie"
        ChangePaletteGalleryItem59.Caption = "Técnico"
        ChangePaletteGalleryItem59.Image = CType(resources.GetObject("ChangePaletteGalleryItem59.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem59.Tag = "Technic"
        ChangePaletteGalleryItem60.Caption = "Trek"
        ChangePaletteGalleryItem60.Image = CType(resources.GetObject("ChangePaletteGalleryItem60.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem60.Tag = "Trek"
        ChangePaletteGalleryItem61.Caption = "Urbano"
        ChangePaletteGalleryItem61.Image = CType(resources.GetObject("ChangePaletteGalleryItem61.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem61.Tag = "Urban"
        ChangePaletteGalleryItem62.Caption = "Vigor"
        ChangePaletteGalleryItem62.Image = CType(resources.GetObject("ChangePaletteGalleryItem62.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem62.Tag = "Verve"
        GalleryItemGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {ChangePaletteGalleryItem32, ChangePaletteGalleryItem33, ChangePaletteGalleryItem34, ChangePaletteGalleryItem35, ChangePaletteGalleryItem36, ChangePaletteGalleryItem37, ChangePaletteGalleryItem38, ChangePaletteGalleryItem39, ChangePaletteGalleryItem40, ChangePaletteGalleryItem41, ChangePaletteGalleryItem42, ChangePaletteGalleryItem43, ChangePaletteGalleryItem44, ChangePaletteGalleryItem45, ChangePaletteGalleryItem46, ChangePaletteGalleryItem47, ChangePaletteGalleryItem48, ChangePaletteGalleryItem49, ChangePaletteGalleryItem50, ChangePaletteGalleryItem51, ChangePaletteGalleryItem52, ChangePaletteGalleryItem53, ChangePaletteGalleryItem54, ChangePaletteGalleryItem55, ChangePaletteGalleryItem56, ChangePaletteGalleryItem57, ChangePaletteGalleryItem58, ChangePaletteGalleryItem59, ChangePaletteGalleryItem60, ChangePaletteGalleryItem61, ChangePaletteGalleryItem62})
        CType(Me.CommandBarGalleryDropDown23.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup1})
        CType(Me.CommandBarGalleryDropDown23.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ImageSize = New System.Drawing.Size(160, 10)
        CType(Me.CommandBarGalleryDropDown23.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ItemImageLayout = CType(3, DevExpress.Utils.Drawing.ImageLayoutMode)
        CType(Me.CommandBarGalleryDropDown23.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ItemImageLocation = CType(2, DevExpress.Utils.Locations)
        SkinPaddingEdges1.Bottom = -3
        SkinPaddingEdges1.Top = -3
        CType(Me.CommandBarGalleryDropDown23.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ItemImagePadding = SkinPaddingEdges1
        SkinPaddingEdges2.Bottom = -3
        SkinPaddingEdges2.Top = -3
        CType(Me.CommandBarGalleryDropDown23.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ItemTextPadding = SkinPaddingEdges2
        CType(Me.CommandBarGalleryDropDown23.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).RowCount = 10
        CType(Me.CommandBarGalleryDropDown23.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ShowGroupCaption = False
        CType(Me.CommandBarGalleryDropDown23.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ShowItemText = True
        CType(Me.CommandBarGalleryDropDown23.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown23.Manager = Nothing
        Me.CommandBarGalleryDropDown23.Name = "CommandBarGalleryDropDown23"
        CType(Me.CommandBarGalleryDropDown13.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).AllowFilter = False
        CType(Me.CommandBarGalleryDropDown13.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ColumnCount = 4
        CreateAreaChartItem8.Caption = "Área"
        CreateAreaChartItem8.Description = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las di" & _
            "ferencias entre distintos conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateAreaChartItem8.Hint = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las d" & _
            "iferencias entre distintos conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem8.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem8.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de c" & _
            "ategorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en " & _
            "proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem8.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de c" & _
            "ategorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en " & _
            "proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedSplineAreaChartItem8.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem8.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem8.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        CreateSplineAreaChartItem8.Caption = "Contorno Área"
        CreateSplineAreaChartItem8.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cad" & _
            "a punto en una serie ."
        CreateSplineAreaChartItem8.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada" & _
            " punto en una serie ."
        CreateStackedAreaChartItem8.Caption = "Área de Contorno"
        CreateStackedAreaChartItem8.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las c" & _
            "ategorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias e" & _
            "n los totales a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   " & _
            " "
        CreateStackedAreaChartItem8.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las c" & _
            "ategorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias e" & _
            "n los totales a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   " & _
            " "
        CreateStackedSplineAreaChartItem8.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem8.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través " & _
            "de cada punto en una serie ."
        CreateStackedSplineAreaChartItem8.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través " & _
            "de cada punto en una serie ."
        CreateStepAreaChartItem8.Caption = "Área de Escalón"
        CreateStepAreaChartItem8.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la m" & _
            "isma serie"
        CreateStepAreaChartItem8.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la m" & _
            "isma serie"
        CType(ChartControlCommandGalleryItemGroup2DArea1, DevExpress.XtraBars.Ribbon.GalleryItemGroup).Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem8, CreateFullStackedAreaChartItem8, CreateFullStackedSplineAreaChartItem8, CreateSplineAreaChartItem8, CreateStackedAreaChartItem8, CreateStackedSplineAreaChartItem8, CreateStepAreaChartItem8})
        CreateArea3DChartItem8.Caption = "Área 3D"
        CreateArea3DChartItem8.Description = resources.GetString("CreateArea3DChartItem8.Description")
        CreateArea3DChartItem8.Hint = resources.GetString("CreateArea3DChartItem8.Hint")
        CreateFullStackedArea3DChartItem8.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem8.Description = resources.GetString("CreateFullStackedArea3DChartItem8.Description")
        CreateFullStackedArea3DChartItem8.Hint = resources.GetString("CreateFullStackedArea3DChartItem8.Hint")
        CreateFullStackedSplineArea3DChartItem8.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem8.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lín" & _
            "ea a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem8.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lín" & _
            "ea a través de cada punto de los datos."
        CreateSplineArea3DChartItem8.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem8.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los pun" & _
            "tos de cada serie."
        CreateSplineArea3DChartItem8.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los pu" & _
            "ntos de cada serie."
        CreateStackedArea3DChartItem8.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem8.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de dato" & _
            "s se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem8.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de dato" & _
            "s se agrega con los valores de datos subyacentes."
        CreateStackedSplineArea3DChartItem8.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem8.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem8.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        CreateStepArea3DChartItem8.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem8.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
            "sma serie"
        CreateStepArea3DChartItem8.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
            "sma serie"
        CType(ChartControlCommandGalleryItemGroup3DArea1, DevExpress.XtraBars.Ribbon.GalleryItemGroup).Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem8, CreateFullStackedArea3DChartItem8, CreateFullStackedSplineArea3DChartItem8, CreateSplineArea3DChartItem8, CreateStackedArea3DChartItem8, CreateStackedSplineArea3DChartItem8, CreateStepArea3DChartItem8})
        CType(Me.CommandBarGalleryDropDown13.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DArea1, ChartControlCommandGalleryItemGroup3DArea1})
        CType(Me.CommandBarGalleryDropDown13.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ImageSize = New System.Drawing.Size(32, 32)
        CType(Me.CommandBarGalleryDropDown13.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).RowCount = 4
        CType(Me.CommandBarGalleryDropDown13.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown13.Manager = Nothing
        Me.CommandBarGalleryDropDown13.Name = "CommandBarGalleryDropDown13"
        CType(Me.CommandBarGalleryDropDown11.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).AllowFilter = False
        CType(Me.CommandBarGalleryDropDown11.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ColumnCount = 2
        CreatePieChartItem8.Caption = "Tarta"
        CreatePieChartItem8.Description = resources.GetString("CreatePieChartItem8.Description")
        CreatePieChartItem8.Hint = resources.GetString("CreatePieChartItem8.Hint")
        CreateDoughnutChartItem8.Caption = "Donut"
        CreateDoughnutChartItem8.Description = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, per" & _
            "o permite múltiples series."
        CreateDoughnutChartItem8.Hint = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, per" & _
            "o permite múltiples series."
        CType(ChartControlCommandGalleryItemGroup2DPie1, DevExpress.XtraBars.Ribbon.GalleryItemGroup).Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem8, CreateDoughnutChartItem8})
        CreatePie3DChartItem8.Caption = "Tarta en 3D"
        CreatePie3DChartItem8.Description = "Mostrar la contribución de cada punto sobre un total."
        CreatePie3DChartItem8.Hint = "Mostrar la contribución de cada punto sobre un total."
        CreateDoughnut3DChartItem8.Caption = "Donut en 3D"
        CreateDoughnut3DChartItem8.Description = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el format" & _
            "o de tarta, pero con un agujero en medio."
        CreateDoughnut3DChartItem8.Hint = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el format" & _
            "o de tarta, pero con un agujero en medio."
        CType(ChartControlCommandGalleryItemGroup3DPie1, DevExpress.XtraBars.Ribbon.GalleryItemGroup).Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem8, CreateDoughnut3DChartItem8})
        CType(Me.CommandBarGalleryDropDown11.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DPie1, ChartControlCommandGalleryItemGroup3DPie1})
        CType(Me.CommandBarGalleryDropDown11.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ImageSize = New System.Drawing.Size(32, 32)
        CType(Me.CommandBarGalleryDropDown11.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).RowCount = 2
        CType(Me.CommandBarGalleryDropDown11.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown11.Manager = Nothing
        Me.CommandBarGalleryDropDown11.Name = "CommandBarGalleryDropDown11"
        Me.CommandBarGalleryDropDown8.Manager = Nothing
        Me.CommandBarGalleryDropDown8.Name = "CommandBarGalleryDropDown8"
        CType(Me.CommandBarGalleryDropDown17.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).AllowFilter = False
        CType(Me.CommandBarGalleryDropDown17.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ColumnCount = 4
        CType(ChartControlCommandGalleryItemGroup2DColumn1, DevExpress.XtraBars.Ribbon.GalleryItemGroup).Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem8, CreateFullStackedBarChartItem8, CreateSideBySideFullStackedBarChartItem8, CreateSideBySideStackedBarChartItem8, CreateStackedBarChartItem8})
        CType(ChartControlCommandGalleryItemGroup3DColumn1, DevExpress.XtraBars.Ribbon.GalleryItemGroup).Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem8, CreateFullStackedBar3DChartItem8, CreateManhattanBarChartItem8, CreateSideBySideFullStackedBar3DChartItem8, CreateSideBySideStackedBar3DChartItem8, CreateStackedBar3DChartItem8})
        CType(ChartControlCommandGalleryItemGroupCylinderColumn1, DevExpress.XtraBars.Ribbon.GalleryItemGroup).Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem8, CreateCylinderFullStackedBar3DChartItem8, CreateCylinderManhattanBarChartItem8, CreateCylinderSideBySideFullStackedBar3DChartItem8, CreateCylinderSideBySideStackedBar3DChartItem8, CreateCylinderStackedBar3DChartItem8})
        CType(ChartControlCommandGalleryItemGroupConeColumn1, DevExpress.XtraBars.Ribbon.GalleryItemGroup).Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem8, CreateConeFullStackedBar3DChartItem8, CreateConeManhattanBarChartItem8, CreateConeSideBySideFullStackedBar3DChartItem8, CreateConeSideBySideStackedBar3DChartItem8, CreateConeStackedBar3DChartItem8})
        CType(ChartControlCommandGalleryItemGroupPyramidColumn1, DevExpress.XtraBars.Ribbon.GalleryItemGroup).Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem8, CreatePyramidFullStackedBar3DChartItem8, CreatePyramidManhattanBarChartItem8, CreatePyramidSideBySideFullStackedBar3DChartItem8, CreatePyramidSideBySideStackedBar3DChartItem8, CreatePyramidStackedBar3DChartItem8})
        CType(Me.CommandBarGalleryDropDown17.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DColumn1, ChartControlCommandGalleryItemGroup3DColumn1, ChartControlCommandGalleryItemGroupCylinderColumn1, ChartControlCommandGalleryItemGroupConeColumn1, ChartControlCommandGalleryItemGroupPyramidColumn1})
        CType(Me.CommandBarGalleryDropDown17.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ImageSize = New System.Drawing.Size(32, 32)
        CType(Me.CommandBarGalleryDropDown17.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).RowCount = 10
        CType(Me.CommandBarGalleryDropDown17.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown17.Manager = Nothing
        Me.CommandBarGalleryDropDown17.Name = "CommandBarGalleryDropDown17"
        CType(Me.CommandBarGalleryDropDown20.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).AllowFilter = False
        CType(Me.CommandBarGalleryDropDown20.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ColumnCount = 3
        CType(ChartControlCommandGalleryItemGroup2DBar1, DevExpress.XtraBars.Ribbon.GalleryItemGroup).Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem8, CreateRotatedFullStackedBarChartItem8, CreateRotatedSideBySideFullStackedBarChartItem8, CreateRotatedSideBySideStackedBarChartItem8, CreateRotatedStackedBarChartItem8})
        CType(Me.CommandBarGalleryDropDown20.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DBar1})
        CType(Me.CommandBarGalleryDropDown20.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).ImageSize = New System.Drawing.Size(32, 32)
        CType(Me.CommandBarGalleryDropDown20.Gallery, DevExpress.XtraBars.Ribbon.Gallery.BaseGallery).RowCount = 2
        CType(Me.CommandBarGalleryDropDown20.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown20.Manager = Nothing
        Me.CommandBarGalleryDropDown20.Name = "CommandBarGalleryDropDown20"
    End Sub

End Class
