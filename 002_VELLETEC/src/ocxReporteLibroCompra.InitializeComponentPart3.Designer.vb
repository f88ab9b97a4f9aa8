Partial Class ocxReporteLibroCompra
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    '  Puede modificarse mediante el Diseñador de Windows Forms.  
    '  No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteLibroCompra))
        Dim ChartControlCommandGalleryItemGroup2DArea1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem1 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem1 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup3DArea1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim skinPaddingEdges1 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim skinPaddingEdges2 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim ChartControlCommandGalleryItemGroupPoint2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem3 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem2 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroupFunnel2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem3 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem3 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroupFinancial2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem3 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem3 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartControlCommandGalleryItemGroupRadar2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem3 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem3 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem3 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupPolar2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem3 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem3 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem3 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupRange2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem3 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem3 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem3 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem3 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupGantt2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem3 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem3 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        Dim ChartControlCommandGalleryItemGroup2DBar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
        Dim CreateRotatedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
        Dim CreateRotatedFullStackedBarChartItem2 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
        Dim CreateRotatedSideBySideFullStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
        Dim CreateRotatedSideBySideStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
        Dim CreateRotatedStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroupPoint1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem2 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem1 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroupFunnel1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem2 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem2 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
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
        Dim CreateSideBySideRangeBarChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem2 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupGantt1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem2 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        '
        'CreateAreaChartItem1
        '
        CreateAreaChartItem1.Caption = "Área"
        CreateAreaChartItem1.Description = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las diferencias en" & _
    "tre distintos conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateAreaChartItem1.Hint = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las diferencias" & _
    " entre distintos conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateFullStackedAreaChartItem1
        '
        CreateFullStackedAreaChartItem1.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem1.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de" & _
    " categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporción a cada seri" & _
    "e." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem1.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de categoría" & _
    "s ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateFullStackedSplineAreaChartItem1
        '
        CreateFullStackedSplineAreaChartItem1.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem1.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a t" & _
    "ravés de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem1.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tra" & _
    "vés de cada punto en una serie ."
        '
        'CreateSplineAreaChartItem1
        '
        CreateSplineAreaChartItem1.Caption = "Contorno Área"
        CreateSplineAreaChartItem1.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cad" & _
    "a punto en una serie ."
        CreateSplineAreaChartItem1.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada p" & _
    "unto en una serie ."
        '
        'CreateStackedAreaChartItem1
        '
        CreateStackedAreaChartItem1.Caption = "Área de Contorno"
        CreateStackedAreaChartItem1.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las ca" & _
    "tegorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los totales a través de las serie" & _
    "s para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedAreaChartItem1.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las categorías." & _
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los totales a través d" & _
    "e las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateStackedSplineAreaChartItem1
        '
        CreateStackedSplineAreaChartItem1.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem1.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través " & _
    "de cada punto en una serie ."
        CreateStackedSplineAreaChartItem1.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través de" & _
    " cada punto en una serie ."
        '
        'CreateStepAreaChartItem1
        '
        CreateStepAreaChartItem1.Caption = "Área de Escalón"
        CreateStepAreaChartItem1.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la mi" & _
    "sma serie"
        CreateStepAreaChartItem1.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la misma s" & _
    "erie"
        '
        'ChartControlCommandGalleryItemGroup2DArea1
        '
        ChartControlCommandGalleryItemGroup2DArea1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem1, CreateFullStackedAreaChartItem1, CreateFullStackedSplineAreaChartItem1, CreateSplineAreaChartItem1, CreateStackedAreaChartItem1, CreateStackedSplineAreaChartItem1, CreateStepAreaChartItem1})
        '
        'CreateArea3DChartItem2
        '
        CreateArea3DChartItem2.Caption = "Área 3D"
        CreateArea3DChartItem2.Description = resources.GetString("CreateArea3DChartItem2.Description")
        CreateArea3DChartItem2.Hint = resources.GetString("CreateArea3DChartItem2.Hint")
        '
        'CreateFullStackedArea3DChartItem2
        '
        CreateFullStackedArea3DChartItem2.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem2.Description = resources.GetString("CreateFullStackedArea3DChartItem2.Description")
        CreateFullStackedArea3DChartItem2.Hint = resources.GetString("CreateFullStackedArea3DChartItem2.Hint")
        '
        'CreateFullStackedSplineArea3DChartItem2
        '
        CreateFullStackedSplineArea3DChartItem2.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem2.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una l" & _
    "ínea a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem2.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una líne" & _
    "a a través de cada punto de los datos."
        '
        'CreateSplineArea3DChartItem2
        '
        CreateSplineArea3DChartItem2.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem2.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los pu" & _
    "ntos de cada serie."
        CreateSplineArea3DChartItem2.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los puntos" & _
    " de cada serie."
        '
        'CreateStackedArea3DChartItem2
        '
        CreateStackedArea3DChartItem2.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem2.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de dato" & _
    "s se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem2.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos s" & _
    "e agrega con los valores de datos subyacentes."
        '
        'CreateStackedSplineArea3DChartItem2
        '
        CreateStackedSplineArea3DChartItem2.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem2.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a t" & _
    "ravés de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem2.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tra" & _
    "vés de cada punto en una serie ."
        '
        'CreateStepArea3DChartItem2
        '
        CreateStepArea3DChartItem2.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem2.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la m" & _
    "isma serie"
        CreateStepArea3DChartItem2.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma " & _
    "serie"
        '
        'ChartControlCommandGalleryItemGroup3DArea1
        '
        ChartControlCommandGalleryItemGroup3DArea1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem2, CreateFullStackedArea3DChartItem2, CreateFullStackedSplineArea3DChartItem2, CreateSplineArea3DChartItem2, CreateStackedArea3DChartItem2, CreateStackedSplineArea3DChartItem2, CreateStepArea3DChartItem2})
        '
        'CommandBarGalleryDropDown5
        '
        Me.CommandBarGalleryDropDown5.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DArea1, ChartControlCommandGalleryItemGroup3DArea1})
        Me.CommandBarGalleryDropDown5.Manager = Nothing
        Me.CommandBarGalleryDropDown5.Name = "CommandBarGalleryDropDown5"
        '
        'CommandBarGalleryDropDown15
        '
        Me.CommandBarGalleryDropDown15.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemCaptionAppearance.Hovered.Options.UseFont = True
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemCaptionAppearance.Hovered.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemCaptionAppearance.Hovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemCaptionAppearance.Normal.Options.UseFont = True
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemCaptionAppearance.Normal.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemCaptionAppearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemCaptionAppearance.Pressed.Options.UseFont = True
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemCaptionAppearance.Pressed.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemCaptionAppearance.Pressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemDescriptionAppearance.Hovered.Options.UseFont = True
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemDescriptionAppearance.Hovered.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemDescriptionAppearance.Hovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemDescriptionAppearance.Normal.Options.UseFont = True
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemDescriptionAppearance.Normal.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemDescriptionAppearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemDescriptionAppearance.Pressed.Options.UseFont = True
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemDescriptionAppearance.Pressed.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown15.Gallery.Appearance.ItemDescriptionAppearance.Pressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown15.Gallery.ColumnCount = 1
        Me.CommandBarGalleryDropDown15.Gallery.ImageSize = New System.Drawing.Size(160, 10)
        Me.CommandBarGalleryDropDown15.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.Stretch
        Me.CommandBarGalleryDropDown15.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Top
        skinPaddingEdges1.Bottom = -3
        skinPaddingEdges1.Top = -3
        Me.CommandBarGalleryDropDown15.Gallery.ItemImagePadding = skinPaddingEdges1
        skinPaddingEdges2.Bottom = -3
        skinPaddingEdges2.Top = -3
        Me.CommandBarGalleryDropDown15.Gallery.ItemTextPadding = skinPaddingEdges2
        Me.CommandBarGalleryDropDown15.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown15.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown15.Gallery.ShowItemText = True
        Me.CommandBarGalleryDropDown15.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown15.Manager = Nothing
        Me.CommandBarGalleryDropDown15.Name = "CommandBarGalleryDropDown15"
        '
        'CreatePointChartItem3
        '
        CreatePointChartItem3.Caption = "Puntos"
        CreatePointChartItem3.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem3.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        '
        'CreateBubbleChartItem2
        '
        CreateBubbleChartItem2.Caption = "Burbuja"
        CreateBubbleChartItem2.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en " & _
    "lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem2.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en lug" & _
    "ar de dos. El tercer valor indica el valor del marcador de burbuja."
        '
        'ChartControlCommandGalleryItemGroupPoint2
        '
        ChartControlCommandGalleryItemGroupPoint2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem3, CreateBubbleChartItem2})
        '
        'CreateFunnelChartItem3
        '
        CreateFunnelChartItem3.Caption = "Embudo"
        CreateFunnelChartItem3.Description = resources.GetString("CreateFunnelChartItem3.Description")
        CreateFunnelChartItem3.Hint = resources.GetString("CreateFunnelChartItem3.Hint")
        '
        'CreateFunnel3DChartItem3
        '
        CreateFunnel3DChartItem3.Caption = "Embudo 3D"
        CreateFunnel3DChartItem3.Description = resources.GetString("CreateFunnel3DChartItem3.Description")
        CreateFunnel3DChartItem3.Hint = resources.GetString("CreateFunnel3DChartItem3.Hint")
        '
        'ChartControlCommandGalleryItemGroupFunnel2
        '
        ChartControlCommandGalleryItemGroupFunnel2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem3, CreateFunnel3DChartItem3})
        '
        'CreateStockChartItem3
        '
        CreateStockChartItem3.Caption = "Stock"
        CreateStockChartItem3.Description = resources.GetString("CreateStockChartItem3.Description")
        CreateStockChartItem3.Hint = resources.GetString("CreateStockChartItem3.Hint")
        '
        'CreateCandleStickChartItem3
        '
        CreateCandleStickChartItem3.Caption = "Vela"
        CreateCandleStickChartItem3.Description = resources.GetString("CreateCandleStickChartItem3.Description")
        CreateCandleStickChartItem3.Hint = resources.GetString("CreateCandleStickChartItem3.Hint")
        '
        'ChartControlCommandGalleryItemGroupFinancial2
        '
        ChartControlCommandGalleryItemGroupFinancial2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem3, CreateCandleStickChartItem3})
        '
        'CreateRadarPointChartItem3
        '
        CreateRadarPointChartItem3.Caption = "Punto Radar"
        CreateRadarPointChartItem3.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rej" & _
    "illa circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem3.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rejilla " & _
    "circular que contiene múltiples ejes donde se trazaran sus datos."
        '
        'CreateRadarLineChartItem3
        '
        CreateRadarLineChartItem3.Caption = "Línea Radar"
        CreateRadarLineChartItem3.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos" & _
    " de argumentos en una rejilla circular que contiene múltiples ejes donde se traz" & _
    "aran sus datos."
        CreateRadarLineChartItem3.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos puntos de a" & _
    "rgumentos en una rejilla circular que contiene múltiples ejes donde se trazaran " & _
    "sus datos."
        '
        'CreateRadarAreaChartItem3
        '
        CreateRadarAreaChartItem3.Caption = "Área Radar"
        CreateRadarAreaChartItem3.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt" & _
    "iples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem3.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múltiples " & _
    "ejes, a través de los cuales se tramará los puntos."
        '
        'ChartControlCommandGalleryItemGroupRadar2
        '
        ChartControlCommandGalleryItemGroupRadar2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem3, CreateRadarLineChartItem3, CreateRadarAreaChartItem3})
        '
        'CreatePolarPointChartItem3
        '
        CreatePolarPointChartItem3.Caption = "Punto Polar"
        CreatePolarPointChartItem3.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los án" & _
    "gulos."
        CreatePolarPointChartItem3.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los ángulos" & _
    "."
        '
        'CreatePolarLineChartItem3
        '
        CreatePolarLineChartItem3.Caption = "Línea Polar"
        CreatePolarLineChartItem3.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos" & _
    " de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem3.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos de a" & _
    "rgumentos en un gráfico circular basándose en los ángulos."
        '
        'CreatePolarAreaChartItem3
        '
        CreatePolarAreaChartItem3.Caption = "Área Polar"
        CreatePolarAreaChartItem3.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem3.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        '
        'ChartControlCommandGalleryItemGroupPolar2
        '
        ChartControlCommandGalleryItemGroupPolar2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem3, CreatePolarLineChartItem3, CreatePolarAreaChartItem3})
        '
        'CreateRangeBarChartItem3
        '
        CreateRangeBarChartItem3.Caption = "Rango de Columnas"
        CreateRangeBarChartItem3.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _
    "resenta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem3.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna representa" & _
    " un rango de datos para cada valor de argumento."
        '
        'CreateSideBySideRangeBarChartItem3
        '
        CreateSideBySideRangeBarChartItem3.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem3.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada" & _
    " columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem3.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada c" & _
    "olumna representa un rango de datos con dos valores cada uno."
        '
        'CreateRangeAreaChartItem3
        '
        CreateRangeAreaChartItem3.Caption = "Área de Rango"
        CreateRangeAreaChartItem3.Description = resources.GetString("CreateRangeAreaChartItem3.Description")
        CreateRangeAreaChartItem3.Hint = resources.GetString("CreateRangeAreaChartItem3.Hint")
        '
        'CreateRangeArea3DChartItem3
        '
        CreateRangeArea3DChartItem3.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem3.Description = resources.GetString("CreateRangeArea3DChartItem3.Description")
        CreateRangeArea3DChartItem3.Hint = resources.GetString("CreateRangeArea3DChartItem3.Hint")
        '
        'ChartControlCommandGalleryItemGroupRange2
        '
        ChartControlCommandGalleryItemGroupRange2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem3, CreateSideBySideRangeBarChartItem3, CreateRangeAreaChartItem3, CreateRangeArea3DChartItem3})
        '
        'CreateGanttChartItem3
        '
        CreateGanttChartItem3.Caption = "Gantt"
        CreateGanttChartItem3.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem3.Hint = "Trazar distintas actividades durante el mismo periodo."
        '
        'CreateSideBySideGanttChartItem3
        '
        CreateSideBySideGanttChartItem3.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem3.Description = resources.GetString("CreateSideBySideGanttChartItem3.Description")
        CreateSideBySideGanttChartItem3.Hint = resources.GetString("CreateSideBySideGanttChartItem3.Hint")
        '
        'ChartControlCommandGalleryItemGroupGantt2
        '
        ChartControlCommandGalleryItemGroupGantt2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem3, CreateSideBySideGanttChartItem3})
        '
        'CommandBarGalleryDropDown6
        '
        Me.CommandBarGalleryDropDown6.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint2, ChartControlCommandGalleryItemGroupFunnel2, ChartControlCommandGalleryItemGroupFinancial2, ChartControlCommandGalleryItemGroupRadar2, ChartControlCommandGalleryItemGroupPolar2, ChartControlCommandGalleryItemGroupRange2, ChartControlCommandGalleryItemGroupGantt2})
        Me.CommandBarGalleryDropDown6.Manager = Nothing
        Me.CommandBarGalleryDropDown6.Name = "CommandBarGalleryDropDown6"
        '
        'CreateRotatedBarChartItem1
        '
        CreateRotatedBarChartItem1.Caption = "Barras"
        CreateRotatedBarChartItem1.Description = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras son los mejores gráficos para com" & _
    "parar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateRotatedBarChartItem1.Hint = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras son los mejores gráficos par" & _
    "a comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateRotatedFullStackedBarChartItem2
        '
        CreateRotatedFullStackedBarChartItem2.Caption = "Barras Apiladas al 100%"
        CreateRotatedFullStackedBarChartItem2.Description = resources.GetString("CreateRotatedFullStackedBarChartItem2.Description")
        CreateRotatedFullStackedBarChartItem2.Hint = resources.GetString("CreateRotatedFullStackedBarChartItem2.Hint")
        '
        'CreateRotatedSideBySideFullStackedBarChartItem1
        '
        CreateRotatedSideBySideFullStackedBarChartItem1.Caption = "Barras Apiladas y Agrupadas 100%"
        CreateRotatedSideBySideFullStackedBarChartItem1.Description = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, " & _
    "para poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideFullStackedBarChartItem1.Hint = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, para " & _
    "poder apilar las barras y agruparlas en el mismo eje."
        '
        'CreateRotatedSideBySideStackedBarChartItem1
        '
        CreateRotatedSideBySideStackedBarChartItem1.Caption = "Barras Apiladas y Agrupadas"
        CreateRotatedSideBySideStackedBarChartItem1.Description = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para p" & _
    "oder apilar las barras y agruparlos en el mismo eje."
        CreateRotatedSideBySideStackedBarChartItem1.Hint = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para pode" & _
    "r apilar las barras y agruparlos en el mismo eje."
        '
        'CreateRotatedStackedBarChartItem1
        '
        CreateRotatedStackedBarChartItem1.Caption = "Barras Apiladas"
        CreateRotatedStackedBarChartItem1.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
    "n el formato de rectángulos horizontales."
        CreateRotatedStackedBarChartItem1.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con el" & _
    " formato de rectángulos horizontales."
        '
        'ChartControlCommandGalleryItemGroup2DBar1
        '
        ChartControlCommandGalleryItemGroup2DBar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem1, CreateRotatedFullStackedBarChartItem2, CreateRotatedSideBySideFullStackedBarChartItem1, CreateRotatedSideBySideStackedBarChartItem1, CreateRotatedStackedBarChartItem1})
        '
        'CommandBarGalleryDropDown4
        '
        Me.CommandBarGalleryDropDown4.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DBar1})
        Me.CommandBarGalleryDropDown4.Manager = Nothing
        Me.CommandBarGalleryDropDown4.Name = "CommandBarGalleryDropDown4"
        '
        'CommandBarGalleryDropDown14
        '
        Me.CommandBarGalleryDropDown14.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown14.Gallery.ColumnCount = 4
        '
        'CreatePointChartItem2
        '
        CreatePointChartItem2.Caption = "Puntos"
        CreatePointChartItem2.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem2.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        '
        'CreateBubbleChartItem1
        '
        CreateBubbleChartItem1.Caption = "Burbuja"
        CreateBubbleChartItem1.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en " & _
    "lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem1.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en lug" & _
    "ar de dos. El tercer valor indica el valor del marcador de burbuja."
        '
        'ChartControlCommandGalleryItemGroupPoint1
        '
        ChartControlCommandGalleryItemGroupPoint1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem2, CreateBubbleChartItem1})
        '
        'CreateFunnelChartItem2
        '
        CreateFunnelChartItem2.Caption = "Embudo"
        CreateFunnelChartItem2.Description = resources.GetString("CreateFunnelChartItem4.Description")
        CreateFunnelChartItem2.Hint = resources.GetString("CreateFunnelChartItem4.Hint")
        '
        'CreateFunnel3DChartItem2
        '
        CreateFunnel3DChartItem2.Caption = "Embudo 3D"
        CreateFunnel3DChartItem2.Description = resources.GetString("CreateFunnel3DChartItem4.Description")
        CreateFunnel3DChartItem2.Hint = resources.GetString("CreateFunnel3DChartItem4.Hint")
        '
        'ChartControlCommandGalleryItemGroupFunnel1
        '
        ChartControlCommandGalleryItemGroupFunnel1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem2, CreateFunnel3DChartItem2})
        '
        'CreateStockChartItem2
        '
        CreateStockChartItem2.Caption = "Stock"
        CreateStockChartItem2.Description = resources.GetString("CreateStockChartItem4.Description")
        CreateStockChartItem2.Hint = resources.GetString("CreateStockChartItem4.Hint")
        '
        'CreateCandleStickChartItem2
        '
        CreateCandleStickChartItem2.Caption = "Vela"
        CreateCandleStickChartItem2.Description = resources.GetString("CreateCandleStickChartItem4.Description")
        CreateCandleStickChartItem2.Hint = resources.GetString("CreateCandleStickChartItem4.Hint")
        '
        'ChartControlCommandGalleryItemGroupFinancial1
        '
        ChartControlCommandGalleryItemGroupFinancial1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem2, CreateCandleStickChartItem2})
        '
        'CreateRadarPointChartItem2
        '
        CreateRadarPointChartItem2.Caption = "Punto Radar"
        CreateRadarPointChartItem2.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rej" & _
    "illa circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem2.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rejilla " & _
    "circular que contiene múltiples ejes donde se trazaran sus datos."
        '
        'CreateRadarLineChartItem2
        '
        CreateRadarLineChartItem2.Caption = "Línea Radar"
        CreateRadarLineChartItem2.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos" & _
    " de argumentos en una rejilla circular que contiene múltiples ejes donde se traz" & _
    "aran sus datos."
        CreateRadarLineChartItem2.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos puntos de a" & _
    "rgumentos en una rejilla circular que contiene múltiples ejes donde se trazaran " & _
    "sus datos."
        '
        'CreateRadarAreaChartItem2
        '
        CreateRadarAreaChartItem2.Caption = "Área Radar"
        CreateRadarAreaChartItem2.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt" & _
    "iples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem2.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múltiples " & _
    "ejes, a través de los cuales se tramará los puntos."
        '
        'ChartControlCommandGalleryItemGroupRadar1
        '
        ChartControlCommandGalleryItemGroupRadar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem2, CreateRadarLineChartItem2, CreateRadarAreaChartItem2})
        '
        'CreatePolarPointChartItem2
        '
        CreatePolarPointChartItem2.Caption = "Punto Polar"
        CreatePolarPointChartItem2.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los án" & _
    "gulos."
        CreatePolarPointChartItem2.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los ángulos" & _
    "."
        '
        'CreatePolarLineChartItem2
        '
        CreatePolarLineChartItem2.Caption = "Línea Polar"
        CreatePolarLineChartItem2.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos" & _
    " de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem2.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos de a" & _
    "rgumentos en un gráfico circular basándose en los ángulos."
        '
        'CreatePolarAreaChartItem2
        '
        CreatePolarAreaChartItem2.Caption = "Área Polar"
        CreatePolarAreaChartItem2.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem2.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        '
        'ChartControlCommandGalleryItemGroupPolar1
        '
        ChartControlCommandGalleryItemGroupPolar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem2, CreatePolarLineChartItem2, CreatePolarAreaChartItem2})
        '
        'CreateRangeBarChartItem2
        '
        CreateRangeBarChartItem2.Caption = "Rango de Columnas"
        CreateRangeBarChartItem2.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _
    "resenta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem2.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna representa" & _
    " un rango de datos para cada valor de argumento."
        '
        'CreateSideBySideRangeBarChartItem2
        '
        CreateSideBySideRangeBarChartItem2.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem2.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada" & _
    " columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem2.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada c" & _
    "olumna representa un rango de datos con dos valores cada uno."
        '
        'CreateRangeAreaChartItem2
        '
        CreateRangeAreaChartItem2.Caption = "Área de Rango"
        CreateRangeAreaChartItem2.Description = resources.GetString("CreateRangeAreaChartItem4.Description")
        CreateRangeAreaChartItem2.Hint = resources.GetString("CreateRangeAreaChartItem4.Hint")
        '
        'CreateRangeArea3DChartItem2
        '
        CreateRangeArea3DChartItem2.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem2.Description = resources.GetString("CreateRangeArea3DChartItem4.Description")
        CreateRangeArea3DChartItem2.Hint = resources.GetString("CreateRangeArea3DChartItem4.Hint")
        '
        'ChartControlCommandGalleryItemGroupRange1
        '
        ChartControlCommandGalleryItemGroupRange1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem2, CreateSideBySideRangeBarChartItem2, CreateRangeAreaChartItem2, CreateRangeArea3DChartItem2})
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
        CreateSideBySideGanttChartItem2.Description = resources.GetString("CreateSideBySideGanttChartItem4.Description")
        CreateSideBySideGanttChartItem2.Hint = resources.GetString("CreateSideBySideGanttChartItem4.Hint")
        '
        'ChartControlCommandGalleryItemGroupGantt1
        '
        ChartControlCommandGalleryItemGroupGantt1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem2, CreateSideBySideGanttChartItem2})
        '
        'CommandBarGalleryDropDown14
        '
        Me.CommandBarGalleryDropDown14.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint1, ChartControlCommandGalleryItemGroupFunnel1, ChartControlCommandGalleryItemGroupFinancial1, ChartControlCommandGalleryItemGroupRadar1, ChartControlCommandGalleryItemGroupPolar1, ChartControlCommandGalleryItemGroupRange1, ChartControlCommandGalleryItemGroupGantt1})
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
    End Sub

End Class
