Partial Class frmDeliveryAsignacion
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDeliveryAsignacion))
        Dim GalleryItemGroup1 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim ChangePaletteGalleryItem342 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem343 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem344 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem345 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem346 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem347 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem348 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem349 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem350 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem351 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem352 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem353 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem354 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem355 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem356 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem357 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem358 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem359 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem360 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem361 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem362 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem363 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem364 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem365 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem366 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem367 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem368 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem369 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem370 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem371 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem372 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim SkinPaddingEdges7 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim SkinPaddingEdges8 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim ChartControlCommandGalleryItemGroup2DArea1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem65 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem4 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem4 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem1 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem4 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem2 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem2 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup3DArea1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem50 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem3 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem3 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn()
        Dim CreateBarChartItem3 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem()
        Dim CreateFullStackedBarChartItem3 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem()
        Dim CreateSideBySideFullStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem()
        Dim CreateSideBySideStackedBarChartItem3 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem()
        Dim CreateStackedBarChartItem3 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup3DColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn()
        Dim CreateBar3DChartItem6 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem()
        Dim CreateFullStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem()
        Dim CreateManhattanBarChartItem2 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem()
        Dim CreateSideBySideFullStackedBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem()
        Dim CreateSideBySideStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem()
        Dim CreateStackedBar3DChartItem4 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupCylinderColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn()
        Dim CreateCylinderBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem()
        Dim CreateCylinderFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem()
        Dim CreateCylinderManhattanBarChartItem2 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem()
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem()
        Dim CreateCylinderSideBySideStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem()
        Dim CreateCylinderStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupConeColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn()
        Dim CreateConeBar3DChartItem3 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem()
        Dim CreateConeFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem()
        Dim CreateConeManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem()
        Dim CreateConeSideBySideFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem()
        Dim CreateConeSideBySideStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem()
        Dim CreateConeStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupPyramidColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn()
        Dim CreatePyramidBar3DChartItem2 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem()
        Dim CreatePyramidFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem()
        Dim CreatePyramidManhattanBarChartItem2 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem()
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem()
        Dim CreatePyramidSideBySideStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem()
        Dim CreatePyramidStackedBar3DChartItem2 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupPoint1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem4 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem2 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroupFunnel1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem3 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem4 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroupFinancial1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem2 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem2 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartControlCommandGalleryItemGroupRadar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem2 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem2 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem2 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupPolar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem2 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem2 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem2 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupRange1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem2 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem1 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupGantt1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem2 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        '
        'ChangePaletteGalleryItem342
        '
        ChangePaletteGalleryItem342.Caption = "Ápice"
        ChangePaletteGalleryItem342.Image = CType(resources.GetObject("ChangePaletteGalleryItem342.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem342.Tag = "Apex"
        '
        'ChangePaletteGalleryItem343
        '
        ChangePaletteGalleryItem343.Caption = "Árboles"
        ChangePaletteGalleryItem343.Image = CType(resources.GetObject("ChangePaletteGalleryItem343.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem343.Tag = "The Trees"
        '
        'ChangePaletteGalleryItem344
        '
        ChangePaletteGalleryItem344.Caption = "Aspecto"
        ChangePaletteGalleryItem344.Image = CType(resources.GetObject("ChangePaletteGalleryItem344.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem344.Tag = "Aspect"
        '
        'ChangePaletteGalleryItem345
        '
        ChangePaletteGalleryItem345.Caption = "Blanco y Negro"
        ChangePaletteGalleryItem345.Image = CType(resources.GetObject("ChangePaletteGalleryItem345.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem345.Tag = "Black and White"
        '
        'ChangePaletteGalleryItem346
        '
        ChangePaletteGalleryItem346.Caption = "Chameleon"
        ChangePaletteGalleryItem346.Image = CType(resources.GetObject("ChangePaletteGalleryItem346.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem346.Tag = "Chameleon"
        '
        'ChangePaletteGalleryItem347
        '
        ChangePaletteGalleryItem347.Caption = "Cívico"
        ChangePaletteGalleryItem347.Image = CType(resources.GetObject("ChangePaletteGalleryItem347.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem347.Tag = "Civic"
        '
        'ChangePaletteGalleryItem348
        '
        ChangePaletteGalleryItem348.Caption = "Colores Naturales"
        ChangePaletteGalleryItem348.Image = CType(resources.GetObject("ChangePaletteGalleryItem348.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem348.Tag = "Nature Colors"
        '
        'ChangePaletteGalleryItem349
        '
        ChangePaletteGalleryItem349.Caption = "Concurso"
        ChangePaletteGalleryItem349.Image = CType(resources.GetObject("ChangePaletteGalleryItem349.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem349.Tag = "Concourse"
        '
        'ChangePaletteGalleryItem350
        '
        ChangePaletteGalleryItem350.Caption = "Equidad"
        ChangePaletteGalleryItem350.Image = CType(resources.GetObject("ChangePaletteGalleryItem350.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem350.Tag = "Equity"
        '
        'ChangePaletteGalleryItem351
        '
        ChangePaletteGalleryItem351.Caption = "Escala de grises"
        ChangePaletteGalleryItem351.Image = CType(resources.GetObject("ChangePaletteGalleryItem351.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem351.Tag = "Grayscale"
        '
        'ChangePaletteGalleryItem352
        '
        ChangePaletteGalleryItem352.Caption = "Flujo"
        ChangePaletteGalleryItem352.Image = CType(resources.GetObject("ChangePaletteGalleryItem352.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem352.Tag = "Flow"
        '
        'ChangePaletteGalleryItem353
        '
        ChangePaletteGalleryItem353.Caption = "Fundución"
        ChangePaletteGalleryItem353.Image = CType(resources.GetObject("ChangePaletteGalleryItem353.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem353.Tag = "Foundry"
        '
        'ChangePaletteGalleryItem354
        '
        ChangePaletteGalleryItem354.Caption = "Luces Septentrional "
        ChangePaletteGalleryItem354.Image = CType(resources.GetObject("ChangePaletteGalleryItem354.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem354.Tag = "Northern Lights"
        '
        'ChangePaletteGalleryItem355
        '
        ChangePaletteGalleryItem355.Caption = "Metro"
        ChangePaletteGalleryItem355.Image = CType(resources.GetObject("ChangePaletteGalleryItem355.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem355.Tag = "Metro"
        '
        'ChangePaletteGalleryItem356
        '
        ChangePaletteGalleryItem356.Caption = "Mezclado"
        ChangePaletteGalleryItem356.Image = CType(resources.GetObject("ChangePaletteGalleryItem356.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem356.Tag = "Mixed"
        '
        'ChangePaletteGalleryItem357
        '
        ChangePaletteGalleryItem357.Caption = "Mirador"
        ChangePaletteGalleryItem357.Image = CType(resources.GetObject("ChangePaletteGalleryItem357.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem357.Tag = "Oriel"
        '
        'ChangePaletteGalleryItem358
        '
        ChangePaletteGalleryItem358.Caption = "Módulo"
        ChangePaletteGalleryItem358.Image = CType(resources.GetObject("ChangePaletteGalleryItem358.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem358.Tag = "Module"
        '
        'ChangePaletteGalleryItem359
        '
        ChangePaletteGalleryItem359.Caption = "Neblina"
        ChangePaletteGalleryItem359.Image = CType(resources.GetObject("ChangePaletteGalleryItem359.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem359.Tag = "In A Fog"
        '
        'ChangePaletteGalleryItem360
        '
        ChangePaletteGalleryItem360.Caption = "Office"
        ChangePaletteGalleryItem360.Image = CType(resources.GetObject("ChangePaletteGalleryItem360.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem360.Tag = "Office"
        '
        'ChangePaletteGalleryItem361
        '
        ChangePaletteGalleryItem361.Caption = "Opulento"
        ChangePaletteGalleryItem361.Image = CType(resources.GetObject("ChangePaletteGalleryItem361.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem361.Tag = "Opulent"
        '
        'ChangePaletteGalleryItem362
        '
        ChangePaletteGalleryItem362.Caption = "Origen"
        ChangePaletteGalleryItem362.Image = CType(resources.GetObject("ChangePaletteGalleryItem362.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem362.Tag = "Origin"
        '
        'ChangePaletteGalleryItem363
        '
        ChangePaletteGalleryItem363.Caption = "Papel"
        ChangePaletteGalleryItem363.Image = CType(resources.GetObject("ChangePaletteGalleryItem363.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem363.Tag = "Paper"
        '
        'ChangePaletteGalleryItem364
        '
        ChangePaletteGalleryItem364.Caption = "Pastel"
        ChangePaletteGalleryItem364.Image = CType(resources.GetObject("ChangePaletteGalleryItem364.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem364.Tag = "Pastel Kit"
        '
        'ChangePaletteGalleryItem365
        '
        ChangePaletteGalleryItem365.Caption = "Predeterminado"
        ChangePaletteGalleryItem365.Checked = True
        ChangePaletteGalleryItem365.Image = CType(resources.GetObject("ChangePaletteGalleryItem365.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem365.Tag = "Default"
        '
        'ChangePaletteGalleryItem366
        '
        ChangePaletteGalleryItem366.Caption = "Promedio"
        ChangePaletteGalleryItem366.Image = CType(resources.GetObject("ChangePaletteGalleryItem366.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem366.Tag = "Median"
        '
        'ChangePaletteGalleryItem367
        '
        ChangePaletteGalleryItem367.Caption = "Solstice"
        ChangePaletteGalleryItem367.Image = CType(resources.GetObject("ChangePaletteGalleryItem367.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem367.Tag = "Solstice"
        '
        'ChangePaletteGalleryItem368
        '
        ChangePaletteGalleryItem368.Caption = "Tarta de Arcilla"
        ChangePaletteGalleryItem368.Image = CType(resources.GetObject("ChangePaletteGalleryItem368.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem368.Tag = "Terracotta Pie"
        '
        'ChangePaletteGalleryItem369
        '
        ChangePaletteGalleryItem369.Caption = "Técnico"
        ChangePaletteGalleryItem369.Image = CType(resources.GetObject("ChangePaletteGalleryItem369.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem369.Tag = "Technic"
        '
        'ChangePaletteGalleryItem370
        '
        ChangePaletteGalleryItem370.Caption = "Trek"
        ChangePaletteGalleryItem370.Image = CType(resources.GetObject("ChangePaletteGalleryItem370.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem370.Tag = "Trek"
        '
        'ChangePaletteGalleryItem371
        '
        ChangePaletteGalleryItem371.Caption = "Urbano"
        ChangePaletteGalleryItem371.Image = CType(resources.GetObject("ChangePaletteGalleryItem371.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem371.Tag = "Urban"
        '
        'ChangePaletteGalleryItem372
        '
        ChangePaletteGalleryItem372.Caption = "Vigor"
        ChangePaletteGalleryItem372.Image = CType(resources.GetObject("ChangePaletteGalleryItem372.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem372.Tag = "Verve"
        '
        'GalleryItemGroup1
        '
        GalleryItemGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {ChangePaletteGalleryItem342, ChangePaletteGalleryItem343, ChangePaletteGalleryItem344, ChangePaletteGalleryItem345, ChangePaletteGalleryItem346, ChangePaletteGalleryItem347, ChangePaletteGalleryItem348, ChangePaletteGalleryItem349, ChangePaletteGalleryItem350, ChangePaletteGalleryItem351, ChangePaletteGalleryItem352, ChangePaletteGalleryItem353, ChangePaletteGalleryItem354, ChangePaletteGalleryItem355, ChangePaletteGalleryItem356, ChangePaletteGalleryItem357, ChangePaletteGalleryItem358, ChangePaletteGalleryItem359, ChangePaletteGalleryItem360, ChangePaletteGalleryItem361, ChangePaletteGalleryItem362, ChangePaletteGalleryItem363, ChangePaletteGalleryItem364, ChangePaletteGalleryItem365, ChangePaletteGalleryItem366, ChangePaletteGalleryItem367, ChangePaletteGalleryItem368, ChangePaletteGalleryItem369, ChangePaletteGalleryItem370, ChangePaletteGalleryItem371, ChangePaletteGalleryItem372})
        Me.CommandBarGalleryDropDown23.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup1})
        Me.CommandBarGalleryDropDown23.Gallery.ImageSize = New System.Drawing.Size(160, 10)
        Me.CommandBarGalleryDropDown23.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.Stretch
        Me.CommandBarGalleryDropDown23.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Left
        SkinPaddingEdges7.Bottom = -3
        SkinPaddingEdges7.Top = -3
        Me.CommandBarGalleryDropDown23.Gallery.ItemImagePadding = SkinPaddingEdges7
        SkinPaddingEdges8.Bottom = -3
        SkinPaddingEdges8.Top = -3
        Me.CommandBarGalleryDropDown23.Gallery.ItemTextPadding = SkinPaddingEdges8
        Me.CommandBarGalleryDropDown23.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown23.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown23.Gallery.ShowItemText = True
        Me.CommandBarGalleryDropDown23.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Show
        Me.CommandBarGalleryDropDown23.Manager = Nothing
        Me.CommandBarGalleryDropDown23.Name = "CommandBarGalleryDropDown23"
        '
        'CommandBarGalleryDropDown13
        '
        Me.CommandBarGalleryDropDown13.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown13.Gallery.ColumnCount = 4
        '
        'CreateAreaChartItem65
        '
        CreateAreaChartItem65.Caption = "Área"
        CreateAreaChartItem65.Description = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráf" & _
            "icos de área resaltan las diferencias entre distintos conjuntos de datos " & _
            "durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateAreaChartItem65.Hint = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las dif" & _
            "erencias entre distintos conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateFullStackedAreaChartItem4
        '
        CreateFullStackedAreaChartItem4.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem4.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de" & _
            " categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem4.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de " & _
            "categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateFullStackedSplineAreaChartItem4
        '
        CreateFullStackedSplineAreaChartItem4.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem4.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a t" & _
            "ravés de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem4.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tra" & _
            "vés de cada punto en una serie ."
        '
        'CreateSplineAreaChartItem1
        '
        CreateSplineAreaChartItem1.Caption = "Contorno Área"
        CreateSplineAreaChartItem1.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de ca" & _
            "da punto en una serie ."
        CreateSplineAreaChartItem1.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cad" & _
            "a punto en una serie ."
        '
        'CreateStackedAreaChartItem4
        '
        CreateStackedAreaChartItem4.Caption = "Área de Contorno"
        CreateStackedAreaChartItem4.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las c" & _
            "ategorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los" & _
            " totales a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedAreaChartItem4.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las " & _
            "categorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los to" & _
            "tales a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateStackedSplineAreaChartItem2
        '
        CreateStackedSplineAreaChartItem2.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem2.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través " & _
            "de cada punto en una serie ."
        CreateStackedSplineAreaChartItem2.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través " & _
            "de cada punto en una serie ."
        '
        'CreateStepAreaChartItem2
        '
        CreateStepAreaChartItem2.Caption = "Área de Escalón"
        CreateStepAreaChartItem2.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la " & _
            "misma serie"
        CreateStepAreaChartItem2.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la m" & _
            "isma serie"
        '
        'ChartControlCommandGalleryItemGroup2DArea1
        '
        ChartControlCommandGalleryItemGroup2DArea1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem65, CreateFullStackedAreaChartItem4, CreateFullStackedSplineAreaChartItem4, CreateSplineAreaChartItem1, CreateStackedAreaChartItem4, CreateStackedSplineAreaChartItem2, CreateStepAreaChartItem2})
        '
        'CreateArea3DChartItem50
        '
        CreateArea3DChartItem50.Caption = "Área 3D"
        CreateArea3DChartItem50.Description = resources.GetString("CreateArea3DChartItem47.Description")
        CreateArea3DChartItem50.Hint = resources.GetString("CreateArea3DChartItem47.Hint")
        '
        'CreateFullStackedArea3DChartItem4
        '
        CreateFullStackedArea3DChartItem4.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem4.Description = resources.GetString("CreateFullStackedArea3DChartItem47.Description")
        CreateFullStackedArea3DChartItem4.Hint = resources.GetString("CreateFullStackedArea3DChartItem47.Hint")
        '
        'CreateFullStackedSplineArea3DChartItem3
        '
        CreateFullStackedSplineArea3DChartItem3.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem3.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lín" & _
            "ea a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem3.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una línea " & _
            "a través de cada punto de los datos."
        '
        'CreateSplineArea3DChartItem3
        '
        CreateSplineArea3DChartItem3.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem3.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los pun" & _
            "tos de cada serie."
        CreateSplineArea3DChartItem3.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los p" & _
            "untos de cada serie."
        '
        'CreateStackedArea3DChartItem4
        '
        CreateStackedArea3DChartItem4.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem4.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de dat" & _
            "os se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem4.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de d" & _
            "atos se agrega con los valores de datos subyacentes."
        '
        'CreateStackedSplineArea3DChartItem4
        '
        CreateStackedSplineArea3DChartItem4.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem4.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a t" & _
            "ravés de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem4.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tra" & _
            "vés de cada punto en una serie ."
        '
        'CreateStepArea3DChartItem2
        '
        CreateStepArea3DChartItem2.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem2.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la m" & _
            "isma serie"
        CreateStepArea3DChartItem2.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la m" & _
            "isma serie"
        '
        'ChartControlCommandGalleryItemGroup3DArea1
        '
        ChartControlCommandGalleryItemGroup3DArea1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem50, CreateFullStackedArea3DChartItem4, CreateFullStackedSplineArea3DChartItem3, CreateSplineArea3DChartItem3, CreateStackedArea3DChartItem4, CreateStackedSplineArea3DChartItem4, CreateStepArea3DChartItem2})
        '
        'CommandBarGalleryDropDown13.Gallery.Groups
        '
        Me.CommandBarGalleryDropDown13.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DArea1, ChartControlCommandGalleryItemGroup3DArea1})
        Me.CommandBarGalleryDropDown13.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown13.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown13.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Show
        Me.CommandBarGalleryDropDown13.Manager = Nothing
        Me.CommandBarGalleryDropDown13.Name = "CommandBarGalleryDropDown13"
        '
        'CreateBarChartItem3
        '
        CreateBarChartItem3.Caption = "Columnas Agrupadas"
        CreateBarChartItem3.Description = resources.GetString("CreateBarChartItem48.Description")
        CreateBarChartItem3.Hint = resources.GetString("CreateBarChartItem48.Hint")
        '
        'CreateFullStackedBarChartItem3
        '
        CreateFullStackedBarChartItem3.Caption = "Columnas Apiladas 100%"
        CreateFullStackedBarChartItem3.Description = "Compara el porcentaje que cada valor aporta al total a través de las categorí" & _
            "as usando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para re" & _
            "saltar la proporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedBarChartItem3.Hint = "Compara el porcentaje que cada valor aporta al total a través de las categorí" & _
            "as usando rectángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para res" & _
            "altar la proporción de cada serie de datos." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBarChartItem1
        '
        CreateSideBySideFullStackedBarChartItem1.Caption = "Columnas Apiladas y Agrupadas 100%"
        CreateSideBySideFullStackedBarChartItem1.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBarChartItem1.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, para p" & _
            "oder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBarChartItem3
        '
        CreateSideBySideStackedBarChartItem3.Caption = "Columnas Apiladas Agrupadas"
        CreateSideBySideStackedBarChartItem3.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBarChartItem3.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, para p" & _
            "oder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBarChartItem3
        '
        CreateStackedBarChartItem3.Caption = "Columnas Apiladas"
        CreateStackedBarChartItem3.Description = "Comparar la contribución de cada valor a través de todas las categorías usando rec" & _
            "tángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de " & _
            "las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedBarChartItem3.Hint = "Comparar la contribución de cada valor a través de todas las categorías usando rect" & _
            "ángulos verticales." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ideado para resaltar el total de las" & _
            " series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'ChartControlCommandGalleryItemGroup2DColumn1
        '
        ChartControlCommandGalleryItemGroup2DColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem3, CreateFullStackedBarChartItem3, CreateSideBySideFullStackedBarChartItem1, CreateSideBySideStackedBarChartItem3, CreateStackedBarChartItem3})
        '
        'CreateBar3DChartItem6
        '
        CreateBar3DChartItem6.Caption = "Columnas Agrupadas 3D"
        CreateBar3DChartItem6.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de" & _
            " columnas agrupadas en 3D."
        CreateBar3DChartItem6.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
            "olumnas agrupadas en 3D."
        '
        'CreateFullStackedBar3DChartItem4
        '
        CreateFullStackedBar3DChartItem4.Caption = "Columnas Apiladas  3D 100%"
        CreateFullStackedBar3DChartItem4.Description = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar co" & _
            "n el formato de columnas apiladas en 3D."
        CreateFullStackedBar3DChartItem4.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías y mostrar " & _
            "con el formato de columnas apiladas en 3D."
        '
        'CreateManhattanBarChartItem2
        '
        CreateManhattanBarChartItem2.Caption = "Columnas 3D"
        CreateManhattanBarChartItem2.Description = "Compara los valores a través de todas las categorías y a través de las series en l" & _
            "os tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las" & _
            " series tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateManhattanBarChartItem2.Hint = "Compara los valores a través de todas las categorías y a través de las series en los" & _
            " tres ejes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea cuando las categoría y las serie" & _
            "s tienen la misma importancia." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateSideBySideFullStackedBar3DChartItem3
        '
        CreateSideBySideFullStackedBar3DChartItem3.Caption = "Columnas Apiladas y Agrupadas 100% en 3D"
        CreateSideBySideFullStackedBar3DChartItem3.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideFullStackedBar3DChartItem3.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, para p" & _
            "oder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateSideBySideStackedBar3DChartItem2
        '
        CreateSideBySideStackedBar3DChartItem2.Caption = "Columnas Apiladas Agrupadas en 3D"
        CreateSideBySideStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, pa" & _
            "ra poder apilar las columnas y agruparlas en el mismo eje."
        CreateSideBySideStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Columnas Apiladas y Columnas Agrupadas, para p" & _
            "oder apilar las columnas y agruparlas en el mismo eje."
        '
        'CreateStackedBar3DChartItem4
        '
        CreateStackedBar3DChartItem4.Caption = "Columnas Apiladas en 3D"
        CreateStackedBar3DChartItem4.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
            "n el formato de columnas apiladas en 3D."
        CreateStackedBar3DChartItem4.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar " & _
            "con el formato de columnas apiladas en 3D."
        '
        'ChartControlCommandGalleryItemGroup3DColumn1
        '
        ChartControlCommandGalleryItemGroup3DColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBar3DChartItem6, CreateFullStackedBar3DChartItem4, CreateManhattanBarChartItem2, CreateSideBySideFullStackedBar3DChartItem3, CreateSideBySideStackedBar3DChartItem2, CreateStackedBar3DChartItem4})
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
        CreateCylinderManhattanBarChartItem2.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
            "ilindros con 3 ejes."
        CreateCylinderManhattanBarChartItem2.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de cil" & _
            "indros con 3 ejes."
        '
        'CreateCylinderSideBySideFullStackedBar3DChartItem2
        '
        CreateCylinderSideBySideFullStackedBar3DChartItem2.Caption = "Cilindros Apilados y Agrupados 100%"
        CreateCylinderSideBySideFullStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
            "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideFullStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, par" & _
            "a poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderSideBySideStackedBar3DChartItem2
        '
        CreateCylinderSideBySideStackedBar3DChartItem2.Caption = "Cilindros Apilados y Agrupados"
        CreateCylinderSideBySideStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, " & _
            "para poder apilar los cilindros y agruparlos en el mismo eje."
        CreateCylinderSideBySideStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Cilindros Apilados y Cilindros Agrupados, par" & _
            "a poder apilar los cilindros y agruparlos en el mismo eje."
        '
        'CreateCylinderStackedBar3DChartItem2
        '
        CreateCylinderStackedBar3DChartItem2.Caption = "Cilindros Apilados"
        CreateCylinderStackedBar3DChartItem2.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateCylinderStackedBar3DChartItem2.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupCylinderColumn1
        '
        ChartControlCommandGalleryItemGroupCylinderColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateCylinderBar3DChartItem2, CreateCylinderFullStackedBar3DChartItem2, CreateCylinderManhattanBarChartItem2, CreateCylinderSideBySideFullStackedBar3DChartItem2, CreateCylinderSideBySideStackedBar3DChartItem2, CreateCylinderStackedBar3DChartItem2})
        '
        'CreateConeBar3DChartItem3
        '
        CreateConeBar3DChartItem3.Caption = "Conos Agrupados"
        CreateConeBar3DChartItem3.Description = "Comparar valores a través de las categorías."
        CreateConeBar3DChartItem3.Hint = "Comparar valores a través de las categorías."
        '
        'CreateConeFullStackedBar3DChartItem1
        '
        CreateConeFullStackedBar3DChartItem1.Caption = "Conos Apilados 100%"
        CreateConeFullStackedBar3DChartItem1.Description = "Comparar el porcentaje de cada valor a través de todas las categorías."
        CreateConeFullStackedBar3DChartItem1.Hint = "Comparar el porcentaje de cada valor a través de todas las categorías."
        '
        'CreateConeManhattanBarChartItem1
        '
        CreateConeManhattanBarChartItem1.Caption = "Cono 3D"
        CreateConeManhattanBarChartItem1.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de c" & _
            "onos con 3 ejes."
        CreateConeManhattanBarChartItem1.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de co" & _
            "nos con 3 ejes."
        '
        'CreateConeSideBySideFullStackedBar3DChartItem1
        '
        CreateConeSideBySideFullStackedBar3DChartItem1.Caption = "Conos Apilados y Agrupados 100%"
        CreateConeSideBySideFullStackedBar3DChartItem1.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
            "der apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideFullStackedBar3DChartItem1.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para poder" & _
            " apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeSideBySideStackedBar3DChartItem1
        '
        CreateConeSideBySideStackedBar3DChartItem1.Caption = "Conos Apilados y Agrupados"
        CreateConeSideBySideStackedBar3DChartItem1.Description = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para po" & _
            "der apilar los conos y agruparlos en el mismo eje."
        CreateConeSideBySideStackedBar3DChartItem1.Hint = "Combina las ventajas de los gráficos de Conos Apilados y Conos Agrupados, para poder" & _
            " apilar los conos y agruparlos en el mismo eje."
        '
        'CreateConeStackedBar3DChartItem1
        '
        CreateConeStackedBar3DChartItem1.Caption = "Conos Apilados"
        CreateConeStackedBar3DChartItem1.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreateConeStackedBar3DChartItem1.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupConeColumn1
        '
        ChartControlCommandGalleryItemGroupConeColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateConeBar3DChartItem3, CreateConeFullStackedBar3DChartItem1, CreateConeManhattanBarChartItem1, CreateConeSideBySideFullStackedBar3DChartItem1, CreateConeSideBySideStackedBar3DChartItem1, CreateConeStackedBar3DChartItem1})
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
        CreatePyramidManhattanBarChartItem2.Description = "Comparar los valores a través de todas las categorías y mostrar con el formato de p" & _
            "irámides con 3 ejes."
        CreatePyramidManhattanBarChartItem2.Hint = "Comparar los valores a través de todas las categorías y mostrar con el formato de pirá" & _
            "mides con 3 ejes."
        '
        'CreatePyramidSideBySideFullStackedBar3DChartItem2
        '
        CreatePyramidSideBySideFullStackedBar3DChartItem2.Caption = "Pirámides Apilados y Agrupados 100%"
        CreatePyramidSideBySideFullStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
            " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideFullStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, p" & _
            "ara poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidSideBySideStackedBar3DChartItem2
        '
        CreatePyramidSideBySideStackedBar3DChartItem2.Caption = "Pirámides Apilados y Agrupados"
        CreatePyramidSideBySideStackedBar3DChartItem2.Description = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados," & _
            " para poder apilar los pirámides y agruparlos en el mismo eje."
        CreatePyramidSideBySideStackedBar3DChartItem2.Hint = "Combina las ventajas de los gráficos de Pirámides Apilados y Pirámides Agrupados, p" & _
            "ara poder apilar los pirámides y agruparlos en el mismo eje."
        '
        'CreatePyramidStackedBar3DChartItem2
        '
        CreatePyramidStackedBar3DChartItem2.Caption = "Pirámide Apilada"
        CreatePyramidStackedBar3DChartItem2.Description = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        CreatePyramidStackedBar3DChartItem2.Hint = "Comparar la contribución de cada punto sobre el total a través de las categorías."
        '
        'ChartControlCommandGalleryItemGroupPyramidColumn1
        '
        ChartControlCommandGalleryItemGroupPyramidColumn1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePyramidBar3DChartItem2, CreatePyramidFullStackedBar3DChartItem2, CreatePyramidManhattanBarChartItem2, CreatePyramidSideBySideFullStackedBar3DChartItem2, CreatePyramidSideBySideStackedBar3DChartItem2, CreatePyramidStackedBar3DChartItem2})
        '
        'CommandBarGalleryDropDown1.Gallery.Groups
        '
        Me.CommandBarGalleryDropDown1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DColumn1, ChartControlCommandGalleryItemGroup3DColumn1, ChartControlCommandGalleryItemGroupCylinderColumn1, ChartControlCommandGalleryItemGroupConeColumn1, ChartControlCommandGalleryItemGroupPyramidColumn1})
        Me.CommandBarGalleryDropDown1.Manager = Nothing
        Me.CommandBarGalleryDropDown1.Name = "CommandBarGalleryDropDown1"
        '
        'CommandBarGalleryDropDown22.Gallery
        '
        Me.CommandBarGalleryDropDown22.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown22.Gallery.ColumnCount = 4
        '
        'ChartControlCommandGalleryItemGroupPoint1
        '
        ChartControlCommandGalleryItemGroupPoint1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem4, CreateBubbleChartItem2})
        '
        'ChartControlCommandGalleryItemGroupFunnel1
        '
        ChartControlCommandGalleryItemGroupFunnel1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem3, CreateFunnel3DChartItem4})
        '
        'ChartControlCommandGalleryItemGroupFinancial1
        '
        ChartControlCommandGalleryItemGroupFinancial1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem2, CreateCandleStickChartItem2})
        '
        'ChartControlCommandGalleryItemGroupRadar1
        '
        ChartControlCommandGalleryItemGroupRadar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem2, CreateRadarLineChartItem2, CreateRadarAreaChartItem2})
        '
        'ChartControlCommandGalleryItemGroupPolar1
        '
        ChartControlCommandGalleryItemGroupPolar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem2, CreatePolarLineChartItem2, CreatePolarAreaChartItem2})
        '
        'ChartControlCommandGalleryItemGroupRange1
        '
        ChartControlCommandGalleryItemGroupRange1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem2, CreateSideBySideRangeBarChartItem1, CreateRangeAreaChartItem1, CreateRangeArea3DChartItem1})
        '
        'ChartControlCommandGalleryItemGroupGantt1
        '
        ChartControlCommandGalleryItemGroupGantt1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem2, CreateSideBySideGanttChartItem2})
        '
        'CommandBarGalleryDropDown22.Gallery.Groups
        '
        Me.CommandBarGalleryDropDown22.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint1, ChartControlCommandGalleryItemGroupFunnel1, ChartControlCommandGalleryItemGroupFinancial1, ChartControlCommandGalleryItemGroupRadar1, ChartControlCommandGalleryItemGroupPolar1, ChartControlCommandGalleryItemGroupRange1, ChartControlCommandGalleryItemGroupGantt1})
        Me.CommandBarGalleryDropDown22.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown22.Gallery.RowCount = 7
        Me.CommandBarGalleryDropDown22.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Show
        Me.CommandBarGalleryDropDown22.Manager = Nothing
        Me.CommandBarGalleryDropDown22.Name = "CommandBarGalleryDropDown22"
    End Sub

End Class
