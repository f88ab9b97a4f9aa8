Partial Class ocxReporteHistorialMascota
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim ChartControlCommandGalleryItemGroup1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
        Dim CreateRotatedBarChartItem34 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
        Dim CreateRotatedFullStackedBarChartItem34 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
        Dim CreateRotatedSideBySideFullStackedBarChartItem34 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
        Dim CreateRotatedSideBySideStackedBarChartItem34 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
        Dim CreateRotatedStackedBarChartItem34 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
        Dim GalleryItemGroup59 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim ChangePaletteGalleryItem1 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem2 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem3 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem4 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem5 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem6 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem7 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem8 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem9 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem10 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem11 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem12 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem13 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem14 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem15 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem16 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem17 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem18 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem19 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem20 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem21 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem22 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem23 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem24 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem25 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem26 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem27 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem28 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem29 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem30 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim ChangePaletteGalleryItem31 As DevExpress.XtraCharts.UI.ChangePaletteGalleryItem = New DevExpress.XtraCharts.UI.ChangePaletteGalleryItem()
        Dim SkinPaddingEdges1 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim SkinPaddingEdges2 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges()
        Dim ChartControlCommandGalleryItemGroup2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
        Dim CreateLineChartItem34 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem()
        Dim CreateFullStackedLineChartItem34 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem()
        Dim CreateScatterLineChartItem34 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem()
        Dim CreateSplineChartItem34 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem()
        Dim CreateStackedLineChartItem34 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem()
        Dim CreateStepLineChartItem34 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem()
        Dim ChartControlCommandGalleryItemGroup3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine()
        Dim CreateLine3DChartItem34 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem()
        Dim CreateFullStackedLine3DChartItem34 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem()
        Dim CreateSpline3DChartItem34 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem()
        Dim CreateStackedLine3DChartItem34 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem()
        Dim CreateStepLine3DChartItem34 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem()
        Dim ChartControlCommandGalleryItemGroup4 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem34 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem34 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem34 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem34 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem34 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem34 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem34 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup5 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem34 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem34 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem34 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem34 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem34 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem34 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem34 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroup6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim CreatePieChartItem34 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim CreateDoughnutChartItem34 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim ChartControlCommandGalleryItemGroup8 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim CreatePie3DChartItem34 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim CreateDoughnut3DChartItem34 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        Dim ChartControlCommandGalleryItemGroup10 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
        Dim CreateRotatedBarChartItem35 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
        Dim CreateRotatedFullStackedBarChartItem35 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
        Dim CreateRotatedSideBySideFullStackedBarChartItem35 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
        Dim CreateRotatedSideBySideStackedBarChartItem35 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
        Dim CreateRotatedStackedBarChartItem35 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
        '
        'CreateRotatedBarChartItem34
        '
        CreateRotatedBarChartItem34.Caption = "Barras"
        CreateRotatedBarChartItem34.Description = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de ba" &
    "rras son los mejores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateRotatedBarChartItem34.Hint = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de ba" &
    "rras son los mejores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateRotatedFullStackedBarChartItem34
        '
        CreateRotatedFullStackedBarChartItem34.Caption = "Barras Apiladas al 100%"
        '
        'CreateRotatedSideBySideFullStackedBarChartItem34
        '
        CreateRotatedSideBySideFullStackedBarChartItem34.Caption = "Barras Apiladas y Agrupadas 100%"
        CreateRotatedSideBySideFullStackedBarChartItem34.Description = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas" &
    ", para poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideFullStackedBarChartItem34.Hint = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas" &
    ", para poder apilar las barras y agruparlas en el mismo eje."
        '
        'CreateRotatedSideBySideStackedBarChartItem34
        '
        CreateRotatedSideBySideStackedBarChartItem34.Caption = "Barras Apiladas y Agrupadas"
        CreateRotatedSideBySideStackedBarChartItem34.Description = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para" &
    " poder apilar las barras y agruparlos en el mismo eje."
        CreateRotatedSideBySideStackedBarChartItem34.Hint = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para" &
    " poder apilar las barras y agruparlos en el mismo eje."
        '
        'CreateRotatedStackedBarChartItem34
        '
        CreateRotatedStackedBarChartItem34.Caption = "Barras Apiladas"
        CreateRotatedStackedBarChartItem34.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" &
    "n el formato de rectángulos horizontales."
        CreateRotatedStackedBarChartItem34.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" &
    "n el formato de rectángulos horizontales."
        '
        'ChartControlCommandGalleryItemGroup1
        '
        ChartControlCommandGalleryItemGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem34, CreateRotatedFullStackedBarChartItem34, CreateRotatedSideBySideFullStackedBarChartItem34, CreateRotatedSideBySideStackedBarChartItem34, CreateRotatedStackedBarChartItem34})
        '
        'CommandBarGalleryDropDown4
        '
        Me.CommandBarGalleryDropDown4.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup1})
        Me.CommandBarGalleryDropDown4.Manager = Nothing
        Me.CommandBarGalleryDropDown4.Name = "CommandBarGalleryDropDown4"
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
        '
        'ChangePaletteGalleryItem1
        '
        ChangePaletteGalleryItem1.Caption = "Ápice"
        ChangePaletteGalleryItem1.Tag = "Apex"
        '
        'ChangePaletteGalleryItem2
        '
        ChangePaletteGalleryItem2.Caption = "Árboles"
        ChangePaletteGalleryItem2.Tag = "The Trees"
        '
        'ChangePaletteGalleryItem3
        '
        ChangePaletteGalleryItem3.Caption = "Aspecto"
        ChangePaletteGalleryItem3.Tag = "Aspect"
        '
        'ChangePaletteGalleryItem4
        '
        ChangePaletteGalleryItem4.Caption = "Blanco y Negro"
        ChangePaletteGalleryItem4.Tag = "Black and White"
        '
        'ChangePaletteGalleryItem5
        '
        ChangePaletteGalleryItem5.Caption = "Chameleon"
        ChangePaletteGalleryItem5.Tag = "Chameleon"
        '
        'ChangePaletteGalleryItem6
        '
        ChangePaletteGalleryItem6.Caption = "Cívico"
        ChangePaletteGalleryItem6.Tag = "Civic"
        '
        'ChangePaletteGalleryItem7
        '
        ChangePaletteGalleryItem7.Caption = "Colores Naturales"
        ChangePaletteGalleryItem7.Tag = "Nature Colors"
        '
        'ChangePaletteGalleryItem8
        '
        ChangePaletteGalleryItem8.Caption = "Concurso"
        ChangePaletteGalleryItem8.Tag = "Concourse"
        '
        'ChangePaletteGalleryItem9
        '
        ChangePaletteGalleryItem9.Caption = "Equidad"
        ChangePaletteGalleryItem9.Tag = "Equity"
        '
        'ChangePaletteGalleryItem10
        '
        ChangePaletteGalleryItem10.Caption = "Escala de grises"
        ChangePaletteGalleryItem10.Tag = "Grayscale"
        '
        'ChangePaletteGalleryItem11
        '
        ChangePaletteGalleryItem11.Caption = "Flujo"
        ChangePaletteGalleryItem11.Tag = "Flow"
        '
        'ChangePaletteGalleryItem12
        '
        ChangePaletteGalleryItem12.Caption = "Fundución"
        ChangePaletteGalleryItem12.Tag = "Foundry"
        '
        'ChangePaletteGalleryItem13
        '
        ChangePaletteGalleryItem13.Caption = "Luces Septentrional "
        ChangePaletteGalleryItem13.Tag = "Northern Lights"
        '
        'ChangePaletteGalleryItem14
        '
        ChangePaletteGalleryItem14.Caption = "Metro"
        ChangePaletteGalleryItem14.Tag = "Metro"
        '
        'ChangePaletteGalleryItem15
        '
        ChangePaletteGalleryItem15.Caption = "Mezclado"
        ChangePaletteGalleryItem15.Tag = "Mixed"
        '
        'ChangePaletteGalleryItem16
        '
        ChangePaletteGalleryItem16.Caption = "Mirador"
        ChangePaletteGalleryItem16.Tag = "Oriel"
        '
        'ChangePaletteGalleryItem17
        '
        ChangePaletteGalleryItem17.Caption = "Módulo"
        ChangePaletteGalleryItem17.Tag = "Module"
        '
        'ChangePaletteGalleryItem18
        '
        ChangePaletteGalleryItem18.Caption = "Neblina"
        ChangePaletteGalleryItem18.Tag = "In A Fog"
        '
        'ChangePaletteGalleryItem19
        '
        ChangePaletteGalleryItem19.Caption = "Office"
        ChangePaletteGalleryItem19.Tag = "Office"
        '
        'ChangePaletteGalleryItem20
        '
        ChangePaletteGalleryItem20.Caption = "Opulento"
        ChangePaletteGalleryItem20.Tag = "Opulent"
        '
        'ChangePaletteGalleryItem21
        '
        ChangePaletteGalleryItem21.Caption = "Origen"
        ChangePaletteGalleryItem21.Tag = "Origin"
        '
        'ChangePaletteGalleryItem22
        '
        ChangePaletteGalleryItem22.Caption = "Papel"
        ChangePaletteGalleryItem22.Tag = "Paper"
        '
        'ChangePaletteGalleryItem23
        '
        ChangePaletteGalleryItem23.Caption = "Pastel"
        ChangePaletteGalleryItem23.Tag = "Pastel Kit"
        '
        'ChangePaletteGalleryItem24
        '
        ChangePaletteGalleryItem24.Caption = "Predeterminado"
        ChangePaletteGalleryItem24.Checked = True
        ChangePaletteGalleryItem24.Tag = "Default"
        '
        'ChangePaletteGalleryItem25
        '
        ChangePaletteGalleryItem25.Caption = "Promedio"
        ChangePaletteGalleryItem25.Tag = "Median"
        '
        'ChangePaletteGalleryItem26
        '
        ChangePaletteGalleryItem26.Caption = "Solstice"
        ChangePaletteGalleryItem26.Tag = "Solstice"
        '
        'ChangePaletteGalleryItem27
        '
        ChangePaletteGalleryItem27.Caption = "Tarta de Arcilla"
        ChangePaletteGalleryItem27.Tag = "Terracotta Pie"
        '
        'ChangePaletteGalleryItem28
        '
        ChangePaletteGalleryItem28.Caption = "Técnico"
        ChangePaletteGalleryItem28.Tag = "Technic"
        '
        'ChangePaletteGalleryItem29
        '
        ChangePaletteGalleryItem29.Caption = "Trek"
        ChangePaletteGalleryItem29.Tag = "Trek"
        '
        'ChangePaletteGalleryItem30
        '
        ChangePaletteGalleryItem30.Caption = "Urbano"
        ChangePaletteGalleryItem30.Tag = "Urban"
        '
        'ChangePaletteGalleryItem31
        '
        ChangePaletteGalleryItem31.Caption = "Vigor"
        ChangePaletteGalleryItem31.Tag = "Verve"
        '
        'GalleryItemGroup59
        '
        GalleryItemGroup59.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {ChangePaletteGalleryItem1, ChangePaletteGalleryItem2, ChangePaletteGalleryItem3, ChangePaletteGalleryItem4, ChangePaletteGalleryItem5, ChangePaletteGalleryItem6, ChangePaletteGalleryItem7, ChangePaletteGalleryItem8, ChangePaletteGalleryItem9, ChangePaletteGalleryItem10, ChangePaletteGalleryItem11, ChangePaletteGalleryItem12, ChangePaletteGalleryItem13, ChangePaletteGalleryItem14, ChangePaletteGalleryItem15, ChangePaletteGalleryItem16, ChangePaletteGalleryItem17, ChangePaletteGalleryItem18, ChangePaletteGalleryItem19, ChangePaletteGalleryItem20, ChangePaletteGalleryItem21, ChangePaletteGalleryItem22, ChangePaletteGalleryItem23, ChangePaletteGalleryItem24, ChangePaletteGalleryItem25, ChangePaletteGalleryItem26, ChangePaletteGalleryItem27, ChangePaletteGalleryItem28, ChangePaletteGalleryItem29, ChangePaletteGalleryItem30, ChangePaletteGalleryItem31})
        Me.CommandBarGalleryDropDown23.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup59})
        Me.CommandBarGalleryDropDown23.Gallery.ImageSize = New System.Drawing.Size(160, 10)
        Me.CommandBarGalleryDropDown23.Gallery.ItemImageLayout = DevExpress.Utils.Drawing.ImageLayoutMode.ZoomInside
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
        Me.CommandBarGalleryDropDown23.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown23.Manager = Nothing
        Me.CommandBarGalleryDropDown23.Name = "CommandBarGalleryDropDown23"
        '
        'CommandBarGalleryDropDown10
        '
        Me.CommandBarGalleryDropDown10.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown10.Gallery.ColumnCount = 3
        '
        'CreateLineChartItem34
        '
        CreateLineChartItem34.Caption = "Línea"
        CreateLineChartItem34.Description = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenada" &
    "s. Sirve para mostrar muchos puntos de datos cuando el orden carece de importanc" &
    "ia."
        CreateLineChartItem34.Hint = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenada" &
    "s. Sirve para mostrar muchos puntos de datos cuando el orden carece de importanc" &
    "ia."
        '
        'CreateFullStackedLineChartItem34
        '
        CreateFullStackedLineChartItem34.Caption = "Líneas Apiladas 100%"
        CreateFullStackedLineChartItem34.Description = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenad" &
    "as." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe consider" &
    "ar usando el gráfico de Área Apilada 100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateFullStackedLineChartItem34.Hint = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenad" &
    "as." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe consider" &
    "ar usando el gráfico de Área Apilada 100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        '
        'CreateScatterLineChartItem34
        '
        CreateScatterLineChartItem34.Caption = "Línea Dispersión"
        CreateScatterLineChartItem34.Description = "Representa puntos de una serie en el mismo orden que la colección."
        CreateScatterLineChartItem34.Hint = "Representa puntos de una serie en el mismo orden que la colección."
        '
        'CreateSplineChartItem34
        '
        CreateSplineChartItem34.Caption = "Contorno"
        CreateSplineChartItem34.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSplineChartItem34.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        '
        'CreateStackedLineChartItem34
        '
        CreateStackedLineChartItem34.Caption = "Líneas Apiladas"
        CreateStackedLineChartItem34.Description = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por c" &
    "ategorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería conside" &
    "rar el gráfico de Área Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedLineChartItem34.Hint = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por c" &
    "ategorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería conside" &
    "rar el gráfico de Área Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateStepLineChartItem34
        '
        CreateStepLineChartItem34.Caption = "Línea Escalonada"
        CreateStepLineChartItem34.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " &
    "misma serie"
        CreateStepLineChartItem34.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " &
    "misma serie"
        '
        'ChartControlCommandGalleryItemGroup2
        '
        ChartControlCommandGalleryItemGroup2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem34, CreateFullStackedLineChartItem34, CreateScatterLineChartItem34, CreateSplineChartItem34, CreateStackedLineChartItem34, CreateStepLineChartItem34})
        '
        'CreateLine3DChartItem34
        '
        CreateLine3DChartItem34.Caption = "Líneas 3D"
        CreateLine3DChartItem34.Description = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres " &
    "ejes."
        CreateLine3DChartItem34.Hint = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres " &
    "ejes."
        '
        'CreateFullStackedLine3DChartItem34
        '
        CreateFullStackedLine3DChartItem34.Caption = "Líneas Apiladas 3D 100%"
        CreateFullStackedLine3DChartItem34.Description = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada s" &
    "erie al total agregado para los argumentos específicos (por ejemplo porcentajes)" &
    "."
        CreateFullStackedLine3DChartItem34.Hint = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada s" &
    "erie al total agregado para los argumentos específicos (por ejemplo porcentajes)" &
    "."
        '
        'CreateSpline3DChartItem34
        '
        CreateSpline3DChartItem34.Caption = "Contorno 3D"
        CreateSpline3DChartItem34.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSpline3DChartItem34.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        '
        'CreateStackedLine3DChartItem34
        '
        CreateStackedLine3DChartItem34.Caption = "Líneas Apiladas en 3D"
        CreateStackedLine3DChartItem34.Description = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente " &
    "útil para comparar cuanto de cada series contribuye al total agregado para los a" &
    "rgumentos específicos."
        CreateStackedLine3DChartItem34.Hint = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente " &
    "útil para comparar cuanto de cada series contribuye al total agregado para los a" &
    "rgumentos específicos."
        '
        'CreateStepLine3DChartItem34
        '
        CreateStepLine3DChartItem34.Caption = "Línea de Escalones en 3D"
        CreateStepLine3DChartItem34.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " &
    "misma serie"
        CreateStepLine3DChartItem34.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la " &
    "misma serie"
        '
        'ChartControlCommandGalleryItemGroup3
        '
        ChartControlCommandGalleryItemGroup3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem34, CreateFullStackedLine3DChartItem34, CreateSpline3DChartItem34, CreateStackedLine3DChartItem34, CreateStepLine3DChartItem34})
        Me.CommandBarGalleryDropDown10.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2, ChartControlCommandGalleryItemGroup3})
        Me.CommandBarGalleryDropDown10.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown10.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown10.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown10.Manager = Nothing
        Me.CommandBarGalleryDropDown10.Name = "CommandBarGalleryDropDown10"
        '
        'CommandBarGalleryDropDown13
        '
        Me.CommandBarGalleryDropDown13.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown13.Gallery.ColumnCount = 4
        '
        'CreateAreaChartItem34
        '
        CreateAreaChartItem34.Caption = "Área"
        CreateAreaChartItem34.Description = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área" &
    " resaltan las diferencias entre distintos conjuntos de datos durante un periodo " &
    "de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateAreaChartItem34.Hint = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área" &
    " resaltan las diferencias entre distintos conjuntos de datos durante un periodo " &
    "de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateFullStackedAreaChartItem34
        '
        CreateFullStackedAreaChartItem34.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem34.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de " &
    "categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea par" &
    "a resaltar la tendencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem34.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de " &
    "categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea par" &
    "a resaltar la tendencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateFullStackedSplineAreaChartItem34
        '
        CreateFullStackedSplineAreaChartItem34.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem34.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a travé" &
    "s de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem34.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a travé" &
    "s de cada punto en una serie ."
        '
        'CreateSplineAreaChartItem34
        '
        CreateSplineAreaChartItem34.Caption = "Contorno Área"
        CreateSplineAreaChartItem34.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada " &
    "punto en una serie ."
        CreateSplineAreaChartItem34.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada " &
    "punto en una serie ."
        '
        'CreateStackedAreaChartItem34
        '
        CreateStackedAreaChartItem34.Caption = "Área de Contorno"
        CreateStackedAreaChartItem34.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las cat" &
    "egorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar" &
    " las tendencias en los totales a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedAreaChartItem34.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las cat" &
    "egorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar" &
    " las tendencias en los totales a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateStackedSplineAreaChartItem34
        '
        CreateStackedSplineAreaChartItem34.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem34.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través " &
    "de cada punto en una serie ."
        CreateStackedSplineAreaChartItem34.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través " &
    "de cada punto en una serie ."
        '
        'CreateStepAreaChartItem34
        '
        CreateStepAreaChartItem34.Caption = "Área de Escalón"
        CreateStepAreaChartItem34.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la mis" &
    "ma serie"
        CreateStepAreaChartItem34.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la mis" &
    "ma serie"
        '
        'ChartControlCommandGalleryItemGroup4
        '
        ChartControlCommandGalleryItemGroup4.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem34, CreateFullStackedAreaChartItem34, CreateFullStackedSplineAreaChartItem34, CreateSplineAreaChartItem34, CreateStackedAreaChartItem34, CreateStackedSplineAreaChartItem34, CreateStepAreaChartItem34})
        '
        'CreateArea3DChartItem34
        '
        CreateArea3DChartItem34.Caption = "Área 3D"
        '
        'CreateFullStackedArea3DChartItem34
        '
        CreateFullStackedArea3DChartItem34.Caption = "Área Apliada3D 100%"
        '
        'CreateFullStackedSplineArea3DChartItem34
        '
        CreateFullStackedSplineArea3DChartItem34.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem34.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lín" &
    "ea a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem34.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lín" &
    "ea a través de cada punto de los datos."
        '
        'CreateSplineArea3DChartItem34
        '
        CreateSplineArea3DChartItem34.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem34.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los puntos" &
    " de cada serie."
        CreateSplineArea3DChartItem34.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los puntos" &
    " de cada serie."
        '
        'CreateStackedArea3DChartItem34
        '
        CreateStackedArea3DChartItem34.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem34.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos" &
    " se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem34.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos" &
    " se agrega con los valores de datos subyacentes."
        '
        'CreateStackedSplineArea3DChartItem34
        '
        CreateStackedSplineArea3DChartItem34.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem34.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a travé" &
    "s de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem34.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a travé" &
    "s de cada punto en una serie ."
        '
        'CreateStepArea3DChartItem34
        '
        CreateStepArea3DChartItem34.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem34.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mis" &
    "ma serie"
        CreateStepArea3DChartItem34.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mis" &
    "ma serie"
        '
        'ChartControlCommandGalleryItemGroup5
        '
        ChartControlCommandGalleryItemGroup5.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem34, CreateFullStackedArea3DChartItem34, CreateFullStackedSplineArea3DChartItem34, CreateSplineArea3DChartItem34, CreateStackedArea3DChartItem34, CreateStackedSplineArea3DChartItem34, CreateStepArea3DChartItem34})
        Me.CommandBarGalleryDropDown13.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup4, ChartControlCommandGalleryItemGroup5})
        Me.CommandBarGalleryDropDown13.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown13.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown13.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown13.Manager = Nothing
        Me.CommandBarGalleryDropDown13.Name = "CommandBarGalleryDropDown13"
        '
        'CommandBarGalleryDropDown11
        '
        Me.CommandBarGalleryDropDown11.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown11.Gallery.ColumnCount = 2
        '
        'CreatePieChartItem34
        '
        CreatePieChartItem34.Caption = "Tarta"
        '
        'CreateDoughnutChartItem34
        '
        CreateDoughnutChartItem34.Caption = "Donut"
        CreateDoughnutChartItem34.Description = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pe" &
    "ro permite múltiples series."
        CreateDoughnutChartItem34.Hint = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pe" &
    "ro permite múltiples series."
        '
        'ChartControlCommandGalleryItemGroup6
        '
        ChartControlCommandGalleryItemGroup6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem34, CreateDoughnutChartItem34})
        '
        'CreatePie3DChartItem34
        '
        CreatePie3DChartItem34.Caption = "Tarta en 3D"
        CreatePie3DChartItem34.Description = "Mostrar la contribución de cada punto sobre un total."
        CreatePie3DChartItem34.Hint = "Mostrar la contribución de cada punto sobre un total."
        '
        'CreateDoughnut3DChartItem34
        '
        CreateDoughnut3DChartItem34.Caption = "Donut en 3D"
        CreateDoughnut3DChartItem34.Description = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el format" &
    "o de tarta, pero con un agujero en medio."
        CreateDoughnut3DChartItem34.Hint = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el format" &
    "o de tarta, pero con un agujero en medio."
        '
        'ChartControlCommandGalleryItemGroup8
        '
        ChartControlCommandGalleryItemGroup8.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem34, CreateDoughnut3DChartItem34})
        Me.CommandBarGalleryDropDown11.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup6, ChartControlCommandGalleryItemGroup8})
        Me.CommandBarGalleryDropDown11.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown11.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown11.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown11.Manager = Nothing
        Me.CommandBarGalleryDropDown11.Name = "CommandBarGalleryDropDown11"
        '
        'CommandBarGalleryDropDown12
        '
        Me.CommandBarGalleryDropDown12.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown12.Gallery.ColumnCount = 3
        '
        'CreateRotatedBarChartItem35
        '
        CreateRotatedBarChartItem35.Caption = "Barras"
        CreateRotatedBarChartItem35.Description = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de ba" &
    "rras son los mejores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateRotatedBarChartItem35.Hint = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de ba" &
    "rras son los mejores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateRotatedFullStackedBarChartItem35
        '
        CreateRotatedFullStackedBarChartItem35.Caption = "Barras Apiladas al 100%"
        '
        'CreateRotatedSideBySideFullStackedBarChartItem35
        '
        CreateRotatedSideBySideFullStackedBarChartItem35.Caption = "Barras Apiladas y Agrupadas 100%"
        CreateRotatedSideBySideFullStackedBarChartItem35.Description = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas" &
    ", para poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideFullStackedBarChartItem35.Hint = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas" &
    ", para poder apilar las barras y agruparlas en el mismo eje."
        '
        'CreateRotatedSideBySideStackedBarChartItem35
        '
        CreateRotatedSideBySideStackedBarChartItem35.Caption = "Barras Apiladas y Agrupadas"
        CreateRotatedSideBySideStackedBarChartItem35.Description = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para" &
    " poder apilar las barras y agruparlos en el mismo eje."
        CreateRotatedSideBySideStackedBarChartItem35.Hint = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para" &
    " poder apilar las barras y agruparlos en el mismo eje."
        '
        'CreateRotatedStackedBarChartItem35
        '
        CreateRotatedStackedBarChartItem35.Caption = "Barras Apiladas"
        CreateRotatedStackedBarChartItem35.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" &
    "n el formato de rectángulos horizontales."
        CreateRotatedStackedBarChartItem35.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" &
    "n el formato de rectángulos horizontales."
        '
        'ChartControlCommandGalleryItemGroup10
        '
        ChartControlCommandGalleryItemGroup10.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem35, CreateRotatedFullStackedBarChartItem35, CreateRotatedSideBySideFullStackedBarChartItem35, CreateRotatedSideBySideStackedBarChartItem35, CreateRotatedStackedBarChartItem35})
        Me.CommandBarGalleryDropDown12.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup10})
        Me.CommandBarGalleryDropDown12.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown12.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown12.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown12.Manager = Nothing
        Me.CommandBarGalleryDropDown12.Name = "CommandBarGalleryDropDown12"
        '
        'CommandBarGalleryDropDown9
        '
        Me.CommandBarGalleryDropDown9.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown9.Gallery.ColumnCount = 4

    End Sub
End Class
