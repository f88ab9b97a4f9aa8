Partial Class ocxReporteMovimientoStock
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteMovimientoStock))
        Dim GalleryItemGroup13 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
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
        Dim SkinPaddingEdges11 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim SkinPaddingEdges12 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim ChartControlCommandGalleryItemGroup2DArea3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem16 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem16 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem16 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem16 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem16 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem16 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem16 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup3DArea1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem7 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem7 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem9 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem9 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DColumn6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn()
        Dim CreateBarChartItem7 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem()
        Dim CreateFullStackedBarChartItem16 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem()
        Dim CreateSideBySideFullStackedBarChartItem16 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem()
        Dim CreateSideBySideStackedBarChartItem16 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem()
        Dim CreateStackedBarChartItem16 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup3DColumn2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn()
        Dim CreateBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem()
        Dim CreateFullStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem()
        Dim CreateManhattanBarChartItem10 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem()
        Dim CreateSideBySideFullStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem()
        Dim CreateSideBySideStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem()
        Dim CreateStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupCylinderColumn3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn()
        Dim CreateCylinderBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem()
        Dim CreateCylinderFullStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem()
        Dim CreateCylinderManhattanBarChartItem9 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem()
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem()
        Dim CreateCylinderSideBySideStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem()
        Dim CreateCylinderStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupConeColumn3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn()
        Dim CreateConeBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem()
        Dim CreateConeFullStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem()
        Dim CreateConeManhattanBarChartItem9 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem()
        Dim CreateConeSideBySideFullStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem()
        Dim CreateConeSideBySideStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem()
        Dim CreateConeStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupPyramidColumn3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn()
        Dim CreatePyramidBar3DChartItem9 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem()
        Dim CreatePyramidFullStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem()
        Dim CreatePyramidManhattanBarChartItem9 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem()
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem()
        Dim CreatePyramidSideBySideStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem()
        Dim CreatePyramidStackedBar3DChartItem9 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupPoint2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem13 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem12 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroupFunnel2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem12 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem3 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroupFinancial2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem2 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem2 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartControlCommandGalleryItemGroupRadar2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem2 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem2 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem3 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupPolar2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem2 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem2 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem3 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupRange4 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem9 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem9 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem3 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem3 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupGantt2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem9 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem9 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()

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
        'GalleryItemGroup13
        '
        GalleryItemGroup13.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {ChangePaletteGalleryItem32, ChangePaletteGalleryItem33, ChangePaletteGalleryItem34, ChangePaletteGalleryItem35, ChangePaletteGalleryItem36, ChangePaletteGalleryItem37, ChangePaletteGalleryItem38, ChangePaletteGalleryItem39, ChangePaletteGalleryItem40, ChangePaletteGalleryItem41, ChangePaletteGalleryItem42, ChangePaletteGalleryItem43, ChangePaletteGalleryItem44, ChangePaletteGalleryItem45, ChangePaletteGalleryItem46, ChangePaletteGalleryItem47, ChangePaletteGalleryItem48, ChangePaletteGalleryItem49, ChangePaletteGalleryItem50, ChangePaletteGalleryItem51, ChangePaletteGalleryItem52, ChangePaletteGalleryItem53, ChangePaletteGalleryItem54, ChangePaletteGalleryItem55, ChangePaletteGalleryItem56, ChangePaletteGalleryItem57, ChangePaletteGalleryItem58, ChangePaletteGalleryItem59, ChangePaletteGalleryItem60, ChangePaletteGalleryItem61, ChangePaletteGalleryItem62})
        '
        'CommandBarGalleryDropDown23
        '
        Me.CommandBarGalleryDropDown23.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup13})
        Me.CommandBarGalleryDropDown23.Gallery.ImageSize = New System.Drawing.Size(160, 10)
        Me.CommandBarGalleryDropDown23.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleLeft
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
        Me.CommandBarGalleryDropDown23.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown23.Manager = Nothing
        Me.CommandBarGalleryDropDown23.Name = "CommandBarGalleryDropDown23"
        '
        'CommandBarGalleryDropDown13
        '
        Me.CommandBarGalleryDropDown13.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown13.Gallery.ColumnCount = 4
        CreateAreaChartItem16.Caption = "Área"
        CreateAreaChartItem16.Description = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráfico" & _
            "s de área resaltan las diferencias entre distintos conjuntos de datos durante un" & _
            " periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateAreaChartItem16.Hint = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráfico" & _
            "s de área resaltan las diferencias entre distintos conjuntos de datos durante un" & _
            " periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem16.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem16.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de c" & _
            "ategorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia" & _
            " en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem16.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de c" & _
            "ategorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia" & _
            " en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedSplineAreaChartItem16.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem16.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem16.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        CreateSplineAreaChartItem16.Caption = "Contorno Área"
        CreateSplineAreaChartItem16.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada" & _
            " punto en una serie ."
        CreateSplineAreaChartItem16.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada" & _
            " punto en una serie ."
        CreateStackedAreaChartItem16.Caption = "Área de Contorno"
        CreateStackedAreaChartItem16.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las c" & _
            "ategorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en " & _
            "los totales a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedAreaChartItem16.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las c" & _
            "ategorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en " & _
            "los totales a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedSplineAreaChartItem16.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem16.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través " & _
            "de cada punto en una serie ."
        CreateStackedSplineAreaChartItem16.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través " & _
            "de cada punto en una serie ."
        CreateStepAreaChartItem16.Caption = "Área de Escalón"
        CreateStepAreaChartItem16.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la mi" & _
            "sma serie"
        CreateStepAreaChartItem16.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la mi" & _
            "sma serie"
        ChartControlCommandGalleryItemGroup2DArea3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem16, CreateFullStackedAreaChartItem16, CreateFullStackedSplineAreaChartItem16, CreateSplineAreaChartItem16, CreateStackedAreaChartItem16, CreateStackedSplineAreaChartItem16, CreateStepAreaChartItem16})
        CreateArea3DChartItem7.Caption = "Área 3D"
        CreateArea3DChartItem7.Description = resources.GetString("CreateArea3DChartItem7.Description")
        CreateArea3DChartItem7.Hint = resources.GetString("CreateArea3DChartItem7.Hint")
        CreateFullStackedArea3DChartItem7.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem7.Description = resources.GetString("CreateFullStackedArea3DChartItem7.Description")
        CreateFullStackedArea3DChartItem7.Hint = resources.GetString("CreateFullStackedArea3DChartItem7.Hint")
        CreateFullStackedSplineArea3DChartItem8.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem8.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una líne" & _
            "a a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem8.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una líne" & _
            "a a través de cada punto de los datos."
        CreateSplineArea3DChartItem8.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem8.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los punt" & _
            "os de cada serie."
        CreateSplineArea3DChartItem8.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los punt" & _
            "os de cada serie."
        CreateStackedArea3DChartItem9.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem9.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos" & _
            " se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem9.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos" & _
            " se agrega con los valores de datos subyacentes."
        CreateStackedSplineArea3DChartItem8.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem8.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem8.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        CreateStepArea3DChartItem9.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem9.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
            "sma serie"
        CreateStepArea3DChartItem9.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
            "sma serie"
        ChartControlCommandGalleryItemGroup3DArea1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem7, CreateFullStackedArea3DChartItem7, CreateFullStackedSplineArea3DChartItem8, CreateSplineArea3DChartItem8, CreateStackedArea3DChartItem9, CreateStackedSplineArea3DChartItem8, CreateStepArea3DChartItem9})
        Me.CommandBarGalleryDropDown13.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DArea3, ChartControlCommandGalleryItemGroup3DArea1})
        Me.CommandBarGalleryDropDown13.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown13.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown13.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown13.Manager = Nothing
        Me.CommandBarGalleryDropDown13.Name = "CommandBarGalleryDropDown13"
        CreateBarChartItem7.Caption = "Columnas Agrupadas"
        CreateBarChartItem7.Description = resources.GetString("CreateBarChartItem7.Description")
        CreateBarChartItem7.Hint = resources.GetString("CreateBarChartItem7.Hint")
        CreateFullStackedBarChartItem16.Caption = "Columnas Apiladas 100%"
        CreateFullStackedBarChartItem16.Description = "Compara el porcentaje que cada valor aporta al total a través de las categorías usan" & _
            "do rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar" & _
            " la proporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedBarChartItem16.Hint = "Compara el porcentaje que cada valor aporta al total a través de las categorías usan" & _
            "do rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar" & _
            " la proporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateSideBySideFullStackedBarChartItem16.Caption = "Columnas Apiladas y Agrupadas 100%"
        CreateSideBySideFullStackedBarChartItem16.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, par" & _
            "a poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBarChartItem16.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, par" & _
            "a poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBarChartItem16.Caption = "Columnas Apiladas Agrupadas"
        CreateSideBySideStackedBarChartItem16.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, par" & _
            "a poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBarChartItem16.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, par" & _
            "a poder apilar las columnas y agruparlas en el mismo eje."
        CreateStackedBarChartItem16.Caption = "Columnas Apiladas"
        CreateStackedBarChartItem16.Description = "Comparar la contribución de cada valor a través de todas las categorías usando rect" & _
            "ángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el t" & _
            "otal de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedBarChartItem16.Hint = "Comparar la contribución de cada valor a través de todas las categorías usando rect" & _
            "ángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el t" & _
            "otal de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        ChartControlCommandGalleryItemGroup2DColumn6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem7, CreateFullStackedBarChartItem16, CreateSideBySideFullStackedBarChartItem16, CreateSideBySideStackedBarChartItem16, CreateStackedBarChartItem16})
        CreateBar3DChartItem9.Caption = "Columnas Agrupadas 3D"
        CreateBar3DChartItem9.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
            "columnas agrupadas en 3D."
        CreateBar3DChartItem9.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de " & _
            "columnas agrupadas en 3D."
        CreateFullStackedBar3DChartItem9.Caption = "Columnas Apiladas  3D 100%"
        CreateFullStackedBar3DChartItem9.Description = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con e" & _
            "l formato de columnas apiladas en 3D."
        CreateFullStackedBar3DChartItem9.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar con e" & _
            "l formato de columnas apiladas en 3D."
        CreateManhattanBarChartItem10.Caption = "Columnas 3D"
        CreateManhattanBarChartItem10.Description = "Compara los valores a través de todas las categorías y a través de las series en los" & _
            " tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categorí" & _
            "a y las series tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateManhattanBarChartItem10.Hint = "Compara los valores a través de todas las categorías y a través de las series en los" & _
            " tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categorí" & _
            "a y las series tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateSideBySideFullStackedBar3DChartItem9.Caption = "Columnas Apiladas y Agrupadas 100% en 3D"
        CreateSideBySideFullStackedBar3DChartItem9.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, par" & _
            "a poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBar3DChartItem9.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, par" & _
            "a poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBar3DChartItem9.Caption = "Columnas Apiladas Agrupadas en 3D"
        CreateSideBySideStackedBar3DChartItem9.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, par" & _
            "a poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBar3DChartItem9.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, par" & _
            "a poder apilar las columnas y agruparlas en el mismo eje."
        CreateStackedBar3DChartItem9.Caption = "Columnas Apiladas en 3D"
        CreateStackedBar3DChartItem9.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
            "n el formato de columnas apiladas en 3D."
        CreateStackedBar3DChartItem9.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
            "n el formato de columnas apiladas en 3D."
        ChartControlCommandGalleryItemGroup3DColumn2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem9, CreateFullStackedBar3DChartItem9, CreateManhattanBarChartItem10, CreateSideBySideFullStackedBar3DChartItem9, CreateSideBySideStackedBar3DChartItem9, CreateStackedBar3DChartItem9})
        CreateCylinderBar3DChartItem9.Caption = "Cilindros Agrupados"
        CreateCylinderBar3DChartItem9.Description = "Comparar valores a través de las categorías."
        CreateCylinderBar3DChartItem9.Hint = "Comparar valores a través de las categorías."
        CreateCylinderFullStackedBar3DChartItem9.Caption = "Cilindros Apilados 100%"
        CreateCylinderFullStackedBar3DChartItem9.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateCylinderFullStackedBar3DChartItem9.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateCylinderManhattanBarChartItem9.Caption = "Cilindro 3D"
        CreateCylinderManhattanBarChartItem9.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de ci" & _
            "lindros con 3 ejes."
        CreateCylinderManhattanBarChartItem9.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de ci" & _
            "lindros con 3 ejes."
        CreateCylinderSideBySideFullStackedBar3DChartItem9.Caption = "Cilindros Apilados y Agrupados 100%"
        CreateCylinderSideBySideFullStackedBar3DChartItem9.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
            "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideFullStackedBar3DChartItem9.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
            "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideStackedBar3DChartItem9.Caption = "Cilindros Apilados y Agrupados"
        CreateCylinderSideBySideStackedBar3DChartItem9.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
            "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideStackedBar3DChartItem9.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
            "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderStackedBar3DChartItem9.Caption = "Cilindros Apilados"
        CreateCylinderStackedBar3DChartItem9.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateCylinderStackedBar3DChartItem9.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        ChartControlCommandGalleryItemGroupCylinderColumn3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem9, CreateCylinderFullStackedBar3DChartItem9, CreateCylinderManhattanBarChartItem9, CreateCylinderSideBySideFullStackedBar3DChartItem9, CreateCylinderSideBySideStackedBar3DChartItem9, CreateCylinderStackedBar3DChartItem9})
        CreateConeBar3DChartItem9.Caption = "Conos Agrupados"
        CreateConeBar3DChartItem9.Description = "Comparar valores a través de las categorías."
        CreateConeBar3DChartItem9.Hint = "Comparar valores a través de las categorías."
        CreateConeFullStackedBar3DChartItem9.Caption = "Conos Apilados 100%"
        CreateConeFullStackedBar3DChartItem9.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateConeFullStackedBar3DChartItem9.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateConeManhattanBarChartItem9.Caption = "Cono 3D"
        CreateConeManhattanBarChartItem9.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de co" & _
            "nos con 3 ejes."
        CreateConeManhattanBarChartItem9.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de co" & _
            "nos con 3 ejes."
        CreateConeSideBySideFullStackedBar3DChartItem9.Caption = "Conos Apilados y Agrupados 100%"
        CreateConeSideBySideFullStackedBar3DChartItem9.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pod" & _
            "er apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideFullStackedBar3DChartItem9.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pod" & _
            "er apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideStackedBar3DChartItem9.Caption = "Conos Apilados y Agrupados"
        CreateConeSideBySideStackedBar3DChartItem9.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pod" & _
            "er apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideStackedBar3DChartItem9.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para pod" & _
            "er apilar los conos y agruparlos en el mismo eje."
        CreateConeStackedBar3DChartItem9.Caption = "Conos Apilados"
        CreateConeStackedBar3DChartItem9.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateConeStackedBar3DChartItem9.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        ChartControlCommandGalleryItemGroupConeColumn3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem9, CreateConeFullStackedBar3DChartItem9, CreateConeManhattanBarChartItem9, CreateConeSideBySideFullStackedBar3DChartItem9, CreateConeSideBySideStackedBar3DChartItem9, CreateConeStackedBar3DChartItem9})
        CreatePyramidBar3DChartItem9.Caption = "Pirámide Agrupado"
        CreatePyramidBar3DChartItem9.Description = "Comparar valores a través de las categorías."
        CreatePyramidBar3DChartItem9.Hint = "Comparar valores a través de las categorías."
        CreatePyramidFullStackedBar3DChartItem9.Caption = "Pirámides Apilados 100%"
        CreatePyramidFullStackedBar3DChartItem9.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreatePyramidFullStackedBar3DChartItem9.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreatePyramidManhattanBarChartItem9.Caption = "Pirámide en 3D"
        CreatePyramidManhattanBarChartItem9.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de pi" & _
            "rámides con 3 ejes."
        CreatePyramidManhattanBarChartItem9.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de pi" & _
            "rámides con 3 ejes."
        CreatePyramidSideBySideFullStackedBar3DChartItem9.Caption = "Pirámides Apilados y Agrupados 100%"
        CreatePyramidSideBySideFullStackedBar3DChartItem9.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, " & _
            "para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideFullStackedBar3DChartItem9.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, " & _
            "para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideStackedBar3DChartItem9.Caption = "Pirámides Apilados y Agrupados"
        CreatePyramidSideBySideStackedBar3DChartItem9.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, " & _
            "para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideStackedBar3DChartItem9.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, " & _
            "para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidStackedBar3DChartItem9.Caption = "Pirámide Apilada"
        CreatePyramidStackedBar3DChartItem9.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreatePyramidStackedBar3DChartItem9.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        ChartControlCommandGalleryItemGroupPyramidColumn3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem9, CreatePyramidFullStackedBar3DChartItem9, CreatePyramidManhattanBarChartItem9, CreatePyramidSideBySideFullStackedBar3DChartItem9, CreatePyramidSideBySideStackedBar3DChartItem9, CreatePyramidStackedBar3DChartItem9})
        Me.CommandBarGalleryDropDown1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DColumn6, ChartControlCommandGalleryItemGroup3DColumn2, ChartControlCommandGalleryItemGroupCylinderColumn3, ChartControlCommandGalleryItemGroupConeColumn3, ChartControlCommandGalleryItemGroupPyramidColumn3})
        Me.CommandBarGalleryDropDown1.Manager = Nothing
        Me.CommandBarGalleryDropDown1.Name = "CommandBarGalleryDropDown1"
        '
        'CommandBarGalleryDropDown22
        '
        Me.CommandBarGalleryDropDown22.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown22.Gallery.ColumnCount = 4
        ChartControlCommandGalleryItemGroupPoint2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem13, CreateBubbleChartItem12})
        ChartControlCommandGalleryItemGroupFunnel2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem12, CreateFunnel3DChartItem3})
        ChartControlCommandGalleryItemGroupFinancial2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem2, CreateCandleStickChartItem2})
        ChartControlCommandGalleryItemGroupRadar2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem2, CreateRadarLineChartItem2, CreateRadarAreaChartItem3})
        ChartControlCommandGalleryItemGroupPolar2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem2, CreatePolarLineChartItem2, CreatePolarAreaChartItem3})
        ChartControlCommandGalleryItemGroupRange4.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem9, CreateSideBySideRangeBarChartItem9, CreateRangeAreaChartItem3, CreateRangeArea3DChartItem3})
        ChartControlCommandGalleryItemGroupGantt2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem9, CreateSideBySideGanttChartItem9})
        Me.CommandBarGalleryDropDown22.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint2, ChartControlCommandGalleryItemGroupFunnel2, ChartControlCommandGalleryItemGroupFinancial2, ChartControlCommandGalleryItemGroupRadar2, ChartControlCommandGalleryItemGroupPolar2, ChartControlCommandGalleryItemGroupRange4, ChartControlCommandGalleryItemGroupGantt2})
        Me.CommandBarGalleryDropDown22.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown22.Gallery.RowCount = 7
        Me.CommandBarGalleryDropDown22.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown22.Manager = Nothing
        Me.CommandBarGalleryDropDown22.Name = "CommandBarGalleryDropDown22"
        '
        'CommandBarGalleryDropDown26
        '
        Me.CommandBarGalleryDropDown26.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown26.Gallery.ColumnCount = 2
    End Sub
 
End Class
