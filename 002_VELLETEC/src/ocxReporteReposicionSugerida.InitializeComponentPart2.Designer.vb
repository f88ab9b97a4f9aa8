Partial Class ocxReporteReposicionSugerida
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim ComponentResourceManager1 As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteReposicionSugerida))
        Dim ChartControlCommandGalleryItemGroup3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
        Dim CreateLineChartItem29 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem()
        Dim CreateFullStackedLineChartItem10 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem()
        Dim CreateScatterLineChartItem10 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem()
        Dim CreateSplineChartItem10 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem()
        Dim CreateStackedLineChartItem10 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem()
        Dim CreateStepLineChartItem10 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem()
        Dim ChartControlCommandGalleryItemGroup4 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine()
        Dim CreateLine3DChartItem10 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem()
        Dim CreateFullStackedLine3DChartItem10 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem()
        Dim CreateSpline3DChartItem10 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem()
        Dim CreateStackedLine3DChartItem10 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem()
        Dim CreateStepLine3DChartItem10 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
        Dim CreateLineChartItem28 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem()
        Dim CreateFullStackedLineChartItem9 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem()
        Dim CreateScatterLineChartItem9 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem()
        Dim CreateSplineChartItem9 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem()
        Dim CreateStackedLineChartItem9 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem()
        Dim CreateStepLineChartItem9 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem()
        Dim ChartControlCommandGalleryItemGroup1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine()
        Dim CreateLine3DChartItem9 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem()
        Dim CreateFullStackedLine3DChartItem9 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem()
        Dim CreateSpline3DChartItem9 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem()
        Dim CreateStackedLine3DChartItem9 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem()
        Dim CreateStepLine3DChartItem9 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem()
        Dim ChartControlCommandGalleryItemGroup5 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
        Dim CreateLineChartItem30 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem()
        Dim CreateFullStackedLineChartItem11 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem()
        Dim CreateScatterLineChartItem11 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem()
        Dim CreateSplineChartItem11 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem()
        Dim CreateStackedLineChartItem11 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem()
        Dim CreateStepLineChartItem11 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem()
        Dim ChartControlCommandGalleryItemGroup7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine()
        Dim CreateLine3DChartItem11 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem()
        Dim CreateFullStackedLine3DChartItem11 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem()
        Dim CreateSpline3DChartItem11 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem()
        Dim CreateStackedLine3DChartItem11 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem()
        Dim CreateStepLine3DChartItem11 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem()
        Dim ChartControlCommandGalleryItemGroup9 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
        Dim CreateRotatedBarChartItem5 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
        Dim CreateRotatedFullStackedBarChartItem10 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
        Dim CreateRotatedSideBySideFullStackedBarChartItem6 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
        Dim CreateRotatedSideBySideStackedBarChartItem6 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
        Dim CreateRotatedStackedBarChartItem5 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem4 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem10 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroup8 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem10 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem10 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroup10 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem10 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem10 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartControlCommandGalleryItemGroup12 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem5 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem5 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem5 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup14 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem5 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem2 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem5 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup15 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem2 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem5 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem5 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroup17 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem2 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        '
        'ChartControlCommandGalleryItemGroup3
        '
        ChartControlCommandGalleryItemGroup3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem29, CreateFullStackedLineChartItem10, CreateScatterLineChartItem10, CreateSplineChartItem10, CreateStackedLineChartItem10, CreateStepLineChartItem10})
        '
        'ChartControlCommandGalleryItemGroup4
        '
        ChartControlCommandGalleryItemGroup4.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem10, CreateFullStackedLine3DChartItem10, CreateSpline3DChartItem10, CreateStackedLine3DChartItem10, CreateStepLine3DChartItem10})
        Me.CommandBarGalleryDropDown18.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup3, ChartControlCommandGalleryItemGroup4})
        Me.CommandBarGalleryDropDown18.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown18.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown18.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown18.Manager = Nothing
        Me.CommandBarGalleryDropDown18.Name = "CommandBarGalleryDropDown18"
        '
        'CommandBarGalleryDropDown10
        '
        Me.CommandBarGalleryDropDown10.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown10.Gallery.ColumnCount = 3
        '
        'CreateLineChartItem28
        '
        CreateLineChartItem28.Caption = "Línea"
        CreateLineChartItem28.Description = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas. Sirve para mostrar muchos puntos de datos cuando el orden carece de importancia."
        CreateLineChartItem28.Hint = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas. Sirve para mostrar muchos puntos de datos cuando el orden carece de importancia."
        '
        'CreateFullStackedLineChartItem9
        '
        CreateFullStackedLineChartItem9.Caption = "Líneas Apiladas 100%"
        CreateFullStackedLineChartItem9.Description = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenadas." & vbCrLf & vbCrLf & "Quizás debe considerar usando el gráfico de Área Apilada 100% en su lugar." & vbCrLf & "...."
        CreateFullStackedLineChartItem9.Hint = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenadas." & vbCrLf & vbCrLf & "Quizás debe considerar usando el gráfico de Área Apilada 100% en su lugar." & vbCrLf & "...."
        '
        'CreateScatterLineChartItem9
        '
        CreateScatterLineChartItem9.Caption = "Línea Dispersión"
        CreateScatterLineChartItem9.Description = "Representa puntos de una serie en el mismo orden que la colección."
        CreateScatterLineChartItem9.Hint = "Representa puntos de una serie en el mismo orden que la colección."
        '
        'CreateSplineChartItem9
        '
        CreateSplineChartItem9.Caption = "Contorno"
        CreateSplineChartItem9.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSplineChartItem9.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        '
        'CreateStackedLineChartItem9
        '
        CreateStackedLineChartItem9.Caption = "Líneas Apiladas"
        CreateStackedLineChartItem9.Description = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por categorías ordenadas." & vbCrLf & vbCrLf & "Quizás debería considerar el gráfico de Área Apilada en su lugar." & vbCrLf & "    "
        CreateStackedLineChartItem9.Hint = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por categorías ordenadas." & vbCrLf & vbCrLf & "Quizás debería considerar el gráfico de Área Apilada en su lugar." & vbCrLf & "    "
        '
        'CreateStepLineChartItem9
        '
        CreateStepLineChartItem9.Caption = "Línea Escalonada"
        CreateStepLineChartItem9.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        CreateStepLineChartItem9.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        '
        'ChartControlCommandGalleryItemGroup2
        '
        ChartControlCommandGalleryItemGroup2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem28, CreateFullStackedLineChartItem9, CreateScatterLineChartItem9, CreateSplineChartItem9, CreateStackedLineChartItem9, CreateStepLineChartItem9})
        '
        'CreateLine3DChartItem9
        '
        CreateLine3DChartItem9.Caption = "Líneas 3D"
        CreateLine3DChartItem9.Description = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres ejes."
        CreateLine3DChartItem9.Hint = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres ejes."
        '
        'CreateFullStackedLine3DChartItem9
        '
        CreateFullStackedLine3DChartItem9.Caption = "Líneas Apiladas 3D 100%"
        CreateFullStackedLine3DChartItem9.Description = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada serie al total agregado para los argumentos específicos (por ejemplo porcentajes)."
        CreateFullStackedLine3DChartItem9.Hint = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada serie al total agregado para los argumentos específicos (por ejemplo porcentajes)."
        '
        'CreateSpline3DChartItem9
        '
        CreateSpline3DChartItem9.Caption = "Contorno 3D"
        CreateSpline3DChartItem9.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSpline3DChartItem9.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        '
        'CreateStackedLine3DChartItem9
        '
        CreateStackedLine3DChartItem9.Caption = "Líneas Apiladas en 3D"
        CreateStackedLine3DChartItem9.Description = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente útil para comparar cuanto de cada series contribuye al total agregado para los argumentos específicos."
        CreateStackedLine3DChartItem9.Hint = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente útil para comparar cuanto de cada series contribuye al total agregado para los argumentos específicos."
        '
        'CreateStepLine3DChartItem9
        '
        CreateStepLine3DChartItem9.Caption = "Línea de Escalones en 3D"
        CreateStepLine3DChartItem9.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        CreateStepLine3DChartItem9.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        '
        'ChartControlCommandGalleryItemGroup1
        '
        ChartControlCommandGalleryItemGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem9, CreateFullStackedLine3DChartItem9, CreateSpline3DChartItem9, CreateStackedLine3DChartItem9, CreateStepLine3DChartItem9})
        Me.CommandBarGalleryDropDown10.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2, ChartControlCommandGalleryItemGroup1})
        Me.CommandBarGalleryDropDown10.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown10.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown10.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown10.Manager = Nothing
        Me.CommandBarGalleryDropDown10.Name = "CommandBarGalleryDropDown10"
        '
        'CommandBarGalleryDropDown25
        '
        Me.CommandBarGalleryDropDown25.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown25.Gallery.ColumnCount = 3
        '
        'CreateLineChartItem30
        '
        CreateLineChartItem30.Caption = "Línea"
        CreateLineChartItem30.Description = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas. Sirve para mostrar muchos puntos de datos cuando el orden carece de importancia."
        CreateLineChartItem30.Hint = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas. Sirve para mostrar muchos puntos de datos cuando el orden carece de importancia."
        '
        'CreateFullStackedLineChartItem11
        '
        CreateFullStackedLineChartItem11.Caption = "Líneas Apiladas 100%"
        CreateFullStackedLineChartItem11.Description = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenadas." & vbCrLf & vbCrLf & "Quizás debe considerar usando el gráfico de Área Apilada 100% en su lugar." & vbCrLf & "...."
        CreateFullStackedLineChartItem11.Hint = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenadas." & vbCrLf & vbCrLf & "Quizás debe considerar usando el gráfico de Área Apilada 100% en su lugar." & vbCrLf & "...."
        '
        'CreateScatterLineChartItem11
        '
        CreateScatterLineChartItem11.Caption = "Línea Dispersión"
        CreateScatterLineChartItem11.Description = "Representa puntos de una serie en el mismo orden que la colección."
        CreateScatterLineChartItem11.Hint = "Representa puntos de una serie en el mismo orden que la colección."
        '
        'CreateSplineChartItem11
        '
        CreateSplineChartItem11.Caption = "Contorno"
        CreateSplineChartItem11.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSplineChartItem11.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        '
        'CreateStackedLineChartItem11
        '
        CreateStackedLineChartItem11.Caption = "Líneas Apiladas"
        CreateStackedLineChartItem11.Description = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por categorías ordenadas." & vbCrLf & vbCrLf & "Quizás debería considerar el gráfico de Área Apilada en su lugar." & vbCrLf & "    "
        CreateStackedLineChartItem11.Hint = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por categorías ordenadas." & vbCrLf & vbCrLf & "Quizás debería considerar el gráfico de Área Apilada en su lugar." & vbCrLf & "    "
        '
        'CreateStepLineChartItem11
        '
        CreateStepLineChartItem11.Caption = "Línea Escalonada"
        CreateStepLineChartItem11.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        CreateStepLineChartItem11.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        '
        'ChartControlCommandGalleryItemGroup5
        '
        ChartControlCommandGalleryItemGroup5.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem30, CreateFullStackedLineChartItem11, CreateScatterLineChartItem11, CreateSplineChartItem11, CreateStackedLineChartItem11, CreateStepLineChartItem11})
        '
        'CreateLine3DChartItem11
        '
        CreateLine3DChartItem11.Caption = "Líneas 3D"
        CreateLine3DChartItem11.Description = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres ejes."
        CreateLine3DChartItem11.Hint = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres ejes."
        '
        'CreateFullStackedLine3DChartItem11
        '
        CreateFullStackedLine3DChartItem11.Caption = "Líneas Apiladas 3D 100%"
        CreateFullStackedLine3DChartItem11.Description = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada serie al total agregado para los argumentos específicos (por ejemplo porcentajes)."
        CreateFullStackedLine3DChartItem11.Hint = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada serie al total agregado para los argumentos específicos (por ejemplo porcentajes)."
        '
        'CreateSpline3DChartItem11
        '
        CreateSpline3DChartItem11.Caption = "Contorno 3D"
        CreateSpline3DChartItem11.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSpline3DChartItem11.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        '
        'CreateStackedLine3DChartItem11
        '
        CreateStackedLine3DChartItem11.Caption = "Líneas Apiladas en 3D"
        CreateStackedLine3DChartItem11.Description = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente útil para comparar cuanto de cada series contribuye al total agregado para los argumentos específicos."
        CreateStackedLine3DChartItem11.Hint = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente útil para comparar cuanto de cada series contribuye al total agregado para los argumentos específicos."
        '
        'CreateStepLine3DChartItem11
        '
        CreateStepLine3DChartItem11.Caption = "Línea de Escalones en 3D"
        CreateStepLine3DChartItem11.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        CreateStepLine3DChartItem11.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        '
        'ChartControlCommandGalleryItemGroup7
        '
        ChartControlCommandGalleryItemGroup7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem11, CreateFullStackedLine3DChartItem11, CreateSpline3DChartItem11, CreateStackedLine3DChartItem11, CreateStepLine3DChartItem11})
        Me.CommandBarGalleryDropDown25.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup5, ChartControlCommandGalleryItemGroup7})
        Me.CommandBarGalleryDropDown25.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown25.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown25.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown25.Manager = Nothing
        Me.CommandBarGalleryDropDown25.Name = "CommandBarGalleryDropDown25"
        '
        'CommandBarGalleryDropDown12
        '
        Me.CommandBarGalleryDropDown12.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown12.Gallery.ColumnCount = 3
        '
        'CreateRotatedBarChartItem5
        '
        CreateRotatedBarChartItem5.Caption = "Barras"
        CreateRotatedBarChartItem5.Description = "Insertar un gráfico de barras." & vbCrLf & vbCrLf & "Gráfico de barras son los mejores gráficos para comparar múltiples valores." & vbCrLf & "    "
        CreateRotatedBarChartItem5.Hint = "Insertar un gráfico de barras." & vbCrLf & vbCrLf & "Gráfico de barras son los mejores gráficos para comparar múltiples valores." & vbCrLf & "    "
        '
        'CreateRotatedFullStackedBarChartItem10
        '
        CreateRotatedFullStackedBarChartItem10.Caption = "Barras Apiladas al 100%"
        CreateRotatedFullStackedBarChartItem10.Description = ComponentResourceManager1.GetString("CreateRotatedFullStackedBarChartItem10.Description")
        CreateRotatedFullStackedBarChartItem10.Hint = ComponentResourceManager1.GetString("CreateRotatedFullStackedBarChartItem10.Hint")
        '
        'CreateRotatedSideBySideFullStackedBarChartItem6
        '
        CreateRotatedSideBySideFullStackedBarChartItem6.Caption = "Barras Apiladas y Agrupadas 100%"
        CreateRotatedSideBySideFullStackedBarChartItem6.Description = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, para poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideFullStackedBarChartItem6.Hint = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, para poder apilar las barras y agruparlas en el mismo eje."
        '
        'CreateRotatedSideBySideStackedBarChartItem6
        '
        CreateRotatedSideBySideStackedBarChartItem6.Caption = "Barras Apiladas y Agrupadas"
        CreateRotatedSideBySideStackedBarChartItem6.Description = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para poder apilar las barras y agruparlos en el mismo eje."
        CreateRotatedSideBySideStackedBarChartItem6.Hint = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para poder apilar las barras y agruparlos en el mismo eje."
        '
        'CreateRotatedStackedBarChartItem5
        '
        CreateRotatedStackedBarChartItem5.Caption = "Barras Apiladas"
        CreateRotatedStackedBarChartItem5.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con el formato de rectángulos horizontales."
        CreateRotatedStackedBarChartItem5.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con el formato de rectángulos horizontales."
        '
        'ChartControlCommandGalleryItemGroup9
        '
        ChartControlCommandGalleryItemGroup9.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem5, CreateRotatedFullStackedBarChartItem10, CreateRotatedSideBySideFullStackedBarChartItem6, CreateRotatedSideBySideStackedBarChartItem6, CreateRotatedStackedBarChartItem5})
        Me.CommandBarGalleryDropDown12.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup9})
        Me.CommandBarGalleryDropDown12.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown12.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown12.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown12.Manager = Nothing
        Me.CommandBarGalleryDropDown12.Name = "CommandBarGalleryDropDown12"
        '
        'CommandBarGalleryDropDown14
        '
        Me.CommandBarGalleryDropDown14.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown14.Gallery.ColumnCount = 4
        '
        'CreatePointChartItem4
        '
        CreatePointChartItem4.Caption = "Puntos"
        CreatePointChartItem4.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem4.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        '
        'CreateBubbleChartItem10
        '
        CreateBubbleChartItem10.Caption = "Burbuja"
        CreateBubbleChartItem10.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem10.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        '
        'ChartControlCommandGalleryItemGroup6
        '
        ChartControlCommandGalleryItemGroup6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem4, CreateBubbleChartItem10})
        '
        'CreateFunnelChartItem10
        '
        CreateFunnelChartItem10.Caption = "Embudo"
        CreateFunnelChartItem10.Description = ComponentResourceManager1.GetString("CreateFunnelChartItem10.Description")
        CreateFunnelChartItem10.Hint = ComponentResourceManager1.GetString("CreateFunnelChartItem10.Hint")
        '
        'CreateFunnel3DChartItem10
        '
        CreateFunnel3DChartItem10.Caption = "Embudo 3D"
        CreateFunnel3DChartItem10.Description = ComponentResourceManager1.GetString("CreateFunnel3DChartItem10.Description")
        CreateFunnel3DChartItem10.Hint = ComponentResourceManager1.GetString("CreateFunnel3DChartItem10.Hint")
        '
        'ChartControlCommandGalleryItemGroup8
        '
        ChartControlCommandGalleryItemGroup8.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem10, CreateFunnel3DChartItem10})
        '
        'CreateStockChartItem10
        '
        CreateStockChartItem10.Caption = "Stock"
        CreateStockChartItem10.Description = ComponentResourceManager1.GetString("CreateStockChartItem10.Description")
        CreateStockChartItem10.Hint = ComponentResourceManager1.GetString("CreateStockChartItem10.Hint")
        '
        'CreateCandleStickChartItem10
        '
        CreateCandleStickChartItem10.Caption = "Vela"
        CreateCandleStickChartItem10.Description = ComponentResourceManager1.GetString("CreateCandleStickChartItem10.Description")
        CreateCandleStickChartItem10.Hint = ComponentResourceManager1.GetString("CreateCandleStickChartItem10.Hint")
        '
        'ChartControlCommandGalleryItemGroup10
        '
        ChartControlCommandGalleryItemGroup10.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem10, CreateCandleStickChartItem10})
        '
        'CreateRadarPointChartItem5
        '
        CreateRadarPointChartItem5.Caption = "Punto Radar"
        CreateRadarPointChartItem5.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem5.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        '
        'CreateRadarLineChartItem5
        '
        CreateRadarLineChartItem5.Caption = "Línea Radar"
        CreateRadarLineChartItem5.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos de argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarLineChartItem5.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos puntos de argumentos en una rejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        '
        'CreateRadarAreaChartItem5
        '
        CreateRadarAreaChartItem5.Caption = "Área Radar"
        CreateRadarAreaChartItem5.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múltiples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem5.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múltiples ejes, a través de los cuales se tramará los puntos."
        '
        'ChartControlCommandGalleryItemGroup12
        '
        ChartControlCommandGalleryItemGroup12.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem5, CreateRadarLineChartItem5, CreateRadarAreaChartItem5})
        '
        'CreatePolarPointChartItem5
        '
        CreatePolarPointChartItem5.Caption = "Punto Polar"
        CreatePolarPointChartItem5.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los ángulos."
        CreatePolarPointChartItem5.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los ángulos."
        '
        'CreatePolarLineChartItem2
        '
        CreatePolarLineChartItem2.Caption = "Línea Polar"
        CreatePolarLineChartItem2.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem2.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos de argumentos en un gráfico circular basándose en los ángulos."
        '
        'CreatePolarAreaChartItem5
        '
        CreatePolarAreaChartItem5.Caption = "Área Polar"
        CreatePolarAreaChartItem5.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem5.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        '
        'ChartControlCommandGalleryItemGroup14
        '
        ChartControlCommandGalleryItemGroup14.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem5, CreatePolarLineChartItem2, CreatePolarAreaChartItem5})
        '
        'CreateRangeBarChartItem2
        '
        CreateRangeBarChartItem2.Caption = "Rango de Columnas"
        CreateRangeBarChartItem2.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna representa un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem2.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna representa un rango de datos para cada valor de argumento."
        '
        'CreateSideBySideRangeBarChartItem2
        '
        CreateSideBySideRangeBarChartItem2.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem2.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem2.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada columna representa un rango de datos con dos valores cada uno."
        '
        'CreateRangeAreaChartItem5
        '
        CreateRangeAreaChartItem5.Caption = "Área de Rango"
        CreateRangeAreaChartItem5.Description = ComponentResourceManager1.GetString("CreateRangeAreaChartItem10.Description")
        CreateRangeAreaChartItem5.Hint = ComponentResourceManager1.GetString("CreateRangeAreaChartItem10.Hint")
        '
        'CreateRangeArea3DChartItem5
        '
        CreateRangeArea3DChartItem5.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem5.Description = ComponentResourceManager1.GetString("CreateRangeArea3DChartItem10.Description")
        CreateRangeArea3DChartItem5.Hint = ComponentResourceManager1.GetString("CreateRangeArea3DChartItem10.Hint")
        '
        'ChartControlCommandGalleryItemGroup15
        '
        ChartControlCommandGalleryItemGroup15.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem2, CreateSideBySideRangeBarChartItem2, CreateRangeAreaChartItem5, CreateRangeArea3DChartItem5})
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
        CreateSideBySideGanttChartItem2.Description = ComponentResourceManager1.GetString("CreateSideBySideGanttChartItem10.Description")
        CreateSideBySideGanttChartItem2.Hint = ComponentResourceManager1.GetString("CreateSideBySideGanttChartItem10.Hint")
        '
        'ChartControlCommandGalleryItemGroup17
        '
        ChartControlCommandGalleryItemGroup17.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem2, CreateSideBySideGanttChartItem2})
        Me.CommandBarGalleryDropDown14.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup6, ChartControlCommandGalleryItemGroup8, ChartControlCommandGalleryItemGroup10, ChartControlCommandGalleryItemGroup12, ChartControlCommandGalleryItemGroup14, ChartControlCommandGalleryItemGroup15, ChartControlCommandGalleryItemGroup17})
        Me.CommandBarGalleryDropDown14.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown14.Gallery.RowCount = 7
        Me.CommandBarGalleryDropDown14.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown14.Manager = Nothing
        Me.CommandBarGalleryDropDown14.Name = "CommandBarGalleryDropDown14"
        '
        'CommandBarGalleryDropDown24
        '
        Me.CommandBarGalleryDropDown24.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown24.Gallery.ColumnCount = 4

    End Sub

End Class
