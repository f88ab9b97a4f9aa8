Partial Class frmDeliveryAsignacion
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDeliveryAsignacion))
        Dim ChartControlCommandGalleryItemGroupPoint1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem48 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem48 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroupFunnel1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem48 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem48 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroupFinancial1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem48 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem48 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartControlCommandGalleryItemGroupRadar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem48 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem48 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem48 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupPolar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem48 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem48 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem48 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupRange1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem48 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem48 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem48 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem48 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupGantt1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem48 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem48 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        Dim skinPaddingEdges1 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim skinPaddingEdges2 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim ChartControlCommandGalleryItemGroup2DBar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
        Dim CreateRotatedBarChartItem48 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
        Dim CreateRotatedFullStackedBarChartItem48 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
        Dim CreateRotatedSideBySideFullStackedBarChartItem48 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
        Dim CreateRotatedSideBySideStackedBarChartItem48 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
        Dim CreateRotatedStackedBarChartItem48 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup2DArea1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem48 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem48 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem48 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem48 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem48 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem48 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem48 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup3DArea1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem48 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem48 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem48 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem48 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem48 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem48 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem48 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim CreatePieChartItem48 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim CreateDoughnutChartItem48 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim ChartControlCommandGalleryItemGroup3DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim CreatePie3DChartItem48 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim CreateDoughnut3DChartItem48 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        '
        'CommandBarGalleryDropDown6
        '
        CreatePointChartItem48.Caption = "Puntos"
        CreatePointChartItem48.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem48.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreateBubbleChartItem48.Caption = "Burbuja"
        CreateBubbleChartItem48.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem48.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        ChartControlCommandGalleryItemGroupPoint1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem48, CreateBubbleChartItem48})
        CreateFunnelChartItem48.Caption = "Embudo"
        CreateFunnelChartItem48.Description = resources.GetString("CreateFunnelChartItem48.Description")
        CreateFunnelChartItem48.Hint = resources.GetString("CreateFunnelChartItem48.Hint")
        CreateFunnel3DChartItem48.Caption = "Embudo 3D"
        CreateFunnel3DChartItem48.Description = resources.GetString("CreateFunnel3DChartItem48.Description")
        CreateFunnel3DChartItem48.Hint = resources.GetString("CreateFunnel3DChartItem48.Hint")
        ChartControlCommandGalleryItemGroupFunnel1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem48, CreateFunnel3DChartItem48})
        CreateStockChartItem48.Caption = "Stock"
        CreateStockChartItem48.Description = resources.GetString("CreateStockChartItem48.Description")
        CreateStockChartItem48.Hint = resources.GetString("CreateStockChartItem48.Hint")
        CreateCandleStickChartItem48.Caption = "Vela"
        CreateCandleStickChartItem48.Description = resources.GetString("CreateCandleStickChartItem48.Description")
        CreateCandleStickChartItem48.Hint = resources.GetString("CreateCandleStickChartItem48.Hint")
        ChartControlCommandGalleryItemGroupFinancial1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem48, CreateCandleStickChartItem48})
        CreateRadarPointChartItem48.Caption = "Punto Radar"
        CreateRadarPointChartItem48.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem48.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarLineChartItem48.Caption = "Línea Radar"
        CreateRadarLineChartItem48.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos de argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarLineChartItem48.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos puntos de argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarAreaChartItem48.Caption = "Área Radar"
        CreateRadarAreaChartItem48.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múltiples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem48.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múltiples ejes, a través de los cuales se tramará los puntos."
        ChartControlCommandGalleryItemGroupRadar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem48, CreateRadarLineChartItem48, CreateRadarAreaChartItem48})
        CreatePolarPointChartItem48.Caption = "Punto Polar"
        CreatePolarPointChartItem48.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los ángulos."
        CreatePolarPointChartItem48.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem48.Caption = "Línea Polar"
        CreatePolarLineChartItem48.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem48.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem48.Caption = "Área Polar"
        CreatePolarAreaChartItem48.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem48.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        ChartControlCommandGalleryItemGroupPolar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem48, CreatePolarLineChartItem48, CreatePolarAreaChartItem48})
        CreateRangeBarChartItem48.Caption = "Rango de Columnas"
        CreateRangeBarChartItem48.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna representa un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem48.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna representa un rango de datos para cada valor de argumento."
        CreateSideBySideRangeBarChartItem48.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem48.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem48.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada columna representa un rango de datos con dos valores cada uno."
        CreateRangeAreaChartItem48.Caption = "Área de Rango"
        CreateRangeAreaChartItem48.Description = resources.GetString("CreateRangeAreaChartItem48.Description")
        CreateRangeAreaChartItem48.Hint = resources.GetString("CreateRangeAreaChartItem48.Hint")
        CreateRangeArea3DChartItem48.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem48.Description = resources.GetString("CreateRangeArea3DChartItem48.Description")
        CreateRangeArea3DChartItem48.Hint = resources.GetString("CreateRangeArea3DChartItem48.Hint")
        ChartControlCommandGalleryItemGroupRange1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem48, CreateSideBySideRangeBarChartItem48, CreateRangeAreaChartItem48, CreateRangeArea3DChartItem48})
        CreateGanttChartItem48.Caption = "Gantt"
        CreateGanttChartItem48.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem48.Hint = "Trazar distintas actividades durante el mismo periodo."
        CreateSideBySideGanttChartItem48.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem48.Description = resources.GetString("CreateSideBySideGanttChartItem48.Description")
        CreateSideBySideGanttChartItem48.Hint = resources.GetString("CreateSideBySideGanttChartItem48.Hint")
        ChartControlCommandGalleryItemGroupGantt1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem48, CreateSideBySideGanttChartItem48})
        Me.CommandBarGalleryDropDown6.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint1, ChartControlCommandGalleryItemGroupFunnel1, ChartControlCommandGalleryItemGroupFinancial1, ChartControlCommandGalleryItemGroupRadar1, ChartControlCommandGalleryItemGroupPolar1, ChartControlCommandGalleryItemGroupRange1, ChartControlCommandGalleryItemGroupGantt1})
        Me.CommandBarGalleryDropDown6.Manager = Nothing
        Me.CommandBarGalleryDropDown6.Name = "CommandBarGalleryDropDown6"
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
        skinPaddingEdges1.Bottom = -3
        skinPaddingEdges1.Top = -3
        Me.CommandBarGalleryDropDown15.Gallery.ItemImagePadding = skinPaddingEdges1
        skinPaddingEdges2.Bottom = -3
        skinPaddingEdges2.Top = -3
        Me.CommandBarGalleryDropDown15.Gallery.ItemTextPadding = skinPaddingEdges2
        Me.CommandBarGalleryDropDown15.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown15.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown15.Gallery.ShowItemText = True
        Me.CommandBarGalleryDropDown15.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown15.Manager = Nothing
        Me.CommandBarGalleryDropDown15.Name = "CommandBarGalleryDropDown15"
        '
        'CommandBarGalleryDropDown4
        '
        CreateRotatedBarChartItem48.Caption = "Barras"
        CreateRotatedBarChartItem48.Description = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras son los mejores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateRotatedBarChartItem48.Hint = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras son los mejores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateRotatedFullStackedBarChartItem48.Caption = "Barras Apiladas al 100%"
        CreateRotatedFullStackedBarChartItem48.Description = resources.GetString("CreateRotatedFullStackedBarChartItem48.Description")
        CreateRotatedFullStackedBarChartItem48.Hint = resources.GetString("CreateRotatedFullStackedBarChartItem48.Hint")
        CreateRotatedSideBySideFullStackedBarChartItem48.Caption = "Barras Apiladas y Agrupadas 100%"
        CreateRotatedSideBySideFullStackedBarChartItem48.Description = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, para poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideFullStackedBarChartItem48.Hint = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, para poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideStackedBarChartItem48.Caption = "Barras Apiladas y Agrupadas"
        CreateRotatedSideBySideStackedBarChartItem48.Description = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para poder apilar las barras y agruparlos en el mismo eje."
        CreateRotatedSideBySideStackedBarChartItem48.Hint = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para poder apilar las barras y agruparlos en el mismo eje."
        CreateRotatedStackedBarChartItem48.Caption = "Barras Apiladas"
        CreateRotatedStackedBarChartItem48.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con el formato de rectángulos horizontales."
        CreateRotatedStackedBarChartItem48.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con el formato de rectángulos horizontales."
        ChartControlCommandGalleryItemGroup2DBar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem48, CreateRotatedFullStackedBarChartItem48, CreateRotatedSideBySideFullStackedBarChartItem48, CreateRotatedSideBySideStackedBarChartItem48, CreateRotatedStackedBarChartItem48})
        Me.CommandBarGalleryDropDown4.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DBar1})
        Me.CommandBarGalleryDropDown4.Manager = Nothing
        Me.CommandBarGalleryDropDown4.Name = "CommandBarGalleryDropDown4"
        '
        'CommandBarGalleryDropDown7
        '
        Me.CommandBarGalleryDropDown7.Manager = Nothing
        Me.CommandBarGalleryDropDown7.Name = "CommandBarGalleryDropDown7"
        '
        'CommandBarGalleryDropDown5
        '
        CreateAreaChartItem48.Caption = "Área"
        CreateAreaChartItem48.Description = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las diferencias entre distintos conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateAreaChartItem48.Hint = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las diferencias entre distintos conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem48.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem48.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem48.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedSplineAreaChartItem48.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem48.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a través de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem48.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a través de cada punto en una serie ."
        CreateSplineAreaChartItem48.Caption = "Contorno Área"
        CreateSplineAreaChartItem48.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada punto en una serie ."
        CreateSplineAreaChartItem48.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada punto en una serie ."
        CreateStackedAreaChartItem48.Caption = "Área de Contorno"
        CreateStackedAreaChartItem48.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las categorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los totales a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedAreaChartItem48.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las categorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los totales a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedSplineAreaChartItem48.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem48.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través de cada punto en una serie ."
        CreateStackedSplineAreaChartItem48.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través de cada punto en una serie ."
        CreateStepAreaChartItem48.Caption = "Área de Escalón"
        CreateStepAreaChartItem48.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la misma serie"
        CreateStepAreaChartItem48.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la misma serie"
        ChartControlCommandGalleryItemGroup2DArea1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem48, CreateFullStackedAreaChartItem48, CreateFullStackedSplineAreaChartItem48, CreateSplineAreaChartItem48, CreateStackedAreaChartItem48, CreateStackedSplineAreaChartItem48, CreateStepAreaChartItem48})
        CreateArea3DChartItem48.Caption = "Área 3D"
        CreateArea3DChartItem48.Description = resources.GetString("CreateArea3DChartItem48.Description")
        CreateArea3DChartItem48.Hint = resources.GetString("CreateArea3DChartItem48.Hint")
        CreateFullStackedArea3DChartItem48.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem48.Description = resources.GetString("CreateFullStackedArea3DChartItem48.Description")
        CreateFullStackedArea3DChartItem48.Hint = resources.GetString("CreateFullStackedArea3DChartItem48.Hint")
        CreateFullStackedSplineArea3DChartItem48.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem48.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una línea a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem48.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una línea a través de cada punto de los datos."
        CreateSplineArea3DChartItem48.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem48.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los puntos de cada serie."
        CreateSplineArea3DChartItem48.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los puntos de cada serie."
        CreateStackedArea3DChartItem48.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem48.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem48.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos se agrega con los valores de datos subyacentes."
        CreateStackedSplineArea3DChartItem48.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem48.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a través de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem48.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a través de cada punto en una serie ."
        CreateStepArea3DChartItem48.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem48.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        CreateStepArea3DChartItem48.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        ChartControlCommandGalleryItemGroup3DArea1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem48, CreateFullStackedArea3DChartItem48, CreateFullStackedSplineArea3DChartItem48, CreateSplineArea3DChartItem48, CreateStackedArea3DChartItem48, CreateStackedSplineArea3DChartItem48, CreateStepArea3DChartItem48})
        Me.CommandBarGalleryDropDown5.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DArea1, ChartControlCommandGalleryItemGroup3DArea1})
        Me.CommandBarGalleryDropDown5.Manager = Nothing
        Me.CommandBarGalleryDropDown5.Name = "CommandBarGalleryDropDown5"
        '
        'CommandBarGalleryDropDown3
        '
        CreatePieChartItem48.Caption = "Tarta"
        CreatePieChartItem48.Description = resources.GetString("CreatePieChartItem48.Description")
        CreatePieChartItem48.Hint = resources.GetString("CreatePieChartItem48.Hint")
        CreateDoughnutChartItem48.Caption = "Donut"
        CreateDoughnutChartItem48.Description = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pero permite múltiples series."
        CreateDoughnutChartItem48.Hint = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pero permite múltiples series."
        ChartControlCommandGalleryItemGroup2DPie1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem48, CreateDoughnutChartItem48})
        CreatePie3DChartItem48.Caption = "Tarta en 3D"
        CreatePie3DChartItem48.Description = "Mostrar la contribución de cada punto sobre un total."
        CreatePie3DChartItem48.Hint = "Mostrar la contribución de cada punto sobre un total."
        CreateDoughnut3DChartItem48.Caption = "Donut en 3D"
        CreateDoughnut3DChartItem48.Description = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el formato de tarta, pero con un agujero en medio."
        CreateDoughnut3DChartItem48.Hint = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el formato de tarta, pero con un agujero en medio."
        ChartControlCommandGalleryItemGroup3DPie1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem48, CreateDoughnut3DChartItem48})
        Me.CommandBarGalleryDropDown3.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DPie1, ChartControlCommandGalleryItemGroup3DPie1})
        Me.CommandBarGalleryDropDown3.Manager = Nothing
        Me.CommandBarGalleryDropDown3.Name = "CommandBarGalleryDropDown3"
        '
        'CommandBarGalleryDropDown8
        '
        Me.CommandBarGalleryDropDown8.Manager = Nothing
        Me.CommandBarGalleryDropDown8.Name = "CommandBarGalleryDropDown8"
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.Controls.Add(Me.lklClasificacion1)
        Me.FlowLayoutPanel4.Controls.Add(Me.HyperLinkEdit1)
        Me.FlowLayoutPanel4.Controls.Add(Me.lblCosto)
        Me.FlowLayoutPanel4.Controls.Add(Me.lblRegistros)
        Me.FlowLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(0, 260)
        Me.FlowLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(694, 30)
        Me.FlowLayoutPanel4.TabIndex = 7
        '
        'lklClasificacion1
        '
        Me.lklClasificacion1.EditValue = "Seleccionar todo"
        Me.lklClasificacion1.Location = New System.Drawing.Point(3, 3)
        Me.lklClasificacion1.Name = "lklClasificacion1"
        Me.lklClasificacion1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lklClasificacion1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lklClasificacion1.Properties.Appearance.Options.UseBackColor = True
        Me.lklClasificacion1.Properties.Appearance.Options.UseFont = True
        Me.lklClasificacion1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lklClasificacion1.Size = New System.Drawing.Size(104, 18)
        Me.lklClasificacion1.TabIndex = 15
        Me.lklClasificacion1.TabStop = False
        '
        'HyperLinkEdit1
        '
        Me.HyperLinkEdit1.EditValue = "Anular Seleccion"
        Me.HyperLinkEdit1.Location = New System.Drawing.Point(113, 3)
        Me.HyperLinkEdit1.Name = "HyperLinkEdit1"
        Me.HyperLinkEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.HyperLinkEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HyperLinkEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.HyperLinkEdit1.Properties.Appearance.Options.UseFont = True
        Me.HyperLinkEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HyperLinkEdit1.Size = New System.Drawing.Size(104, 18)
        Me.HyperLinkEdit1.TabIndex = 16
        Me.HyperLinkEdit1.TabStop = False
        '
        'lblRegistros
        '
        Me.lblRegistros.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistros.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblRegistros.Location = New System.Drawing.Point(297, 4)
        Me.lblRegistros.Margin = New System.Windows.Forms.Padding(10, 4, 0, 0)
        Me.lblRegistros.Name = "lblRegistros"
        Me.lblRegistros.Size = New System.Drawing.Size(8, 16)
        Me.lblRegistros.TabIndex = 17
        Me.lblRegistros.Text = "0"
        '
        'lblCosto
        '
        Me.lblCosto.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCosto.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblCosto.Location = New System.Drawing.Point(220, 4)
        Me.lblCosto.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.lblCosto.Name = "lblCosto"
        Me.lblCosto.Size = New System.Drawing.Size(67, 16)
        Me.lblCosto.TabIndex = 24
        Me.lblCosto.Text = "Registros:"
        '
        'frmDeliveryAsignacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmDeliveryAsignacion"
        Me.Text = "frmDeliveryAsignacion"
        CType(Me.CommandBarGalleryDropDown28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPendiente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvAsignados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        CType(Me.cbxDelivery.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxServicio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel3.ResumeLayout(False)
        CType(Me.CommandBarGalleryDropDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel4.ResumeLayout(False)
        Me.FlowLayoutPanel4.PerformLayout()
        CType(Me.lklClasificacion1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HyperLinkEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
