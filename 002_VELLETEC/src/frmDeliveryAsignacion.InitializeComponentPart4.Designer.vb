Partial Class frmDeliveryAsignacion
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDeliveryAsignacion))
        Dim ChartControlCommandGalleryItemGroup6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
        Dim CreateLineChartItem25 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem()
        Dim CreateFullStackedLineChartItem5 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem()
        Dim CreateScatterLineChartItem3 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem()
        Dim CreateSplineChartItem5 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem()
        Dim CreateStackedLineChartItem5 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem()
        Dim CreateStepLineChartItem5 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem()
        Dim ChartControlCommandGalleryItemGroup7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine()
        Dim CreateLine3DChartItem3 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem()
        Dim CreateFullStackedLine3DChartItem3 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem()
        Dim CreateSpline3DChartItem3 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem()
        Dim CreateStackedLine3DChartItem3 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem()
        Dim CreateStepLine3DChartItem3 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem()
        Dim ChartControlCommandGalleryItemGroup8 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem6 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem6 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroup9 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem3 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem3 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroup10 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem3 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem3 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartControlCommandGalleryItemGroup11 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem3 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem3 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem3 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup12 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem3 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem3 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem3 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup13 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem2 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem3 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem3 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroup14 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem3 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        Dim ChartControlCommandGalleryItemGroup2DArea As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem4 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem4 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem4 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem4 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem4 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem4 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem4 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup3DArea As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroup15 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem7 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem7 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroup16 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem4 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem4 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroup17 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem4 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem4 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartControlCommandGalleryItemGroup18 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem4 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem4 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem4 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup19 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem4 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem4 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem4 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup20 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem3 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem3 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem4 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroup21 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem4 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem3 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        '
        'CreateLineChartItem25
        '
        CreateLineChartItem25.Caption = "Línea"
        CreateLineChartItem25.Description = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas" & _
            ". Sirve para mostrar muchos puntos de datos cuando el orden carece de importanci" & _
            "a."
        CreateLineChartItem25.Hint = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas." & _
            " Sirve para mostrar muchos puntos de datos cuando el orden carece de importancia" & _
            "."
        '
        'CreateFullStackedLineChartItem5
        '
        CreateFullStackedLineChartItem5.Caption = "Líneas Apiladas 100%"
        CreateFullStackedLineChartItem5.Description = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordena" & _
            "das." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usan" & _
            "do el gráfico de Área Apilada 100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateFullStackedLineChartItem5.Hint = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordena" & _
            "das." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usando el gr" & _
            "áfico de Área Apilada 100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        '
        'CreateScatterLineChartItem3
        '
        CreateScatterLineChartItem3.Caption = "Línea Dispersión"
        CreateScatterLineChartItem3.Description = "Representa puntos de una serie en el mismo orden que la colección."
        CreateScatterLineChartItem3.Hint = "Representa puntos de una serie en el mismo orden que la colección."
        '
        'CreateSplineChartItem5
        '
        CreateSplineChartItem5.Caption = "Contorno"
        CreateSplineChartItem5.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSplineChartItem5.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        '
        'CreateStackedLineChartItem5
        '
        CreateStackedLineChartItem5.Caption = "Líneas Apiladas"
        CreateStackedLineChartItem5.Description = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por c" & _
            "ategorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería con" & _
            "siderar el gráfico de Área Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedLineChartItem5.Hint = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por c" & _
            "ategorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería con" & _
            "siderar el gráfico de Área Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateStepLineChartItem5
        '
        CreateStepLineChartItem5.Caption = "Línea Escalonada"
        CreateStepLineChartItem5.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
            "misma serie"
        CreateStepLineChartItem5.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
            "misma serie"
        ChartControlCommandGalleryItemGroup6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem25, CreateFullStackedLineChartItem5, CreateScatterLineChartItem3, CreateSplineChartItem5, CreateStackedLineChartItem5, CreateStepLineChartItem5})
        '
        'CreateLine3DChartItem3
        '
        CreateLine3DChartItem3.Caption = "Líneas 3D"
        CreateLine3DChartItem3.Description = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres " & _
            "ejes."
        CreateLine3DChartItem3.Hint = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres " & _
            "ejes."
        '
        'CreateFullStackedLine3DChartItem3
        '
        CreateFullStackedLine3DChartItem3.Caption = "Líneas Apiladas 3D 100%"
        CreateFullStackedLine3DChartItem3.Description = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada " & _
            "serie al total agregado para los argumentos específicos (por ejemplo porcentajes" & _
            ")."
        CreateFullStackedLine3DChartItem3.Hint = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada " & _
            "serie al total agregado para los argumentos específicos (por ejemplo porcentajes" & _
            ")."
        '
        'CreateSpline3DChartItem3
        '
        CreateSpline3DChartItem3.Caption = "Contorno 3D"
        CreateSpline3DChartItem3.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSpline3DChartItem3.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        '
        'CreateStackedLine3DChartItem3
        '
        CreateStackedLine3DChartItem3.Caption = "Líneas Apiladas en 3D"
        CreateStackedLine3DChartItem3.Description = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente " & _
            "útil para comparar cuanto de cada series contribuye al total agregado para los a" & _
            "rgumentos específicos."
        CreateStackedLine3DChartItem3.Hint = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente " & _
            "útil para comparar cuanto de cada series contribuye al total agregado para los a" & _
            "rgumentos específicos."
        '
        'CreateStepLine3DChartItem3
        '
        CreateStepLine3DChartItem3.Caption = "Línea de Escalones en 3D"
        CreateStepLine3DChartItem3.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
            "misma serie"
        CreateStepLine3DChartItem3.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
            "misma serie"
        ChartControlCommandGalleryItemGroup7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem3, CreateFullStackedLine3DChartItem3, CreateSpline3DChartItem3, CreateStackedLine3DChartItem3, CreateStepLine3DChartItem3})
        '
        'CommandBarGalleryDropDown2
        '
        CommandBarGalleryDropDown2.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup6, ChartControlCommandGalleryItemGroup7})
        CommandBarGalleryDropDown2.Manager = Nothing
        CommandBarGalleryDropDown2.Name = "CommandBarGalleryDropDown2"
        '
        'CommandBarGalleryDropDown29
        '
        Me.CommandBarGalleryDropDown29.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown29.Gallery.ColumnCount = 4
        '
        'CreatePointChartItem6
        '
        CreatePointChartItem6.Caption = "Puntos"
        CreatePointChartItem6.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem6.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        '
        'CreateBubbleChartItem6
        '
        CreateBubbleChartItem6.Caption = "Burbuja"
        CreateBubbleChartItem6.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en " & _
            "lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem6.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en l" & _
            "ugar de dos. El tercer valor indica el valor del marcador de burbuja."
        ChartControlCommandGalleryItemGroup8.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem6, CreateBubbleChartItem6})
        '
        'CreateFunnelChartItem3
        '
        CreateFunnelChartItem3.Caption = "Embudo"
        CreateFunnelChartItem3.Description = resources.GetString("CreateFunnelChartItem45.Description")
        CreateFunnelChartItem3.Hint = resources.GetString("CreateFunnelChartItem45.Hint")
        '
        'CreateFunnel3DChartItem3
        '
        CreateFunnel3DChartItem3.Caption = "Embudo 3D"
        CreateFunnel3DChartItem3.Description = resources.GetString("CreateFunnel3DChartItem45.Description")
        CreateFunnel3DChartItem3.Hint = resources.GetString("CreateFunnel3DChartItem45.Hint")
        ChartControlCommandGalleryItemGroup9.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem3, CreateFunnel3DChartItem3})
        '
        'CreateStockChartItem3
        '
        CreateStockChartItem3.Caption = "Stock"
        CreateStockChartItem3.Description = resources.GetString("CreateStockChartItem45.Description")
        CreateStockChartItem3.Hint = resources.GetString("CreateStockChartItem45.Hint")
        '
        'CreateCandleStickChartItem3
        '
        CreateCandleStickChartItem3.Caption = "Vela"
        CreateCandleStickChartItem3.Description = resources.GetString("CreateCandleStickChartItem45.Description")
        CreateCandleStickChartItem3.Hint = resources.GetString("CreateCandleStickChartItem45.Hint")
        ChartControlCommandGalleryItemGroup10.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem3, CreateCandleStickChartItem3})
        '
        'CreateRadarPointChartItem3
        '
        CreateRadarPointChartItem3.Caption = "Punto Radar"
        CreateRadarPointChartItem3.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rej" & _
            "illa circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem3.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rej" & _
            "illa circular que contiene múltiples ejes donde se trazaran sus datos."
        '
        'CreateRadarLineChartItem3
        '
        CreateRadarLineChartItem3.Caption = "Línea Radar"
        CreateRadarLineChartItem3.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos" & _
            " de argumentos en una rejilla circular que contiene múltiples ejes donde se traz" & _
            "aran sus datos."
        CreateRadarLineChartItem3.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos puntos" & _
            " de argumentos en una rejilla circular que contiene múltiples ejes donde se traz" & _
            "aran sus datos."
        '
        'CreateRadarAreaChartItem3
        '
        CreateRadarAreaChartItem3.Caption = "Área Radar"
        CreateRadarAreaChartItem3.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt" & _
            "iples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem3.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt" & _
            "iples ejes, a través de los cuales se tramará los puntos."
        ChartControlCommandGalleryItemGroup11.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem3, CreateRadarLineChartItem3, CreateRadarAreaChartItem3})
        '
        'CreatePolarPointChartItem3
        '
        CreatePolarPointChartItem3.Caption = "Punto Polar"
        CreatePolarPointChartItem3.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los án" & _
            "gulos."
        CreatePolarPointChartItem3.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los án" & _
            "gulos."
        '
        'CreatePolarLineChartItem3
        '
        CreatePolarLineChartItem3.Caption = "Línea Polar"
        CreatePolarLineChartItem3.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos punto" & _
            "s de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem3.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos punto" & _
            "s de argumentos en un gráfico circular basándose en los ángulos."
        '
        'CreatePolarAreaChartItem3
        '
        CreatePolarAreaChartItem3.Caption = "Área Polar"
        CreatePolarAreaChartItem3.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem3.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        ChartControlCommandGalleryItemGroup12.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem3, CreatePolarLineChartItem3, CreatePolarAreaChartItem3})
        '
        'CreateRangeBarChartItem2
        '
        CreateRangeBarChartItem2.Caption = "Rango de Columnas"
        CreateRangeBarChartItem2.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _
            "resenta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem2.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _
            "resenta un rango de datos para cada valor de argumento."
        '
        'CreateSideBySideRangeBarChartItem2
        '
        CreateSideBySideRangeBarChartItem2.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem2.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada " & _
            "columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem2.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada " & _
            "columna representa un rango de datos con dos valores cada uno."
        '
        'CreateRangeAreaChartItem3
        '
        CreateRangeAreaChartItem3.Caption = "Área de Rango"
        CreateRangeAreaChartItem3.Description = resources.GetString("CreateRangeAreaChartItem45.Description")
        CreateRangeAreaChartItem3.Hint = resources.GetString("CreateRangeAreaChartItem45.Hint")
        '
        'CreateRangeArea3DChartItem3
        '
        CreateRangeArea3DChartItem3.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem3.Description = resources.GetString("CreateRangeArea3DChartItem45.Description")
        CreateRangeArea3DChartItem3.Hint = resources.GetString("CreateRangeArea3DChartItem45.Hint")
        ChartControlCommandGalleryItemGroup13.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem2, CreateSideBySideRangeBarChartItem2, CreateRangeAreaChartItem3, CreateRangeArea3DChartItem3})
        '
        'CreateGanttChartItem3
        '
        CreateGanttChartItem3.Caption = "Gantt"
        CreateGanttChartItem3.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem3.Hint = "Trazar distintas actividades durante el mismo periodo."
        '
        'CreateSideBySideGanttChartItem2
        '
        CreateSideBySideGanttChartItem2.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem2.Description = resources.GetString("CreateSideBySideGanttChartItem45.Description")
        CreateSideBySideGanttChartItem2.Hint = resources.GetString("CreateSideBySideGanttChartItem45.Hint")
        ChartControlCommandGalleryItemGroup14.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem3, CreateSideBySideGanttChartItem2})
        CommandBarGalleryDropDown29.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup8, ChartControlCommandGalleryItemGroup9, ChartControlCommandGalleryItemGroup10, ChartControlCommandGalleryItemGroup11, ChartControlCommandGalleryItemGroup12, ChartControlCommandGalleryItemGroup13, ChartControlCommandGalleryItemGroup14})
        Me.CommandBarGalleryDropDown29.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown29.Gallery.RowCount = 7
        Me.CommandBarGalleryDropDown29.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown29.Manager = Nothing
        Me.CommandBarGalleryDropDown29.Name = "CommandBarGalleryDropDown29"
        '
        'CommandBarGalleryDropDown21
        '
        Me.CommandBarGalleryDropDown21.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown21.Gallery.ColumnCount = 4
        ChartControlCommandGalleryItemGroup2DArea.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem4, CreateFullStackedAreaChartItem4, CreateFullStackedSplineAreaChartItem4, CreateSplineAreaChartItem4, CreateStackedAreaChartItem4, CreateStackedSplineAreaChartItem4, CreateStepAreaChartItem4})
        ChartControlCommandGalleryItemGroup3DArea.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem4, CreateFullStackedArea3DChartItem4, CreateFullStackedSplineArea3DChartItem4, CreateSplineArea3DChartItem4, CreateStackedArea3DChartItem4, CreateStackedSplineArea3DChartItem4, CreateStepArea3DChartItem4})
        Me.CommandBarGalleryDropDown21.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DArea, ChartControlCommandGalleryItemGroup3DArea})
        Me.CommandBarGalleryDropDown21.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown21.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown21.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown21.Manager = Nothing
        Me.CommandBarGalleryDropDown21.Name = "CommandBarGalleryDropDown21"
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
        CreateBubbleChartItem7.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en " & _
            "lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem7.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en l" & _
            "ugar de dos. El tercer valor indica el valor del marcador de burbuja."
        ChartControlCommandGalleryItemGroup15.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem7, CreateBubbleChartItem7})
        '
        'CreateFunnelChartItem4
        '
        CreateFunnelChartItem4.Caption = "Embudo"
        CreateFunnelChartItem4.Description = resources.GetString("CreateFunnelChartItem46.Description")
        CreateFunnelChartItem4.Hint = resources.GetString("CreateFunnelChartItem46.Hint")
        '
        'CreateFunnel3DChartItem4
        '
        CreateFunnel3DChartItem4.Caption = "Embudo 3D"
        CreateFunnel3DChartItem4.Description = resources.GetString("CreateFunnel3DChartItem46.Description")
        CreateFunnel3DChartItem4.Hint = resources.GetString("CreateFunnel3DChartItem46.Hint")
        ChartControlCommandGalleryItemGroup16.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem4, CreateFunnel3DChartItem4})
        '
        'CreateStockChartItem4
        '
        CreateStockChartItem4.Caption = "Stock"
        CreateStockChartItem4.Description = resources.GetString("CreateStockChartItem46.Description")
        CreateStockChartItem4.Hint = resources.GetString("CreateStockChartItem46.Hint")
        '
        'CreateCandleStickChartItem4
        '
        CreateCandleStickChartItem4.Caption = "Vela"
        CreateCandleStickChartItem4.Description = resources.GetString("CreateCandleStickChartItem46.Description")
        CreateCandleStickChartItem4.Hint = resources.GetString("CreateCandleStickChartItem46.Hint")
        ChartControlCommandGalleryItemGroup17.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem4, CreateCandleStickChartItem4})
        '
        'CreateRadarPointChartItem4
        '
        CreateRadarPointChartItem4.Caption = "Punto Radar"
        CreateRadarPointChartItem4.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rej" & _
            "illa circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem4.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rej" & _
            "illa circular que contiene múltiples ejes donde se trazaran sus datos."
        '
        'CreateRadarLineChartItem4
        '
        CreateRadarLineChartItem4.Caption = "Línea Radar"
        CreateRadarLineChartItem4.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos" & _
            " de argumentos en una rejilla circular que contiene múltiples ejes donde se traz" & _
            "aran sus datos."
        CreateRadarLineChartItem4.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos puntos" & _
            " de argumentos en una rejilla circular que contiene múltiples ejes donde se traz" & _
            "aran sus datos."
        '
        'CreateRadarAreaChartItem4
        '
        CreateRadarAreaChartItem4.Caption = "Área Radar"
        CreateRadarAreaChartItem4.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt" & _
            "iples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem4.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt" & _
            "iples ejes, a través de los cuales se tramará los puntos."
        ChartControlCommandGalleryItemGroup18.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem4, CreateRadarLineChartItem4, CreateRadarAreaChartItem4})
        '
        'CreatePolarPointChartItem4
        '
        CreatePolarPointChartItem4.Caption = "Punto Polar"
        CreatePolarPointChartItem4.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los án" & _
            "gulos."
        CreatePolarPointChartItem4.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los án" & _
            "gulos."
        '
        'CreatePolarLineChartItem4
        '
        CreatePolarLineChartItem4.Caption = "Línea Polar"
        CreatePolarLineChartItem4.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos punto" & _
            "s de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem4.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos punto" & _
            "s de argumentos en un gráfico circular basándose en los ángulos."
        '
        'CreatePolarAreaChartItem4
        '
        CreatePolarAreaChartItem4.Caption = "Área Polar"
        CreatePolarAreaChartItem4.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem4.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        ChartControlCommandGalleryItemGroup19.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem4, CreatePolarLineChartItem4, CreatePolarAreaChartItem4})
        '
        'CreateRangeBarChartItem3
        '
        CreateRangeBarChartItem3.Caption = "Rango de Columnas"
        CreateRangeBarChartItem3.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _
            "resenta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem3.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _
            "resenta un rango de datos para cada valor de argumento."
        '
        'CreateSideBySideRangeBarChartItem3
        '
        CreateSideBySideRangeBarChartItem3.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem3.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada " & _
            "columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem3.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada " & _
            "columna representa un rango de datos con dos valores cada uno."
        '
        'CreateRangeAreaChartItem4
        '
        CreateRangeAreaChartItem4.Caption = "Área de Rango"
        CreateRangeAreaChartItem4.Description = resources.GetString("CreateRangeAreaChartItem46.Description")
        CreateRangeAreaChartItem4.Hint = resources.GetString("CreateRangeAreaChartItem46.Hint")
        '
        'CreateRangeArea3DChartItem4
        '
        CreateRangeArea3DChartItem4.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem4.Description = resources.GetString("CreateRangeArea3DChartItem46.Description")
        CreateRangeArea3DChartItem4.Hint = resources.GetString("CreateRangeArea3DChartItem46.Hint")
        ChartControlCommandGalleryItemGroup20.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem3, CreateSideBySideRangeBarChartItem3, CreateRangeAreaChartItem4, CreateRangeArea3DChartItem4})
        '
        'CreateGanttChartItem4
        '
        CreateGanttChartItem4.Caption = "Gantt"
        CreateGanttChartItem4.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem4.Hint = "Trazar distintas actividades durante el mismo periodo."
        '
        'CreateSideBySideGanttChartItem3
        '
        CreateSideBySideGanttChartItem3.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem3.Description = resources.GetString("CreateSideBySideGanttChartItem46.Description")
        CreateSideBySideGanttChartItem3.Hint = resources.GetString("CreateSideBySideGanttChartItem46.Hint")
        ChartControlCommandGalleryItemGroup21.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem4, CreateSideBySideGanttChartItem3})
        CommandBarGalleryDropDown14.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup15, ChartControlCommandGalleryItemGroup16, ChartControlCommandGalleryItemGroup17, ChartControlCommandGalleryItemGroup18, ChartControlCommandGalleryItemGroup19, ChartControlCommandGalleryItemGroup20, ChartControlCommandGalleryItemGroup21})
        Me.CommandBarGalleryDropDown14.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown14.Gallery.RowCount = 7
        Me.CommandBarGalleryDropDown14.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown14.Manager = Nothing
        Me.CommandBarGalleryDropDown14.Name = "CommandBarGalleryDropDown14"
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
