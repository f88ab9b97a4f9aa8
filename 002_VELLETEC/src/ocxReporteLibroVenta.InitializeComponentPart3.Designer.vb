Partial Class ocxReporteLibroVenta
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteLibroVenta))
        Dim ChartControlCommandGalleryItemGroup2DLine6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
        Dim CreateLineChartItem8 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem()
        Dim CreateFullStackedLineChartItem6 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem()
        Dim CreateScatterLineChartItem6 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem()
        Dim CreateSplineChartItem6 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem()
        Dim CreateStackedLineChartItem6 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem()
        Dim CreateStepLineChartItem6 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem()
        Dim ChartControlCommandGalleryItemGroup3DLine6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine()
        Dim CreateLine3DChartItem8 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem()
        Dim CreateFullStackedLine3DChartItem6 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem()
        Dim CreateSpline3DChartItem6 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem()
        Dim CreateStackedLine3DChartItem6 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem()
        Dim CreateStepLine3DChartItem6 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DLine7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
        Dim CreateLineChartItem9 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem()
        Dim CreateFullStackedLineChartItem7 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem()
        Dim CreateScatterLineChartItem7 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem()
        Dim CreateSplineChartItem7 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem()
        Dim CreateStackedLineChartItem7 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem()
        Dim CreateStepLineChartItem7 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem()
        Dim ChartControlCommandGalleryItemGroup3DLine7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine()
        Dim CreateLine3DChartItem9 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem()
        Dim CreateFullStackedLine3DChartItem7 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem()
        Dim CreateSpline3DChartItem7 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem()
        Dim CreateStackedLine3DChartItem7 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem()
        Dim CreateStepLine3DChartItem7 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DPie6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim CreatePieChartItem6 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim CreateDoughnutChartItem4 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim ChartControlCommandGalleryItemGroup3DPie6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim CreatePie3DChartItem2 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim CreateDoughnut3DChartItem4 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        Dim ChartControlCommandGalleryItemGroupPoint6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem6 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem3 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroupFunnel6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem1 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem2 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroupFinancial4 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem1 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem1 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartControlCommandGalleryItemGroupRadar4 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem4 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem4 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem4 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupPolar4 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem4 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem4 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem4 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupRange4 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem4 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem4 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupGantt4 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem3 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        Dim ChartControlCommandGalleryItemGroup2DBar6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
        Dim CreateRotatedBarChartItem6 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
        Dim CreateRotatedFullStackedBarChartItem6 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
        Dim CreateRotatedSideBySideFullStackedBarChartItem6 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
        Dim CreateRotatedSideBySideStackedBarChartItem6 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
        Dim CreateRotatedStackedBarChartItem6 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
        Dim SkinPaddingEdges13 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim SkinPaddingEdges14 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim ChartControlCommandGalleryItemGroup2DPie7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim CreatePieChartItem7 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim CreateDoughnutChartItem5 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim ChartControlCommandGalleryItemGroup3DPie7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim CreatePie3DChartItem3 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim CreateDoughnut3DChartItem5 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DPie8 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim CreatePieChartItem8 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim CreateDoughnutChartItem6 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim ChartControlCommandGalleryItemGroup3DPie8 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim CreatePie3DChartItem4 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim CreateDoughnut3DChartItem6 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        '
        'CommandBarGalleryDropDown25
        '
        CreateLineChartItem8.Caption = "Línea"
        CreateLineChartItem8.Description = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas. Sirve para mostrar muchos puntos de datos cuando el orden carece de importancia."
        CreateLineChartItem8.Hint = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas. Sirve para mostrar muchos puntos de datos cuando el orden carece de importancia."
        CreateFullStackedLineChartItem6.Caption = "Líneas Apiladas 100%"
        CreateFullStackedLineChartItem6.Description = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenadas." & vbCrLf & vbCrLf & "Quizás debe considerar usando el gráfico de Área Apilada 100% en su lugar." & vbCrLf & "...."
        CreateFullStackedLineChartItem6.Hint = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenadas." & vbCrLf & vbCrLf & "Quizás debe considerar usando el gráfico de Área Apilada 100% en su lugar." & vbCrLf & "...."
        CreateScatterLineChartItem6.Caption = "Línea Dispersión"
        CreateScatterLineChartItem6.Description = "Representa puntos de una serie en el mismo orden que la colección."
        CreateScatterLineChartItem6.Hint = "Representa puntos de una serie en el mismo orden que la colección."
        CreateSplineChartItem6.Caption = "Contorno"
        CreateSplineChartItem6.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSplineChartItem6.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateStackedLineChartItem6.Caption = "Líneas Apiladas"
        CreateStackedLineChartItem6.Description = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por categorías ordenadas." & vbCrLf & vbCrLf & "Quizás debería considerar el gráfico de Área Apilada en su lugar." & vbCrLf & "    "
        CreateStackedLineChartItem6.Hint = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por categorías ordenadas." & vbCrLf & vbCrLf & "Quizás debería considerar el gráfico de Área Apilada en su lugar." & vbCrLf & "    "
        CreateStepLineChartItem6.Caption = "Línea Escalonada"
        CreateStepLineChartItem6.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        CreateStepLineChartItem6.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        ChartControlCommandGalleryItemGroup2DLine6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem8, CreateFullStackedLineChartItem6, CreateScatterLineChartItem6, CreateSplineChartItem6, CreateStackedLineChartItem6, CreateStepLineChartItem6})
        CreateLine3DChartItem8.Caption = "Líneas 3D"
        CreateLine3DChartItem8.Description = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres ejes."
        CreateLine3DChartItem8.Hint = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres ejes."
        CreateFullStackedLine3DChartItem6.Caption = "Líneas Apiladas 3D 100%"
        CreateFullStackedLine3DChartItem6.Description = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada serie al total agregado para los argumentos específicos (por ejemplo porcentajes)."
        CreateFullStackedLine3DChartItem6.Hint = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada serie al total agregado para los argumentos específicos (por ejemplo porcentajes)."
        CreateSpline3DChartItem6.Caption = "Contorno 3D"
        CreateSpline3DChartItem6.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSpline3DChartItem6.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateStackedLine3DChartItem6.Caption = "Líneas Apiladas en 3D"
        CreateStackedLine3DChartItem6.Description = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente útil para comparar cuanto de cada series contribuye al total agregado para los argumentos específicos."
        CreateStackedLine3DChartItem6.Hint = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente útil para comparar cuanto de cada series contribuye al total agregado para los argumentos específicos."
        CreateStepLine3DChartItem6.Caption = "Línea de Escalones en 3D"
        CreateStepLine3DChartItem6.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        CreateStepLine3DChartItem6.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        ChartControlCommandGalleryItemGroup3DLine6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem8, CreateFullStackedLine3DChartItem6, CreateSpline3DChartItem6, CreateStackedLine3DChartItem6, CreateStepLine3DChartItem6})
        Me.CommandBarGalleryDropDown25.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DLine6, ChartControlCommandGalleryItemGroup3DLine6})
        Me.CommandBarGalleryDropDown25.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown25.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown25.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown25.Manager = Nothing
        Me.CommandBarGalleryDropDown25.Name = "CommandBarGalleryDropDown25"
        '
        'CommandBarGalleryDropDown18
        '
        Me.CommandBarGalleryDropDown18.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown18.Gallery.ColumnCount = 3
        ChartControlCommandGalleryItemGroup2DLine7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem9, CreateFullStackedLineChartItem7, CreateScatterLineChartItem7, CreateSplineChartItem7, CreateStackedLineChartItem7, CreateStepLineChartItem7})
        ChartControlCommandGalleryItemGroup3DLine7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem9, CreateFullStackedLine3DChartItem7, CreateSpline3DChartItem7, CreateStackedLine3DChartItem7, CreateStepLine3DChartItem7})
        Me.CommandBarGalleryDropDown18.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DLine7, ChartControlCommandGalleryItemGroup3DLine7})
        Me.CommandBarGalleryDropDown18.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown18.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown18.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown18.Manager = Nothing
        Me.CommandBarGalleryDropDown18.Name = "CommandBarGalleryDropDown18"
        '
        'CommandBarGalleryDropDown26
        '
        Me.CommandBarGalleryDropDown26.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown26.Gallery.ColumnCount = 2
        CreatePieChartItem6.Caption = "Tarta"
        CreatePieChartItem6.Description = resources.GetString("CreatePieChartItem2.Description")
        CreatePieChartItem6.Hint = resources.GetString("CreatePieChartItem2.Hint")
        CreateDoughnutChartItem4.Caption = "Donut"
        CreateDoughnutChartItem4.Description = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pero permite múltiples series."
        CreateDoughnutChartItem4.Hint = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pero permite múltiples series."
        ChartControlCommandGalleryItemGroup2DPie6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem6, CreateDoughnutChartItem4})
        CreatePie3DChartItem2.Caption = "Tarta en 3D"
        CreatePie3DChartItem2.Description = "Mostrar la contribución de cada punto sobre un total."
        CreatePie3DChartItem2.Hint = "Mostrar la contribución de cada punto sobre un total."
        CreateDoughnut3DChartItem4.Caption = "Donut en 3D"
        CreateDoughnut3DChartItem4.Description = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el formato de tarta, pero con un agujero en medio."
        CreateDoughnut3DChartItem4.Hint = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el formato de tarta, pero con un agujero en medio."
        ChartControlCommandGalleryItemGroup3DPie6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem2, CreateDoughnut3DChartItem4})
        Me.CommandBarGalleryDropDown26.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DPie6, ChartControlCommandGalleryItemGroup3DPie6})
        Me.CommandBarGalleryDropDown26.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown26.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown26.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown26.Manager = Nothing
        Me.CommandBarGalleryDropDown26.Name = "CommandBarGalleryDropDown26"
        '
        'CommandBarGalleryDropDown29
        '
        Me.CommandBarGalleryDropDown29.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown29.Gallery.ColumnCount = 4
        CreatePointChartItem6.Caption = "Puntos"
        CreatePointChartItem6.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem6.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreateBubbleChartItem3.Caption = "Burbuja"
        CreateBubbleChartItem3.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem3.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        ChartControlCommandGalleryItemGroupPoint6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem6, CreateBubbleChartItem3})
        CreateFunnelChartItem1.Caption = "Embudo"
        CreateFunnelChartItem1.Description = resources.GetString("CreateFunnelChartItem1.Description")
        CreateFunnelChartItem1.Hint = resources.GetString("CreateFunnelChartItem1.Hint")
        CreateFunnel3DChartItem2.Caption = "Embudo 3D"
        CreateFunnel3DChartItem2.Description = resources.GetString("CreateFunnel3DChartItem1.Description")
        CreateFunnel3DChartItem2.Hint = resources.GetString("CreateFunnel3DChartItem1.Hint")
        ChartControlCommandGalleryItemGroupFunnel6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem1, CreateFunnel3DChartItem2})
        CreateStockChartItem1.Caption = "Stock"
        CreateStockChartItem1.Description = resources.GetString("CreateStockChartItem1.Description")
        CreateStockChartItem1.Hint = resources.GetString("CreateStockChartItem1.Hint")
        CreateCandleStickChartItem1.Caption = "Vela"
        CreateCandleStickChartItem1.Description = resources.GetString("CreateCandleStickChartItem1.Description")
        CreateCandleStickChartItem1.Hint = resources.GetString("CreateCandleStickChartItem1.Hint")
        ChartControlCommandGalleryItemGroupFinancial4.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem1, CreateCandleStickChartItem1})
        CreateRadarPointChartItem4.Caption = "Punto Radar"
        CreateRadarPointChartItem4.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem4.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarLineChartItem4.Caption = "Línea Radar"
        CreateRadarLineChartItem4.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos de argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarLineChartItem4.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos puntos de argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarAreaChartItem4.Caption = "Área Radar"
        CreateRadarAreaChartItem4.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múltiples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem4.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múltiples ejes, a través de los cuales se tramará los puntos."
        ChartControlCommandGalleryItemGroupRadar4.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem4, CreateRadarLineChartItem4, CreateRadarAreaChartItem4})
        CreatePolarPointChartItem4.Caption = "Punto Polar"
        CreatePolarPointChartItem4.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los ángulos."
        CreatePolarPointChartItem4.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem4.Caption = "Línea Polar"
        CreatePolarLineChartItem4.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem4.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem4.Caption = "Área Polar"
        CreatePolarAreaChartItem4.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem4.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        ChartControlCommandGalleryItemGroupPolar4.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem4, CreatePolarLineChartItem4, CreatePolarAreaChartItem4})
        CreateRangeBarChartItem4.Caption = "Rango de Columnas"
        CreateRangeBarChartItem4.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna representa un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem4.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna representa un rango de datos para cada valor de argumento."
        CreateSideBySideRangeBarChartItem.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada columna representa un rango de datos con dos valores cada uno."
        CreateRangeAreaChartItem4.Caption = "Área de Rango"
        CreateRangeAreaChartItem4.Description = resources.GetString("CreateRangeAreaChartItem1.Description")
        CreateRangeAreaChartItem4.Hint = resources.GetString("CreateRangeAreaChartItem1.Hint")
        CreateRangeArea3DChartItem4.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem4.Description = resources.GetString("CreateRangeArea3DChartItem1.Description")
        CreateRangeArea3DChartItem4.Hint = resources.GetString("CreateRangeArea3DChartItem1.Hint")
        ChartControlCommandGalleryItemGroupRange4.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem4, CreateSideBySideRangeBarChartItem, CreateRangeAreaChartItem4, CreateRangeArea3DChartItem4})
        CreateGanttChartItem3.Caption = "Gantt"
        CreateGanttChartItem3.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem3.Hint = "Trazar distintas actividades durante el mismo periodo."
        CreateSideBySideGanttChartItem.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem.Description = resources.GetString("CreateSideBySideGanttChartItem1.Description")
        CreateSideBySideGanttChartItem.Hint = resources.GetString("CreateSideBySideGanttChartItem1.Hint")
        ChartControlCommandGalleryItemGroupGantt4.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem3, CreateSideBySideGanttChartItem})
        Me.CommandBarGalleryDropDown29.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint6, ChartControlCommandGalleryItemGroupFunnel6, ChartControlCommandGalleryItemGroupFinancial4, ChartControlCommandGalleryItemGroupRadar4, ChartControlCommandGalleryItemGroupPolar4, ChartControlCommandGalleryItemGroupRange4, ChartControlCommandGalleryItemGroupGantt4})
        Me.CommandBarGalleryDropDown29.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown29.Gallery.RowCount = 7
        Me.CommandBarGalleryDropDown29.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown29.Manager = Nothing
        Me.CommandBarGalleryDropDown29.Name = "CommandBarGalleryDropDown29"
        '
        'CommandBarGalleryDropDown27
        '
        Me.CommandBarGalleryDropDown27.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown27.Gallery.ColumnCount = 3
        CreateRotatedBarChartItem6.Caption = "Barras"
        CreateRotatedBarChartItem6.Description = "Insertar un gráfico de barras." & vbCrLf & vbCrLf & "Gráfico de barras son los mejores gráficos para comparar múltiples valores." & vbCrLf & "    "
        CreateRotatedBarChartItem6.Hint = "Insertar un gráfico de barras." & vbCrLf & vbCrLf & "Gráfico de barras son los mejores gráficos para comparar múltiples valores." & vbCrLf & "    "
        CreateRotatedFullStackedBarChartItem6.Caption = "Barras Apiladas al 100%"
        CreateRotatedFullStackedBarChartItem6.Description = resources.GetString("CreateRotatedFullStackedBarChartItem2.Description")
        CreateRotatedFullStackedBarChartItem6.Hint = resources.GetString("CreateRotatedFullStackedBarChartItem2.Hint")
        CreateRotatedSideBySideFullStackedBarChartItem6.Caption = "Barras Apiladas y Agrupadas 100%"
        CreateRotatedSideBySideFullStackedBarChartItem6.Description = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, para poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideFullStackedBarChartItem6.Hint = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, para poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideStackedBarChartItem6.Caption = "Barras Apiladas y Agrupadas"
        CreateRotatedSideBySideStackedBarChartItem6.Description = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para poder apilar las barras y agruparlos en el mismo eje."
        CreateRotatedSideBySideStackedBarChartItem6.Hint = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para poder apilar las barras y agruparlos en el mismo eje."
        CreateRotatedStackedBarChartItem6.Caption = "Barras Apiladas"
        CreateRotatedStackedBarChartItem6.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con el formato de rectángulos horizontales."
        CreateRotatedStackedBarChartItem6.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con el formato de rectángulos horizontales."
        ChartControlCommandGalleryItemGroup2DBar6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem6, CreateRotatedFullStackedBarChartItem6, CreateRotatedSideBySideFullStackedBarChartItem6, CreateRotatedSideBySideStackedBarChartItem6, CreateRotatedStackedBarChartItem6})
        Me.CommandBarGalleryDropDown27.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DBar6})
        Me.CommandBarGalleryDropDown27.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown27.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown27.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown27.Manager = Nothing
        Me.CommandBarGalleryDropDown27.Name = "CommandBarGalleryDropDown27"
        '
        'CommandBarGalleryDropDown30
        '
        Me.CommandBarGalleryDropDown30.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Hovered.Options.UseFont = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Hovered.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Hovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Normal.Options.UseFont = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Normal.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Pressed.Options.UseFont = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Pressed.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemCaptionAppearance.Pressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Hovered.Options.UseFont = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Hovered.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Hovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Normal.Options.UseFont = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Normal.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Pressed.Options.UseFont = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Pressed.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown30.Gallery.Appearance.ItemDescriptionAppearance.Pressed.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown30.Gallery.ColumnCount = 1
        Me.CommandBarGalleryDropDown30.Gallery.ImageSize = New System.Drawing.Size(160, 10)
        Me.CommandBarGalleryDropDown30.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleLeft
        Me.CommandBarGalleryDropDown30.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Left
        SkinPaddingEdges13.Bottom = -3
        SkinPaddingEdges13.Top = -3
        Me.CommandBarGalleryDropDown30.Gallery.ItemImagePadding = SkinPaddingEdges13
        SkinPaddingEdges14.Bottom = -3
        SkinPaddingEdges14.Top = -3
        Me.CommandBarGalleryDropDown30.Gallery.ItemTextPadding = SkinPaddingEdges14
        Me.CommandBarGalleryDropDown30.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown30.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown30.Gallery.ShowItemText = True
        Me.CommandBarGalleryDropDown30.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown30.Manager = Nothing
        Me.CommandBarGalleryDropDown30.Name = "CommandBarGalleryDropDown30"
        '
        'CommandBarGalleryDropDown19
        '
        Me.CommandBarGalleryDropDown19.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown19.Gallery.ColumnCount = 2
        ChartControlCommandGalleryItemGroup2DPie7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem7, CreateDoughnutChartItem5})
        ChartControlCommandGalleryItemGroup3DPie7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem3, CreateDoughnut3DChartItem5})
        Me.CommandBarGalleryDropDown19.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DPie7, ChartControlCommandGalleryItemGroup3DPie7})
        Me.CommandBarGalleryDropDown19.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown19.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown19.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown19.Manager = Nothing
        Me.CommandBarGalleryDropDown19.Name = "CommandBarGalleryDropDown19"
        '
        'CommandBarGalleryDropDown31
        '
        Me.CommandBarGalleryDropDown31.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown31.Gallery.ColumnCount = 7
        Me.CommandBarGalleryDropDown31.Gallery.ImageSize = New System.Drawing.Size(80, 50)
        Me.CommandBarGalleryDropDown31.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown31.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown31.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown31.Manager = Nothing
        Me.CommandBarGalleryDropDown31.Name = "CommandBarGalleryDropDown31"
        '
        'CommandBarGalleryDropDown3
        '
        CreatePieChartItem8.Caption = "Tarta"
        CreatePieChartItem8.Description = resources.GetString("CreatePieChartItem4.Description")
        CreatePieChartItem8.Hint = resources.GetString("CreatePieChartItem4.Hint")
        CreateDoughnutChartItem6.Caption = "Donut"
        CreateDoughnutChartItem6.Description = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pero permite múltiples series."
        CreateDoughnutChartItem6.Hint = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pero permite múltiples series."
        ChartControlCommandGalleryItemGroup2DPie8.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem8, CreateDoughnutChartItem6})
        CreatePie3DChartItem4.Caption = "Tarta en 3D"
        CreatePie3DChartItem4.Description = "Mostrar la contribución de cada punto sobre un total."
        CreatePie3DChartItem4.Hint = "Mostrar la contribución de cada punto sobre un total."
        CreateDoughnut3DChartItem6.Caption = "Donut en 3D"
        CreateDoughnut3DChartItem6.Description = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el formato de tarta, pero con un agujero en medio."
        CreateDoughnut3DChartItem6.Hint = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el formato de tarta, pero con un agujero en medio."
        ChartControlCommandGalleryItemGroup3DPie8.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem4, CreateDoughnut3DChartItem6})
        Me.CommandBarGalleryDropDown3.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DPie8, ChartControlCommandGalleryItemGroup3DPie8})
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
    End Sub

End Class
