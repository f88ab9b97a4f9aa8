Partial Class ocxReporteReposicionSugerida
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteReposicionSugerida))
        Dim ChartGalleryGroup3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem11 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem11 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem11 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem11 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem11 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem11 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem11 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartGalleryGroup4 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem11 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem11 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem11 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem11 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem11 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem11 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem11 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim ChartGalleryGroup1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem12 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem12 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem12 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem12 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem12 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem12 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem12 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartGalleryGroup2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem12 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem12 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem12 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem12 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem12 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem12 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem12 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim ChartGalleryGroup5 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem11 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem11 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartGalleryGroup10 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem11 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem11 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartGalleryGroup6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem11 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem11 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartGalleryGroup8 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem11 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem11 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem11 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim ChartGalleryGroup7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem11 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem11 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem11 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartGalleryGroup11 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem11 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem11 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem11 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem11 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartGalleryGroup9 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem11 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem11 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        Dim ChartGalleryGroup15 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
        Dim CreateLineChartItem11 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem()
        Dim CreateFullStackedLineChartItem11 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem()
        Dim CreateScatterLineChartItem11 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem()
        Dim CreateSplineChartItem11 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem()
        Dim CreateStackedLineChartItem11 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem()
        Dim CreateStepLineChartItem11 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem()
        Dim ChartGalleryGroup16 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine()
        Dim CreateLine3DChartItem11 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem()
        Dim CreateFullStackedLine3DChartItem11 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem()
        Dim CreateSpline3DChartItem11 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem()
        Dim CreateStackedLine3DChartItem11 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem()
        Dim CreateStepLine3DChartItem11 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem()
        Dim ChartGalleryGroup12 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem13 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem13 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem13 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem13 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem13 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem13 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem13 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartGalleryGroup13 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem13 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem13 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem13 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem13 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem13 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem13 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem13 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Me.CommandBarGalleryDropDown7.Name = "CommandBarGalleryDropDown7"
        '
        'CommandBarGalleryDropDown8
        '
        Me.CommandBarGalleryDropDown8.Manager = Nothing
        Me.CommandBarGalleryDropDown8.Name = "CommandBarGalleryDropDown8"
        '
        'CommandBarGalleryDropDown16
        '
        Me.CommandBarGalleryDropDown16.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown16.Gallery.ColumnCount = 7
        Me.CommandBarGalleryDropDown16.Gallery.ImageSize = New System.Drawing.Size(80, 50)
        Me.CommandBarGalleryDropDown16.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown16.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown16.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown16.Manager = Nothing
        Me.CommandBarGalleryDropDown16.Name = "CommandBarGalleryDropDown16"
        '
        'CommandBarGalleryDropDown21
        '
        Me.CommandBarGalleryDropDown21.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown21.Gallery.ColumnCount = 4
        ChartGalleryGroup3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem11, CreateFullStackedAreaChartItem11, CreateFullStackedSplineAreaChartItem11, CreateSplineAreaChartItem11, CreateStackedAreaChartItem11, CreateStackedSplineAreaChartItem11, CreateStepAreaChartItem11})
        ChartGalleryGroup4.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem11, CreateFullStackedArea3DChartItem11, CreateFullStackedSplineArea3DChartItem11, CreateSplineArea3DChartItem11, CreateStackedArea3DChartItem11, CreateStackedSplineArea3DChartItem11, CreateStepArea3DChartItem11})
        Me.CommandBarGalleryDropDown21.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartGalleryGroup3, ChartGalleryGroup4})
        Me.CommandBarGalleryDropDown21.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown21.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown21.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown21.Manager = Nothing
        Me.CommandBarGalleryDropDown21.Name = "CommandBarGalleryDropDown21"
        '
        'CommandBarGalleryDropDown5
        '
        CreateAreaChartItem12.Caption = "Área"
        CreateAreaChartItem12.Description = "Insertar un gráfico de área." & vbCrLf & vbCrLf & "Los gráficos de área resaltan las diferencias entre distintos conjuntos de datos durante un periodo de tiempo." & vbCrLf & "    "
        CreateAreaChartItem12.Hint = "Insertar un gráfico de área." & vbCrLf & vbCrLf & "Los gráficos de área resaltan las diferencias entre distintos conjuntos de datos durante un periodo de tiempo." & vbCrLf & "    "
        CreateFullStackedAreaChartItem12.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem12.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de categorías ordenadas." & vbCrLf & vbCrLf & "Se emplea para resaltar la tendencia en proporción a cada serie." & vbCrLf & "    "
        CreateFullStackedAreaChartItem12.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de categorías ordenadas." & vbCrLf & vbCrLf & "Se emplea para resaltar la tendencia en proporción a cada serie." & vbCrLf & "    "
        CreateFullStackedSplineAreaChartItem12.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem12.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a través de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem12.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a través de cada punto en una serie ."
        CreateSplineAreaChartItem12.Caption = "Contorno Área"
        CreateSplineAreaChartItem12.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada punto en una serie ."
        CreateSplineAreaChartItem12.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada punto en una serie ."
        CreateStackedAreaChartItem12.Caption = "Área de Contorno"
        CreateStackedAreaChartItem12.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las categorías." & vbCrLf & vbCrLf & "Se emplea para resaltar las tendencias en los totales a través de las series para una categoría." & vbCrLf & "    "
        CreateStackedAreaChartItem12.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las categorías." & vbCrLf & vbCrLf & "Se emplea para resaltar las tendencias en los totales a través de las series para una categoría." & vbCrLf & "    "
        CreateStackedSplineAreaChartItem12.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem12.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través de cada punto en una serie ."
        CreateStackedSplineAreaChartItem12.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través de cada punto en una serie ."
        CreateStepAreaChartItem12.Caption = "Área de Escalón"
        CreateStepAreaChartItem12.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la misma serie"
        CreateStepAreaChartItem12.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la misma serie"
        ChartGalleryGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem12, CreateFullStackedAreaChartItem12, CreateFullStackedSplineAreaChartItem12, CreateSplineAreaChartItem12, CreateStackedAreaChartItem12, CreateStackedSplineAreaChartItem12, CreateStepAreaChartItem12})
        CreateArea3DChartItem12.Caption = "Área 3D"
        CreateArea3DChartItem12.Description = resources.GetString("CreateArea3DChartItem11.Description")
        CreateArea3DChartItem12.Hint = resources.GetString("CreateArea3DChartItem11.Hint")
        CreateFullStackedArea3DChartItem12.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem12.Description = resources.GetString("CreateFullStackedArea3DChartItem11.Description")
        CreateFullStackedArea3DChartItem12.Hint = resources.GetString("CreateFullStackedArea3DChartItem11.Hint")
        CreateFullStackedSplineArea3DChartItem12.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem12.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una línea a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem12.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una línea a través de cada punto de los datos."
        CreateSplineArea3DChartItem12.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem12.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los puntos de cada serie."
        CreateSplineArea3DChartItem12.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los puntos de cada serie."
        CreateStackedArea3DChartItem12.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem12.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem12.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos se agrega con los valores de datos subyacentes."
        CreateStackedSplineArea3DChartItem12.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem12.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a través de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem12.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a través de cada punto en una serie ."
        CreateStepArea3DChartItem12.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem12.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        CreateStepArea3DChartItem12.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        ChartGalleryGroup2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem12, CreateFullStackedArea3DChartItem12, CreateFullStackedSplineArea3DChartItem12, CreateSplineArea3DChartItem12, CreateStackedArea3DChartItem12, CreateStackedSplineArea3DChartItem12, CreateStepArea3DChartItem12})
        Me.CommandBarGalleryDropDown5.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartGalleryGroup1, ChartGalleryGroup2})
        Me.CommandBarGalleryDropDown5.Manager = Nothing
        Me.CommandBarGalleryDropDown5.Name = "CommandBarGalleryDropDown5"
        '
        'CommandBarGalleryDropDown6
        '
        CreatePointChartItem11.Caption = "Puntos"
        CreatePointChartItem11.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem11.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreateBubbleChartItem11.Caption = "Burbuja"
        CreateBubbleChartItem11.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem11.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        ChartGalleryGroup5.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem11, CreateBubbleChartItem11})
        CreateFunnelChartItem11.Caption = "Embudo"
        CreateFunnelChartItem11.Description = resources.GetString("CreateFunnelChartItem11.Description")
        CreateFunnelChartItem11.Hint = resources.GetString("CreateFunnelChartItem11.Hint")
        CreateFunnel3DChartItem11.Caption = "Embudo 3D"
        CreateFunnel3DChartItem11.Description = resources.GetString("CreateFunnel3DChartItem11.Description")
        CreateFunnel3DChartItem11.Hint = resources.GetString("CreateFunnel3DChartItem11.Hint")
        ChartGalleryGroup10.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem11, CreateFunnel3DChartItem11})
        CreateStockChartItem11.Caption = "Stock"
        CreateStockChartItem11.Description = resources.GetString("CreateStockChartItem11.Description")
        CreateStockChartItem11.Hint = resources.GetString("CreateStockChartItem11.Hint")
        CreateCandleStickChartItem11.Caption = "Vela"
        CreateCandleStickChartItem11.Description = resources.GetString("CreateCandleStickChartItem11.Description")
        CreateCandleStickChartItem11.Hint = resources.GetString("CreateCandleStickChartItem11.Hint")
        ChartGalleryGroup6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem11, CreateCandleStickChartItem11})
        CreateRadarPointChartItem11.Caption = "Punto Radar"
        CreateRadarPointChartItem11.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem11.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarLineChartItem11.Caption = "Línea Radar"
        CreateRadarLineChartItem11.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos de argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarLineChartItem11.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos puntos de argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarAreaChartItem11.Caption = "Área Radar"
        CreateRadarAreaChartItem11.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múltiples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem11.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múltiples ejes, a través de los cuales se tramará los puntos."
        ChartGalleryGroup8.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem11, CreateRadarLineChartItem11, CreateRadarAreaChartItem11})
        CreatePolarPointChartItem11.Caption = "Punto Polar"
        CreatePolarPointChartItem11.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los ángulos."
        CreatePolarPointChartItem11.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem11.Caption = "Línea Polar"
        CreatePolarLineChartItem11.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem11.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem11.Caption = "Área Polar"
        CreatePolarAreaChartItem11.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem11.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        ChartGalleryGroup7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem11, CreatePolarLineChartItem11, CreatePolarAreaChartItem11})
        CreateRangeBarChartItem11.Caption = "Rango de Columnas"
        CreateRangeBarChartItem11.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna representa un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem11.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna representa un rango de datos para cada valor de argumento."
        CreateSideBySideRangeBarChartItem11.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem11.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem11.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada columna representa un rango de datos con dos valores cada uno."
        CreateRangeAreaChartItem11.Caption = "Área de Rango"
        CreateRangeAreaChartItem11.Description = resources.GetString("CreateRangeAreaChartItem11.Description")
        CreateRangeAreaChartItem11.Hint = resources.GetString("CreateRangeAreaChartItem11.Hint")
        CreateRangeArea3DChartItem11.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem11.Description = resources.GetString("CreateRangeArea3DChartItem11.Description")
        CreateRangeArea3DChartItem11.Hint = resources.GetString("CreateRangeArea3DChartItem11.Hint")
        ChartGalleryGroup11.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem11, CreateSideBySideRangeBarChartItem11, CreateRangeAreaChartItem11, CreateRangeArea3DChartItem11})
        CreateGanttChartItem11.Caption = "Gantt"
        CreateGanttChartItem11.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem11.Hint = "Trazar distintas actividades durante el mismo periodo."
        CreateSideBySideGanttChartItem11.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem11.Description = resources.GetString("CreateSideBySideGanttChartItem11.Description")
        CreateSideBySideGanttChartItem11.Hint = resources.GetString("CreateSideBySideGanttChartItem11.Hint")
        ChartGalleryGroup9.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem11, CreateSideBySideGanttChartItem11})
        Me.CommandBarGalleryDropDown6.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartGalleryGroup5, ChartGalleryGroup10, ChartGalleryGroup6, ChartGalleryGroup8, ChartGalleryGroup7, ChartGalleryGroup11, ChartGalleryGroup9})
        Me.CommandBarGalleryDropDown6.Manager = Nothing
        Me.CommandBarGalleryDropDown6.Name = "CommandBarGalleryDropDown6"
        '
        'CommandBarGalleryDropDown2
        '
        CreateLineChartItem11.Caption = "Línea"
        CreateLineChartItem11.Description = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas. Sirve para mostrar muchos puntos de datos cuando el orden carece de importancia."
        CreateLineChartItem11.Hint = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas. Sirve para mostrar muchos puntos de datos cuando el orden carece de importancia."
        CreateFullStackedLineChartItem11.Caption = "Líneas Apiladas 100%"
        CreateFullStackedLineChartItem11.Description = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenadas." & vbCrLf & vbCrLf & "Quizás debe considerar usando el gráfico de Área Apilada 100% en su lugar." & vbCrLf & "...."
        CreateFullStackedLineChartItem11.Hint = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenadas." & vbCrLf & vbCrLf & "Quizás debe considerar usando el gráfico de Área Apilada 100% en su lugar." & vbCrLf & "...."
        CreateScatterLineChartItem11.Caption = "Línea Dispersión"
        CreateScatterLineChartItem11.Description = "Representa puntos de una serie en el mismo orden que la colección."
        CreateScatterLineChartItem11.Hint = "Representa puntos de una serie en el mismo orden que la colección."
        CreateSplineChartItem11.Caption = "Contorno"
        CreateSplineChartItem11.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSplineChartItem11.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateStackedLineChartItem11.Caption = "Líneas Apiladas"
        CreateStackedLineChartItem11.Description = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por categorías ordenadas." & vbCrLf & vbCrLf & "Quizás debería considerar el gráfico de Área Apilada en su lugar." & vbCrLf & "    "
        CreateStackedLineChartItem11.Hint = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por categorías ordenadas." & vbCrLf & vbCrLf & "Quizás debería considerar el gráfico de Área Apilada en su lugar." & vbCrLf & "    "
        CreateStepLineChartItem11.Caption = "Línea Escalonada"
        CreateStepLineChartItem11.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        CreateStepLineChartItem11.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        ChartGalleryGroup15.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem11, CreateFullStackedLineChartItem11, CreateScatterLineChartItem11, CreateSplineChartItem11, CreateStackedLineChartItem11, CreateStepLineChartItem11})
        CreateLine3DChartItem11.Caption = "Líneas 3D"
        CreateLine3DChartItem11.Description = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres ejes."
        CreateLine3DChartItem11.Hint = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres ejes."
        CreateFullStackedLine3DChartItem11.Caption = "Líneas Apiladas 3D 100%"
        CreateFullStackedLine3DChartItem11.Description = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada serie al total agregado para los argumentos específicos (por ejemplo porcentajes)."
        CreateFullStackedLine3DChartItem11.Hint = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada serie al total agregado para los argumentos específicos (por ejemplo porcentajes)."
        CreateSpline3DChartItem11.Caption = "Contorno 3D"
        CreateSpline3DChartItem11.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSpline3DChartItem11.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateStackedLine3DChartItem11.Caption = "Líneas Apiladas en 3D"
        CreateStackedLine3DChartItem11.Description = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente útil para comparar cuanto de cada series contribuye al total agregado para los argumentos específicos."
        CreateStackedLine3DChartItem11.Hint = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente útil para comparar cuanto de cada series contribuye al total agregado para los argumentos específicos."
        CreateStepLine3DChartItem11.Caption = "Línea de Escalones en 3D"
        CreateStepLine3DChartItem11.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        CreateStepLine3DChartItem11.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        ChartGalleryGroup16.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem11, CreateFullStackedLine3DChartItem11, CreateSpline3DChartItem11, CreateStackedLine3DChartItem11, CreateStepLine3DChartItem11})
        Me.CommandBarGalleryDropDown2.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartGalleryGroup15, ChartGalleryGroup16})
        Me.CommandBarGalleryDropDown2.Manager = Nothing
        Me.CommandBarGalleryDropDown2.Name = "CommandBarGalleryDropDown2"
        '
        'CommandBarGalleryDropDown13
        '
        Me.CommandBarGalleryDropDown13.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown13.Gallery.ColumnCount = 4
        CreateAreaChartItem13.Caption = "Área"
        CreateAreaChartItem13.Description = "Insertar un gráfico de área." & vbCrLf & vbCrLf & "Los gráficos de área resaltan las diferencias entre distintos conjuntos de datos durante un periodo de tiempo." & vbCrLf & "    "
        CreateAreaChartItem13.Hint = "Insertar un gráfico de área." & vbCrLf & vbCrLf & "Los gráficos de área resaltan las diferencias entre distintos conjuntos de datos durante un periodo de tiempo." & vbCrLf & "    "
        CreateFullStackedAreaChartItem13.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem13.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de categorías ordenadas." & vbCrLf & vbCrLf & "Se emplea para resaltar la tendencia en proporción a cada serie." & vbCrLf & "    "
        CreateFullStackedAreaChartItem13.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de categorías ordenadas." & vbCrLf & vbCrLf & "Se emplea para resaltar la tendencia en proporción a cada serie." & vbCrLf & "    "
        CreateFullStackedSplineAreaChartItem13.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem13.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a través de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem13.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a través de cada punto en una serie ."
        CreateSplineAreaChartItem13.Caption = "Contorno Área"
        CreateSplineAreaChartItem13.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada punto en una serie ."
        CreateSplineAreaChartItem13.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada punto en una serie ."
        CreateStackedAreaChartItem13.Caption = "Área de Contorno"
        CreateStackedAreaChartItem13.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las categorías." & vbCrLf & vbCrLf & "Se emplea para resaltar las tendencias en los totales a través de las series para una categoría." & vbCrLf & "    "
        CreateStackedAreaChartItem13.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las categorías." & vbCrLf & vbCrLf & "Se emplea para resaltar las tendencias en los totales a través de las series para una categoría." & vbCrLf & "    "
        CreateStackedSplineAreaChartItem13.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem13.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través de cada punto en una serie ."
        CreateStackedSplineAreaChartItem13.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través de cada punto en una serie ."
        CreateStepAreaChartItem13.Caption = "Área de Escalón"
        CreateStepAreaChartItem13.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la misma serie"
        CreateStepAreaChartItem13.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la misma serie"
        ChartGalleryGroup12.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem13, CreateFullStackedAreaChartItem13, CreateFullStackedSplineAreaChartItem13, CreateSplineAreaChartItem13, CreateStackedAreaChartItem13, CreateStackedSplineAreaChartItem13, CreateStepAreaChartItem13})
        CreateArea3DChartItem13.Caption = "Área 3D"
        CreateArea3DChartItem13.Description = resources.GetString("CreateArea3DChartItem12.Description")
        CreateArea3DChartItem13.Hint = resources.GetString("CreateArea3DChartItem12.Hint")
        CreateFullStackedArea3DChartItem13.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem13.Description = resources.GetString("CreateFullStackedArea3DChartItem12.Description")
        CreateFullStackedArea3DChartItem13.Hint = resources.GetString("CreateFullStackedArea3DChartItem12.Hint")
        CreateFullStackedSplineArea3DChartItem13.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem13.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una línea a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem13.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una línea a través de cada punto de los datos."
        CreateSplineArea3DChartItem13.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem13.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los puntos de cada serie."
        CreateSplineArea3DChartItem13.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los puntos de cada serie."
        CreateStackedArea3DChartItem13.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem13.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem13.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos se agrega con los valores de datos subyacentes."
        CreateStackedSplineArea3DChartItem13.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem13.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a través de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem13.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a través de cada punto en una serie ."
        CreateStepArea3DChartItem13.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem13.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        CreateStepArea3DChartItem13.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        ChartGalleryGroup13.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem13, CreateFullStackedArea3DChartItem13, CreateFullStackedSplineArea3DChartItem13, CreateSplineArea3DChartItem13, CreateStackedArea3DChartItem13, CreateStackedSplineArea3DChartItem13, CreateStepArea3DChartItem13})
        Me.CommandBarGalleryDropDown13.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartGalleryGroup12, ChartGalleryGroup13})
        Me.CommandBarGalleryDropDown13.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown13.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown13.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown13.Manager = Nothing
        Me.CommandBarGalleryDropDown13.Name = "CommandBarGalleryDropDown13"
        '
        'CommandBarGalleryDropDown9
        '
        Me.CommandBarGalleryDropDown9.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown9.Gallery.ColumnCount = 4
    End Sub

End Class
