Partial Class ocxReporteFormaPago
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteFormaPago))
        Dim CreateAreaChartItemGroup2D As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea
        Dim CreateAreaChartItem16 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem
        Dim CreateFullStackedAreaChartItem8 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem
        Dim CreateFullStackedSplineAreaChartItem8 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem
        Dim CreateSplineAreaChartItem16 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem
        Dim CreateStackedAreaChartItem8 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem
        Dim CreateStackedSplineAreaChartItem8 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem
        Dim CreateStepAreaChartItem8 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem
        Dim CreateAreaChartItemGroup3D As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea
        Dim CreateArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem
        Dim CreateFullStackedArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem
        Dim CreateFullStackedSplineArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem
        Dim CreateSplineArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem
        Dim CreateStackedArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem
        Dim CreateStackedSplineArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem
        Dim CreateStepArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem
        Dim SkinPaddingEdges7 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges
        Dim SkinPaddingEdges8 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges
        Dim CreatePointChartItemGroup As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint
        Dim CreatePointChartItem8 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem
        Dim CreateBubbleChartItem8 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem
        Dim CreateFunnelChartItemGroup As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel
        Dim CreateFunnelChartItem14 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem
        Dim CreateFunnel3DChartItem14 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem
        Dim CreateFinancialChartItemGroup As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial
        Dim CreateStockChartItem14 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem
        Dim CreateCandleStickChartItem14 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem
        Dim CreateRadarChartItemGroup As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar
        Dim CreateRadarPointChartItem8 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem
        Dim CreateRadarLineChartItem8 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem
        Dim CreateRadarAreaChartItem8 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem
        Dim CreatePolarChartItemGroup As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar
        Dim CreatePolarPointChartItem8 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem
        Dim CreatePolarLineChartItem8 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem
        Dim CreatePolarAreaChartItem8 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem
        Dim CreateRangeChartItemGroup As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange
        Dim CreateRangeBarChartItem7 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem
        Dim CreateSideBySideRangeBarChartItem7 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem
        Dim CreateRangeAreaChartItem7 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem
        Dim CreateRangeArea3DChartItem7 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem
        Dim CreateGanttChartItemGroup As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt
        Dim CreateGanttChartItem7 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem
        Dim CreateSideBySideGanttChartItem7 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem
        Dim CreateRotatedBar2DGroup As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar
        Dim CreateRotatedBarChartItem8 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem
        Dim CreateRotatedFullStackedBarChartItem8 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem
        Dim CreateRotatedSideBySideFullStackedBarChartItem8 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem
        Dim CreateRotatedSideBySideStackedBarChartItem8 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem
        Dim CreateRotatedStackedBarChartItem8 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem
        Dim CreatePointChartItemGroup1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint
        Dim CreatePointChartItem7 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem
        Dim CreateBubbleChartItem7 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem
        Dim CreateFunnelChartItemGroup1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel
        Dim CreateFunnelChartItem13 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem
        Dim CreateFunnel3DChartItem13 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem
        Dim CreateFinancialChartItemGroup1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial
        Dim CreateStockChartItem13 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem
        Dim CreateCandleStickChartItem13 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem
        Dim CreateRadarChartItemGroup1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar
        Dim CreateRadarPointChartItem7 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem
        Dim CreateRadarLineChartItem7 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem
        Dim CreateRadarAreaChartItem7 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem
        Dim CreatePolarChartItemGroup1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar
        Dim CreatePolarPointChartItem7 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem
        Dim CreatePolarLineChartItem7 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem
        Dim CreatePolarAreaChartItem7 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem
        Dim CreateRangeChartItemGroup1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange
        Dim CreateRangeBarChartItem8 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem
        Dim CreateSideBySideRangeBarChartItem8 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem
        Dim CreateRangeAreaChartItem8 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem
        Dim CreateRangeArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem
        Dim CreateGanttChartItemGroup1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt
        Dim CreateGanttChartItem8 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem
        Dim CreateSideBySideGanttChartItem8 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem
        '
        'CreateAreaChartItem16
        '
        CreateAreaChartItem16.Caption = "Área"
        CreateAreaChartItem16.Description = "Insertar un gráfico de área."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Los gráficos de área resaltan las diferencias entre distintos conjuntos"& _ 
            " de datos durante un periodo de tiempo."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "
        CreateAreaChartItem16.Hint = "Insertar un gráfico de área."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Los gráficos de área resaltan las diferencias entre distintos conjuntos"& _ 
            " de datos durante un periodo de tiempo."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "
        '
        'CreateFullStackedAreaChartItem8
        '
        CreateFullStackedAreaChartItem8.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem8.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o d"& _ 
            "e categorías ordenadas."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Se emplea para resaltar la tendencia en proporción a cada serie."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "
        CreateFullStackedAreaChartItem8.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o d"& _ 
            "e categorías ordenadas."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Se emplea para resaltar la tendencia en proporción a cada serie."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "
        '
        'CreateFullStackedSplineAreaChartItem8
        '
        CreateFullStackedSplineAreaChartItem8.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem8.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a"& _ 
            " través de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem8.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a"& _ 
            " través de cada punto en una serie ."
        '
        'CreateSplineAreaChartItem16
        '
        CreateSplineAreaChartItem16.Caption = "Contorno Área"
        CreateSplineAreaChartItem16.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de ca"& _ 
            "da punto en una serie ."
        CreateSplineAreaChartItem16.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de ca"& _ 
            "da punto en una serie ."
        '
        'CreateStackedAreaChartItem8
        '
        CreateStackedAreaChartItem8.Caption = "Área de Contorno"
        CreateStackedAreaChartItem8.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las"& _ 
            " categorías."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Se emplea para resaltar las tendencias en los totales a través de las series pa"& _ 
            "ra una categoría."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "
        CreateStackedAreaChartItem8.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las"& _ 
            " categorías."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Se emplea para resaltar las tendencias en los totales a través de las series pa"& _ 
            "ra una categoría."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "
        '
        'CreateStackedSplineAreaChartItem8
        '
        CreateStackedSplineAreaChartItem8.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem8.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través"& _ 
            " de cada punto en una serie ."
        CreateStackedSplineAreaChartItem8.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través"& _ 
            " de cada punto en una serie ."
        '
        'CreateStepAreaChartItem8
        '
        CreateStepAreaChartItem8.Caption = "Área de Escalón"
        CreateStepAreaChartItem8.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la "& _ 
            "misma serie"
        CreateStepAreaChartItem8.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la "& _ 
            "misma serie"
        '
        'CreateAreaChartItemGroup2D
        '
        CreateAreaChartItemGroup2D.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem16, CreateFullStackedAreaChartItem8, CreateFullStackedSplineAreaChartItem8, CreateSplineAreaChartItem16, CreateStackedAreaChartItem8, CreateStackedSplineAreaChartItem8, CreateStepAreaChartItem8})
        '
        'CreateArea3DChartItem8
        '
        CreateArea3DChartItem8.Caption = "Área 3D"
        CreateArea3DChartItem8.Description = resources.GetString("CreateArea3DChartItem6.Description")
        CreateArea3DChartItem8.Hint = resources.GetString("CreateArea3DChartItem6.Hint")
        '
        'CreateFullStackedArea3DChartItem8
        '
        CreateFullStackedArea3DChartItem8.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem8.Description = resources.GetString("CreateFullStackedArea3DChartItem6.Description")
        CreateFullStackedArea3DChartItem8.Hint = resources.GetString("CreateFullStackedArea3DChartItem6.Hint")
        '
        'CreateFullStackedSplineArea3DChartItem8
        '
        CreateFullStackedSplineArea3DChartItem8.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem8.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lí"& _ 
            "nea a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem8.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lí"& _ 
            "nea a través de cada punto de los datos."
        '
        'CreateSplineArea3DChartItem8
        '
        CreateSplineArea3DChartItem8.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem8.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los pun"& _ 
            "tos de cada serie."
        CreateSplineArea3DChartItem8.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los pun"& _ 
            "tos de cada serie."
        '
        'CreateStackedArea3DChartItem8
        '
        CreateStackedArea3DChartItem8.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem8.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos"& _ 
            " se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem8.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos"& _ 
            " se agrega con los valores de datos subyacentes."
        '
        'CreateStackedSplineArea3DChartItem8
        '
        CreateStackedSplineArea3DChartItem8.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem8.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a t"& _ 
            "ravés de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem8.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a t"& _ 
            "ravés de cada punto en una serie ."
        '
        'CreateStepArea3DChartItem8
        '
        CreateStepArea3DChartItem8.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem8.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi"& _ 
            "sma serie"
        CreateStepArea3DChartItem8.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi"& _ 
            "sma serie"
        '
        'CreateAreaChartItemGroup3D
        '
        CreateAreaChartItemGroup3D.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem8, CreateFullStackedArea3DChartItem8, CreateFullStackedSplineArea3DChartItem8, CreateSplineArea3DChartItem8, CreateStackedArea3DChartItem8, CreateStackedSplineArea3DChartItem8, CreateStepArea3DChartItem8})
        '
        'CommandBarGalleryDropDown5
        '
        Me.CommandBarGalleryDropDown5.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {CreateAreaChartItemGroup2D, CreateAreaChartItemGroup3D})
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
        Me.CommandBarGalleryDropDown15.Gallery.ItemImageLayout = CType(3, DevExpress.Utils.Drawing.ImageLayoutMode)
        Me.CommandBarGalleryDropDown15.Gallery.ItemImageLocation = CType(2, DevExpress.Utils.Locations)
        SkinPaddingEdges7.Bottom = -3
        SkinPaddingEdges7.Top = -3
        Me.CommandBarGalleryDropDown15.Gallery.ItemImagePadding = SkinPaddingEdges7
        SkinPaddingEdges8.Bottom = -3
        SkinPaddingEdges8.Top = -3
        Me.CommandBarGalleryDropDown15.Gallery.ItemTextPadding = SkinPaddingEdges8
        Me.CommandBarGalleryDropDown15.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown15.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown15.Gallery.ShowItemText = True
        Me.CommandBarGalleryDropDown15.Gallery.ShowScrollBar = CType(2, DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar)
        Me.CommandBarGalleryDropDown15.Manager = Nothing
        Me.CommandBarGalleryDropDown15.Name = "CommandBarGalleryDropDown15"
        '
        'CreatePointChartItem8
        '
        CreatePointChartItem8.Caption = "Puntos"
        CreatePointChartItem8.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem8.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        '
        'CreateBubbleChartItem8
        '
        CreateBubbleChartItem8.Caption = "Burbuja"
        CreateBubbleChartItem8.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en "& _ 
            "lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem8.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en "& _ 
            "lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        '
        'CreatePointChartItemGroup
        '
        CreatePointChartItemGroup.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem8, CreateBubbleChartItem8})
        '
        'CreateFunnelChartItem14
        '
        CreateFunnelChartItem14.Caption = "Embudo"
        CreateFunnelChartItem14.Description = resources.GetString("CreateFunnelChartItem7.Description")
        CreateFunnelChartItem14.Hint = resources.GetString("CreateFunnelChartItem7.Hint")
        '
        'CreateFunnel3DChartItem14
        '
        CreateFunnel3DChartItem14.Caption = "Embudo 3D"
        CreateFunnel3DChartItem14.Description = resources.GetString("CreateFunnel3DChartItem7.Description")
        CreateFunnel3DChartItem14.Hint = resources.GetString("CreateFunnel3DChartItem7.Hint")
        '
        'CreateFunnelChartItemGroup
        '
        CreateFunnelChartItemGroup.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem14, CreateFunnel3DChartItem14})
        '
        'CreateStockChartItem14
        '
        CreateStockChartItem14.Caption = "Stock"
        CreateStockChartItem14.Description = resources.GetString("CreateStockChartItem7.Description")
        CreateStockChartItem14.Hint = resources.GetString("CreateStockChartItem7.Hint")
        '
        'CreateCandleStickChartItem14
        '
        CreateCandleStickChartItem14.Caption = "Vela"
        CreateCandleStickChartItem14.Description = resources.GetString("CreateCandleStickChartItem7.Description")
        CreateCandleStickChartItem14.Hint = resources.GetString("CreateCandleStickChartItem7.Hint")
        '
        'CreateFinancialChartItemGroup
        '
        CreateFinancialChartItemGroup.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem14, CreateCandleStickChartItem14})
        '
        'CreateRadarPointChartItem8
        '
        CreateRadarPointChartItem8.Caption = "Punto Radar"
        CreateRadarPointChartItem8.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una re"& _ 
            "jilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem8.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una re"& _ 
            "jilla circular que contiene múltiples ejes donde se trazaran sus datos."
        '
        'CreateRadarLineChartItem8
        '
        CreateRadarLineChartItem8.Caption = "Línea Radar"
        CreateRadarLineChartItem8.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos de "& _ 
            "argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran"& _ 
            " sus datos."
        CreateRadarLineChartItem8.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos puntos de "& _ 
            "argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran"& _ 
            " sus datos."
        '
        'CreateRadarAreaChartItem8
        '
        CreateRadarAreaChartItem8.Caption = "Área Radar"
        CreateRadarAreaChartItem8.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt"& _ 
            "iples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem8.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt"& _ 
            "iples ejes, a través de los cuales se tramará los puntos."
        '
        'CreateRadarChartItemGroup
        '
        CreateRadarChartItemGroup.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem8, CreateRadarLineChartItem8, CreateRadarAreaChartItem8})
        '
        'CreatePolarPointChartItem8
        '
        CreatePolarPointChartItem8.Caption = "Punto Polar"
        CreatePolarPointChartItem8.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los ángul"& _ 
            "os."
        CreatePolarPointChartItem8.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los ángul"& _ 
            "os."
        '
        'CreatePolarLineChartItem8
        '
        CreatePolarLineChartItem8.Caption = "Línea Polar"
        CreatePolarLineChartItem8.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos de"& _ 
            " argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem8.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos de"& _ 
            " argumentos en un gráfico circular basándose en los ángulos."
        '
        'CreatePolarAreaChartItem8
        '
        CreatePolarAreaChartItem8.Caption = "Área Polar"
        CreatePolarAreaChartItem8.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem8.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        '
        'CreatePolarChartItemGroup
        '
        CreatePolarChartItemGroup.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem8, CreatePolarLineChartItem8, CreatePolarAreaChartItem8})
        '
        'CreateRangeBarChartItem7
        '
        CreateRangeBarChartItem7.Caption = "Rango de Columnas"
        CreateRangeBarChartItem7.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna repr"& _ 
            "esenta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem7.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna repr"& _ 
            "esenta un rango de datos para cada valor de argumento."
        '
        'CreateSideBySideRangeBarChartItem7
        '
        CreateSideBySideRangeBarChartItem7.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem7.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada"& _ 
            " columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem7.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada"& _ 
            " columna representa un rango de datos con dos valores cada uno."
        '
        'CreateRangeAreaChartItem7
        '
        CreateRangeAreaChartItem7.Caption = "Área de Rango"
        CreateRangeAreaChartItem7.Description = resources.GetString("CreateRangeAreaChartItem7.Description")
        CreateRangeAreaChartItem7.Hint = resources.GetString("CreateRangeAreaChartItem7.Hint")
        '
        'CreateRangeArea3DChartItem7
        '
        CreateRangeArea3DChartItem7.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem7.Description = resources.GetString("CreateRangeArea3DChartItem7.Description")
        CreateRangeArea3DChartItem7.Hint = resources.GetString("CreateRangeArea3DChartItem7.Hint")
        '
        'CreateRangeChartItemGroup
        '
        CreateRangeChartItemGroup.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem7, CreateSideBySideRangeBarChartItem7, CreateRangeAreaChartItem7, CreateRangeArea3DChartItem7})
        '
        'CreateGanttChartItem7
        '
        CreateGanttChartItem7.Caption = "Gantt"
        CreateGanttChartItem7.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem7.Hint = "Trazar distintas actividades durante el mismo periodo."
        '
        'CreateSideBySideGanttChartItem7
        '
        CreateSideBySideGanttChartItem7.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem7.Description = resources.GetString("CreateSideBySideGanttChartItem7.Description")
        CreateSideBySideGanttChartItem7.Hint = resources.GetString("CreateSideBySideGanttChartItem7.Hint")
        '
        'CreateGanttChartItemGroup
        '
        CreateGanttChartItemGroup.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem7, CreateSideBySideGanttChartItem7})
        '
        'CommandBarGalleryDropDown6
        '
        Me.CommandBarGalleryDropDown6.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {CreatePointChartItemGroup, CreateFunnelChartItemGroup, CreateFinancialChartItemGroup, CreateRadarChartItemGroup, CreatePolarChartItemGroup, CreateRangeChartItemGroup, CreateGanttChartItemGroup})
        Me.CommandBarGalleryDropDown6.Manager = Nothing
        Me.CommandBarGalleryDropDown6.Name = "CommandBarGalleryDropDown6"
        '
        'CreateRotatedBarChartItem8
        '
        CreateRotatedBarChartItem8.Caption = "Barras"
        CreateRotatedBarChartItem8.Description = "Insertar un gráfico de barras."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Gráfico de barras son los mejores gráficos para comparar múltiples "& _ 
            "valores."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "
        CreateRotatedBarChartItem8.Hint = "Insertar un gráfico de barras."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"Gráfico de barras son los mejores gráficos para comparar múltiples "& _ 
            "valores."&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "
        '
        'CreateRotatedFullStackedBarChartItem8
        '
        CreateRotatedFullStackedBarChartItem8.Caption = "Barras Apiladas al 100%"
        CreateRotatedFullStackedBarChartItem8.Description = resources.GetString("CreateRotatedFullStackedBarChartItem6.Description")
        CreateRotatedFullStackedBarChartItem8.Hint = resources.GetString("CreateRotatedFullStackedBarChartItem6.Hint")
        '
        'CreateRotatedSideBySideFullStackedBarChartItem8
        '
        CreateRotatedSideBySideFullStackedBarChartItem8.Caption = "Barras Apiladas y Agrupadas 100%"
        CreateRotatedSideBySideFullStackedBarChartItem8.Description = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, "& _ 
            "para poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideFullStackedBarChartItem8.Hint = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, "& _ 
            "para poder apilar las barras y agruparlas en el mismo eje."
        '
        'CreateRotatedSideBySideStackedBarChartItem8
        '
        CreateRotatedSideBySideStackedBarChartItem8.Caption = "Barras Apiladas y Agrupadas"
        CreateRotatedSideBySideStackedBarChartItem8.Description = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para "& _ 
            "poder apilar las barras y agruparlos en el mismo eje."
        CreateRotatedSideBySideStackedBarChartItem8.Hint = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para "& _ 
            "poder apilar las barras y agruparlos en el mismo eje."
        '
        'CreateRotatedStackedBarChartItem8
        '
        CreateRotatedStackedBarChartItem8.Caption = "Barras Apiladas"
        CreateRotatedStackedBarChartItem8.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co"& _ 
            "n el formato de rectángulos horizontales."
        CreateRotatedStackedBarChartItem8.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co"& _ 
            "n el formato de rectángulos horizontales."
        '
        'CreateRotatedBar2DGroup
        '
        CreateRotatedBar2DGroup.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem8, CreateRotatedFullStackedBarChartItem8, CreateRotatedSideBySideFullStackedBarChartItem8, CreateRotatedSideBySideStackedBarChartItem8, CreateRotatedStackedBarChartItem8})
        '
        'CommandBarGalleryDropDown4
        '
        Me.CommandBarGalleryDropDown4.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {CreateRotatedBar2DGroup})
        Me.CommandBarGalleryDropDown4.Manager = Nothing
        Me.CommandBarGalleryDropDown4.Name = "CommandBarGalleryDropDown4"
        '
        'CommandBarGalleryDropDown14
        '
        Me.CommandBarGalleryDropDown14.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown14.Gallery.ColumnCount = 4
        '
        'CreatePointChartItem7
        '
        CreatePointChartItem7.Caption = "Puntos"
        CreatePointChartItem7.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem7.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        '
        'CreateBubbleChartItem7
        '
        CreateBubbleChartItem7.Caption = "Burbuja"
        CreateBubbleChartItem7.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en "& _ 
            "lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem7.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en "& _ 
            "lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        '
        'CreatePointChartItemGroup1
        '
        CreatePointChartItemGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem7, CreateBubbleChartItem7})
        '
        'CreateFunnelChartItem13
        '
        CreateFunnelChartItem13.Caption = "Embudo"
        CreateFunnelChartItem13.Description = resources.GetString("CreateFunnelChartItem8.Description")
        CreateFunnelChartItem13.Hint = resources.GetString("CreateFunnelChartItem8.Hint")
        '
        'CreateFunnel3DChartItem13
        '
        CreateFunnel3DChartItem13.Caption = "Embudo 3D"
        CreateFunnel3DChartItem13.Description = resources.GetString("CreateFunnel3DChartItem8.Description")
        CreateFunnel3DChartItem13.Hint = resources.GetString("CreateFunnel3DChartItem8.Hint")
        '
        'CreateFunnelChartItemGroup1
        '
        CreateFunnelChartItemGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem13, CreateFunnel3DChartItem13})
        '
        'CreateStockChartItem13
        '
        CreateStockChartItem13.Caption = "Stock"
        CreateStockChartItem13.Description = resources.GetString("CreateStockChartItem8.Description")
        CreateStockChartItem13.Hint = resources.GetString("CreateStockChartItem8.Hint")
        '
        'CreateCandleStickChartItem13
        '
        CreateCandleStickChartItem13.Caption = "Vela"
        CreateCandleStickChartItem13.Description = resources.GetString("CreateCandleStickChartItem8.Description")
        CreateCandleStickChartItem13.Hint = resources.GetString("CreateCandleStickChartItem8.Hint")
        '
        'CreateFinancialChartItemGroup1
        '
        CreateFinancialChartItemGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem13, CreateCandleStickChartItem13})
        '
        'CreateRadarPointChartItem7
        '
        CreateRadarPointChartItem7.Caption = "Punto Radar"
        CreateRadarPointChartItem7.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una re"& _ 
            "jilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem7.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una re"& _ 
            "jilla circular que contiene múltiples ejes donde se trazaran sus datos."
        '
        'CreateRadarLineChartItem7
        '
        CreateRadarLineChartItem7.Caption = "Línea Radar"
        CreateRadarLineChartItem7.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos de "& _ 
            "argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran"& _ 
            " sus datos."
        CreateRadarLineChartItem7.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos puntos de "& _ 
            "argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran"& _ 
            " sus datos."
        '
        'CreateRadarAreaChartItem7
        '
        CreateRadarAreaChartItem7.Caption = "Área Radar"
        CreateRadarAreaChartItem7.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt"& _ 
            "iples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem7.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt"& _ 
            "iples ejes, a través de los cuales se tramará los puntos."
        '
        'CreateRadarChartItemGroup1
        '
        CreateRadarChartItemGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem7, CreateRadarLineChartItem7, CreateRadarAreaChartItem7})
        '
        'CreatePolarPointChartItem7
        '
        CreatePolarPointChartItem7.Caption = "Punto Polar"
        CreatePolarPointChartItem7.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los ángul"& _ 
            "os."
        CreatePolarPointChartItem7.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los ángul"& _ 
            "os."
        '
        'CreatePolarLineChartItem7
        '
        CreatePolarLineChartItem7.Caption = "Línea Polar"
        CreatePolarLineChartItem7.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos de"& _ 
            " argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem7.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos de"& _ 
            " argumentos en un gráfico circular basándose en los ángulos."
        '
        'CreatePolarAreaChartItem7
        '
        CreatePolarAreaChartItem7.Caption = "Área Polar"
        CreatePolarAreaChartItem7.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem7.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        '
        'CreatePolarChartItemGroup1
        '
        CreatePolarChartItemGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem7, CreatePolarLineChartItem7, CreatePolarAreaChartItem7})
        '
        'CreateRangeBarChartItem8
        '
        CreateRangeBarChartItem8.Caption = "Rango de Columnas"
        CreateRangeBarChartItem8.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna repr"& _ 
            "esenta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem8.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna repr"& _ 
            "esenta un rango de datos para cada valor de argumento."
        '
        'CreateSideBySideRangeBarChartItem8
        '
        CreateSideBySideRangeBarChartItem8.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem8.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada"& _ 
            " columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem8.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada"& _ 
            " columna representa un rango de datos con dos valores cada uno."
        '
        'CreateRangeAreaChartItem8
        '
        CreateRangeAreaChartItem8.Caption = "Área de Rango"
        CreateRangeAreaChartItem8.Description = resources.GetString("CreateRangeAreaChartItem8.Description")
        CreateRangeAreaChartItem8.Hint = resources.GetString("CreateRangeAreaChartItem8.Hint")
        '
        'CreateRangeArea3DChartItem8
        '
        CreateRangeArea3DChartItem8.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem8.Description = resources.GetString("CreateRangeArea3DChartItem8.Description")
        CreateRangeArea3DChartItem8.Hint = resources.GetString("CreateRangeArea3DChartItem8.Hint")
        '
        'CreateRangeChartItemGroup1
        '
        CreateRangeChartItemGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem8, CreateSideBySideRangeBarChartItem8, CreateRangeAreaChartItem8, CreateRangeArea3DChartItem8})
        '
        'CreateGanttChartItem8
        '
        CreateGanttChartItem8.Caption = "Gantt"
        CreateGanttChartItem8.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem8.Hint = "Trazar distintas actividades durante el mismo periodo."
        '
        'CreateSideBySideGanttChartItem8
        '
        CreateSideBySideGanttChartItem8.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem8.Description = resources.GetString("CreateSideBySideGanttChartItem8.Description")
        CreateSideBySideGanttChartItem8.Hint = resources.GetString("CreateSideBySideGanttChartItem8.Hint")
        '
        'CreateGanttChartItemGroup1
        '
        CreateGanttChartItemGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem8, CreateSideBySideGanttChartItem8})
        '
        'CommandBarGalleryDropDown14.Gallery
        '
        Me.CommandBarGalleryDropDown14.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {CreatePointChartItemGroup1, CreateFunnelChartItemGroup1, CreateFinancialChartItemGroup1, CreateRadarChartItemGroup1, CreatePolarChartItemGroup1, CreateRangeChartItemGroup1, CreateGanttChartItemGroup1})
        Me.CommandBarGalleryDropDown14.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown14.Gallery.RowCount = 7
        Me.CommandBarGalleryDropDown14.Gallery.ShowScrollBar = CType(2, DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar)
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
