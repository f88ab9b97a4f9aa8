Partial Class ocxReporteDelivery
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteDelivery))
        Dim ChartControlCommandGalleryItemGroup2DLine1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
        Dim CreateLineChartItem17 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem()
        Dim CreateFullStackedLineChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem()
        Dim CreateScatterLineChartItem1 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem()
        Dim CreateSplineChartItem1 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem()
        Dim CreateStackedLineChartItem1 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem()
        Dim CreateStepLineChartItem1 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem()
        Dim ChartControlCommandGalleryItemGroup3DLine1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine()
        Dim CreateLine3DChartItem1 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem()
        Dim CreateFullStackedLine3DChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem()
        Dim CreateSpline3DChartItem1 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem()
        Dim CreateStackedLine3DChartItem1 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem()
        Dim CreateStepLine3DChartItem1 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DLine2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
        Dim CreateLineChartItem18 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem()
        Dim CreateFullStackedLineChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem()
        Dim CreateScatterLineChartItem2 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem()
        Dim CreateSplineChartItem2 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem()
        Dim CreateStackedLineChartItem2 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem()
        Dim CreateStepLineChartItem2 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem()
        Dim ChartControlCommandGalleryItemGroup3DLine2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine()
        Dim CreateLine3DChartItem2 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem()
        Dim CreateFullStackedLine3DChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem()
        Dim CreateSpline3DChartItem2 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem()
        Dim CreateStackedLine3DChartItem2 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem()
        Dim CreateStepLine3DChartItem2 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim CreatePieChartItem10 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim CreateDoughnutChartItem1 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim ChartControlCommandGalleryItemGroup3DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim CreatePie3DChartItem1 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim CreateDoughnut3DChartItem1 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        Dim ChartControlCommandGalleryItemGroupPoint1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem1 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem1 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroupFunnel1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem9 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem9 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroupFinancial1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem9 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem9 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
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
        Dim CreateRangeAreaChartItem9 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem9 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupGantt1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem1 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem9 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        Dim ChartControlCommandGalleryItemGroup2DBar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
        Dim CreateRotatedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
        Dim CreateRotatedFullStackedBarChartItem9 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
        Dim CreateRotatedSideBySideFullStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
        Dim CreateRotatedSideBySideStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
        Dim CreateRotatedStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
        Dim SkinPaddingEdges1 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim SkinPaddingEdges2 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim ChartControlCommandGalleryItemGroup2DPie2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim CreatePieChartItem11 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim CreateDoughnutChartItem2 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim ChartControlCommandGalleryItemGroup3DPie2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim CreatePie3DChartItem2 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim CreateDoughnut3DChartItem2 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn()
        Dim CreateBarChartItem1 As DevExpress.XtraCharts.UI.CreateBarChartItem = New DevExpress.XtraCharts.UI.CreateBarChartItem()
        Dim CreateFullStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBarChartItem()
        Dim CreateSideBySideFullStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBarChartItem()
        Dim CreateSideBySideStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBarChartItem()
        Dim CreateStackedBarChartItem1 As DevExpress.XtraCharts.UI.CreateStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup3DColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn()
        Dim CreateBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateBar3DChartItem = New DevExpress.XtraCharts.UI.CreateBar3DChartItem()
        Dim CreateFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedBar3DChartItem()
        Dim CreateManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreateManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateManhattanBarChartItem()
        Dim CreateSideBySideFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideFullStackedBar3DChartItem()
        Dim CreateSideBySideStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideStackedBar3DChartItem()
        Dim CreateStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupCylinderColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn()
        Dim CreateCylinderBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderBar3DChartItem()
        Dim CreateCylinderFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderFullStackedBar3DChartItem()
        Dim CreateCylinderManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateCylinderManhattanBarChartItem()
        Dim CreateCylinderSideBySideFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideFullStackedBar3DChartItem()
        Dim CreateCylinderSideBySideStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderSideBySideStackedBar3DChartItem()
        Dim CreateCylinderStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateCylinderStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupConeColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn()
        Dim CreateConeBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeBar3DChartItem()
        Dim CreateConeFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeFullStackedBar3DChartItem()
        Dim CreateConeManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreateConeManhattanBarChartItem()
        Dim CreateConeSideBySideFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideFullStackedBar3DChartItem()
        Dim CreateConeSideBySideStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeSideBySideStackedBar3DChartItem()
        Dim CreateConeStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreateConeStackedBar3DChartItem()
        Dim ChartControlCommandGalleryItemGroupPyramidColumn1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn()
        Dim CreatePyramidBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidBar3DChartItem()
        Dim CreatePyramidFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidFullStackedBar3DChartItem()
        Dim CreatePyramidManhattanBarChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem = New DevExpress.XtraCharts.UI.CreatePyramidManhattanBarChartItem()
        Dim CreatePyramidSideBySideFullStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideFullStackedBar3DChartItem()
        Dim CreatePyramidSideBySideStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidSideBySideStackedBar3DChartItem()
        Dim CreatePyramidStackedBar3DChartItem1 As DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem = New DevExpress.XtraCharts.UI.CreatePyramidStackedBar3DChartItem()
        Dim GalleryItemGroup1() As DevExpress.XtraBars.Ribbon.GalleryItem
        Dim GalleryItemGroup2() As DevExpress.XtraBars.Ribbon.GalleryItemGroup
        Dim Size34 As System.Drawing.Size

        CreateLineChartItem17.Caption = "Línea"
        CreateLineChartItem17.Description = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas" & _
            ". Sirve para mostrar muchos puntos de datos cuando el orden carece de importanci" & _
            "a."
        CreateLineChartItem17.Hint = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas" & _
            ". Sirve para mostrar muchos puntos de datos cuando el orden carece de importanci" & _
            "a."
        CreateFullStackedLineChartItem1.Caption = "Líneas Apiladas 100%"
        CreateFullStackedLineChartItem1.Description = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenada" & _
            "s." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usando e" & _
            "l gráfico de Área Apilada 100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateFullStackedLineChartItem1.Hint = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenada" & _
            "s." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usando e" & _
            "l gráfico de Área Apilada 100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateScatterLineChartItem1.Caption = "Línea Dispersión"
        CreateScatterLineChartItem1.Description = "Representa puntos de una serie en el mismo orden que la colección."
        CreateScatterLineChartItem1.Hint = "Representa puntos de una serie en el mismo orden que la colección."
        CreateSplineChartItem1.Caption = "Contorno"
        CreateSplineChartItem1.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSplineChartItem1.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateStackedLineChartItem1.Caption = "Líneas Apiladas"
        CreateStackedLineChartItem1.Description = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por c" & _
            "ategorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás deberí" & _
            "a considerar el gráfico de Área Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedLineChartItem1.Hint = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por c" & _
            "ategorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás deberí" & _
            "a considerar el gráfico de Área Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStepLineChartItem1.Caption = "Línea Escalonada"
        CreateStepLineChartItem1.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
            "misma serie"
        CreateStepLineChartItem1.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
            "misma serie"
        GalleryItemGroup1 = New DevExpress.XtraBars.Ribbon.GalleryItem(5) {}
        GalleryItemGroup1(0) = CreateLineChartItem17
        GalleryItemGroup1(1) = CreateFullStackedLineChartItem1
        GalleryItemGroup1(2) = CreateScatterLineChartItem1
        GalleryItemGroup1(3) = CreateSplineChartItem1
        GalleryItemGroup1(4) = CreateStackedLineChartItem1
        GalleryItemGroup1(5) = CreateStepLineChartItem1
        ChartControlCommandGalleryItemGroup2DLine1.Items.AddRange(GalleryItemGroup1)
        CreateLine3DChartItem1.Caption = "Líneas 3D"
        CreateLine3DChartItem1.Description = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres " & _
            "ejes."
        CreateLine3DChartItem1.Hint = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres " & _
            "ejes."
        CreateFullStackedLine3DChartItem1.Caption = "Líneas Apiladas 3D 100%"
        CreateFullStackedLine3DChartItem1.Description = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada s" & _
            "erie al total agregado para los argumentos específicos (por ejemplo porcentajes)" & _
            "."
        CreateFullStackedLine3DChartItem1.Hint = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada s" & _
            "erie al total agregado para los argumentos específicos (por ejemplo porcentajes)" & _
            "."
        CreateSpline3DChartItem1.Caption = "Contorno 3D"
        CreateSpline3DChartItem1.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSpline3DChartItem1.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateStackedLine3DChartItem1.Caption = "Líneas Apiladas en 3D"
        CreateStackedLine3DChartItem1.Description = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente ú" & _
            "til para comparar cuanto de cada series contribuye al total agregado para los arg" & _
            "umentos específicos."
        CreateStackedLine3DChartItem1.Hint = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente ú" & _
            "til para comparar cuanto de cada series contribuye al total agregado para los arg" & _
            "umentos específicos."
        CreateStepLine3DChartItem1.Caption = "Línea de Escalones en 3D"
        CreateStepLine3DChartItem1.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
            "misma serie"
        CreateStepLine3DChartItem1.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " & _
            "misma serie"
        GalleryItemGroup1 = New DevExpress.XtraBars.Ribbon.GalleryItem(4) {}
        GalleryItemGroup1(0) = CreateLine3DChartItem1
        GalleryItemGroup1(1) = CreateFullStackedLine3DChartItem1
        GalleryItemGroup1(2) = CreateSpline3DChartItem1
        GalleryItemGroup1(3) = CreateStackedLine3DChartItem1
        GalleryItemGroup1(4) = CreateStepLine3DChartItem1
        ChartControlCommandGalleryItemGroup3DLine1.Items.AddRange(GalleryItemGroup1)
        GalleryItemGroup2 = New DevExpress.XtraBars.Ribbon.GalleryItemGroup(1) {}
        GalleryItemGroup2(0) = ChartControlCommandGalleryItemGroup2DLine1
        GalleryItemGroup2(1) = ChartControlCommandGalleryItemGroup3DLine1
        Me.CommandBarGalleryDropDown25.Gallery.Groups.AddRange(GalleryItemGroup2)
        Me.CommandBarGalleryDropDown25.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown25.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown25.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown25.Manager = Nothing
        Me.CommandBarGalleryDropDown25.Name = "CommandBarGalleryDropDown25"
        Me.CommandBarGalleryDropDown18.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown18.Gallery.ColumnCount = 3
        GalleryItemGroup1 = New DevExpress.XtraBars.Ribbon.GalleryItem(5) {}
        GalleryItemGroup1(0) = CreateLineChartItem18
        GalleryItemGroup1(1) = CreateFullStackedLineChartItem2
        GalleryItemGroup1(2) = CreateScatterLineChartItem2
        GalleryItemGroup1(3) = CreateSplineChartItem2
        GalleryItemGroup1(4) = CreateStackedLineChartItem2
        GalleryItemGroup1(5) = CreateStepLineChartItem2
        ChartControlCommandGalleryItemGroup2DLine2.Items.AddRange(GalleryItemGroup1)
        GalleryItemGroup1 = New DevExpress.XtraBars.Ribbon.GalleryItem(4) {}
        GalleryItemGroup1(0) = CreateLine3DChartItem2
        GalleryItemGroup1(1) = CreateFullStackedLine3DChartItem2
        GalleryItemGroup1(2) = CreateSpline3DChartItem2
        GalleryItemGroup1(3) = CreateStackedLine3DChartItem2
        GalleryItemGroup1(4) = CreateStepLine3DChartItem2
        ChartControlCommandGalleryItemGroup3DLine2.Items.AddRange(GalleryItemGroup1)
        GalleryItemGroup2 = New DevExpress.XtraBars.Ribbon.GalleryItemGroup(1) {}
        GalleryItemGroup2(0) = ChartControlCommandGalleryItemGroup2DLine2
        GalleryItemGroup2(1) = ChartControlCommandGalleryItemGroup3DLine2
        Me.CommandBarGalleryDropDown18.Gallery.Groups.AddRange(GalleryItemGroup2)
        Me.CommandBarGalleryDropDown18.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown18.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown18.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown18.Manager = Nothing
        Me.CommandBarGalleryDropDown18.Name = "CommandBarGalleryDropDown18"
        Me.CommandBarGalleryDropDown26.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown26.Gallery.ColumnCount = 2
        CreatePieChartItem10.Caption = "Tarta"
        CreatePieChartItem10.Description = resources.GetString("CreatePieChartItem10.Description")
        CreatePieChartItem10.Hint = resources.GetString("CreatePieChartItem10.Hint")
        CreateDoughnutChartItem1.Caption = "Donut"
        CreateDoughnutChartItem1.Description = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pe" & _
            "ro permite múltiples series."
        CreateDoughnutChartItem1.Hint = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pe" & _
            "ro permite múltiples series."
        GalleryItemGroup1 = New DevExpress.XtraBars.Ribbon.GalleryItem(1) {}
        GalleryItemGroup1(0) = CreatePieChartItem10
        GalleryItemGroup1(1) = CreateDoughnutChartItem1
        ChartControlCommandGalleryItemGroup2DPie1.Items.AddRange(GalleryItemGroup1)
        CreatePie3DChartItem1.Caption = "Tarta en 3D"
        CreatePie3DChartItem1.Description = "Mostrar la contribución de cada punto sobre un total."
        CreatePie3DChartItem1.Hint = "Mostrar la contribución de cada punto sobre un total."
        CreateDoughnut3DChartItem1.Caption = "Donut en 3D"
        CreateDoughnut3DChartItem1.Description = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el formato" & _
            " de tarta, pero con un agujero en medio."
        CreateDoughnut3DChartItem1.Hint = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el formato" & _
            " de tarta, pero con un agujero en medio."
        GalleryItemGroup1 = New DevExpress.XtraBars.Ribbon.GalleryItem(1) {}
        GalleryItemGroup1(0) = CreatePie3DChartItem1
        GalleryItemGroup1(1) = CreateDoughnut3DChartItem1
        ChartControlCommandGalleryItemGroup3DPie1.Items.AddRange(GalleryItemGroup1)
        GalleryItemGroup2 = New DevExpress.XtraBars.Ribbon.GalleryItemGroup(1) {}
        GalleryItemGroup2(0) = ChartControlCommandGalleryItemGroup2DPie1
        GalleryItemGroup2(1) = ChartControlCommandGalleryItemGroup3DPie1
        Me.CommandBarGalleryDropDown26.Gallery.Groups.AddRange(GalleryItemGroup2)
        Me.CommandBarGalleryDropDown26.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown26.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown26.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown26.Manager = Nothing
        Me.CommandBarGalleryDropDown26.Name = "CommandBarGalleryDropDown26"
        Me.CommandBarGalleryDropDown29.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown29.Gallery.ColumnCount = 4
        CreatePointChartItem1.Caption = "Puntos"
        CreatePointChartItem1.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem1.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreateBubbleChartItem1.Caption = "Burbuja"
        CreateBubbleChartItem1.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en l" & _
            "ugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem1.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en l" & _
            "ugar de dos. El tercer valor indica el valor del marcador de burbuja."
        GalleryItemGroup1 = New DevExpress.XtraBars.Ribbon.GalleryItem(1) {}
        GalleryItemGroup1(0) = CreatePointChartItem1
        GalleryItemGroup1(1) = CreateBubbleChartItem1
        ChartControlCommandGalleryItemGroupPoint1.Items.AddRange(GalleryItemGroup1)
        CreateFunnelChartItem9.Caption = "Embudo"
        CreateFunnelChartItem9.Description = resources.GetString("CreateFunnelChartItem9.Description")
        CreateFunnelChartItem9.Hint = resources.GetString("CreateFunnelChartItem9.Hint")
        CreateFunnel3DChartItem9.Caption = "Embudo 3D"
        CreateFunnel3DChartItem9.Description = resources.GetString("CreateFunnel3DChartItem9.Description")
        CreateFunnel3DChartItem9.Hint = resources.GetString("CreateFunnel3DChartItem9.Hint")
        GalleryItemGroup1 = New DevExpress.XtraBars.Ribbon.GalleryItem(1) {}
        GalleryItemGroup1(0) = CreateFunnelChartItem9
        GalleryItemGroup1(1) = CreateFunnel3DChartItem9
        ChartControlCommandGalleryItemGroupFunnel1.Items.AddRange(GalleryItemGroup1)
        CreateStockChartItem9.Caption = "Stock"
        CreateStockChartItem9.Description = resources.GetString("CreateStockChartItem9.Description")
        CreateStockChartItem9.Hint = resources.GetString("CreateStockChartItem9.Hint")
        CreateCandleStickChartItem9.Caption = "Vela"
        CreateCandleStickChartItem9.Description = resources.GetString("CreateCandleStickChartItem9.Description")
        CreateCandleStickChartItem9.Hint = resources.GetString("CreateCandleStickChartItem9.Hint")
        GalleryItemGroup1 = New DevExpress.XtraBars.Ribbon.GalleryItem(1) {}
        GalleryItemGroup1(0) = CreateStockChartItem9
        GalleryItemGroup1(1) = CreateCandleStickChartItem9
        ChartControlCommandGalleryItemGroupFinancial1.Items.AddRange(GalleryItemGroup1)
        CreateRadarPointChartItem1.Caption = "Punto Radar"
        CreateRadarPointChartItem1.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rej" & _
            "illa circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem1.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una rej" & _
            "illa circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarLineChartItem1.Caption = "Línea Radar"
        CreateRadarLineChartItem1.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos" & _
            " de argumentos en una rejilla circular que contiene múltiples ejes donde se traz" & _
            "aran sus datos."
        CreateRadarLineChartItem1.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos puntos" & _
            " de argumentos en una rejilla circular que contiene múltiples ejes donde se traz" & _
            "aran sus datos."
        CreateRadarAreaChartItem1.Caption = "Área Radar"
        CreateRadarAreaChartItem1.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múlti" & _
            "ples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem1.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múlti" & _
            "ples ejes, a través de los cuales se tramará los puntos."
        GalleryItemGroup1 = New DevExpress.XtraBars.Ribbon.GalleryItem(2) {}
        GalleryItemGroup1(0) = CreateRadarPointChartItem1
        GalleryItemGroup1(1) = CreateRadarLineChartItem1
        GalleryItemGroup1(2) = CreateRadarAreaChartItem1
        ChartControlCommandGalleryItemGroupRadar1.Items.AddRange(GalleryItemGroup1)
        CreatePolarPointChartItem1.Caption = "Punto Polar"
        CreatePolarPointChartItem1.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los án" & _
            "gulos."
        CreatePolarPointChartItem1.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los án" & _
            "gulos."
        CreatePolarLineChartItem1.Caption = "Línea Polar"
        CreatePolarLineChartItem1.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos" & _
            " de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem1.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos" & _
            " de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem1.Caption = "Área Polar"
        CreatePolarAreaChartItem1.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem1.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        GalleryItemGroup1 = New DevExpress.XtraBars.Ribbon.GalleryItem(2) {}
        GalleryItemGroup1(0) = CreatePolarPointChartItem1
        GalleryItemGroup1(1) = CreatePolarLineChartItem1
        GalleryItemGroup1(2) = CreatePolarAreaChartItem1
        ChartControlCommandGalleryItemGroupPolar1.Items.AddRange(GalleryItemGroup1)
        CreateRangeBarChartItem1.Caption = "Rango de Columnas"
        CreateRangeBarChartItem1.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna repr" & _
            "esenta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem1.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna repr" & _
            "esenta un rango de datos para cada valor de argumento."
        CreateSideBySideRangeBarChartItem1.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem1.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada " & _
            "columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem1.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada " & _
            "columna representa un rango de datos con dos valores cada uno."
        CreateRangeAreaChartItem9.Caption = "Área de Rango"
        CreateRangeAreaChartItem9.Description = resources.GetString("CreateRangeAreaChartItem9.Description")
        CreateRangeAreaChartItem9.Hint = resources.GetString("CreateRangeAreaChartItem9.Hint")
        CreateRangeArea3DChartItem9.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem9.Description = resources.GetString("CreateRangeArea3DChartItem9.Description")
        CreateRangeArea3DChartItem9.Hint = resources.GetString("CreateRangeArea3DChartItem9.Hint")
        GalleryItemGroup1 = New DevExpress.XtraBars.Ribbon.GalleryItem(3) {}
        GalleryItemGroup1(0) = CreateRangeBarChartItem1
        GalleryItemGroup1(1) = CreateSideBySideRangeBarChartItem1
        GalleryItemGroup1(2) = CreateRangeAreaChartItem9
        GalleryItemGroup1(3) = CreateRangeArea3DChartItem9
        ChartControlCommandGalleryItemGroupRange1.Items.AddRange(GalleryItemGroup1)
        CreateGanttChartItem1.Caption = "Gantt"
        CreateGanttChartItem1.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem1.Hint = "Trazar distintas actividades durante el mismo periodo."
        CreateSideBySideGanttChartItem9.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem9.Description = resources.GetString("CreateSideBySideGanttChartItem9.Description")
        CreateSideBySideGanttChartItem9.Hint = resources.GetString("CreateSideBySideGanttChartItem9.Hint")
        GalleryItemGroup1 = New DevExpress.XtraBars.Ribbon.GalleryItem(1) {}
        GalleryItemGroup1(0) = CreateGanttChartItem1
        GalleryItemGroup1(1) = CreateSideBySideGanttChartItem9
        ChartControlCommandGalleryItemGroupGantt1.Items.AddRange(GalleryItemGroup1)
        GalleryItemGroup2 = New DevExpress.XtraBars.Ribbon.GalleryItemGroup(6) {}
        GalleryItemGroup2(0) = ChartControlCommandGalleryItemGroupPoint1
        GalleryItemGroup2(1) = ChartControlCommandGalleryItemGroupFunnel1
        GalleryItemGroup2(2) = ChartControlCommandGalleryItemGroupFinancial1
        GalleryItemGroup2(3) = ChartControlCommandGalleryItemGroupRadar1
        GalleryItemGroup2(4) = ChartControlCommandGalleryItemGroupPolar1
        GalleryItemGroup2(5) = ChartControlCommandGalleryItemGroupRange1
        GalleryItemGroup2(6) = ChartControlCommandGalleryItemGroupGantt1
        Me.CommandBarGalleryDropDown29.Gallery.Groups.AddRange(GalleryItemGroup2)
        Me.CommandBarGalleryDropDown29.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown29.Gallery.RowCount = 7
        Me.CommandBarGalleryDropDown29.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown29.Manager = Nothing
        Me.CommandBarGalleryDropDown29.Name = "CommandBarGalleryDropDown29"
        Me.CommandBarGalleryDropDown27.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown27.Gallery.ColumnCount = 3
        CreateRotatedBarChartItem1.Caption = "Barras"
        CreateRotatedBarChartItem1.Description = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de" & _
            " barras son los mejores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateRotatedBarChartItem1.Hint = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de" & _
            " barras son los mejores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateRotatedFullStackedBarChartItem9.Caption = "Barras Apiladas al 100%"
        CreateRotatedFullStackedBarChartItem9.Description = resources.GetString("CreateRotatedFullStackedBarChartItem9.Description")
        CreateRotatedFullStackedBarChartItem9.Hint = resources.GetString("CreateRotatedFullStackedBarChartItem9.Hint")
        CreateRotatedSideBySideFullStackedBarChartItem1.Caption = "Barras Apiladas y Agrupadas 100%"
        CreateRotatedSideBySideFullStackedBarChartItem1.Description = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, pa" & _
            "ra poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideFullStackedBarChartItem1.Hint = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, pa" & _
            "ra poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideStackedBarChartItem1.Caption = "Barras Apiladas y Agrupadas"
        CreateRotatedSideBySideStackedBarChartItem1.Description = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para p" & _
            "oder apilar las barras y agruparlos en el mismo eje."
        CreateRotatedSideBySideStackedBarChartItem1.Hint = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para p" & _
            "oder apilar las barras y agruparlos en el mismo eje."
        CreateRotatedStackedBarChartItem1.Caption = "Barras Apiladas"
        CreateRotatedStackedBarChartItem1.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar c" & _
            "on el formato de rectángulos horizontales."
        CreateRotatedStackedBarChartItem1.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar c" & _
            "on el formato de rectángulos horizontales."
        GalleryItemGroup1 = New DevExpress.XtraBars.Ribbon.GalleryItem(4) {}
        GalleryItemGroup1(0) = CreateRotatedBarChartItem1
        GalleryItemGroup1(1) = CreateRotatedFullStackedBarChartItem9
        GalleryItemGroup1(2) = CreateRotatedSideBySideFullStackedBarChartItem1
        GalleryItemGroup1(3) = CreateRotatedSideBySideStackedBarChartItem1
        GalleryItemGroup1(4) = CreateRotatedStackedBarChartItem1
        ChartControlCommandGalleryItemGroup2DBar1.Items.AddRange(GalleryItemGroup1)
        GalleryItemGroup2 = New DevExpress.XtraBars.Ribbon.GalleryItemGroup(0) {}
        GalleryItemGroup2(0) = ChartControlCommandGalleryItemGroup2DBar1
        Me.CommandBarGalleryDropDown27.Gallery.Groups.AddRange(GalleryItemGroup2)
        Me.CommandBarGalleryDropDown27.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown27.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown27.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown27.Manager = Nothing
        Me.CommandBarGalleryDropDown27.Name = "CommandBarGalleryDropDown27"
        Me.CommandBarGalleryDropDown31.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown31.Gallery.ColumnCount = 7
        Me.CommandBarGalleryDropDown31.Gallery.ImageSize = New System.Drawing.Size(80, 50)
        Me.CommandBarGalleryDropDown31.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown31.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown31.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown31.Manager = Nothing
        Me.CommandBarGalleryDropDown31.Name = "CommandBarGalleryDropDown31"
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
        Me.CommandBarGalleryDropDown30.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Top
        SkinPaddingEdges1.Bottom = - 3
        SkinPaddingEdges1.Top = - 3
        Me.CommandBarGalleryDropDown30.Gallery.ItemImagePadding = SkinPaddingEdges1
        SkinPaddingEdges2.Bottom = - 3
        SkinPaddingEdges2.Top = - 3
        Me.CommandBarGalleryDropDown30.Gallery.ItemTextPadding = SkinPaddingEdges2
        Me.CommandBarGalleryDropDown30.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown30.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown30.Gallery.ShowItemText = True
        Me.CommandBarGalleryDropDown30.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown30.Manager = Nothing
        Me.CommandBarGalleryDropDown30.Name = "CommandBarGalleryDropDown30"
        Me.CommandBarGalleryDropDown19.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown19.Gallery.ColumnCount = 2
        GalleryItemGroup1 = New DevExpress.XtraBars.Ribbon.GalleryItem(1) {}
        GalleryItemGroup1(0) = CreatePieChartItem11
        GalleryItemGroup1(1) = CreateDoughnutChartItem2
        ChartControlCommandGalleryItemGroup2DPie2.Items.AddRange(GalleryItemGroup1)
        GalleryItemGroup1 = New DevExpress.XtraBars.Ribbon.GalleryItem(1) {}
        GalleryItemGroup1(0) = CreatePie3DChartItem2
        GalleryItemGroup1(1) = CreateDoughnut3DChartItem2
        ChartControlCommandGalleryItemGroup3DPie2.Items.AddRange(GalleryItemGroup1)
        GalleryItemGroup2 = New DevExpress.XtraBars.Ribbon.GalleryItemGroup(1) {}
        GalleryItemGroup2(0) = ChartControlCommandGalleryItemGroup2DPie2
        GalleryItemGroup2(1) = ChartControlCommandGalleryItemGroup3DPie2
        Me.CommandBarGalleryDropDown19.Gallery.Groups.AddRange(GalleryItemGroup2)
        Me.CommandBarGalleryDropDown19.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown19.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown19.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown19.Manager = Nothing
        Me.CommandBarGalleryDropDown19.Name = "CommandBarGalleryDropDown19"
        Me.CommandBarGalleryDropDown17.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown17.Gallery.ColumnCount = 4
        GalleryItemGroup1 = New DevExpress.XtraBars.Ribbon.GalleryItem(4) {}
        GalleryItemGroup1(0) = CreateBarChartItem1
        GalleryItemGroup1(1) = CreateFullStackedBarChartItem1
        GalleryItemGroup1(2) = CreateSideBySideFullStackedBarChartItem1
        GalleryItemGroup1(3) = CreateSideBySideStackedBarChartItem1
        GalleryItemGroup1(4) = CreateStackedBarChartItem1
        ChartControlCommandGalleryItemGroup2DColumn1.Items.AddRange(GalleryItemGroup1)
        GalleryItemGroup1 = New DevExpress.XtraBars.Ribbon.GalleryItem(5) {}
        GalleryItemGroup1(0) = CreateBar3DChartItem1
        GalleryItemGroup1(1) = CreateFullStackedBar3DChartItem1
        GalleryItemGroup1(2) = CreateManhattanBarChartItem1
        GalleryItemGroup1(3) = CreateSideBySideFullStackedBar3DChartItem1
        GalleryItemGroup1(4) = CreateSideBySideStackedBar3DChartItem1
        GalleryItemGroup1(5) = CreateStackedBar3DChartItem1
        ChartControlCommandGalleryItemGroup3DColumn1.Items.AddRange(GalleryItemGroup1)
        GalleryItemGroup1 = New DevExpress.XtraBars.Ribbon.GalleryItem(5) {}
        GalleryItemGroup1(0) = CreateCylinderBar3DChartItem1
        GalleryItemGroup1(1) = CreateCylinderFullStackedBar3DChartItem1
        GalleryItemGroup1(2) = CreateCylinderManhattanBarChartItem1
        GalleryItemGroup1(3) = CreateCylinderSideBySideFullStackedBar3DChartItem1
        GalleryItemGroup1(4) = CreateCylinderSideBySideStackedBar3DChartItem1
        GalleryItemGroup1(5) = CreateCylinderStackedBar3DChartItem1
        ChartControlCommandGalleryItemGroupCylinderColumn1.Items.AddRange(GalleryItemGroup1)
        GalleryItemGroup1 = New DevExpress.XtraBars.Ribbon.GalleryItem(5) {}
        GalleryItemGroup1(0) = CreateConeBar3DChartItem1
        GalleryItemGroup1(1) = CreateConeFullStackedBar3DChartItem1
        GalleryItemGroup1(2) = CreateConeManhattanBarChartItem1
        GalleryItemGroup1(3) = CreateConeSideBySideFullStackedBar3DChartItem1
        GalleryItemGroup1(4) = CreateConeSideBySideStackedBar3DChartItem1
        GalleryItemGroup1(5) = CreateConeStackedBar3DChartItem1
        ChartControlCommandGalleryItemGroupConeColumn1.Items.AddRange(GalleryItemGroup1)
        GalleryItemGroup1 = New DevExpress.XtraBars.Ribbon.GalleryItem(5) {}
        GalleryItemGroup1(0) = CreatePyramidBar3DChartItem1
        GalleryItemGroup1(1) = CreatePyramidFullStackedBar3DChartItem1
        GalleryItemGroup1(2) = CreatePyramidManhattanBarChartItem1
        GalleryItemGroup1(3) = CreatePyramidSideBySideFullStackedBar3DChartItem1
        GalleryItemGroup1(4) = CreatePyramidSideBySideStackedBar3DChartItem1
        GalleryItemGroup1(5) = CreatePyramidStackedBar3DChartItem1
        ChartControlCommandGalleryItemGroupPyramidColumn1.Items.AddRange(GalleryItemGroup1)
        GalleryItemGroup2 = New DevExpress.XtraBars.Ribbon.GalleryItemGroup(4) {}
        GalleryItemGroup2(0) = ChartControlCommandGalleryItemGroup2DColumn1
        GalleryItemGroup2(1) = ChartControlCommandGalleryItemGroup3DColumn1
        GalleryItemGroup2(2) = ChartControlCommandGalleryItemGroupCylinderColumn1
        GalleryItemGroup2(3) = ChartControlCommandGalleryItemGroupConeColumn1
        GalleryItemGroup2(4) = ChartControlCommandGalleryItemGroupPyramidColumn1
        Me.CommandBarGalleryDropDown17.Gallery.Groups.AddRange(GalleryItemGroup2)
        Me.CommandBarGalleryDropDown17.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown17.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown17.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown17.Manager = Nothing
        Me.CommandBarGalleryDropDown17.Name = "CommandBarGalleryDropDown17"
        Me.CommandBarGalleryDropDown23.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown23.Gallery.Appearance.ItemCaptionAppearance.Hovered.Options.UseFont = True
        Me.CommandBarGalleryDropDown23.Gallery.Appearance.ItemCaptionAppearance.Hovered.Options.UseTextOptions = True
        Me.CommandBarGalleryDropDown23.Gallery.Appearance.ItemCaptionAppearance.Hovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.CommandBarGalleryDropDown23.Gallery.Appearance.ItemCaptionAppearance.Normal.Options.UseFont = True

    End Sub
End Class
