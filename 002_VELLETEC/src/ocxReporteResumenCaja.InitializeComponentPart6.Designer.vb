Partial Class ocxReporteResumenCaja
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim ComponentResourceManager2 As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteResumenCaja))
        Dim ChartControlCommandGalleryItemGroupPoint1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem1 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem1 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroupFunnel1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem7 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem7 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroupFinancial1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem7 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem7 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartControlCommandGalleryItemGroupRadar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem7 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem7 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem7 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupPolar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem7 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem7 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem7 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupRange1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem7 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem1 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem7 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem7 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupGantt1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem7 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem7 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        Dim ChartControlCommandGalleryItemGroupPoint2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem2 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem2 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim ChartControlCommandGalleryItemGroupFunnel2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem8 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem8 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim ChartControlCommandGalleryItemGroupFinancial2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem8 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem8 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim ChartControlCommandGalleryItemGroupRadar2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem8 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem8 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem8 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupPolar2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem8 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem8 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem8 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim ChartControlCommandGalleryItemGroupRange2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem8 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem2 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem8 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroupGantt2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem8 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem8 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        '
        'CreatePointChartItem1
        '
        CreatePointChartItem1.Caption = "Puntos"
        CreatePointChartItem1.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem1.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        '
        'CreateBubbleChartItem1
        '
        CreateBubbleChartItem1.Caption = "Burbuja"
        CreateBubbleChartItem1.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores e" & _
            "n lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem1.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en " & _
            "lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        ChartControlCommandGalleryItemGroupPoint1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem1, CreateBubbleChartItem1})
        '
        'CreateFunnelChartItem7
        '
        CreateFunnelChartItem7.Caption = "Embudo"
        CreateFunnelChartItem7.Description = ComponentResourceManager2.GetString("CreateFunnelChartItem7.Description")
        CreateFunnelChartItem7.Hint = ComponentResourceManager2.GetString("CreateFunnelChartItem7.Hint")
        '
        'CreateFunnel3DChartItem7
        '
        CreateFunnel3DChartItem7.Caption = "Embudo 3D"
        CreateFunnel3DChartItem7.Description = ComponentResourceManager2.GetString("CreateFunnel3DChartItem7.Description")
        CreateFunnel3DChartItem7.Hint = ComponentResourceManager2.GetString("CreateFunnel3DChartItem7.Hint")
        ChartControlCommandGalleryItemGroupFunnel1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem7, CreateFunnel3DChartItem7})
        '
        'CreateStockChartItem7
        '
        CreateStockChartItem7.Caption = "Stock"
        CreateStockChartItem7.Description = ComponentResourceManager2.GetString("CreateStockChartItem7.Description")
        CreateStockChartItem7.Hint = ComponentResourceManager2.GetString("CreateStockChartItem7.Hint")
        '
        'CreateCandleStickChartItem7
        '
        CreateCandleStickChartItem7.Caption = "Vela"
        CreateCandleStickChartItem7.Description = ComponentResourceManager2.GetString("CreateCandleStickChartItem7.Description")
        CreateCandleStickChartItem7.Hint = ComponentResourceManager2.GetString("CreateCandleStickChartItem7.Hint")
        ChartControlCommandGalleryItemGroupFinancial1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem7, CreateCandleStickChartItem7})
        '
        'CreateRadarPointChartItem7
        '
        CreateRadarPointChartItem7.Caption = "Punto Radar"
        CreateRadarPointChartItem7.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una re" & _
            "jilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem7.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una r" & _
            "ejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        '
        'CreateRadarLineChartItem7
        '
        CreateRadarLineChartItem7.Caption = "Línea Radar"
        CreateRadarLineChartItem7.Description = "Muestra tendencias para varias series y compara sus valores para los mismos punt" & _
            "os de argumentos en una rejilla circular que contiene múltiples ejes donde se tr" & _
            "azaran sus datos."
        CreateRadarLineChartItem7.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos pun" & _
            "tos de argumentos en una rejilla circular que contiene múltiples ejes donde se t" & _
            "razaran sus datos."
        '
        'CreateRadarAreaChartItem7
        '
        CreateRadarAreaChartItem7.Caption = "Área Radar"
        CreateRadarAreaChartItem7.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene mú" & _
            "ltiples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem7.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene m" & _
            "últiples ejes, a través de los cuales se tramará los puntos."
        ChartControlCommandGalleryItemGroupRadar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem7, CreateRadarLineChartItem7, CreateRadarAreaChartItem7})
        '
        'CreatePolarPointChartItem7
        '
        CreatePolarPointChartItem7.Caption = "Punto Polar"
        CreatePolarPointChartItem7.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los á" & _
            "ngulos."
        CreatePolarPointChartItem7.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los " & _
            "ángulos."
        '
        'CreatePolarLineChartItem7
        '
        CreatePolarLineChartItem7.Caption = "Línea Polar"
        CreatePolarLineChartItem7.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos punto" & _
            "s de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem7.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos pun" & _
            "tos de argumentos en un gráfico circular basándose en los ángulos."
        '
        'CreatePolarAreaChartItem7
        '
        CreatePolarAreaChartItem7.Caption = "Área Polar"
        CreatePolarAreaChartItem7.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem7.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        ChartControlCommandGalleryItemGroupPolar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem7, CreatePolarLineChartItem7, CreatePolarAreaChartItem7})
        '
        'CreateRangeBarChartItem7
        '
        CreateRangeBarChartItem7.Caption = "Rango de Columnas"
        CreateRangeBarChartItem7.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna re" & _
            "presenta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem7.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna r" & _
            "epresenta un rango de datos para cada valor de argumento."
        '
        'CreateSideBySideRangeBarChartItem1
        '
        CreateSideBySideRangeBarChartItem1.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem1.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cad" & _
            "a columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem1.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Ca" & _
            "da columna representa un rango de datos con dos valores cada uno."
        '
        'CreateRangeAreaChartItem7
        '
        CreateRangeAreaChartItem7.Caption = "Área de Rango"
        CreateRangeAreaChartItem7.Description = ComponentResourceManager2.GetString("CreateRangeAreaChartItem7.Description")
        CreateRangeAreaChartItem7.Hint = ComponentResourceManager2.GetString("CreateRangeAreaChartItem7.Hint")
        '
        'CreateRangeArea3DChartItem7
        '
        CreateRangeArea3DChartItem7.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem7.Description = ComponentResourceManager2.GetString("CreateRangeArea3DChartItem7.Description")
        CreateRangeArea3DChartItem7.Hint = ComponentResourceManager2.GetString("CreateRangeArea3DChartItem7.Hint")
        ChartControlCommandGalleryItemGroupRange1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem7, CreateSideBySideRangeBarChartItem1, CreateRangeAreaChartItem7, CreateRangeArea3DChartItem7})
        '
        'CreateGanttChartItem7
        '
        CreateGanttChartItem7.Caption = "Gantt"
        CreateGanttChartItem7.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem7.Hint = "Trazar distintas actividades durante el mismo periodo."
        '
        'CreateSideBySideGanttChartItem7
        '
        CreateSideBySideGanttChartItem7.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem7.Description = ComponentResourceManager2.GetString("CreateSideBySideGanttChartItem7.Description")
        CreateSideBySideGanttChartItem7.Hint = ComponentResourceManager2.GetString("CreateSideBySideGanttChartItem7.Hint")
        ChartControlCommandGalleryItemGroupGantt1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem7, CreateSideBySideGanttChartItem7})
        Me.CommandBarGalleryDropDown6.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint1, ChartControlCommandGalleryItemGroupFunnel1, ChartControlCommandGalleryItemGroupFinancial1, ChartControlCommandGalleryItemGroupRadar1, ChartControlCommandGalleryItemGroupPolar1, ChartControlCommandGalleryItemGroupRange1, ChartControlCommandGalleryItemGroupGantt1})
        Me.CommandBarGalleryDropDown6.Manager = Nothing
        Me.CommandBarGalleryDropDown6.Name = "CommandBarGalleryDropDown6"
        '
        'CommandBarGalleryDropDown14
        '
        Me.CommandBarGalleryDropDown14.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown14.Gallery.ColumnCount = 4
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
        CreateBubbleChartItem2.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores e" & _
            "n lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem2.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en " & _
            "lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        ChartControlCommandGalleryItemGroupPoint2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem2, CreateBubbleChartItem2})
        '
        'CreateFunnelChartItem8
        '
        CreateFunnelChartItem8.Caption = "Embudo"
        CreateFunnelChartItem8.Description = ComponentResourceManager2.GetString("CreateFunnelChartItem8.Description")
        CreateFunnelChartItem8.Hint = ComponentResourceManager2.GetString("CreateFunnelChartItem8.Hint")
        '
        'CreateFunnel3DChartItem8
        '
        CreateFunnel3DChartItem8.Caption = "Embudo 3D"
        CreateFunnel3DChartItem8.Description = ComponentResourceManager2.GetString("CreateFunnel3DChartItem8.Description")
        CreateFunnel3DChartItem8.Hint = ComponentResourceManager2.GetString("CreateFunnel3DChartItem8.Hint")
        ChartControlCommandGalleryItemGroupFunnel2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem8, CreateFunnel3DChartItem8})
        '
        'CreateStockChartItem8
        '
        CreateStockChartItem8.Caption = "Stock"
        CreateStockChartItem8.Description = ComponentResourceManager2.GetString("CreateStockChartItem8.Description")
        CreateStockChartItem8.Hint = ComponentResourceManager2.GetString("CreateStockChartItem8.Hint")
        '
        'CreateCandleStickChartItem8
        '
        CreateCandleStickChartItem8.Caption = "Vela"
        CreateCandleStickChartItem8.Description = ComponentResourceManager2.GetString("CreateCandleStickChartItem8.Description")
        CreateCandleStickChartItem8.Hint = ComponentResourceManager2.GetString("CreateCandleStickChartItem8.Hint")
        ChartControlCommandGalleryItemGroupFinancial2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem8, CreateCandleStickChartItem8})
        '
        'CreateRadarPointChartItem8
        '
        CreateRadarPointChartItem8.Caption = "Punto Radar"
        CreateRadarPointChartItem8.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una re" & _
            "jilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem8.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una r" & _
            "ejilla circular que contiene múltiples ejes donde se trazaran sus datos."
        '
        'CreateRadarLineChartItem8
        '
        CreateRadarLineChartItem8.Caption = "Línea Radar"
        CreateRadarLineChartItem8.Description = "Muestra tendencias para varias series y compara sus valores para los mismos punt" & _
            "os de argumentos en una rejilla circular que contiene múltiples ejes donde se tr" & _
            "azaran sus datos."
        CreateRadarLineChartItem8.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos pun" & _
            "tos de argumentos en una rejilla circular que contiene múltiples ejes donde se t" & _
            "razaran sus datos."
        '
        'CreateRadarAreaChartItem8
        '
        CreateRadarAreaChartItem8.Caption = "Área Radar"
        CreateRadarAreaChartItem8.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene mú" & _
            "ltiples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem8.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene m" & _
            "últiples ejes, a través de los cuales se tramará los puntos."
        ChartControlCommandGalleryItemGroupRadar2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem8, CreateRadarLineChartItem8, CreateRadarAreaChartItem8})
        '
        'CreatePolarPointChartItem8
        '
        CreatePolarPointChartItem8.Caption = "Punto Polar"
        CreatePolarPointChartItem8.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los á" & _
            "ngulos."
        CreatePolarPointChartItem8.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los " & _
            "ángulos."
        '
        'CreatePolarLineChartItem8
        '
        CreatePolarLineChartItem8.Caption = "Línea Polar"
        CreatePolarLineChartItem8.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos punto" & _
            "s de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem8.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos pun" & _
            "tos de argumentos en un gráfico circular basándose en los ángulos."
        '
        'CreatePolarAreaChartItem8
        '
        CreatePolarAreaChartItem8.Caption = "Área Polar"
        CreatePolarAreaChartItem8.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem8.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        ChartControlCommandGalleryItemGroupPolar2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem8, CreatePolarLineChartItem8, CreatePolarAreaChartItem8})
        '
        'CreateRangeBarChartItem8
        '
        CreateRangeBarChartItem8.Caption = "Rango de Columnas"
        CreateRangeBarChartItem8.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna re" & _
            "presenta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem8.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna r" & _
            "epresenta un rango de datos para cada valor de argumento."
        '
        'CreateSideBySideRangeBarChartItem2
        '
        CreateSideBySideRangeBarChartItem2.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem2.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cad" & _
            "a columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem2.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Ca" & _
            "da columna representa un rango de datos con dos valores cada uno."
        '
        'CreateRangeAreaChartItem8
        '
        CreateRangeAreaChartItem8.Caption = "Área de Rango"
        CreateRangeAreaChartItem8.Description = ComponentResourceManager2.GetString("CreateRangeAreaChartItem8.Description")
        CreateRangeAreaChartItem8.Hint = ComponentResourceManager2.GetString("CreateRangeAreaChartItem8.Hint")
        '
        'CreateRangeArea3DChartItem8
        '
        CreateRangeArea3DChartItem8.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem8.Description = ComponentResourceManager2.GetString("CreateRangeArea3DChartItem8.Description")
        CreateRangeArea3DChartItem8.Hint = ComponentResourceManager2.GetString("CreateRangeArea3DChartItem8.Hint")
        ChartControlCommandGalleryItemGroupRange2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem8, CreateSideBySideRangeBarChartItem2, CreateRangeAreaChartItem8, CreateRangeArea3DChartItem8})
        '
        'CreateGanttChartItem8
        '
        CreateGanttChartItem8.Caption = "Gantt"
        CreateGanttChartItem8.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem8.Hint = "Trazar distintas actividades durante el mismo periodo."
        '
        'CreateSideBySideGanttChartItem8
        '
        CreateSideBySideGanttChartItem8.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem8.Description = ComponentResourceManager2.GetString("CreateSideBySideGanttChartItem8.Description")
        CreateSideBySideGanttChartItem8.Hint = ComponentResourceManager2.GetString("CreateSideBySideGanttChartItem8.Hint")
        ChartControlCommandGalleryItemGroupGantt2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem8, CreateSideBySideGanttChartItem8})
        Me.CommandBarGalleryDropDown14.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroupPoint2, ChartControlCommandGalleryItemGroupFunnel2, ChartControlCommandGalleryItemGroupFinancial2, ChartControlCommandGalleryItemGroupRadar2, ChartControlCommandGalleryItemGroupPolar2, ChartControlCommandGalleryItemGroupRange2, ChartControlCommandGalleryItemGroupGantt2})
        Me.CommandBarGalleryDropDown14.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown14.Gallery.RowCount = 7
        Me.CommandBarGalleryDropDown14.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown14.Manager = Nothing
        Me.CommandBarGalleryDropDown14.Name = "CommandBarGalleryDropDown14"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.ChartControl1, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.GridControl1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnActualizar, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(994, 474)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'ChartControl1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.ChartControl1, 2)
        Me.ChartControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl1.Location = New System.Drawing.Point(0, 344)
        Me.ChartControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.ChartControl1.Name = "ChartControl1"
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ChartControl1.Size = New System.Drawing.Size(994, 130)
        Me.ChartControl1.TabIndex = 7
        '
        'ocxReporteResumenCaja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ocxReporteResumenCaja"
        Me.Size = New System.Drawing.Size(994, 474)
        CType(Me.txtAño.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        CType(Me.CommandBarGalleryDropDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
