Partial Class ocxReporteLibroVenta
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteLibroVenta))
        Dim GalleryItemGroup115 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
        Dim CreateLineChartItem215 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem()
        Dim CreateFullStackedLineChartItem215 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem()
        Dim CreateScatterLineChartItem215 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem()
        Dim CreateSplineChartItem275 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem()
        Dim CreateStackedLineChartItem275 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem()
        Dim CreateStepLineChartItem275 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem()
        Dim GalleryItemGroup116 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine()
        Dim CreateLine3DChartItem215 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem()
        Dim CreateFullStackedLine3DChartItem215 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem()
        Dim CreateSpline3DChartItem275 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem()
        Dim CreateStackedLine3DChartItem275 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem()
        Dim CreateStepLine3DChartItem275 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem()
        Dim GalleryItemGroup117 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem215 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem215 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem215 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem75 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem215 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem75 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem75 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim GalleryItemGroup118 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem215 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem215 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem215 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem215 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem215 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem215 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem215 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim GalleryItemGroup119 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim ChangePaletteGalleryItem57 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem58 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem59 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem60 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem61 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem62 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem63 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem64 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem65 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem66 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem67 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem68 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem69 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem70 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem71 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem72 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem73 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem74 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem75 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem76 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem77 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem78 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem79 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem80 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem81 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem82 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem83 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem84 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem85 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem86 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem87 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim SkinPaddingEdges1 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim SkinPaddingEdges2 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim GalleryItemGroup120 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem95 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem95 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim GalleryItemGroup121 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem65 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem65 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim GalleryItemGroup122 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem55 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem55 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim GalleryItemGroup123 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem65 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem65 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem65 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim GalleryItemGroup124 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem65 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem65 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem65 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim GalleryItemGroup125 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem55 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem55 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem55 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem55 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim GalleryItemGroup126 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem5 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem5 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        'CommandBarGalleryDropDown10
        CreateLineChartItem215.Caption = "Línea"
        CreateLineChartItem215.Description = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas" & _
            ". Sirve para mostrar muchos puntos de datos cuando el orden carece de importanci" & _
            "a."
        CreateLineChartItem215.Hint = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas" & _
            ". Sirve para mostrar muchos puntos de datos cuando el orden carece de importanci" & _
            "a."
        CreateFullStackedLineChartItem215.Caption = "Líneas Apiladas 100%"
        CreateFullStackedLineChartItem215.Description = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenada" & _
            "s." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usando el gráfico de Área Apilada 100% en " & _
            "su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateFullStackedLineChartItem215.Hint = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenada" & _
            "s." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usando el gráfico de Área Apilada 100% en " & _
            "su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateScatterLineChartItem215.Caption = "Línea Dispersión"
        CreateScatterLineChartItem215.Description = "Representa puntos de una serie en el mismo orden que la colección."
        CreateScatterLineChartItem215.Hint = "Representa puntos de una serie en el mismo orden que la colección."
        CreateSplineChartItem275.Caption = "Contorno"
        CreateSplineChartItem275.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSplineChartItem275.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateStackedLineChartItem275.Caption = "Líneas Apiladas"
        CreateStackedLineChartItem275.Description = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por ca" & _
            "tegorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería considerar el gráfico de Área Apilada en su lu" & _
            "gar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedLineChartItem275.Hint = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por ca" & _
            "tegorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería considerar el gráfico de Área Apilada en su lu" & _
            "gar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStepLineChartItem275.Caption = "Línea Escalonada"
        CreateStepLineChartItem275.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
            "sma serie"
        CreateStepLineChartItem275.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
            "sma serie"
        GalleryItemGroup115.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem215, CreateFullStackedLineChartItem215, CreateScatterLineChartItem215, CreateSplineChartItem275, CreateStackedLineChartItem275, CreateStepLineChartItem275})
        CreateLine3DChartItem215.Caption = "Líneas 3D"
        CreateLine3DChartItem215.Description = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres e" & _
            "jes."
        CreateLine3DChartItem215.Hint = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres e" & _
            "jes."
        CreateFullStackedLine3DChartItem215.Caption = "Líneas Apiladas 3D 100%"
        CreateFullStackedLine3DChartItem215.Description = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada " & _
            "serie al total agregado para los argumentos específicos (por ejemplo porcentajes)" & _
            "."
        CreateFullStackedLine3DChartItem215.Hint = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada " & _
            "serie al total agregado para los argumentos específicos (por ejemplo porcentajes)" & _
            "."
        CreateSpline3DChartItem275.Caption = "Contorno 3D"
        CreateSpline3DChartItem275.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSpline3DChartItem275.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateStackedLine3DChartItem275.Caption = "Líneas Apiladas en 3D"
        CreateStackedLine3DChartItem275.Description = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente ú" & _
            "til para comparar cuanto de cada series contribuye al total agregado para los arg" & _
            "umentos específicos."
        CreateStackedLine3DChartItem275.Hint = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente ú" & _
            "til para comparar cuanto de cada series contribuye al total agregado para los arg" & _
            "umentos específicos."
        CreateStepLine3DChartItem275.Caption = "Línea de Escalones en 3D"
        CreateStepLine3DChartItem275.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
            "sma serie"
        CreateStepLine3DChartItem275.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
            "sma serie"
        GalleryItemGroup116.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem215, CreateFullStackedLine3DChartItem215, CreateSpline3DChartItem275, CreateStackedLine3DChartItem275, CreateStepLine3DChartItem275})
        Me.CommandBarGalleryDropDown10.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup115, GalleryItemGroup116})
        Me.CommandBarGalleryDropDown10.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown10.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown10.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown10.Manager = Nothing
        Me.CommandBarGalleryDropDown10.Name = "CommandBarGalleryDropDown10"
        'CommandBarGalleryDropDown13
        Me.CommandBarGalleryDropDown13.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown13.Gallery.ColumnCount = 4
        CreateAreaChartItem215.Caption = "Área"
        CreateAreaChartItem215.Description = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las di" & _
            "ferencias entre distintos conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateAreaChartItem215.Hint = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las di" & _
            "ferencias entre distintos conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem215.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem215.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de " & _
            "categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporción a c" & _
            "ada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem215.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de " & _
            "categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporción a c" & _
            "ada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedSplineAreaChartItem215.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem215.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a t" & _
            "ravés de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem215.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a t" & _
            "ravés de cada punto en una serie ."
        CreateSplineAreaChartItem75.Caption = "Contorno Área"
        CreateSplineAreaChartItem75.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada" & _
            " punto en una serie ."
        CreateSplineAreaChartItem75.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada" & _
            " punto en una serie ."
        CreateStackedAreaChartItem215.Caption = "Área de Contorno"
        CreateStackedAreaChartItem215.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las c" & _
            "ategorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los totales a trav" & _
            "és de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedAreaChartItem215.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las c" & _
            "ategorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los totales a trav" & _
            "és de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedSplineAreaChartItem75.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem75.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través d" & _
            "e cada punto en una serie ."
        CreateStackedSplineAreaChartItem75.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través d" & _
            "e cada punto en una serie ."
        CreateStepAreaChartItem75.Caption = "Área de Escalón"
        CreateStepAreaChartItem75.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la mi" & _
            "sma serie"
        CreateStepAreaChartItem75.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la mi" & _
            "sma serie"
        GalleryItemGroup117.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem215, CreateFullStackedAreaChartItem215, CreateFullStackedSplineAreaChartItem215, CreateSplineAreaChartItem75, CreateStackedAreaChartItem215, CreateStackedSplineAreaChartItem75, CreateStepAreaChartItem75})
        CreateArea3DChartItem215.Caption = "Área 3D"
        CreateArea3DChartItem215.Description = resources.GetString("CreateArea3DChartItem3.Description")
        CreateArea3DChartItem215.Hint = resources.GetString("CreateArea3DChartItem3.Hint")
        CreateFullStackedArea3DChartItem215.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem215.Description = resources.GetString("CreateFullStackedArea3DChartItem3.Description")
        CreateFullStackedArea3DChartItem215.Hint = resources.GetString("CreateFullStackedArea3DChartItem3.Hint")
        CreateFullStackedSplineArea3DChartItem215.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem215.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lín" & _
            "ea a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem215.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lín" & _
            "ea a través de cada punto de los datos."
        CreateSplineArea3DChartItem215.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem215.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los pun" & _
            "tos de cada serie."
        CreateSplineArea3DChartItem215.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los pun" & _
            "tos de cada serie."
        CreateStackedArea3DChartItem215.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem215.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de dato" & _
            "s se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem215.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de dato" & _
            "s se agrega con los valores de datos subyacentes."
        CreateStackedSplineArea3DChartItem215.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem215.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a t" & _
            "ravés de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem215.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a t" & _
            "ravés de cada punto en una serie ."
        CreateStepArea3DChartItem215.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem215.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
            "sma serie"
        CreateStepArea3DChartItem215.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
            "sma serie"
        GalleryItemGroup118.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem215, CreateFullStackedArea3DChartItem215, CreateFullStackedSplineArea3DChartItem215, CreateSplineArea3DChartItem215, CreateStackedArea3DChartItem215, CreateStackedSplineArea3DChartItem215, CreateStepArea3DChartItem215})
        Me.CommandBarGalleryDropDown13.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup117, GalleryItemGroup118})
        Me.CommandBarGalleryDropDown13.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown13.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown13.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown13.Manager = Nothing
        Me.CommandBarGalleryDropDown13.Name = "CommandBarGalleryDropDown13"
        'CommandBarGalleryDropDown23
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
        ChangePaletteGalleryItem57.Caption = "Ápice"
        ChangePaletteGalleryItem57.Image = CType(resources.GetObject("ChangePaletteGalleryItem1.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem57.Tag = "Apex"
        ChangePaletteGalleryItem58.Caption = "Árboles"
        ChangePaletteGalleryItem58.Image = CType(resources.GetObject("ChangePaletteGalleryItem2.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem58.Tag = "The Trees"
        ChangePaletteGalleryItem59.Caption = "Aspecto"
        ChangePaletteGalleryItem59.Image = CType(resources.GetObject("ChangePaletteGalleryItem3.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem59.Tag = "Aspect"
        ChangePaletteGalleryItem60.Caption = "Blanco y Negro"
        ChangePaletteGalleryItem60.Image = CType(resources.GetObject("ChangePaletteGalleryItem4.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem60.Tag = "Black and White"
        ChangePaletteGalleryItem61.Caption = "Chameleon"
        ChangePaletteGalleryItem61.Image = CType(resources.GetObject("ChangePaletteGalleryItem5.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem61.Tag = "Chameleon"
        ChangePaletteGalleryItem62.Caption = "Cívico"
        ChangePaletteGalleryItem62.Image = CType(resources.GetObject("ChangePaletteGalleryItem6.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem62.Tag = "Civic"
        ChangePaletteGalleryItem63.Caption = "Colores Naturales"
        ChangePaletteGalleryItem63.Image = CType(resources.GetObject("ChangePaletteGalleryItem7.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem63.Tag = "Nature Colors"
        ChangePaletteGalleryItem64.Caption = "Concurso"
        ChangePaletteGalleryItem64.Image = CType(resources.GetObject("ChangePaletteGalleryItem8.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem64.Tag = "Concourse"
        ChangePaletteGalleryItem65.Caption = "Equidad"
        ChangePaletteGalleryItem65.Image = CType(resources.GetObject("ChangePaletteGalleryItem9.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem65.Tag = "Equity"
        ChangePaletteGalleryItem66.Caption = "Escala de grises"
        ChangePaletteGalleryItem66.Image = CType(resources.GetObject("ChangePaletteGalleryItem10.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem66.Tag = "Grayscale"
        ChangePaletteGalleryItem67.Caption = "Flujo"
        ChangePaletteGalleryItem67.Image = CType(resources.GetObject("ChangePaletteGalleryItem11.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem67.Tag = "Flow"
        ChangePaletteGalleryItem68.Caption = "Fundución"
        ChangePaletteGalleryItem68.Image = CType(resources.GetObject("ChangePaletteGalleryItem12.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem68.Tag = "Foundry"
        ChangePaletteGalleryItem69.Caption = "Luces Septentrional "
        ChangePaletteGalleryItem69.Image = CType(resources.GetObject("ChangePaletteGalleryItem13.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem69.Tag = "Northern Lights"
        ChangePaletteGalleryItem70.Caption = "Metro"
        ChangePaletteGalleryItem70.Image = CType(resources.GetObject("ChangePaletteGalleryItem14.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem70.Tag = "Metro"
        ChangePaletteGalleryItem71.Caption = "Mezclado"
        ChangePaletteGalleryItem71.Image = CType(resources.GetObject("ChangePaletteGalleryItem15.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem71.Tag = "Mixed"
        ChangePaletteGalleryItem72.Caption = "Mirador"
        ChangePaletteGalleryItem72.Image = CType(resources.GetObject("ChangePaletteGalleryItem16.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem72.Tag = "Oriel"
        ChangePaletteGalleryItem73.Caption = "Módulo"
        ChangePaletteGalleryItem73.Image = CType(resources.GetObject("ChangePaletteGalleryItem17.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem73.Tag = "Module"
        ChangePaletteGalleryItem74.Caption = "Neblina"
        ChangePaletteGalleryItem74.Image = CType(resources.GetObject("ChangePaletteGalleryItem18.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem74.Tag = "In A Fog"
        ChangePaletteGalleryItem75.Caption = "Office"
        ChangePaletteGalleryItem75.Image = CType(resources.GetObject("ChangePaletteGalleryItem19.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem75.Tag = "Office"
        ChangePaletteGalleryItem76.Caption = "Opulento"
        ChangePaletteGalleryItem76.Image = CType(resources.GetObject("ChangePaletteGalleryItem20.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem76.Tag = "Opulent"
        ChangePaletteGalleryItem77.Caption = "Origen"
        ChangePaletteGalleryItem77.Image = CType(resources.GetObject("ChangePaletteGalleryItem21.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem77.Tag = "Origin"
        ChangePaletteGalleryItem78.Caption = "Papel"
        ChangePaletteGalleryItem78.Image = CType(resources.GetObject("ChangePaletteGalleryItem22.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem78.Tag = "Paper"
        ChangePaletteGalleryItem79.Caption = "Pastel"
        ChangePaletteGalleryItem79.Image = CType(resources.GetObject("ChangePaletteGalleryItem23.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem79.Tag = "Pastel Kit"
        ChangePaletteGalleryItem80.Caption = "Predeterminado"
        ChangePaletteGalleryItem80.Checked = True
        ChangePaletteGalleryItem80.Image = CType(resources.GetObject("ChangePaletteGalleryItem24.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem80.Tag = "Default"
        ChangePaletteGalleryItem81.Caption = "Promedio"
        ChangePaletteGalleryItem81.Image = CType(resources.GetObject("ChangePaletteGalleryItem25.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem81.Tag = "Median"
        ChangePaletteGalleryItem82.Caption = "Solstice"
        ChangePaletteGalleryItem82.Image = CType(resources.GetObject("ChangePaletteGalleryItem26.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem82.Tag = "Solstice"
        ChangePaletteGalleryItem83.Caption = "Tarta de Arcilla"
        ChangePaletteGalleryItem83.Image = CType(resources.GetObject("ChangePaletteGalleryItem27.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem83.Tag = "Terracotta Pie"
        ChangePaletteGalleryItem84.Caption = "Técnico"
        ChangePaletteGalleryItem84.Image = CType(resources.GetObject("ChangePaletteGalleryItem28.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem84.Tag = "Technic"
        ChangePaletteGalleryItem85.Caption = "Trek"
        ChangePaletteGalleryItem85.Image = CType(resources.GetObject("ChangePaletteGalleryItem29.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem85.Tag = "Trek"
        ChangePaletteGalleryItem86.Caption = "Urbano"
        ChangePaletteGalleryItem86.Image = CType(resources.GetObject("ChangePaletteGalleryItem30.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem86.Tag = "Urban"
        ChangePaletteGalleryItem87.Caption = "Vigor"
        ChangePaletteGalleryItem87.Image = CType(resources.GetObject("ChangePaletteGalleryItem31.Image"), System.Drawing.Image)
        ChangePaletteGalleryItem87.Tag = "Verve"
        GalleryItemGroup119.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {ChangePaletteGalleryItem57, ChangePaletteGalleryItem58, ChangePaletteGalleryItem59, ChangePaletteGalleryItem60, ChangePaletteGalleryItem61, ChangePaletteGalleryItem62, ChangePaletteGalleryItem63, ChangePaletteGalleryItem64, ChangePaletteGalleryItem65, ChangePaletteGalleryItem66, ChangePaletteGalleryItem67, ChangePaletteGalleryItem68, ChangePaletteGalleryItem69, ChangePaletteGalleryItem70, ChangePaletteGalleryItem71, ChangePaletteGalleryItem72, ChangePaletteGalleryItem73, ChangePaletteGalleryItem74, ChangePaletteGalleryItem75, ChangePaletteGalleryItem76, ChangePaletteGalleryItem77, ChangePaletteGalleryItem78, ChangePaletteGalleryItem79, ChangePaletteGalleryItem80, ChangePaletteGalleryItem81, ChangePaletteGalleryItem82, ChangePaletteGalleryItem83, ChangePaletteGalleryItem84, ChangePaletteGalleryItem85, ChangePaletteGalleryItem86, ChangePaletteGalleryItem87})
        Me.CommandBarGalleryDropDown23.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup119})
        Me.CommandBarGalleryDropDown23.Gallery.ImageSize = New System.Drawing.Size(160, 10)
        Me.CommandBarGalleryDropDown23.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.MiddleLeft
        Me.CommandBarGalleryDropDown23.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Left
        SkinPaddingEdges1.Bottom = -3
        SkinPaddingEdges1.Top = -3
        Me.CommandBarGalleryDropDown23.Gallery.ItemImagePadding = SkinPaddingEdges1
        SkinPaddingEdges2.Bottom = -3
        SkinPaddingEdges2.Top = -3
        Me.CommandBarGalleryDropDown23.Gallery.ItemTextPadding = SkinPaddingEdges2
        Me.CommandBarGalleryDropDown23.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown23.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown23.Gallery.ShowItemText = True
        Me.CommandBarGalleryDropDown23.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown23.Manager = Nothing
        Me.CommandBarGalleryDropDown23.Name = "CommandBarGalleryDropDown23"
        'CommandBarGalleryDropDown14
        Me.CommandBarGalleryDropDown14.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown14.Gallery.ColumnCount = 4
        CreatePointChartItem95.Caption = "Puntos"
        CreatePointChartItem95.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem95.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreateBubbleChartItem95.Caption = "Burbuja"
        CreateBubbleChartItem95.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en l" & _
            "ugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem95.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en l" & _
            "ugar de dos. El tercer valor indica el valor del marcador de burbuja."
        GalleryItemGroup120.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem95, CreateBubbleChartItem95})
        CreateFunnelChartItem65.Caption = "Embudo"
        CreateFunnelChartItem65.Description = resources.GetString("CreateFunnelChartItem3.Description")
        CreateFunnelChartItem65.Hint = resources.GetString("CreateFunnelChartItem3.Hint")
        CreateFunnel3DChartItem65.Caption = "Embudo 3D"
        CreateFunnel3DChartItem65.Description = resources.GetString("CreateFunnel3DChartItem3.Description")
        CreateFunnel3DChartItem65.Hint = resources.GetString("CreateFunnel3DChartItem3.Hint")
        GalleryItemGroup121.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem65, CreateFunnel3DChartItem65})
        CreateStockChartItem55.Caption = "Stock"
        CreateStockChartItem55.Description = resources.GetString("CreateStockChartItem3.Description")
        CreateStockChartItem55.Hint = resources.GetString("CreateStockChartItem3.Hint")
        CreateCandleStickChartItem55.Caption = "Vela"
        CreateCandleStickChartItem55.Description = resources.GetString("CreateCandleStickChartItem3.Description")
        CreateCandleStickChartItem55.Hint = resources.GetString("CreateCandleStickChartItem3.Hint")
        GalleryItemGroup122.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem55, CreateCandleStickChartItem55})
        CreateRadarPointChartItem65.Caption = "Punto Radar"
        CreateRadarPointChartItem65.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una reje" & _
            "lla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem65.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una reje" & _
            "lla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarLineChartItem65.Caption = "Línea Radar"
        CreateRadarLineChartItem65.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos " & _
            "de argumentos en una rejilla circular que contiene múltiples ejes donde se trazar" & _
            "an sus datos."
        CreateRadarLineChartItem65.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos puntos " & _
            "de argumentos en una rejilla circular que contiene múltiples ejes donde se trazar" & _
            "an sus datos."
        CreateRadarAreaChartItem65.Caption = "Área Radar"
        CreateRadarAreaChartItem65.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt" & _
            "iples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem65.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múlt" & _
            "iples ejes, a través de los cuales se tramará los puntos."
        GalleryItemGroup123.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem65, CreateRadarLineChartItem65, CreateRadarAreaChartItem65})
        CreatePolarPointChartItem65.Caption = "Punto Polar"
        CreatePolarPointChartItem65.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los án" & _
            "gulos."
        CreatePolarPointChartItem65.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los án" & _
            "gulos."
        CreatePolarLineChartItem65.Caption = "Línea Polar"
        CreatePolarLineChartItem65.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos" & _
            " de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem65.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos" & _
            " de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem65.Caption = "Área Polar"
        CreatePolarAreaChartItem65.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem65.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        GalleryItemGroup124.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem65, CreatePolarLineChartItem65, CreatePolarAreaChartItem65})
        CreateRangeBarChartItem55.Caption = "Rango de Columnas"
        CreateRangeBarChartItem55.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna repre" & _
            "senta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem55.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna repre" & _
            "senta un rango de datos para cada valor de argumento."
        CreateSideBySideRangeBarChartItem55.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem55.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada " & _
            "columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem55.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada " & _
            "columna representa un rango de datos con dos valores cada uno."
        CreateRangeAreaChartItem55.Caption = "Área de Rango"
        CreateRangeAreaChartItem55.Description = resources.GetString("CreateRangeAreaChartItem3.Description")
        CreateRangeAreaChartItem55.Hint = resources.GetString("CreateRangeAreaChartItem3.Hint")
        CreateRangeArea3DChartItem55.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem55.Description = resources.GetString("CreateRangeArea3DChartItem3.Description")
        CreateRangeArea3DChartItem55.Hint = resources.GetString("CreateRangeArea3DChartItem3.Hint")
        GalleryItemGroup125.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem55, CreateSideBySideRangeBarChartItem55, CreateRangeAreaChartItem55, CreateRangeArea3DChartItem55})
        CreateGanttChartItem5.Caption = "Gantt"
        CreateGanttChartItem5.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem5.Hint = "Trazar distintas actividades durante el mismo periodo."
        CreateSideBySideGanttChartItem5.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem5.Description = resources.GetString("CreateSideBySideGanttChartItem3.Description")
        CreateSideBySideGanttChartItem5.Hint = resources.GetString("CreateSideBySideGanttChartItem3.Hint")
        GalleryItemGroup126.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem5, CreateSideBySideGanttChartItem5})
        Me.CommandBarGalleryDropDown14.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup120, GalleryItemGroup121, GalleryItemGroup122, GalleryItemGroup123, GalleryItemGroup124, GalleryItemGroup125, GalleryItemGroup126})
        Me.CommandBarGalleryDropDown14.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown14.Gallery.RowCount = 7
        Me.CommandBarGalleryDropDown14.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown14.Manager = Nothing
        Me.CommandBarGalleryDropDown14.Name = "CommandBarGalleryDropDown14"
    End Sub
End Class
