Partial Class ocxReporteExistenciaValorizada
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteExistenciaValorizada))
        Dim ChartControlCommandGalleryItemGroup2DLine1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
        Dim CreateLineChartItem7 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem()
        Dim CreateFullStackedLineChartItem5 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem()
        Dim CreateScatterLineChartItem4 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem()
        Dim CreateSplineChartItem7 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem()
        Dim CreateStackedLineChartItem5 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem()
        Dim CreateStepLineChartItem2 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem()
        Dim ChartControlCommandGalleryItemGroup3DLine1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine()
        Dim CreateLine3DChartItem2 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem()
        Dim CreateFullStackedLine3DChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem()
        Dim CreateSpline3DChartItem2 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem()
        Dim CreateStackedLine3DChartItem2 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem()
        Dim CreateStepLine3DChartItem1 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DArea3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem11 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem4 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem6 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem7 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem4 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem4 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem2 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup3DArea3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem3 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem3 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem3 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem3 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DPie5 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim CreatePieChartItem3 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim CreateDoughnutChartItem5 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim ChartControlCommandGalleryItemGroup3DPie2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim CreatePie3DChartItem2 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim CreateDoughnut3DChartItem2 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DBar2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
        Dim CreateRotatedBarChartItem2 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
        Dim CreateRotatedFullStackedBarChartItem3 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
        Dim CreateRotatedSideBySideFullStackedBarChartItem3 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
        Dim CreateRotatedSideBySideStackedBarChartItem3 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
        Dim CreateRotatedStackedBarChartItem3 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup2DArea2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem2 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem2 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem2 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem2 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem3 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup3DArea2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem3 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem3 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem3 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim SkinPaddingEdges1 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim SkinPaddingEdges2 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim ChartControlCommandGalleryItemGroupPoint1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem2 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem2 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroupFunnel1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem2 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem2 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroupFinancial1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem2 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem2 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartControlCommandGalleryItemGroupRadar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem1 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem1 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem1 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupPolar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem1 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem1 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem1 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupRange1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem1 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem2 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupGantt1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem1 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()

        '
        'CreateLineChartItem7
        '
        CreateLineChartItem7.Caption = "Línea"
        CreateLineChartItem7.Description = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas" & _
    ". Sirve para mostrar muchos puntos de datos cuando el orden carece de importanci" & _
    "a."
        CreateLineChartItem7.Hint = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas" & _
    ". Sirve para mostrar muchos puntos de datos cuando el orden carece de importanci" & _
    "a."
        '
        'CreateFullStackedLineChartItem5
        '
        CreateFullStackedLineChartItem5.Caption = "Líneas Apiladas 100%"
        CreateFullStackedLineChartItem5.Description = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordena" & _
    "das." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usando el gráfico de Área Apilada 100% en " & _
    "su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateFullStackedLineChartItem5.Hint = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordena" & _
    "das." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usando el gráfico de Área Apilada 100% en " & _
    "su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        '
        'CreateScatterLineChartItem4
        '
        CreateScatterLineChartItem4.Caption = "Línea Dispersión"
        CreateScatterLineChartItem4.Description = "Representa puntos de una serie en el mismo orden que la colección."
        CreateScatterLineChartItem4.Hint = "Representa puntos de una serie en el mismo orden que la colección."
        '
        'CreateSplineChartItem7
        '
        CreateSplineChartItem7.Caption = "Contorno"
        CreateSplineChartItem7.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSplineChartItem7.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        '
        'CreateStackedLineChartItem5
        '
        CreateStackedLineChartItem5.Caption = "Líneas Apiladas"
        CreateStackedLineChartItem5.Description = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por " & _
    "categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería considerar el gráfico de Área Apilada en su lugar." & _
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedLineChartItem5.Hint = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por " & _
    "categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería considerar el gráfico de Área Apilada en su lugar." & _
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateStepLineChartItem2
        '
        CreateStepLineChartItem2.Caption = "Línea Escalonada"
        CreateStepLineChartItem2.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
    "misma serie"
        CreateStepLineChartItem2.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
    "misma serie"
        '
        'ChartControlCommandGalleryItemGroup2DLine1
        '
        ChartControlCommandGalleryItemGroup2DLine1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem7, CreateFullStackedLineChartItem5, CreateScatterLineChartItem4, CreateSplineChartItem7, CreateStackedLineChartItem5, CreateStepLineChartItem2})
        '
        'CreateLine3DChartItem2
        '
        CreateLine3DChartItem2.Caption = "Líneas 3D"
        CreateLine3DChartItem2.Description = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres " & _
    "ejes."
        CreateLine3DChartItem2.Hint = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres " & _
    "ejes."
        '
        'CreateFullStackedLine3DChartItem2
        '
        CreateFullStackedLine3DChartItem2.Caption = "Líneas Apiladas 3D 100%"
        CreateFullStackedLine3DChartItem2.Description = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada " & _
    "serie al total agregado para los argumentos específicos (por ejemplo porcentajes)" & _
    "."
        CreateFullStackedLine3DChartItem2.Hint = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada " & _
    "serie al total agregado para los argumentos específicos (por ejemplo porcentajes)" & _
    "."
        '
        'CreateSpline3DChartItem2
        '
        CreateSpline3DChartItem2.Caption = "Contorno 3D"
        CreateSpline3DChartItem2.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSpline3DChartItem2.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        '
        'CreateStackedLine3DChartItem2
        '
        CreateStackedLine3DChartItem2.Caption = "Líneas Apiladas en 3D"
        CreateStackedLine3DChartItem2.Description = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente " & _
    "útil para comparar cuanto de cada series contribuye al total agregado para los a" & _
    "rgumentos específicos."
        CreateStackedLine3DChartItem2.Hint = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente " & _
    "útil para comparar cuanto de cada series contribuye al total agregado para los a" & _
    "rgumentos específicos."
        '
        'CreateStepLine3DChartItem1
        '
        CreateStepLine3DChartItem1.Caption = "Línea de Escalones en 3D"
        CreateStepLine3DChartItem1.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
    "misma serie"
        CreateStepLine3DChartItem1.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
    "misma serie"
        '
        'ChartControlCommandGalleryItemGroup3DLine1
        '
        ChartControlCommandGalleryItemGroup3DLine1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem2, CreateFullStackedLine3DChartItem2, CreateSpline3DChartItem2, CreateStackedLine3DChartItem2, CreateStepLine3DChartItem1})
        '
        'CommandBarGalleryDropDown2
        '
        Me.CommandBarGalleryDropDown2.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DLine1, ChartControlCommandGalleryItemGroup3DLine1})
        Me.CommandBarGalleryDropDown2.Manager = Nothing
        Me.CommandBarGalleryDropDown2.Name = "CommandBarGalleryDropDown2"
        '
        'CommandBarGalleryDropDown21
        '
        Me.CommandBarGalleryDropDown21.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown21.Gallery.ColumnCount = 4
        '
        'ChartControlCommandGalleryItemGroup2DArea3
        '
        ChartControlCommandGalleryItemGroup2DArea3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem11, CreateFullStackedAreaChartItem4, CreateFullStackedSplineAreaChartItem6, CreateSplineAreaChartItem7, CreateStackedAreaChartItem4, CreateStackedSplineAreaChartItem4, CreateStepAreaChartItem2})
        '
        'ChartControlCommandGalleryItemGroup3DArea3
        '
        ChartControlCommandGalleryItemGroup3DArea3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem3, CreateFullStackedArea3DChartItem2, CreateFullStackedSplineArea3DChartItem3, CreateSplineArea3DChartItem3, CreateStackedArea3DChartItem2, CreateStackedSplineArea3DChartItem3, CreateStepArea3DChartItem2})
        Me.CommandBarGalleryDropDown21.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DArea3, ChartControlCommandGalleryItemGroup3DArea3})
        Me.CommandBarGalleryDropDown21.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown21.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown21.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown21.Manager = Nothing
        Me.CommandBarGalleryDropDown21.Name = "CommandBarGalleryDropDown21"
        '
        'CreatePieChartItem3
        '
        CreatePieChartItem3.Caption = "Tarta"
        CreatePieChartItem3.Description = resources.GetString("CreatePieChartItem3.Description")
        CreatePieChartItem3.Hint = resources.GetString("CreatePieChartItem3.Hint")
        '
        'CreateDoughnutChartItem5
        '
        CreateDoughnutChartItem5.Caption = "Donut"
        CreateDoughnutChartItem5.Description = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, per" & _
    "o permite múltiples series."
        CreateDoughnutChartItem5.Hint = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, per" & _
    "o permite múltiples series."
        '
        'ChartControlCommandGalleryItemGroup2DPie5
        '
        ChartControlCommandGalleryItemGroup2DPie5.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem3, CreateDoughnutChartItem5})
        '
        'CreatePie3DChartItem2
        '
        CreatePie3DChartItem2.Caption = "Tarta en 3D"
        CreatePie3DChartItem2.Description = "Mostrar la contribución de cada punto sobre un total."
        CreatePie3DChartItem2.Hint = "Mostrar la contribución de cada punto sobre un total."
        '
        'CreateDoughnut3DChartItem2
        '
        CreateDoughnut3DChartItem2.Caption = "Donut en 3D"
        CreateDoughnut3DChartItem2.Description = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el format" & _
    "o de tarta, pero con un agujero en medio."
        CreateDoughnut3DChartItem2.Hint = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el format" & _
    "o de tarta, pero con un agujero en medio."
        '
        'ChartControlCommandGalleryItemGroup3DPie2
        '
        ChartControlCommandGalleryItemGroup3DPie2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem2, CreateDoughnut3DChartItem2})
        '
        'CommandBarGalleryDropDown3
        '
        Me.CommandBarGalleryDropDown3.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DPie5, ChartControlCommandGalleryItemGroup3DPie2})
        Me.CommandBarGalleryDropDown3.Manager = Nothing
        Me.CommandBarGalleryDropDown3.Name = "CommandBarGalleryDropDown3"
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
        'CreateRotatedBarChartItem2
        '
        CreateRotatedBarChartItem2.Caption = "Barras"
        CreateRotatedBarChartItem2.Description = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras son los " & _
    "mejores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateRotatedBarChartItem2.Hint = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras son los " & _
    "mejores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateRotatedFullStackedBarChartItem3
        '
        CreateRotatedFullStackedBarChartItem3.Caption = "Barras Apiladas al 100%"
        CreateRotatedFullStackedBarChartItem3.Description = resources.GetString("CreateRotatedFullStackedBarChartItem3.Description")
        CreateRotatedFullStackedBarChartItem3.Hint = resources.GetString("CreateRotatedFullStackedBarChartItem3.Hint")
        '
        'CreateRotatedSideBySideFullStackedBarChartItem3
        '
        CreateRotatedSideBySideFullStackedBarChartItem3.Caption = "Barras Apiladas y Agrupadas 100%"
        CreateRotatedSideBySideFullStackedBarChartItem3.Description = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, " & _
    "para poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideFullStackedBarChartItem3.Hint = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, " & _
    "para poder apilar las barras y agruparlas en el mismo eje."
        '
        'CreateRotatedSideBySideStackedBarChartItem3
        '
        CreateRotatedSideBySideStackedBarChartItem3.Caption = "Barras Apiladas y Agrupadas"
        CreateRotatedSideBySideStackedBarChartItem3.Description = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para p" & _
    "oder apilar las barras y agruparlos en el mismo eje."
        CreateRotatedSideBySideStackedBarChartItem3.Hint = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para p" & _
    "oder apilar las barras y agruparlos en el mismo eje."
        '
        'CreateRotatedStackedBarChartItem3
        '
        CreateRotatedStackedBarChartItem3.Caption = "Barras Apiladas"
        CreateRotatedStackedBarChartItem3.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar c" & _
    "on el formato de rectángulos horizontales."
        CreateRotatedStackedBarChartItem3.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar c" & _
    "on el formato de rectángulos horizontales."
        '
        'ChartControlCommandGalleryItemGroup2DBar2
        '
        ChartControlCommandGalleryItemGroup2DBar2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem2, CreateRotatedFullStackedBarChartItem3, CreateRotatedSideBySideFullStackedBarChartItem3, CreateRotatedSideBySideStackedBarChartItem3, CreateRotatedStackedBarChartItem3})
        '
        'CommandBarGalleryDropDown4
        '
        Me.CommandBarGalleryDropDown4.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DBar2})
        Me.CommandBarGalleryDropDown4.Manager = Nothing
        Me.CommandBarGalleryDropDown4.Name = "CommandBarGalleryDropDown4"
        '
        'CommandBarGalleryDropDown7
        '
        Me.CommandBarGalleryDropDown7.Manager = Nothing
        Me.CommandBarGalleryDropDown7.Name = "CommandBarGalleryDropDown7"
        '
        'CreateAreaChartItem2
        '
        CreateAreaChartItem2.Caption = "Área"
        CreateAreaChartItem2.Description = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las diferencias en" & _
    "tre distintos conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateAreaChartItem2.Hint = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las diferencias en" & _
    "tre distintos conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateFullStackedAreaChartItem2
        '
        CreateFullStackedAreaChartItem2.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem2.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de " & _
    "categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporción a cada serie." & _
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem2.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de " & _
    "categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporción a cada serie." & _
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateFullStackedSplineAreaChartItem2
        '
        CreateFullStackedSplineAreaChartItem2.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem2.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a t" & _
    "ravés de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem2.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a t" & _
    "ravés de cada punto en una serie ."
        '
        'CreateSplineAreaChartItem2
        '
        CreateSplineAreaChartItem2.Caption = "Contorno Área"
        CreateSplineAreaChartItem2.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de ca" & _
    "da punto en una serie ."
        CreateSplineAreaChartItem2.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de ca" & _
    "da punto en una serie ."
        '
        'CreateStackedAreaChartItem2
        '
        CreateStackedAreaChartItem2.Caption = "Área de Contorno"
        CreateStackedAreaChartItem2.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las " & _
    "categorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los totales a través de " & _
    "las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedAreaChartItem2.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las " & _
    "categorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los totales a través de " & _
    "las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateStackedSplineAreaChartItem2
        '
        CreateStackedSplineAreaChartItem2.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem2.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través" & _
    " de cada punto en una serie ."
        CreateStackedSplineAreaChartItem2.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través" & _
    " de cada punto en una serie ."
        '
        'CreateStepAreaChartItem3
        '
        CreateStepAreaChartItem3.Caption = "Área de Escalón"
        CreateStepAreaChartItem3.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la " & _
    "misma serie"
        CreateStepAreaChartItem3.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la " & _
    "misma serie"
        '
        'ChartControlCommandGalleryItemGroup2DArea2
        '
        ChartControlCommandGalleryItemGroup2DArea2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem2, CreateFullStackedAreaChartItem2, CreateFullStackedSplineAreaChartItem2, CreateSplineAreaChartItem2, CreateStackedAreaChartItem2, CreateStackedSplineAreaChartItem2, CreateStepAreaChartItem3})
        '
        'CreateArea3DChartItem4
        '
        CreateArea3DChartItem4.Caption = "Área 3D"
        CreateArea3DChartItem4.Description = resources.GetString("CreateArea3DChartItem3.Description")
        CreateArea3DChartItem4.Hint = resources.GetString("CreateArea3DChartItem3.Hint")
        '
        'CreateFullStackedArea3DChartItem3
        '
        CreateFullStackedArea3DChartItem3.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem3.Description = resources.GetString("CreateFullStackedArea3DChartItem3.Description")
        CreateFullStackedArea3DChartItem3.Hint = resources.GetString("CreateFullStackedArea3DChartItem3.Hint")
        '
        'CreateFullStackedSplineArea3DChartItem4
        '
        CreateFullStackedSplineArea3DChartItem4.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem4.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una líne" & _
    "a a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem4.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una líne" & _
    "a a través de cada punto de los datos."
        '
        'CreateSplineArea3DChartItem4
        '
        CreateSplineArea3DChartItem4.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem4.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los punt" & _
    "os de cada serie."
        CreateSplineArea3DChartItem4.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los punt" & _
    "os de cada serie."
        '
        'CreateStackedArea3DChartItem3
        '
        CreateStackedArea3DChartItem3.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem3.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de dato" & _
    "s se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem3.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de dato" & _
    "s se agrega con los valores de datos subyacentes."
        '
        'CreateStackedSplineArea3DChartItem2
        '
        CreateStackedSplineArea3DChartItem2.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem2.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tra" & _
    "vés de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem2.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tra" & _
    "vés de cada punto en una serie ."
        '
        'CreateStepArea3DChartItem3
        '
        CreateStepArea3DChartItem3.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem3.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
    "sma serie"
        CreateStepArea3DChartItem3.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
    "sma serie"
        '
        'ChartControlCommandGalleryItemGroup3DArea2
        '
        ChartControlCommandGalleryItemGroup3DArea2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem4, CreateFullStackedArea3DChartItem3, CreateFullStackedSplineArea3DChartItem4, CreateSplineArea3DChartItem4, CreateStackedArea3DChartItem3, CreateStackedSplineArea3DChartItem2, CreateStepArea3DChartItem3})
        '
        'CommandBarGalleryDropDown5
        '
        Me.CommandBarGalleryDropDown5.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DArea2, ChartControlCommandGalleryItemGroup3DArea2})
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
        Me.CommandBarGalleryDropDown15.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.TopCenter
        Me.CommandBarGalleryDropDown15.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Top
        SkinPaddingEdges1.Bottom = -3
        SkinPaddingEdges1.Top = -3
        Me.CommandBarGalleryDropDown15.Gallery.ItemImagePadding = SkinPaddingEdges1
        SkinPaddingEdges2.Bottom = -3
        SkinPaddingEdges2.Top = -3
        Me.CommandBarGalleryDropDown15.Gallery.ItemTextPadding = SkinPaddingEdges2
        Me.CommandBarGalleryDropDown15.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown15.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown15.Gallery.ShowItemText = True
        Me.CommandBarGalleryDropDown15.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown15.Manager = Nothing
        Me.CommandBarGalleryDropDown15.Name = "CommandBarGalleryDropDown15"
        '
        'CreatePointChartItem2
        '
        CreatePointChartItem2.Caption = "Puntos"
        CreatePointChartItem2.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem2.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        '
        'CreateBubbleChartItem2
        '
        CreateBubbleChartItem2.Caption = "Burbuja"
        CreateBubbleChartItem2.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en " & _
    "lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem2.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en " & _
    "lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        '
        'ChartControlCommandGalleryItemGroupPoint1
        '
        ChartControlCommandGalleryItemGroupPoint1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem2, CreateBubbleChartItem2})
        '
        'CreateFunnelChartItem2
        '
        CreateFunnelChartItem2.Caption = "Embudo"
        CreateFunnelChartItem2.Description = resources.GetString("CreateFunnelChartItem2.Description")
        CreateFunnelChartItem2.Hint = resources.GetString("CreateFunnelChartItem2.Hint")
        '
        'CreateFunnel3DChartItem2
        '
        CreateFunnel3DChartItem2.Caption = "Embudo 3D"
        CreateFunnel3DChartItem2.Description = resources.GetString("CreateFunnel3DChartItem2.Description")
        CreateFunnel3DChartItem2.Hint = resources.GetString("CreateFunnel3DChartItem2.Hint")
        '
        'ChartControlCommandGalleryItemGroupFunnel1
        '
        ChartControlCommandGalleryItemGroupFunnel1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem2, CreateFunnel3DChartItem2})
        '
        'CreateStockChartItem2
        '
        CreateStockChartItem2.Caption = "Stock"
        CreateStockChartItem2.Description = resources.GetString("CreateStockChartItem2.Description")
        CreateStockChartItem2.Hint = resources.GetString("CreateStockChartItem2.Hint")
        '
        'CreateCandleStickChartItem2
        '
        CreateCandleStickChartItem2.Caption = "Vela"
        CreateCandleStickChartItem2.Description = resources.GetString("CreateCandleStickChartItem2.Description")
        CreateCandleStickChartItem2.Hint = resources.GetString("CreateCandleStickChartItem2.Hint")
        '
        'ChartControlCommandGalleryItemGroupFinancial1
        '
        ChartControlCommandGalleryItemGroupFinancial1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem2, CreateCandleStickChartItem2})
        '
        'CreateRadarPointChartItem1
        '
        CreateRadarPointChartItem1.Caption = "Punto Radar"
        CreateRadarPointChartItem1.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rej" & _
    "illa circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem1.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rej" & _
    "illa circular que contiene múltiples ejes donde se trazaran sus datos."
        '
        'CreateRadarLineChartItem1
        '
        CreateRadarLineChartItem1.Caption = "Línea Radar"
        CreateRadarLineChartItem1.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos" & _
    " de argumentos en una rejilla circular que contiene múltiples ejes donde se traza" & _
    "ran sus datos."
        CreateRadarLineChartItem1.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos puntos" & _
    " de argumentos en una rejilla circular que contiene múltiples ejes donde se traza" & _
    "ran sus datos."
        '
        'CreateRadarAreaChartItem1
        '
        CreateRadarAreaChartItem1.Caption = "Área Radar"
        CreateRadarAreaChartItem1.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt" & _
    "iples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem1.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt" & _
    "iples ejes, a través de los cuales se tramará los puntos."
        '
        'ChartControlCommandGalleryItemGroupRadar1
        '
        ChartControlCommandGalleryItemGroupRadar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem1, CreateRadarLineChartItem1, CreateRadarAreaChartItem1})
        '
        'CreatePolarPointChartItem1
        '
        CreatePolarPointChartItem1.Caption = "Punto Polar"
        CreatePolarPointChartItem1.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los á" & _
    "ngulos."
        CreatePolarPointChartItem1.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los á" & _
    "ngulos."
        '
        'CreatePolarLineChartItem1
        '
        CreatePolarLineChartItem1.Caption = "Línea Polar"
        CreatePolarLineChartItem1.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos punto" & _
    "s de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem1.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos punto" & _
    "s de argumentos en un gráfico circular basándose en los ángulos."
        '
        'CreatePolarAreaChartItem1
        '
        CreatePolarAreaChartItem1.Caption = "Área Polar"
        CreatePolarAreaChartItem1.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem1.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        '
        'ChartControlCommandGalleryItemGroupPolar1
        '
        ChartControlCommandGalleryItemGroupPolar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem1, CreatePolarLineChartItem1, CreatePolarAreaChartItem1})
        '
        'CreateRangeBarChartItem1
        '
        CreateRangeBarChartItem1.Caption = "Rango de Columnas"
        CreateRangeBarChartItem1.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _
    "resenta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem1.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _
    "resenta un rango de datos para cada valor de argumento."
        '
        'CreateSideBySideRangeBarChartItem1
        '
        CreateSideBySideRangeBarChartItem1.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem1.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada" & _
    " columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem1.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada" & _
    " columna representa un rango de datos con dos valores cada uno."
        '
        'CreateRangeAreaChartItem2
        '
        CreateRangeAreaChartItem2.Caption = "Área de Rango"
        CreateRangeAreaChartItem2.Description = resources.GetString("CreateRangeAreaChartItem2.Description")
        CreateRangeAreaChartItem2.Hint = resources.GetString("CreateRangeAreaChartItem2.Hint")
        '
        'CreateRangeArea3DChartItem2
        '
        CreateRangeArea3DChartItem2.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem2.Description = resources.GetString("CreateRangeArea3DChartItem2.Description")
        CreateRangeArea3DChartItem2.Hint = resources.GetString("CreateRangeArea3DChartItem2.Hint")
        '
        'ChartControlCommandGalleryItemGroupRange1
        '
        ChartControlCommandGalleryItemGroupRange1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem1, CreateSideBySideRangeBarChartItem1, CreateRangeAreaChartItem2, CreateRangeArea3DChartItem2})
        '
        'CreateGanttChartItem1
        '
        CreateGanttChartItem1.Caption = "Gantt"
        CreateGanttChartItem1.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem1.Hint = "Trazar distintas actividades durante el mismo periodo."
        '
        'CreateSideBySideGanttChartItem1
        '
        CreateSideBySideGanttChartItem1.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem1.Description = resources.GetString("CreateSideBySideGanttChartItem2.Description")
        CreateSideBySideGanttChartItem1.Hint = resources.GetString("CreateSideBySideGanttChartItem2.Hint")
        '
        'ChartControlCommandGalleryItemGroupGantt1
        '
        ChartControlCommandGalleryItemGroupGantt1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem1, CreateSideBySideGanttChartItem1})
        '
        'CommandBarGalleryDropDown6
        '
        Me.CommandBarGalleryDropDown6.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint1, ChartControlCommandGalleryItemGroupFunnel1, ChartControlCommandGalleryItemGroupFinancial1, ChartControlCommandGalleryItemGroupRadar1, ChartControlCommandGalleryItemGroupPolar1, ChartControlCommandGalleryItemGroupRange1, ChartControlCommandGalleryItemGroupGantt1})
        Me.CommandBarGalleryDropDown6.Manager = Nothing
        Me.CommandBarGalleryDropDown6.Name = "CommandBarGalleryDropDown6"
        '
        'CommandBarGalleryDropDown14
        '
        Me.CommandBarGalleryDropDown14.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown14.Gallery.ColumnCount = 4
    End Sub

End Class
