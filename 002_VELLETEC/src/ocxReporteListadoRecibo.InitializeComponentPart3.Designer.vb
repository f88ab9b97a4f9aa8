Partial Class ocxReporteListadoRecibo
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteListadoRecibo))
        Dim ChartControlCommandGalleryItemGroup2DArea12 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem12 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem6 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem6 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem12 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem6 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem6 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem12 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup3DArea12 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem12 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem6 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem6 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem12 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem6 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem6 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem12 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim CreatePieChartItem5 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim CreateDoughnutChartItem4 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim ChartControlCommandGalleryItemGroup3DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim CreatePie3DChartItem5 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim CreateDoughnut3DChartItem4 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DBar As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
        Dim CreateRotatedBarChartItem As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
        Dim CreateRotatedFullStackedBarChartItem As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
        Dim CreateRotatedSideBySideFullStackedBarChartItem As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
        Dim CreateRotatedSideBySideStackedBarChartItem As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
        Dim CreateRotatedStackedBarChartItem As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
        Dim ChartControlCommandGalleryItemGroup2DArea11 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem11 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem5 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem5 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem11 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem5 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem5 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem11 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup3DArea11 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem11 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem5 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem5 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem11 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem5 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem5 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem11 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim SkinPaddingEdges11 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim SkinPaddingEdges12 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim ChartControlCommandGalleryItemGroupPoint1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem4 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem6 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroupFunnel1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem2 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem2 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroupFinancial1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem2 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem2 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartControlCommandGalleryItemGroupRadar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem2 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem2 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem2 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupPolar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem2 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem2 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem2 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupRange1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem2 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem2 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupGantt1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem2 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        Dim ChartControlCommandGalleryItemGroupPoint2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem3 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem7 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroupFunnel2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem3 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem3 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroupFinancial2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem3 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem3 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartControlCommandGalleryItemGroupRadar2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem3 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem3 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem3 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupPolar2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem3 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem3 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem3 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupRange2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem3 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem3 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem3 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem3 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupGantt2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem3 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem3 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        '
        'ChartControlCommandGalleryItemGroup2DArea12
        '
        ChartControlCommandGalleryItemGroup2DArea12.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem12, CreateFullStackedAreaChartItem6, CreateFullStackedSplineAreaChartItem6, CreateSplineAreaChartItem12, CreateStackedAreaChartItem6, CreateStackedSplineAreaChartItem6, CreateStepAreaChartItem12})
        '
        'ChartControlCommandGalleryItemGroup3DArea12
        '
        ChartControlCommandGalleryItemGroup3DArea12.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem12, CreateFullStackedArea3DChartItem6, CreateFullStackedSplineArea3DChartItem6, CreateSplineArea3DChartItem12, CreateStackedArea3DChartItem6, CreateStackedSplineArea3DChartItem6, CreateStepArea3DChartItem12})
        '
        'CommandBarGalleryDropDown21
        '
        Me.CommandBarGalleryDropDown21.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DArea12, ChartControlCommandGalleryItemGroup3DArea12})
        Me.CommandBarGalleryDropDown21.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown21.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown21.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Show
        Me.CommandBarGalleryDropDown21.Manager = Nothing
        Me.CommandBarGalleryDropDown21.Name = "CommandBarGalleryDropDown21"
        '
        'CreatePieChartItem5
        '
        CreatePieChartItem5.Caption = "Tarta"
        CreatePieChartItem5.Description = resources.GetString("CreatePieChartItem3.Description")
        CreatePieChartItem5.Hint = resources.GetString("CreatePieChartItem3.Hint")
        '
        'CreateDoughnutChartItem4
        '
        CreateDoughnutChartItem4.Caption = "Donut"
        CreateDoughnutChartItem4.Description = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pero" & _
            " permite múltiples series."
        CreateDoughnutChartItem4.Hint = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pero" & _
            " permite múltiples series."
        '
        'ChartControlCommandGalleryItemGroup2DPie1
        '
        ChartControlCommandGalleryItemGroup2DPie1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem5, CreateDoughnutChartItem4})
        '
        'CreatePie3DChartItem5
        '
        CreatePie3DChartItem5.Caption = "Tarta en 3D"
        CreatePie3DChartItem5.Description = "Mostrar la contribución de cada punto sobre un total."
        CreatePie3DChartItem5.Hint = "Mostrar la contribución de cada punto sobre un total."
        '
        'CreateDoughnut3DChartItem4
        '
        CreateDoughnut3DChartItem4.Caption = "Donut en 3D"
        CreateDoughnut3DChartItem4.Description = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el formato " & _
            "de tarta, pero con un agujero en medio."
        CreateDoughnut3DChartItem4.Hint = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el formato " & _
            "de tarta, pero con un agujero en medio."
        '
        'ChartControlCommandGalleryItemGroup3DPie1
        '
        ChartControlCommandGalleryItemGroup3DPie1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem5, CreateDoughnut3DChartItem4})
        '
        'CommandBarGalleryDropDown3
        '
        Me.CommandBarGalleryDropDown3.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DPie1, ChartControlCommandGalleryItemGroup3DPie1})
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
        Me.CommandBarGalleryDropDown16.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Show
        Me.CommandBarGalleryDropDown16.Manager = Nothing
        Me.CommandBarGalleryDropDown16.Name = "CommandBarGalleryDropDown16"
        '
        'CreateRotatedBarChartItem
        '
        CreateRotatedBarChartItem.Caption = "Barras"
        CreateRotatedBarChartItem.Description = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras" & _
            " son los mejores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateRotatedBarChartItem.Hint = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras" & _
            " son los mejores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateRotatedFullStackedBarChartItem
        '
        CreateRotatedFullStackedBarChartItem.Caption = "Barras Apiladas al 100%"
        CreateRotatedFullStackedBarChartItem.Description = resources.GetString("CreateRotatedFullStackedBarChartItem3.Description")
        CreateRotatedFullStackedBarChartItem.Hint = resources.GetString("CreateRotatedFullStackedBarChartItem3.Hint")
        '
        'CreateRotatedSideBySideFullStackedBarChartItem
        '
        CreateRotatedSideBySideFullStackedBarChartItem.Caption = "Barras Apiladas y Agrupadas 100%"
        CreateRotatedSideBySideFullStackedBarChartItem.Description = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, pa" & _
            "ra poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideFullStackedBarChartItem.Hint = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, pa" & _
            "ra poder apilar las barras y agruparlas en el mismo eje."
        '
        'CreateRotatedSideBySideStackedBarChartItem
        '
        CreateRotatedSideBySideStackedBarChartItem.Caption = "Barras Apiladas y Agrupadas"
        CreateRotatedSideBySideStackedBarChartItem.Description = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para po" & _
            "der apilar las barras y agruparlos en el mismo eje."
        CreateRotatedSideBySideStackedBarChartItem.Hint = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para po" & _
            "der apilar las barras y agruparlos en el mismo eje."
        '
        'CreateRotatedStackedBarChartItem
        '
        CreateRotatedStackedBarChartItem.Caption = "Barras Apiladas"
        CreateRotatedStackedBarChartItem.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con" & _
            " el formato de rectángulos horizontales."
        CreateRotatedStackedBarChartItem.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con" & _
            " el formato de rectángulos horizontales."
        '
        'ChartControlCommandGalleryItemGroup2DBar
        '
        ChartControlCommandGalleryItemGroup2DBar.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem, CreateRotatedFullStackedBarChartItem, CreateRotatedSideBySideFullStackedBarChartItem, CreateRotatedSideBySideStackedBarChartItem, CreateRotatedStackedBarChartItem})
        '
        'CommandBarGalleryDropDown4
        '
        Me.CommandBarGalleryDropDown4.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DBar})
        Me.CommandBarGalleryDropDown4.Manager = Nothing
        Me.CommandBarGalleryDropDown4.Name = "CommandBarGalleryDropDown4"
        '
        'CommandBarGalleryDropDown7
        '
        Me.CommandBarGalleryDropDown7.Manager = Nothing
        Me.CommandBarGalleryDropDown7.Name = "CommandBarGalleryDropDown7"
        '
        'CreateAreaChartItem11
        '
        CreateAreaChartItem11.Caption = "Área"
        CreateAreaChartItem11.Description = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan l" & _
            "as diferencias entre distintos conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateAreaChartItem11.Hint = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan l" & _
            "as diferencias entre distintos conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateFullStackedAreaChartItem5
        '
        CreateFullStackedAreaChartItem5.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem5.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de " & _
            "categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea par" & _
            "a resaltar la tendencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem5.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de " & _
            "categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea par" & _
            "a resaltar la tendencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateFullStackedSplineAreaChartItem5
        '
        CreateFullStackedSplineAreaChartItem5.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem5.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tra" & _
            "vés de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem5.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tra" & _
            "vés de cada punto en una serie ."
        '
        'CreateSplineAreaChartItem11
        '
        CreateSplineAreaChartItem11.Caption = "Contorno Área"
        CreateSplineAreaChartItem11.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada" & _
            " punto en una serie ."
        CreateSplineAreaChartItem11.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada" & _
            " punto en una serie ."
        '
        'CreateStackedAreaChartItem5
        '
        CreateStackedAreaChartItem5.Caption = "Área de Contorno"
        CreateStackedAreaChartItem5.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las ca" & _
            "tegorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar" & _
            " las tendencias en los totales a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedAreaChartItem5.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las ca" & _
            "tegorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar" & _
            " las tendencias en los totales a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateStackedSplineAreaChartItem5
        '
        CreateStackedSplineAreaChartItem5.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem5.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través " & _
            "de cada punto en una serie ."
        CreateStackedSplineAreaChartItem5.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través " & _
            "de cada punto en una serie ."
        '
        'CreateStepAreaChartItem11
        '
        CreateStepAreaChartItem11.Caption = "Área de Escalón"
        CreateStepAreaChartItem11.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la mi" & _
            "sma serie"
        CreateStepAreaChartItem11.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la mi" & _
            "sma serie"
        '
        'ChartControlCommandGalleryItemGroup2DArea11
        '
        ChartControlCommandGalleryItemGroup2DArea11.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem11, CreateFullStackedAreaChartItem5, CreateFullStackedSplineAreaChartItem5, CreateSplineAreaChartItem11, CreateStackedAreaChartItem5, CreateStackedSplineAreaChartItem5, CreateStepAreaChartItem11})
        '
        'CreateArea3DChartItem11
        '
        CreateArea3DChartItem11.Caption = "Área 3D"
        CreateArea3DChartItem11.Description = resources.GetString("CreateArea3DChartItem3.Description")
        CreateArea3DChartItem11.Hint = resources.GetString("CreateArea3DChartItem3.Hint")
        '
        'CreateFullStackedArea3DChartItem5
        '
        CreateFullStackedArea3DChartItem5.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem5.Description = resources.GetString("CreateFullStackedArea3DChartItem3.Description")
        CreateFullStackedArea3DChartItem5.Hint = resources.GetString("CreateFullStackedArea3DChartItem3.Hint")
        '
        'CreateFullStackedSplineArea3DChartItem5
        '
        CreateFullStackedSplineArea3DChartItem5.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem5.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una líne" & _
            "a a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem5.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una líne" & _
            "a a través de cada punto de los datos."
        '
        'CreateSplineArea3DChartItem11
        '
        CreateSplineArea3DChartItem11.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem11.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los punt" & _
            "os de cada serie."
        CreateSplineArea3DChartItem11.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los punt" & _
            "os de cada serie."
        '
        'CreateStackedArea3DChartItem5
        '
        CreateStackedArea3DChartItem5.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem5.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos" & _
            " se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem5.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos" & _
            " se agrega con los valores de datos subyacentes."
        '
        'CreateStackedSplineArea3DChartItem5
        '
        CreateStackedSplineArea3DChartItem5.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem5.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tra" & _
            "vés de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem5.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tra" & _
            "vés de cada punto en una serie ."
        '
        'CreateStepArea3DChartItem11
        '
        CreateStepArea3DChartItem11.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem11.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mism" & _
            "a serie"
        CreateStepArea3DChartItem11.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mism" & _
            "a serie"
        '
        'ChartControlCommandGalleryItemGroup3DArea11
        '
        ChartControlCommandGalleryItemGroup3DArea11.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem11, CreateFullStackedArea3DChartItem5, CreateFullStackedSplineArea3DChartItem5, CreateSplineArea3DChartItem11, CreateStackedArea3DChartItem5, CreateStackedSplineArea3DChartItem5, CreateStepArea3DChartItem11})
        '
        'CommandBarGalleryDropDown5
        '
        Me.CommandBarGalleryDropDown5.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DArea11, ChartControlCommandGalleryItemGroup3DArea11})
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
        Me.CommandBarGalleryDropDown15.Gallery.ItemImageLocation = DevExpress.Utils.Locations.Left
        SkinPaddingEdges11.Bottom = -3
        SkinPaddingEdges11.Top = -3
        Me.CommandBarGalleryDropDown15.Gallery.ItemImagePadding = SkinPaddingEdges11
        SkinPaddingEdges12.Bottom = -3
        SkinPaddingEdges12.Top = -3
        Me.CommandBarGalleryDropDown15.Gallery.ItemTextPadding = SkinPaddingEdges12
        Me.CommandBarGalleryDropDown15.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown15.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown15.Gallery.ShowItemText = True
        Me.CommandBarGalleryDropDown15.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Show
        Me.CommandBarGalleryDropDown15.Manager = Nothing
        Me.CommandBarGalleryDropDown15.Name = "CommandBarGalleryDropDown15"
        '
        'CreatePointChartItem4
        '
        CreatePointChartItem4.Caption = "Puntos"
        CreatePointChartItem4.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem4.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        '
        'CreateBubbleChartItem6
        '
        CreateBubbleChartItem6.Caption = "Burbuja"
        CreateBubbleChartItem6.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en lu" & _
            "gar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem6.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en lu" & _
            "gar de dos. El tercer valor indica el valor del marcador de burbuja."
        '
        'ChartControlCommandGalleryItemGroupPoint1
        '
        ChartControlCommandGalleryItemGroupPoint1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem4, CreateBubbleChartItem6})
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
        'CreateRadarPointChartItem2
        '
        CreateRadarPointChartItem2.Caption = "Punto Radar"
        CreateRadarPointChartItem2.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una reji" & _
            "lla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem2.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una reji" & _
            "lla circular que contiene múltiples ejes donde se trazaran sus datos."
        '
        'CreateRadarLineChartItem2
        '
        CreateRadarLineChartItem2.Caption = "Línea Radar"
        CreateRadarLineChartItem2.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos de" & _
            " argumentos en una rejilla circular que contiene múltiples ejes donde se trazara" & _
            "n sus datos."
        CreateRadarLineChartItem2.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos puntos de" & _
            " argumentos en una rejilla circular que contiene múltiples ejes donde se trazara" & _
            "n sus datos."
        '
        'CreateRadarAreaChartItem2
        '
        CreateRadarAreaChartItem2.Caption = "Área Radar"
        CreateRadarAreaChartItem2.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múltip" & _
            "les ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem2.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múltip" & _
            "les ejes, a través de los cuales se tramará los puntos."
        '
        'ChartControlCommandGalleryItemGroupRadar1
        '
        ChartControlCommandGalleryItemGroupRadar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem2, CreateRadarLineChartItem2, CreateRadarAreaChartItem2})
        '
        'CreatePolarPointChartItem2
        '
        CreatePolarPointChartItem2.Caption = "Punto Polar"
        CreatePolarPointChartItem2.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los ángu" & _
            "los."
        CreatePolarPointChartItem2.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los ángu" & _
            "los."
        '
        'CreatePolarLineChartItem2
        '
        CreatePolarLineChartItem2.Caption = "Línea Polar"
        CreatePolarLineChartItem2.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos d" & _
            "e argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem2.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos d" & _
            "e argumentos en un gráfico circular basándose en los ángulos."
        '
        'CreatePolarAreaChartItem2
        '
        CreatePolarAreaChartItem2.Caption = "Área Polar"
        CreatePolarAreaChartItem2.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem2.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        '
        'ChartControlCommandGalleryItemGroupPolar1
        '
        ChartControlCommandGalleryItemGroupPolar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem2, CreatePolarLineChartItem2, CreatePolarAreaChartItem2})
        '
        'CreateRangeBarChartItem2
        '
        CreateRangeBarChartItem2.Caption = "Rango de Columnas"
        CreateRangeBarChartItem2.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna repr" & _
            "esenta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem2.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna repr" & _
            "esenta un rango de datos para cada valor de argumento."
        '
        'CreateSideBySideRangeBarChartItem2
        '
        CreateSideBySideRangeBarChartItem2.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem2.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada " & _
            "columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem2.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada " & _
            "columna representa un rango de datos con dos valores cada uno."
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
        ChartControlCommandGalleryItemGroupRange1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem2, CreateSideBySideRangeBarChartItem2, CreateRangeAreaChartItem2, CreateRangeArea3DChartItem2})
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
        CreateSideBySideGanttChartItem2.Description = resources.GetString("CreateSideBySideGanttChartItem2.Description")
        CreateSideBySideGanttChartItem2.Hint = resources.GetString("CreateSideBySideGanttChartItem2.Hint")
        '
        'ChartControlCommandGalleryItemGroupGantt1
        '
        ChartControlCommandGalleryItemGroupGantt1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem2, CreateSideBySideGanttChartItem2})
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
        '
        'CreatePointChartItem3
        '
        CreatePointChartItem3.Caption = "Puntos"
        CreatePointChartItem3.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem3.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        '
        'CreateBubbleChartItem7
        '
        CreateBubbleChartItem7.Caption = "Burbuja"
        CreateBubbleChartItem7.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en lu" & _
            "gar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem7.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en lu" & _
            "gar de dos. El tercer valor indica el valor del marcador de burbuja."
        '
        'ChartControlCommandGalleryItemGroupPoint2
        '
        ChartControlCommandGalleryItemGroupPoint2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem3, CreateBubbleChartItem7})
        '
        'CreateFunnelChartItem3
        '
        CreateFunnelChartItem3.Caption = "Embudo"
        CreateFunnelChartItem3.Description = resources.GetString("CreateFunnelChartItem3.Description")
        CreateFunnelChartItem3.Hint = resources.GetString("CreateFunnelChartItem3.Hint")
        '
        'CreateFunnel3DChartItem3
        '
        CreateFunnel3DChartItem3.Caption = "Embudo 3D"
        CreateFunnel3DChartItem3.Description = resources.GetString("CreateFunnel3DChartItem3.Description")
        CreateFunnel3DChartItem3.Hint = resources.GetString("CreateFunnel3DChartItem3.Hint")
        '
        'ChartControlCommandGalleryItemGroupFunnel2
        '
        ChartControlCommandGalleryItemGroupFunnel2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem3, CreateFunnel3DChartItem3})
        '
        'CreateStockChartItem3
        '
        CreateStockChartItem3.Caption = "Stock"
        CreateStockChartItem3.Description = resources.GetString("CreateStockChartItem3.Description")
        CreateStockChartItem3.Hint = resources.GetString("CreateStockChartItem3.Hint")
        '
        'CreateCandleStickChartItem3
        '
        CreateCandleStickChartItem3.Caption = "Vela"
        CreateCandleStickChartItem3.Description = resources.GetString("CreateCandleStickChartItem3.Description")
        CreateCandleStickChartItem3.Hint = resources.GetString("CreateCandleStickChartItem3.Hint")
        '
        'ChartControlCommandGalleryItemGroupFinancial2
        '
        ChartControlCommandGalleryItemGroupFinancial2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem3, CreateCandleStickChartItem3})
        '
        'CreateRadarPointChartItem3
        '
        CreateRadarPointChartItem3.Caption = "Punto Radar"
        CreateRadarPointChartItem3.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una reji" & _
            "lla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem3.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una reji" & _
            "lla circular que contiene múltiples ejes donde se trazaran sus datos."
        '
        'CreateRadarLineChartItem3
        '
        CreateRadarLineChartItem3.Caption = "Línea Radar"
        CreateRadarLineChartItem3.Description = "Muestra tendencias para varias series y compara sus valores para los mismos puntos de" & _
            " argumentos en una rejilla circular que contiene múltiples ejes donde se trazara" & _
            "n sus datos."
        CreateRadarLineChartItem3.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos puntos de" & _
            " argumentos en una rejilla circular que contiene múltiples ejes donde se trazara" & _
            "n sus datos."
        '
        'CreateRadarAreaChartItem3
        '
        CreateRadarAreaChartItem3.Caption = "Área Radar"
        CreateRadarAreaChartItem3.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene múltip" & _
            "les ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem3.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene múltip" & _
            "les ejes, a través de los cuales se tramará los puntos."
        '
        'ChartControlCommandGalleryItemGroupRadar2
        '
        ChartControlCommandGalleryItemGroupRadar2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem3, CreateRadarLineChartItem3, CreateRadarAreaChartItem3})
        '
        'CreatePolarPointChartItem3
        '
        CreatePolarPointChartItem3.Caption = "Punto Polar"
        CreatePolarPointChartItem3.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los ángu" & _
            "los."
        CreatePolarPointChartItem3.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los ángu" & _
            "los."
        '
        'CreatePolarLineChartItem3
        '
        CreatePolarLineChartItem3.Caption = "Línea Polar"
        CreatePolarLineChartItem3.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos d" & _
            "e argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem3.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos puntos d" & _
            "e argumentos en un gráfico circular basándose en los ángulos."
        '
        'CreatePolarAreaChartItem3
        '
        CreatePolarAreaChartItem3.Caption = "Área Polar"
        CreatePolarAreaChartItem3.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem3.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        '
        'ChartControlCommandGalleryItemGroupPolar2
        '
        ChartControlCommandGalleryItemGroupPolar2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem3, CreatePolarLineChartItem3, CreatePolarAreaChartItem3})
        '
        'CreateRangeBarChartItem3
        '
        CreateRangeBarChartItem3.Caption = "Rango de Columnas"
        CreateRangeBarChartItem3.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna repr" & _
            "esenta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem3.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna repr" & _
            "esenta un rango de datos para cada valor de argumento."
        '
        'CreateSideBySideRangeBarChartItem3
        '
        CreateSideBySideRangeBarChartItem3.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem3.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada " & _
            "columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem3.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada " & _
            "columna representa un rango de datos con dos valores cada uno."
        '
        'CreateRangeAreaChartItem3
        '
        CreateRangeAreaChartItem3.Caption = "Área de Rango"
        CreateRangeAreaChartItem3.Description = resources.GetString("CreateRangeAreaChartItem3.Description")
        CreateRangeAreaChartItem3.Hint = resources.GetString("CreateRangeAreaChartItem3.Hint")
        '
        'CreateRangeArea3DChartItem3
        '
        CreateRangeArea3DChartItem3.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem3.Description = resources.GetString("CreateRangeArea3DChartItem3.Description")
        CreateRangeArea3DChartItem3.Hint = resources.GetString("CreateRangeArea3DChartItem3.Hint")
        '
        'ChartControlCommandGalleryItemGroupRange2
        '
        ChartControlCommandGalleryItemGroupRange2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem3, CreateSideBySideRangeBarChartItem3, CreateRangeAreaChartItem3, CreateRangeArea3DChartItem3})
        '
        'CreateGanttChartItem3
        '
        CreateGanttChartItem3.Caption = "Gantt"
        CreateGanttChartItem3.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem3.Hint = "Trazar distintas actividades durante el mismo periodo."
        '
        'CreateSideBySideGanttChartItem3
        '
        CreateSideBySideGanttChartItem3.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem3.Description = resources.GetString("CreateSideBySideGanttChartItem3.Description")
        CreateSideBySideGanttChartItem3.Hint = resources.GetString("CreateSideBySideGanttChartItem3.Hint")
        '
        'ChartControlCommandGalleryItemGroupGantt2
        '
        ChartControlCommandGalleryItemGroupGantt2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem3, CreateSideBySideGanttChartItem3})
        '
        'CommandBarGalleryDropDown14
        '
        Me.CommandBarGalleryDropDown14.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint2, ChartControlCommandGalleryItemGroupFunnel2, ChartControlCommandGalleryItemGroupFinancial2, ChartControlCommandGalleryItemGroupRadar2, ChartControlCommandGalleryItemGroupPolar2, ChartControlCommandGalleryItemGroupRange2, ChartControlCommandGalleryItemGroupGantt2})
        Me.CommandBarGalleryDropDown14.Gallery.ImageSize = New System.Drawing.Size(32, 32)

    End Sub

End Class
