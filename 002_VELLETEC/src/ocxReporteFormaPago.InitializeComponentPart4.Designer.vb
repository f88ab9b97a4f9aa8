Partial Class ocxReporteFormaPago
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteFormaPago))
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
        Dim ChartControlCommandGalleryItemGroup2DColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn()
        Dim CreateBarChartItem6 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem()
        Dim CreateFullStackedBarChartItem6 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem()
        Dim CreateSideBySideFullStackedBarChartItem6 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem()
        Dim CreateSideBySideStackedBarChartItem6 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem()
        Dim CreateStackedBarChartItem6 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup3DColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn()
        Dim CreateBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem()
        Dim CreateFullStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem()
        Dim CreateManhattanBarChartItem6 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem()
        Dim CreateSideBySideFullStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem()
        Dim CreateSideBySideStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem()
        Dim CreateStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupCylinderColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn()
        Dim CreateCylinderBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem()
        Dim CreateCylinderFullStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem()
        Dim CreateCylinderManhattanBarChartItem6 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem()
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem()
        Dim CreateCylinderSideBySideStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem()
        Dim CreateCylinderStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupConeColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn()
        Dim CreateConeBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem()
        Dim CreateConeFullStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem()
        Dim CreateConeManhattanBarChartItem6 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem()
        Dim CreateConeSideBySideFullStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem()
        Dim CreateConeSideBySideStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem()
        Dim CreateConeStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupPyramidColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn()
        Dim CreatePyramidBar3DChartItem6 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem()
        Dim CreatePyramidFullStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem()
        Dim CreatePyramidManhattanBarChartItem6 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem()
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem()
        Dim CreatePyramidSideBySideStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem()
        Dim CreatePyramidStackedBar3DChartItem6 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DBar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
        Dim CreateRotatedBarChartItem6 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
        Dim CreateRotatedFullStackedBarChartItem7 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
        Dim CreateRotatedSideBySideFullStackedBarChartItem6 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
        Dim CreateRotatedSideBySideStackedBarChartItem6 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
        Dim CreateRotatedStackedBarChartItem6 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup2DLine1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
        Dim CreateLineChartItem6 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem()
        Dim CreateFullStackedLineChartItem6 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem()
        Dim CreateScatterLineChartItem6 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem()
        Dim CreateSplineChartItem6 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem()
        Dim CreateStackedLineChartItem6 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem()
        Dim CreateStepLineChartItem6 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem()
        Dim ChartControlCommandGalleryItemGroup3DLine1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine()
        Dim CreateLine3DChartItem6 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem()
        Dim CreateFullStackedLine3DChartItem6 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem()
        Dim CreateSpline3DChartItem6 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem()
        Dim CreateStackedLine3DChartItem6 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem()
        Dim CreateStepLine3DChartItem6 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem()
        '
        'ChangePaletteGalleryItem32
        '
        ChangePaletteGalleryItem32.Caption = "Ápice"
        ChangePaletteGalleryItem32.Image = CType(resources.GetObject("ChangePaletteGalleryItem32.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem32.Tag = "Apex"
        '
        'ChangePaletteGalleryItem33
        '
        ChangePaletteGalleryItem33.Caption = "Árboles"
        ChangePaletteGalleryItem33.Image = CType(resources.GetObject("ChangePaletteGalleryItem33.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem33.Tag = "The Trees"
        '
        'ChangePaletteGalleryItem34
        '
        ChangePaletteGalleryItem34.Caption = "Aspecto"
        ChangePaletteGalleryItem34.Image = CType(resources.GetObject("ChangePaletteGalleryItem34.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem34.Tag = "Aspect"
        '
        'ChangePaletteGalleryItem35
        '
        ChangePaletteGalleryItem35.Caption = "Blanco y Negro"
        ChangePaletteGalleryItem35.Image = CType(resources.GetObject("ChangePaletteGalleryItem35.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem35.Tag = "Black and White"
        '
        'ChangePaletteGalleryItem36
        '
        ChangePaletteGalleryItem36.Caption = "Chameleon"
        ChangePaletteGalleryItem36.Image = CType(resources.GetObject("ChangePaletteGalleryItem36.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem36.Tag = "Chameleon"
        '
        'ChangePaletteGalleryItem37
        '
        ChangePaletteGalleryItem37.Caption = "Cívico"
        ChangePaletteGalleryItem37.Image = CType(resources.GetObject("ChangePaletteGalleryItem37.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem37.Tag = "Civic"
        '
        'ChangePaletteGalleryItem38
        '
        ChangePaletteGalleryItem38.Caption = "Colores Naturales"
        ChangePaletteGalleryItem38.Image = CType(resources.GetObject("ChangePaletteGalleryItem38.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem38.Tag = "Nature Colors"
        '
        'ChangePaletteGalleryItem39
        '
        ChangePaletteGalleryItem39.Caption = "Concurso"
        ChangePaletteGalleryItem39.Image = CType(resources.GetObject("ChangePaletteGalleryItem39.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem39.Tag = "Concourse"
        '
        'ChangePaletteGalleryItem40
        '
        ChangePaletteGalleryItem40.Caption = "Equidad"
        ChangePaletteGalleryItem40.Image = CType(resources.GetObject("ChangePaletteGalleryItem40.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem40.Tag = "Equity"
        '
        'ChangePaletteGalleryItem41
        '
        ChangePaletteGalleryItem41.Caption = "Escala de grises"
        ChangePaletteGalleryItem41.Image = CType(resources.GetObject("ChangePaletteGalleryItem41.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem41.Tag = "Grayscale"
        '
        'ChangePaletteGalleryItem42
        '
        ChangePaletteGalleryItem42.Caption = "Flujo"
        ChangePaletteGalleryItem42.Image = CType(resources.GetObject("ChangePaletteGalleryItem42.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem42.Tag = "Flow"
        '
        'ChangePaletteGalleryItem43
        '
        ChangePaletteGalleryItem43.Caption = "Fundución"
        ChangePaletteGalleryItem43.Image = CType(resources.GetObject("ChangePaletteGalleryItem43.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem43.Tag = "Foundry"
        '
        'ChangePaletteGalleryItem44
        '
        ChangePaletteGalleryItem44.Caption = "Luces Septentrional "
        ChangePaletteGalleryItem44.Image = CType(resources.GetObject("ChangePaletteGalleryItem44.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem44.Tag = "Northern Lights"
        '
        'ChangePaletteGalleryItem45
        '
        ChangePaletteGalleryItem45.Caption = "Metro"
        ChangePaletteGalleryItem45.Image = CType(resources.GetObject("ChangePaletteGalleryItem45.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem45.Tag = "Metro"
        '
        'ChangePaletteGalleryItem46
        '
        ChangePaletteGalleryItem46.Caption = "Mezclado"
        ChangePaletteGalleryItem46.Image = CType(resources.GetObject("ChangePaletteGalleryItem46.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem46.Tag = "Mixed"
        '
        'ChangePaletteGalleryItem47
        '
        ChangePaletteGalleryItem47.Caption = "Mirador"
        ChangePaletteGalleryItem47.Image = CType(resources.GetObject("ChangePaletteGalleryItem47.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem47.Tag = "Oriel"
        '
        'ChangePaletteGalleryItem48
        '
        ChangePaletteGalleryItem48.Caption = "Módulo"
        ChangePaletteGalleryItem48.Image = CType(resources.GetObject("ChangePaletteGalleryItem48.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem48.Tag = "Module"
        '
        'ChangePaletteGalleryItem49
        '
        ChangePaletteGalleryItem49.Caption = "Neblina"
        ChangePaletteGalleryItem49.Image = CType(resources.GetObject("ChangePaletteGalleryItem49.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem49.Tag = "In A Fog"
        '
        'ChangePaletteGalleryItem50
        '
        ChangePaletteGalleryItem50.Caption = "Office"
        ChangePaletteGalleryItem50.Image = CType(resources.GetObject("ChangePaletteGalleryItem50.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem50.Tag = "Office"
        '
        'ChangePaletteGalleryItem51
        '
        ChangePaletteGalleryItem51.Caption = "Opulento"
        ChangePaletteGalleryItem51.Image = CType(resources.GetObject("ChangePaletteGalleryItem51.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem51.Tag = "Opulent"
        '
        'ChangePaletteGalleryItem52
        '
        ChangePaletteGalleryItem52.Caption = "Origen"
        ChangePaletteGalleryItem52.Image = CType(resources.GetObject("ChangePaletteGalleryItem52.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem52.Tag = "Origin"
        '
        'ChangePaletteGalleryItem53
        '
        ChangePaletteGalleryItem53.Caption = "Papel"
        ChangePaletteGalleryItem53.Image = CType(resources.GetObject("ChangePaletteGalleryItem53.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem53.Tag = "Paper"
        '
        'ChangePaletteGalleryItem54
        '
        ChangePaletteGalleryItem54.Caption = "Pastel"
        ChangePaletteGalleryItem54.Image = CType(resources.GetObject("ChangePaletteGalleryItem54.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem54.Tag = "Pastel Kit"
        '
        'ChangePaletteGalleryItem55
        '
        ChangePaletteGalleryItem55.Caption = "Predeterminado"
        ChangePaletteGalleryItem55.Checked = True
        ChangePaletteGalleryItem55.Image = CType(resources.GetObject("ChangePaletteGalleryItem55.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem55.Tag = "Default"
        '
        'ChangePaletteGalleryItem56
        '
        ChangePaletteGalleryItem56.Caption = "Promedio"
        ChangePaletteGalleryItem56.Image = CType(resources.GetObject("ChangePaletteGalleryItem56.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem56.Tag = "Median"
        '
        'ChangePaletteGalleryItem57
        '
        ChangePaletteGalleryItem57.Caption = "Solstice"
        ChangePaletteGalleryItem57.Image = CType(resources.GetObject("ChangePaletteGalleryItem57.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem57.Tag = "Solstice"
        '
        'ChangePaletteGalleryItem58
        '
        ChangePaletteGalleryItem58.Caption = "Tarta de Arcilla"
        ChangePaletteGalleryItem58.Image = CType(resources.GetObject("ChangePaletteGalleryItem58.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem58.Tag = "Terracotta Pie"
        '
        'ChangePaletteGalleryItem59
        '
        ChangePaletteGalleryItem59.Caption = "Técnico"
        ChangePaletteGalleryItem59.Image = CType(resources.GetObject("ChangePaletteGalleryItem59.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem59.Tag = "Technic"
        '
        'ChangePaletteGalleryItem60
        '
        ChangePaletteGalleryItem60.Caption = "Trek"
        ChangePaletteGalleryItem60.Image = CType(resources.GetObject("ChangePaletteGalleryItem60.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem60.Tag = "Trek"
        '
        'ChangePaletteGalleryItem61
        '
        ChangePaletteGalleryItem61.Caption = "Urbano"
        ChangePaletteGalleryItem61.Image = CType(resources.GetObject("ChangePaletteGalleryItem61.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem61.Tag = "Urban"
        '
        'ChangePaletteGalleryItem62
        '
        ChangePaletteGalleryItem62.Caption = "Vigor"
        ChangePaletteGalleryItem62.Image = CType(resources.GetObject("ChangePaletteGalleryItem62.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem62.Tag = "Verve"
        '
        'GalleryItemGroup1
        '
        GalleryItemGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {ChangePaletteGalleryItem32, ChangePaletteGalleryItem33, ChangePaletteGalleryItem34, ChangePaletteGalleryItem35, ChangePaletteGalleryItem36, ChangePaletteGalleryItem37, ChangePaletteGalleryItem38, ChangePaletteGalleryItem39, ChangePaletteGalleryItem40, ChangePaletteGalleryItem41, ChangePaletteGalleryItem42, ChangePaletteGalleryItem43, ChangePaletteGalleryItem44, ChangePaletteGalleryItem45, ChangePaletteGalleryItem46, ChangePaletteGalleryItem47, ChangePaletteGalleryItem48, ChangePaletteGalleryItem49, ChangePaletteGalleryItem50, ChangePaletteGalleryItem51, ChangePaletteGalleryItem52, ChangePaletteGalleryItem53, ChangePaletteGalleryItem54, ChangePaletteGalleryItem55, ChangePaletteGalleryItem56, ChangePaletteGalleryItem57, ChangePaletteGalleryItem58, ChangePaletteGalleryItem59, ChangePaletteGalleryItem60, ChangePaletteGalleryItem61, ChangePaletteGalleryItem62})
        '
        'CommandBarGalleryDropDown23
        '
        Me.CommandBarGalleryDropDown23.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup1})
        Me.CommandBarGalleryDropDown23.Gallery.ImageSize = New System.Drawing.Size(160, 10)
        Me.CommandBarGalleryDropDown23.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.Squeeze
        Me.CommandBarGalleryDropDown23.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Right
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
        'CommandBarGalleryDropDown9
        '
        Me.CommandBarGalleryDropDown9.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown9.Gallery.ColumnCount = 4
        '
        'CreateBarChartItem6
        '
        CreateBarChartItem6.Caption = "Columnas Agrupadas"
        CreateBarChartItem6.Description = resources.GetString("CreateBarChartItem6.Description")
        CreateBarChartItem6.Hint = resources.GetString("CreateBarChartItem6.Hint")
        '
        'CreateFullStackedBarChartItem6
        '
        CreateFullStackedBarChartItem6.Caption = "Columnas Apiladas 100%"
        CreateFullStackedBarChartItem6.Description = "Compara el porcentaje que cada valor aporta al total a través de las categorías u" & _
    "sando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la propo" & _
    "rción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedBarChartItem6.Hint = "Compara el porcentaje que cada valor aporta al total a través de las categorías u" & _
    "sando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la propo" & _
    "rción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBarChartItem6
        '
        CreateSideBySideFullStackedBarChartItem6.Caption = "Columnas Apiladas y Agrupadas 100%"
        CreateSideBySideFullStackedBarChartItem6.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
    "ara poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBarChartItem6.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
    "ara poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBarChartItem6
        '
        CreateSideBySideStackedBarChartItem6.Caption = "Columnas Apiladas Agrupadas"
        CreateSideBySideStackedBarChartItem6.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
    "ara poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBarChartItem6.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
    "ara poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBarChartItem6
        '
        CreateStackedBarChartItem6.Caption = "Columnas Apiladas"
        CreateStackedBarChartItem6.Description = "Comparar la contribución de cada valor a través de todas las categorías usando rec" & _
    "tángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de las" & _
    " series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedBarChartItem6.Hint = "Comparar la contribución de cada valor a través de todas las categorías usando rec" & _
    "tángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de las" & _
    " series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'ChartControlCommandGalleryItemGroup2DColumn1
        '
        ChartControlCommandGalleryItemGroup2DColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem6, CreateFullStackedBarChartItem6, CreateSideBySideFullStackedBarChartItem6, CreateSideBySideStackedBarChartItem6, CreateStackedBarChartItem6})
        '
        'CreateBar3DChartItem6
        '
        CreateBar3DChartItem6.Caption = "Columnas Agrupadas 3D"
        CreateBar3DChartItem6.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de" & _
    " columnas agrupadas en 3D."
        CreateBar3DChartItem6.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de" & _
    " columnas agrupadas en 3D."
        '
        'CreateFullStackedBar3DChartItem6
        '
        CreateFullStackedBar3DChartItem6.Caption = "Columnas Apiladas  3D 100%"
        CreateFullStackedBar3DChartItem6.Description = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con " & _
    "el formato de columnas apiladas en 3D."
        CreateFullStackedBar3DChartItem6.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con " & _
    "el formato de columnas apiladas en 3D."
        '
        'CreateManhattanBarChartItem6
        '
        CreateManhattanBarChartItem6.Caption = "Columnas 3D"
        CreateManhattanBarChartItem6.Description = "Compara los valores a través de todas las categorías y a través de las series en lo" & _
    "s tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las seri" & _
    "es tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateManhattanBarChartItem6.Hint = "Compara los valores a través de todas las categorías y a través de las series en lo" & _
    "s tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las seri" & _
    "es tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBar3DChartItem6
        '
        CreateSideBySideFullStackedBar3DChartItem6.Caption = "Columnas Apiladas y Agrupadas 100% en 3D"
        CreateSideBySideFullStackedBar3DChartItem6.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
    "ara poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBar3DChartItem6.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
    "ara poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBar3DChartItem6
        '
        CreateSideBySideStackedBar3DChartItem6.Caption = "Columnas Apiladas Agrupadas en 3D"
        CreateSideBySideStackedBar3DChartItem6.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
    "ara poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBar3DChartItem6.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, p" & _
    "ara poder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBar3DChartItem6
        '
        CreateStackedBar3DChartItem6.Caption = "Columnas Apiladas en 3D"
        CreateStackedBar3DChartItem6.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
    "n el formato de columnas apiladas en 3D."
        CreateStackedBar3DChartItem6.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
    "n el formato de columnas apiladas en 3D."
        '
        'ChartControlCommandGalleryItemGroup3DColumn1
        '
        ChartControlCommandGalleryItemGroup3DColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem6, CreateFullStackedBar3DChartItem6, CreateManhattanBarChartItem6, CreateSideBySideFullStackedBar3DChartItem6, CreateSideBySideStackedBar3DChartItem6, CreateStackedBar3DChartItem6})
        '
        'CreateCylinderBar3DChartItem6
        '
        CreateCylinderBar3DChartItem6.Caption = "Cilindros Agrupados"
        CreateCylinderBar3DChartItem6.Description = "Comparar valores a través de las categorías."
        CreateCylinderBar3DChartItem6.Hint = "Comparar valores a través de las categorías."
        '
        'CreateCylinderFullStackedBar3DChartItem6
        '
        CreateCylinderFullStackedBar3DChartItem6.Caption = "Cilindros Apilados 100%"
        CreateCylinderFullStackedBar3DChartItem6.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateCylinderFullStackedBar3DChartItem6.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreateCylinderManhattanBarChartItem6
        '
        CreateCylinderManhattanBarChartItem6.Caption = "Cilindro 3D"
        CreateCylinderManhattanBarChartItem6.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
    "ilindros con 3 ejes."
        CreateCylinderManhattanBarChartItem6.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
    "ilindros con 3 ejes."
        '
        'CreateCylinderSideBySideFullStackedBar3DChartItem6
        '
        CreateCylinderSideBySideFullStackedBar3DChartItem6.Caption = "Cilindros Apilados y Agrupados 100%"
        CreateCylinderSideBySideFullStackedBar3DChartItem6.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
    "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideFullStackedBar3DChartItem6.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
    "para poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderSideBySideStackedBar3DChartItem6
        '
        CreateCylinderSideBySideStackedBar3DChartItem6.Caption = "Cilindros Apilados y Agrupados"
        CreateCylinderSideBySideStackedBar3DChartItem6.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
    "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideStackedBar3DChartItem6.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
    "para poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderStackedBar3DChartItem6
        '
        CreateCylinderStackedBar3DChartItem6.Caption = "Cilindros Apilados"
        CreateCylinderStackedBar3DChartItem6.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateCylinderStackedBar3DChartItem6.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupCylinderColumn1
        '
        ChartControlCommandGalleryItemGroupCylinderColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem6, CreateCylinderFullStackedBar3DChartItem6, CreateCylinderManhattanBarChartItem6, CreateCylinderSideBySideFullStackedBar3DChartItem6, CreateCylinderSideBySideStackedBar3DChartItem6, CreateCylinderStackedBar3DChartItem6})
        '
        'CreateConeBar3DChartItem6
        '
        CreateConeBar3DChartItem6.Caption = "Conos Agrupados"
        CreateConeBar3DChartItem6.Description = "Comparar valores a través de las categorías."
        CreateConeBar3DChartItem6.Hint = "Comparar valores a través de las categorías."
        '
        'CreateConeFullStackedBar3DChartItem6
        '
        CreateConeFullStackedBar3DChartItem6.Caption = "Conos Apilados 100%"
        CreateConeFullStackedBar3DChartItem6.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateConeFullStackedBar3DChartItem6.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreateConeManhattanBarChartItem6
        '
        CreateConeManhattanBarChartItem6.Caption = "Cono 3D"
        CreateConeManhattanBarChartItem6.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
    "onos con 3 ejes."
        CreateConeManhattanBarChartItem6.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
    "onos con 3 ejes."
        '
        'CreateConeSideBySideFullStackedBar3DChartItem6
        '
        CreateConeSideBySideFullStackedBar3DChartItem6.Caption = "Conos Apilados y Agrupados 100%"
        CreateConeSideBySideFullStackedBar3DChartItem6.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para p" & _
    "oder apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideFullStackedBar3DChartItem6.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para p" & _
    "oder apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeSideBySideStackedBar3DChartItem6
        '
        CreateConeSideBySideStackedBar3DChartItem6.Caption = "Conos Apilados y Agrupados"
        CreateConeSideBySideStackedBar3DChartItem6.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para p" & _
    "oder apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideStackedBar3DChartItem6.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para p" & _
    "oder apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeStackedBar3DChartItem6
        '
        CreateConeStackedBar3DChartItem6.Caption = "Conos Apilados"
        CreateConeStackedBar3DChartItem6.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateConeStackedBar3DChartItem6.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupConeColumn1
        '
        ChartControlCommandGalleryItemGroupConeColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem6, CreateConeFullStackedBar3DChartItem6, CreateConeManhattanBarChartItem6, CreateConeSideBySideFullStackedBar3DChartItem6, CreateConeSideBySideStackedBar3DChartItem6, CreateConeStackedBar3DChartItem6})
        '
        'CreatePyramidBar3DChartItem6
        '
        CreatePyramidBar3DChartItem6.Caption = "Pirámide Agrupado"
        CreatePyramidBar3DChartItem6.Description = "Comparar valores a través de las categorías."
        CreatePyramidBar3DChartItem6.Hint = "Comparar valores a través de las categorías."
        '
        'CreatePyramidFullStackedBar3DChartItem6
        '
        CreatePyramidFullStackedBar3DChartItem6.Caption = "Pirámides Apilados 100%"
        CreatePyramidFullStackedBar3DChartItem6.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreatePyramidFullStackedBar3DChartItem6.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreatePyramidManhattanBarChartItem6
        '
        CreatePyramidManhattanBarChartItem6.Caption = "Pirámide en 3D"
        CreatePyramidManhattanBarChartItem6.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" & _
    "irámides con 3 ejes."
        CreatePyramidManhattanBarChartItem6.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" & _
    "irámides con 3 ejes."
        '
        'CreatePyramidSideBySideFullStackedBar3DChartItem6
        '
        CreatePyramidSideBySideFullStackedBar3DChartItem6.Caption = "Pirámides Apilados y Agrupados 100%"
        CreatePyramidSideBySideFullStackedBar3DChartItem6.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideFullStackedBar3DChartItem6.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidSideBySideStackedBar3DChartItem6
        '
        CreatePyramidSideBySideStackedBar3DChartItem6.Caption = "Pirámides Apilados y Agrupados"
        CreatePyramidSideBySideStackedBar3DChartItem6.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideStackedBar3DChartItem6.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
    " para poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidStackedBar3DChartItem6
        '
        CreatePyramidStackedBar3DChartItem6.Caption = "Pirámide Apilada"
        CreatePyramidStackedBar3DChartItem6.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreatePyramidStackedBar3DChartItem6.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupPyramidColumn1
        '
        ChartControlCommandGalleryItemGroupPyramidColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem6, CreatePyramidFullStackedBar3DChartItem6, CreatePyramidManhattanBarChartItem6, CreatePyramidSideBySideFullStackedBar3DChartItem6, CreatePyramidSideBySideStackedBar3DChartItem6, CreatePyramidStackedBar3DChartItem6})
        '
        'CommandBarGalleryDropDown9
        '
        Me.CommandBarGalleryDropDown9.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DColumn1, ChartControlCommandGalleryItemGroup3DColumn1, ChartControlCommandGalleryItemGroupCylinderColumn1, ChartControlCommandGalleryItemGroupConeColumn1, ChartControlCommandGalleryItemGroupPyramidColumn1})
        Me.CommandBarGalleryDropDown9.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown9.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown9.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown9.Manager = Nothing
        Me.CommandBarGalleryDropDown9.Name = "CommandBarGalleryDropDown9"
        '
        'CommandBarGalleryDropDown12
        '
        Me.CommandBarGalleryDropDown12.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown12.Gallery.ColumnCount = 3
        '
        'CreateRotatedBarChartItem6
        '
        CreateRotatedBarChartItem6.Caption = "Barras"
        CreateRotatedBarChartItem6.Description = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras son l" & _
    "os mejores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateRotatedBarChartItem6.Hint = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras son l" & _
    "os mejores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateRotatedFullStackedBarChartItem7
        '
        CreateRotatedFullStackedBarChartItem7.Caption = "Barras Apiladas al 100%"
        CreateRotatedFullStackedBarChartItem7.Description = resources.GetString("CreateRotatedFullStackedBarChartItem7.Description")
        CreateRotatedFullStackedBarChartItem7.Hint = resources.GetString("CreateRotatedFullStackedBarChartItem7.Hint")
        '
        'CreateRotatedSideBySideFullStackedBarChartItem6
        '
        CreateRotatedSideBySideFullStackedBarChartItem6.Caption = "Barras Apiladas y Agrupadas 100%"
        CreateRotatedSideBySideFullStackedBarChartItem6.Description = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas," & _
    " para poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideFullStackedBarChartItem6.Hint = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas," & _
    " para poder apilar las barras y agruparlas en el mismo eje."
        '
        'CreateRotatedSideBySideStackedBarChartItem6
        '
        CreateRotatedSideBySideStackedBarChartItem6.Caption = "Barras Apiladas y Agrupadas"
        CreateRotatedSideBySideStackedBarChartItem6.Description = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para " & _
    "poder apilar las barras y agruparlos en el mismo eje."
        CreateRotatedSideBySideStackedBarChartItem6.Hint = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para " & _
    "poder apilar las barras y agruparlos en el mismo eje."
        '
        'CreateRotatedStackedBarChartItem6
        '
        CreateRotatedStackedBarChartItem6.Caption = "Barras Apiladas"
        CreateRotatedStackedBarChartItem6.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar c" & _
    "on el formato de rectángulos horizontales."
        CreateRotatedStackedBarChartItem6.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar c" & _
    "on el formato de rectángulos horizontales."
        '
        'ChartControlCommandGalleryItemGroup2DBar1
        '
        ChartControlCommandGalleryItemGroup2DBar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem6, CreateRotatedFullStackedBarChartItem7, CreateRotatedSideBySideFullStackedBarChartItem6, CreateRotatedSideBySideStackedBarChartItem6, CreateRotatedStackedBarChartItem6})
        '
        'CommandBarGalleryDropDown12
        '
        Me.CommandBarGalleryDropDown12.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DBar1})
        Me.CommandBarGalleryDropDown12.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown12.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown12.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown12.Manager = Nothing
        Me.CommandBarGalleryDropDown12.Name = "CommandBarGalleryDropDown12"
        '
        'CommandBarGalleryDropDown10
        '
        Me.CommandBarGalleryDropDown10.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown10.Gallery.ColumnCount = 3
        '
        'CreateLineChartItem6
        '
        CreateLineChartItem6.Caption = "Línea"
        CreateLineChartItem6.Description = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas" & _
    ". Sirve para mostrar muchos puntos de datos cuando el orden carece de importancia."
        CreateLineChartItem6.Hint = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas" & _
    ". Sirve para mostrar muchos puntos de datos cuando el orden carece de importancia."
        '
        'CreateFullStackedLineChartItem6
        '
        CreateFullStackedLineChartItem6.Caption = "Líneas Apiladas 100%"
        CreateFullStackedLineChartItem6.Description = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenada" & _
    "s." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usando el gráfico de Área Apilada 10" & _
    "0% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateFullStackedLineChartItem6.Hint = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenada" & _
    "s." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usando el gráfico de Área Apilada 10" & _
    "0% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        '
        'CreateScatterLineChartItem6
        '
        CreateScatterLineChartItem6.Caption = "Línea Dispersión"
        CreateScatterLineChartItem6.Description = "Representa puntos de una serie en el mismo orden que la colección."
        CreateScatterLineChartItem6.Hint = "Representa puntos de una serie en el mismo orden que la colección."
        '
        'CreateSplineChartItem6
        '
        CreateSplineChartItem6.Caption = "Contorno"
        CreateSplineChartItem6.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSplineChartItem6.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        '
        'CreateStackedLineChartItem6
        '
        CreateStackedLineChartItem6.Caption = "Líneas Apiladas"
        CreateStackedLineChartItem6.Description = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por c" & _
    "ategorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería considerar el gráfico de " & _
    "Área Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedLineChartItem6.Hint = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por c" & _
    "ategorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería considerar el gráfico de " & _
    "Área Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateStepLineChartItem6
        '
        CreateStepLineChartItem6.Caption = "Línea Escalonada"
        CreateStepLineChartItem6.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
    "misma serie"
        CreateStepLineChartItem6.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
    "misma serie"
        '
        'ChartControlCommandGalleryItemGroup2DLine1
        '
        ChartControlCommandGalleryItemGroup2DLine1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem6, CreateFullStackedLineChartItem6, CreateScatterLineChartItem6, CreateSplineChartItem6, CreateStackedLineChartItem6, CreateStepLineChartItem6})
        '
        'CreateLine3DChartItem6
        '
        CreateLine3DChartItem6.Caption = "Líneas 3D"
        CreateLine3DChartItem6.Description = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres " & _
    "ejes."
        CreateLine3DChartItem6.Hint = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres " & _
    "ejes."
        '
        'CreateFullStackedLine3DChartItem6
        '
        CreateFullStackedLine3DChartItem6.Caption = "Líneas Apiladas 3D 100%"
        CreateFullStackedLine3DChartItem6.Description = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada " & _
    "serie al total agregado para los argumentos específicos (por ejemplo porcentajes" & _
    ")."
        CreateFullStackedLine3DChartItem6.Hint = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada " & _
    "serie al total agregado para los argumentos específicos (por ejemplo porcentajes" & _
    ")."
        '
        'CreateSpline3DChartItem6
        '
        CreateSpline3DChartItem6.Caption = "Contorno 3D"
        CreateSpline3DChartItem6.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSpline3DChartItem6.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        '
        'CreateStackedLine3DChartItem6
        '
        CreateStackedLine3DChartItem6.Caption = "Líneas Apiladas en 3D"
        CreateStackedLine3DChartItem6.Description = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente " & _
    "útil para comparar cuanto de cada series contribuye al total agregado para los a" & _
    "rgumentos específicos."
        CreateStackedLine3DChartItem6.Hint = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente " & _
    "útil para comparar cuanto de cada series contribuye al total agregado para los a" & _
    "rgumentos específicos."
        '
        'CreateStepLine3DChartItem6
        '
        CreateStepLine3DChartItem6.Caption = "Línea de Escalones en 3D"
        CreateStepLine3DChartItem6.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
    "misma serie"
        CreateStepLine3DChartItem6.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
    "misma serie"
        '
        'ChartControlCommandGalleryItemGroup3DLine1
        '
        ChartControlCommandGalleryItemGroup3DLine1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem6, CreateFullStackedLine3DChartItem6, CreateSpline3DChartItem6, CreateStackedLine3DChartItem6, CreateStepLine3DChartItem6})
        '
        'CommandBarGalleryDropDown10
        '
        Me.CommandBarGalleryDropDown10.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DLine1, ChartControlCommandGalleryItemGroup3DLine1})
        Me.CommandBarGalleryDropDown10.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown10.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown10.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown10.Manager = Nothing
        Me.CommandBarGalleryDropDown10.Name = "CommandBarGalleryDropDown10"
        '
        'CommandBarGalleryDropDown13
        '
        Me.CommandBarGalleryDropDown13.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown13.Gallery.ColumnCount = 4
    End Sub

End Class
