Partial Class ocxReporteLibroVenta
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteLibroVenta))
        Dim ChartControlCommandGalleryItemGroup1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
        Dim CreateRotatedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
        Dim CreateRotatedFullStackedBarChartItem4 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
        Dim CreateRotatedSideBySideFullStackedBarChartItem2 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
        Dim CreateRotatedSideBySideStackedBarChartItem2 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
        Dim CreateRotatedStackedBarChartItem3 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem1 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem3 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem3 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem2 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem3 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem3 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem3 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim SkinPaddingEdges9 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim SkinPaddingEdges10 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim ChartControlCommandGalleryItemGroup4 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem1 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem1 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroup5 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem4 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem4 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroup6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem4 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem4 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartControlCommandGalleryItemGroup7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem1 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem1 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem1 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup8 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem1 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem1 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem1 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup9 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem3 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem4 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroup10 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem1 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem4 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        '
        'CreateRotatedBarChartItem1
        '
        CreateRotatedBarChartItem1.Caption = "Barras"
        CreateRotatedBarChartItem1.Description = "Insertar un gráfico de barras." & vbCrLf & vbCrLf & "Gráfico de barras son los mejores gráficos para comparar múltiples valores." & vbCrLf & "    "
        CreateRotatedBarChartItem1.Hint = "Insertar un gráfico de barras." & vbCrLf & vbCrLf & "Gráfico de barras son los mejores gráficos para comparar múltiples valores." & vbCrLf & "    "
        '
        'CreateRotatedFullStackedBarChartItem4
        '
        CreateRotatedFullStackedBarChartItem4.Caption = "Barras Apiladas al 100%"
        CreateRotatedFullStackedBarChartItem4.Description = resources.GetString("CreateRotatedFullStackedBarChartItem4.Description")
        CreateRotatedFullStackedBarChartItem4.Hint = resources.GetString("CreateRotatedFullStackedBarChartItem4.Hint")
        '
        'CreateRotatedSideBySideFullStackedBarChartItem2
        '
        CreateRotatedSideBySideFullStackedBarChartItem2.Caption = "Barras Apiladas y Agrupadas 100%"
        CreateRotatedSideBySideFullStackedBarChartItem2.Description = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, para poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideFullStackedBarChartItem2.Hint = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, para poder apilar las barras y agruparlas en el mismo eje."
        '
        'CreateRotatedSideBySideStackedBarChartItem2
        '
        CreateRotatedSideBySideStackedBarChartItem2.Caption = "Barras Apiladas y Agrupadas"
        CreateRotatedSideBySideStackedBarChartItem2.Description = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para poder apilar las barras y agruparlos en el mismo eje."
        CreateRotatedSideBySideStackedBarChartItem2.Hint = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para poder apilar las barras y agruparlos en el mismo eje."
        '
        'CreateRotatedStackedBarChartItem3
        '
        CreateRotatedStackedBarChartItem3.Caption = "Barras Apiladas"
        CreateRotatedStackedBarChartItem3.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con el formato de rectángulos horizontales."
        CreateRotatedStackedBarChartItem3.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con el formato de rectángulos horizontales."
        '
        'ChartControlCommandGalleryItemGroup1
        '
        ChartControlCommandGalleryItemGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem1, CreateRotatedFullStackedBarChartItem4, CreateRotatedSideBySideFullStackedBarChartItem2, CreateRotatedSideBySideStackedBarChartItem2, CreateRotatedStackedBarChartItem3})
        '
        'CommandBarGalleryDropDown4
        '
        Me.CommandBarGalleryDropDown4.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup1})
        Me.CommandBarGalleryDropDown4.Manager = Nothing
        Me.CommandBarGalleryDropDown4.Name = "CommandBarGalleryDropDown4"
        '
        'CommandBarGalleryDropDown7
        '
        Me.CommandBarGalleryDropDown7.Manager = Nothing
        Me.CommandBarGalleryDropDown7.Name = "CommandBarGalleryDropDown7"
        '
        'CreateAreaChartItem1
        '
        CreateAreaChartItem1.Caption = "Área"
        CreateAreaChartItem1.Description = "Insertar un gráfico de área." & vbCrLf & vbCrLf & "Los gráficos de área resaltan las diferencias entre distintos conjuntos de datos durante un periodo de tiempo." & vbCrLf & "    "
        CreateAreaChartItem1.Hint = "Insertar un gráfico de área." & vbCrLf & vbCrLf & "Los gráficos de área resaltan las diferencias entre distintos conjuntos de datos durante un periodo de tiempo." & vbCrLf & "    "
        '
        'CreateFullStackedAreaChartItem3
        '
        CreateFullStackedAreaChartItem3.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem3.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de categorías ordenadas." & vbCrLf & vbCrLf & "Se emplea para resaltar la tendencia en proporción a cada serie." & vbCrLf & "    "
        CreateFullStackedAreaChartItem3.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de categorías ordenadas." & vbCrLf & vbCrLf & "Se emplea para resaltar la tendencia en proporción a cada serie." & vbCrLf & "    "
        '
        'CreateFullStackedSplineAreaChartItem3
        '
        CreateFullStackedSplineAreaChartItem3.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem3.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a través de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem3.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a través de cada punto en una serie ."
        '
        'CreateSplineAreaChartItem2
        '
        CreateSplineAreaChartItem2.Caption = "Contorno Área"
        CreateSplineAreaChartItem2.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada punto en una serie ."
        CreateSplineAreaChartItem2.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada punto en una serie ."
        '
        'CreateStackedAreaChartItem3
        '
        CreateStackedAreaChartItem3.Caption = "Área de Contorno"
        CreateStackedAreaChartItem3.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las categorías." & vbCrLf & vbCrLf & "Se emplea para resaltar las tendencias en los totales a través de las series para una categoría." & vbCrLf & "    "
        CreateStackedAreaChartItem3.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las categorías." & vbCrLf & vbCrLf & "Se emplea para resaltar las tendencias en los totales a través de las series para una categoría." & vbCrLf & "    "
        '
        'CreateStackedSplineAreaChartItem3
        '
        CreateStackedSplineAreaChartItem3.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem3.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través de cada punto en una serie ."
        CreateStackedSplineAreaChartItem3.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través de cada punto en una serie ."
        '
        'CreateStepAreaChartItem1
        '
        CreateStepAreaChartItem1.Caption = "Área de Escalón"
        CreateStepAreaChartItem1.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la misma serie"
        CreateStepAreaChartItem1.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la misma serie"
        '
        'ChartControlCommandGalleryItemGroup2
        '
        ChartControlCommandGalleryItemGroup2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem1, CreateFullStackedAreaChartItem3, CreateFullStackedSplineAreaChartItem3, CreateSplineAreaChartItem2, CreateStackedAreaChartItem3, CreateStackedSplineAreaChartItem3, CreateStepAreaChartItem1})
        '
        'CreateArea3DChartItem4
        '
        CreateArea3DChartItem4.Caption = "Área 3D"
        CreateArea3DChartItem4.Description = resources.GetString("CreateArea3DChartItem4.Description")
        CreateArea3DChartItem4.Hint = resources.GetString("CreateArea3DChartItem4.Hint")
        '
        'CreateFullStackedArea3DChartItem4
        '
        CreateFullStackedArea3DChartItem4.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem4.Description = resources.GetString("CreateFullStackedArea3DChartItem4.Description")
        CreateFullStackedArea3DChartItem4.Hint = resources.GetString("CreateFullStackedArea3DChartItem4.Hint")
        '
        'CreateFullStackedSplineArea3DChartItem2
        '
        CreateFullStackedSplineArea3DChartItem2.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem2.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una línea a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem2.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una línea a través de cada punto de los datos."
        '
        'CreateSplineArea3DChartItem3
        '
        CreateSplineArea3DChartItem3.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem3.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los puntos de cada serie."
        CreateSplineArea3DChartItem3.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los puntos de cada serie."
        '
        'CreateStackedArea3DChartItem4
        '
        CreateStackedArea3DChartItem4.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem4.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem4.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos se agrega con los valores de datos subyacentes."
        '
        'CreateStackedSplineArea3DChartItem4
        '
        CreateStackedSplineArea3DChartItem4.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem4.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a través de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem4.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a través de cada punto en una serie ."
        '
        'CreateStepArea3DChartItem1
        '
        CreateStepArea3DChartItem1.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem1.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        CreateStepArea3DChartItem1.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        '
        'ChartControlCommandGalleryItemGroup3
        '
        ChartControlCommandGalleryItemGroup3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem4, CreateFullStackedArea3DChartItem4, CreateFullStackedSplineArea3DChartItem2, CreateSplineArea3DChartItem3, CreateStackedArea3DChartItem4, CreateStackedSplineArea3DChartItem4, CreateStepArea3DChartItem1})
        '
        'CommandBarGalleryDropDown5
        '
        Me.CommandBarGalleryDropDown5.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2, ChartControlCommandGalleryItemGroup3})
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
        Me.CommandBarGalleryDropDown15.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleLeft
        Me.CommandBarGalleryDropDown15.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Top
        SkinPaddingEdges9.Bottom = -3
        SkinPaddingEdges9.Top = -3
        Me.CommandBarGalleryDropDown15.Gallery.ItemImagePadding = SkinPaddingEdges9
        SkinPaddingEdges10.Bottom = -3
        SkinPaddingEdges10.Top = -3
        Me.CommandBarGalleryDropDown15.Gallery.ItemTextPadding = SkinPaddingEdges10
        Me.CommandBarGalleryDropDown15.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown15.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown15.Gallery.ShowItemText = True
        Me.CommandBarGalleryDropDown15.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown15.Manager = Nothing
        Me.CommandBarGalleryDropDown15.Name = "CommandBarGalleryDropDown15"
        '
        'CreatePointChartItem1
        '
        CreatePointChartItem1.Caption = "Puntos"
        CreatePointChartItem1.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem1.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        '
        'CreateBubbleChartItem1
        '
        CreateBubbleChartItem1.Caption = "Burbuja"
        CreateBubbleChartItem1.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem1.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        '
        'ChartControlCommandGalleryItemGroup4
        '
        ChartControlCommandGalleryItemGroup4.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem1, CreateBubbleChartItem1})
        '
        'CreateFunnelChartItem4
        '
        CreateFunnelChartItem4.Caption = "Embudo"
        CreateFunnelChartItem4.Description = resources.GetString("CreateFunnelChartItem4.Description")
        CreateFunnelChartItem4.Hint = resources.GetString("CreateFunnelChartItem4.Hint")
        '
        'CreateFunnel3DChartItem4
        '
        CreateFunnel3DChartItem4.Caption = "Embudo 3D"
        CreateFunnel3DChartItem4.Description = resources.GetString("CreateFunnel3DChartItem4.Description")
        CreateFunnel3DChartItem4.Hint = resources.GetString("CreateFunnel3DChartItem4.Hint")
        '
        'ChartControlCommandGalleryItemGroup5
        '
        ChartControlCommandGalleryItemGroup5.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem4, CreateFunnel3DChartItem4})
        '
        'CreateStockChartItem4
        '
        CreateStockChartItem4.Caption = "Stock"
        CreateStockChartItem4.Description = resources.GetString("CreateStockChartItem4.Description")
        CreateStockChartItem4.Hint = resources.GetString("CreateStockChartItem4.Hint")
        '
        'CreateCandleStickChartItem4
        '
        CreateCandleStickChartItem4.Caption = "Vela"
        CreateCandleStickChartItem4.Description = resources.GetString("CreateCandleStickChartItem4.Description")
        CreateCandleStickChartItem4.Hint = resources.GetString("CreateCandleStickChartItem4.Hint")
        '
        'ChartControlCommandGalleryItemGroup6
        '
        ChartControlCommandGalleryItemGroup6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem4, CreateCandleStickChartItem4})
        '
        'CreateRadarPointChartItem1
        '
        CreateRadarPointChartItem1.Caption = "Punto Radar"
        CreateRadarPointChartItem1.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem1.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        '
        'CreateRadarLineChartItem1
        '
        CreateRadarLineChartItem1.Caption = "Línea Radar"
        CreateRadarLineChartItem1.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos de argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarLineChartItem1.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos puntos de argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        '
        'CreateRadarAreaChartItem1
        '
        CreateRadarAreaChartItem1.Caption = "Área Radar"
        CreateRadarAreaChartItem1.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múltiples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem1.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múltiples ejes, a través de los cuales se tramará los puntos."
        '
        'ChartControlCommandGalleryItemGroup7
        '
        ChartControlCommandGalleryItemGroup7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem1, CreateRadarLineChartItem1, CreateRadarAreaChartItem1})
        '
        'CreatePolarPointChartItem1
        '
        CreatePolarPointChartItem1.Caption = "Punto Polar"
        CreatePolarPointChartItem1.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los ángulos."
        CreatePolarPointChartItem1.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los ángulos."
        '
        'CreatePolarLineChartItem1
        '
        CreatePolarLineChartItem1.Caption = "Línea Polar"
        CreatePolarLineChartItem1.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem1.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos de argumentos en un gráfico circular basándose en los ángulos."
        '
        'CreatePolarAreaChartItem1
        '
        CreatePolarAreaChartItem1.Caption = "Área Polar"
        CreatePolarAreaChartItem1.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem1.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        '
        'ChartControlCommandGalleryItemGroup8
        '
        ChartControlCommandGalleryItemGroup8.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem1, CreatePolarLineChartItem1, CreatePolarAreaChartItem1})
        '
        'CreateRangeBarChartItem3
        '
        CreateRangeBarChartItem3.Caption = "Rango de Columnas"
        CreateRangeBarChartItem3.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna representa un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem3.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna representa un rango de datos para cada valor de argumento."
        '
        'CreateSideBySideRangeBarChartItem1
        '
        CreateSideBySideRangeBarChartItem1.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem1.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem1.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada columna representa un rango de datos con dos valores cada uno."
        '
        'CreateRangeAreaChartItem4
        '
        CreateRangeAreaChartItem4.Caption = "Área de Rango"
        CreateRangeAreaChartItem4.Description = resources.GetString("CreateRangeAreaChartItem4.Description")
        CreateRangeAreaChartItem4.Hint = resources.GetString("CreateRangeAreaChartItem4.Hint")
        '
        'CreateRangeArea3DChartItem4
        '
        CreateRangeArea3DChartItem4.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem4.Description = resources.GetString("CreateRangeArea3DChartItem4.Description")
        CreateRangeArea3DChartItem4.Hint = resources.GetString("CreateRangeArea3DChartItem4.Hint")
        '
        'ChartControlCommandGalleryItemGroup9
        '
        ChartControlCommandGalleryItemGroup9.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem3, CreateSideBySideRangeBarChartItem1, CreateRangeAreaChartItem4, CreateRangeArea3DChartItem4})
        '
        'CreateGanttChartItem1
        '
        CreateGanttChartItem1.Caption = "Gantt"
        CreateGanttChartItem1.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem1.Hint = "Trazar distintas actividades durante el mismo periodo."
        '
        'CreateSideBySideGanttChartItem4
        '
        CreateSideBySideGanttChartItem4.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem4.Description = resources.GetString("CreateSideBySideGanttChartItem4.Description")
        CreateSideBySideGanttChartItem4.Hint = resources.GetString("CreateSideBySideGanttChartItem4.Hint")
        '
        'ChartControlCommandGalleryItemGroup10
        '
        ChartControlCommandGalleryItemGroup10.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem1, CreateSideBySideGanttChartItem4})
        '
        'CommandBarGalleryDropDown6
        '
        Me.CommandBarGalleryDropDown6.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup4, ChartControlCommandGalleryItemGroup5, ChartControlCommandGalleryItemGroup6, ChartControlCommandGalleryItemGroup7, ChartControlCommandGalleryItemGroup8, ChartControlCommandGalleryItemGroup9, ChartControlCommandGalleryItemGroup10})
        Me.CommandBarGalleryDropDown6.Manager = Nothing
        Me.CommandBarGalleryDropDown6.Name = "CommandBarGalleryDropDown6"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.GridControl1, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel4, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnActualizar, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1109, 429)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'ocxReporteLibroVenta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ocxReporteLibroVenta"
        Me.Size = New System.Drawing.Size(1109, 429)
        CType(Me.CommandBarGalleryDropDown28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel4.ResumeLayout(False)
        CType(Me.chkIncluirAnulados.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSoloAnulados.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.CommandBarGalleryDropDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
