Partial Class ocxReportePersonal
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReportePersonal))
        Dim ChartControlCommandGalleryItemGroup2DLine1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
        Dim CreateLineChartItem35 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem()
        Dim CreateFullStackedLineChartItem35 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem()
        Dim CreateScatterLineChartItem35 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem()
        Dim CreateSplineChartItem35 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem()
        Dim CreateStackedLineChartItem35 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem()
        Dim CreateStepLineChartItem35 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem()
        Dim ChartControlCommandGalleryItemGroup3DLine1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine()
        Dim CreateLine3DChartItem35 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem()
        Dim CreateFullStackedLine3DChartItem35 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem()
        Dim CreateSpline3DChartItem35 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem()
        Dim CreateStackedLine3DChartItem35 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem()
        Dim CreateStepLine3DChartItem35 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DArea1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem35 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem35 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem35 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem35 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem35 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem35 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem35 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup3DArea1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem35 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem35 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem35 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem35 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem35 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem35 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem35 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DBar1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
        Dim CreateRotatedBarChartItem35 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
        Dim CreateRotatedFullStackedBarChartItem35 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
        Dim CreateRotatedSideBySideFullStackedBarChartItem35 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
        Dim CreateRotatedSideBySideStackedBarChartItem35 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
        Dim CreateRotatedStackedBarChartItem35 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
        '
        'CreateLineChartItem35
        '
        CreateLineChartItem35.Caption = "Línea"
        CreateLineChartItem35.Description = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas" & _
    ". Sirve para mostrar muchos puntos de datos cuando el orden carece de importanci" & _
    "a."
        CreateLineChartItem35.Hint = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas" & _
    ". Sirve para mostrar muchos puntos de datos cuando el orden carece de importanci" & _
    "a."
        '
        'CreateFullStackedLineChartItem35
        '
        CreateFullStackedLineChartItem35.Caption = "Líneas Apiladas 100%"
        CreateFullStackedLineChartItem35.Description = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordena" & _
    "das." & vbCrLf & vbCrLf & "Quizás debe considerar usando el gráfico de Área Apilada 100% en su l" & _
    "ugar." & vbCrLf & "...."
        CreateFullStackedLineChartItem35.Hint = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordena" & _
    "das." & vbCrLf & vbCrLf & "Quizás debe considerar usando el gráfico de Área Apilada 100% en su l" & _
    "ugar." & vbCrLf & "...."
        '
        'CreateScatterLineChartItem35
        '
        CreateScatterLineChartItem35.Caption = "Línea Dispersión"
        CreateScatterLineChartItem35.Description = "Representa puntos de una serie en el mismo orden que la colección."
        CreateScatterLineChartItem35.Hint = "Representa puntos de una serie en el mismo orden que la colección."
        '
        'CreateSplineChartItem35
        '
        CreateSplineChartItem35.Caption = "Contorno"
        CreateSplineChartItem35.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSplineChartItem35.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        '
        'CreateStackedLineChartItem35
        '
        CreateStackedLineChartItem35.Caption = "Líneas Apiladas"
        CreateStackedLineChartItem35.Description = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por ca" & _
    "tegorías ordenadas." & vbCrLf & vbCrLf & "Quizás debería considerar el gráfico de Área Apilada en s" & _
    "u lugar." & vbCrLf & "    "
        CreateStackedLineChartItem35.Hint = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por ca" & _
    "tegorías ordenadas." & vbCrLf & vbCrLf & "Quizás debería considerar el gráfico de Área Apilada en s" & _
    "u lugar." & vbCrLf & "    "
        '
        'CreateStepLineChartItem35
        '
        CreateStepLineChartItem35.Caption = "Línea Escalonada"
        CreateStepLineChartItem35.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la m" & _
    "isma serie"
        CreateStepLineChartItem35.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la m" & _
    "isma serie"
        '
        'ChartControlCommandGalleryItemGroup2DLine1
        '
        ChartControlCommandGalleryItemGroup2DLine1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem35, CreateFullStackedLineChartItem35, CreateScatterLineChartItem35, CreateSplineChartItem35, CreateStackedLineChartItem35, CreateStepLineChartItem35})
        '
        'CreateLine3DChartItem35
        '
        CreateLine3DChartItem35.Caption = "Líneas 3D"
        CreateLine3DChartItem35.Description = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres " & _
    "ejes."
        CreateLine3DChartItem35.Hint = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres " & _
    "ejes."
        '
        'CreateFullStackedLine3DChartItem35
        '
        CreateFullStackedLine3DChartItem35.Caption = "Líneas Apiladas 3D 100%"
        CreateFullStackedLine3DChartItem35.Description = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada " & _
    "serie al total agregado para los argumentos específicos (por ejemplo porcentajes" & _
    ")."
        CreateFullStackedLine3DChartItem35.Hint = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada " & _
    "serie al total agregado para los argumentos específicos (por ejemplo porcentajes" & _
    ")."
        '
        'CreateSpline3DChartItem35
        '
        CreateSpline3DChartItem35.Caption = "Contorno 3D"
        CreateSpline3DChartItem35.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSpline3DChartItem35.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        '
        'CreateStackedLine3DChartItem35
        '
        CreateStackedLine3DChartItem35.Caption = "Líneas Apiladas en 3D"
        CreateStackedLine3DChartItem35.Description = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente " & _
    "útil para comparar cuanto de cada series contribuye al total agregado para los a" & _
    "rgumentos específicos."
        CreateStackedLine3DChartItem35.Hint = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente " & _
    "útil para comparar cuanto de cada series contribuye al total agregado para los a" & _
    "rgumentos específicos."
        '
        'CreateStepLine3DChartItem35
        '
        CreateStepLine3DChartItem35.Caption = "Línea de Escalones en 3D"
        CreateStepLine3DChartItem35.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la m" & _
    "isma serie"
        CreateStepLine3DChartItem35.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la m" & _
    "isma serie"
        '
        'ChartControlCommandGalleryItemGroup3DLine1
        '
        ChartControlCommandGalleryItemGroup3DLine1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem35, CreateFullStackedLine3DChartItem35, CreateSpline3DChartItem35, CreateStackedLine3DChartItem35, CreateStepLine3DChartItem35})
        '
        'CommandBarGalleryDropDown2
        '
        Me.CommandBarGalleryDropDown2.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DLine1, ChartControlCommandGalleryItemGroup3DLine1})
        Me.CommandBarGalleryDropDown2.Manager = Nothing
        Me.CommandBarGalleryDropDown2.Name = "CommandBarGalleryDropDown2"
        '
        'CommandBarGalleryDropDown16
        '
        Me.CommandBarGalleryDropDown16.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown16.Gallery.ColumnCount = 7
        Me.CommandBarGalleryDropDown16.Gallery.ImageSize = New System.Drawing.Size(80, 50)
        Me.CommandBarGalleryDropDown16.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown16.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown16.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown16.Manager = Nothing
        Me.CommandBarGalleryDropDown16.Name = "CommandBarGalleryDropDown16"
        '
        'CreateAreaChartItem35
        '
        CreateAreaChartItem35.Caption = "Área"
        CreateAreaChartItem35.Description = "Insertar un gráfico de área." & vbCrLf & vbCrLf & "Los gráficos de área resaltan las diferencias ent" & _
    "re distintos conjuntos de datos durante un periodo de tiempo." & vbCrLf & "    "
        CreateAreaChartItem35.Hint = "Insertar un gráfico de área." & vbCrLf & vbCrLf & "Los gráficos de área resaltan las diferencias ent" & _
    "re distintos conjuntos de datos durante un periodo de tiempo." & vbCrLf & "    "
        '
        'CreateFullStackedAreaChartItem35
        '
        CreateFullStackedAreaChartItem35.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem35.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de " & _
    "categorías ordenadas." & vbCrLf & vbCrLf & "Se emplea para resaltar la tendencia en proporción a c" & _
    "ada serie." & vbCrLf & "    "
        CreateFullStackedAreaChartItem35.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de " & _
    "categorías ordenadas." & vbCrLf & vbCrLf & "Se emplea para resaltar la tendencia en proporción a c" & _
    "ada serie." & vbCrLf & "    "
        '
        'CreateFullStackedSplineAreaChartItem35
        '
        CreateFullStackedSplineAreaChartItem35.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem35.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a trav" & _
    "és de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem35.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a trav" & _
    "és de cada punto en una serie ."
        '
        'CreateSplineAreaChartItem35
        '
        CreateSplineAreaChartItem35.Caption = "Contorno Área"
        CreateSplineAreaChartItem35.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada " & _
    "punto en una serie ."
        CreateSplineAreaChartItem35.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada " & _
    "punto en una serie ."
        '
        'CreateStackedAreaChartItem35
        '
        CreateStackedAreaChartItem35.Caption = "Área de Contorno"
        CreateStackedAreaChartItem35.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las ca" & _
    "tegorías." & vbCrLf & vbCrLf & "Se emplea para resaltar las tendencias en los totales a través de l" & _
    "as series para una categoría." & vbCrLf & "    "
        CreateStackedAreaChartItem35.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las ca" & _
    "tegorías." & vbCrLf & vbCrLf & "Se emplea para resaltar las tendencias en los totales a través de l" & _
    "as series para una categoría." & vbCrLf & "    "
        '
        'CreateStackedSplineAreaChartItem35
        '
        CreateStackedSplineAreaChartItem35.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem35.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través d" & _
    "e cada punto en una serie ."
        CreateStackedSplineAreaChartItem35.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través d" & _
    "e cada punto en una serie ."
        '
        'CreateStepAreaChartItem35
        '
        CreateStepAreaChartItem35.Caption = "Área de Escalón"
        CreateStepAreaChartItem35.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la mi" & _
    "sma serie"
        CreateStepAreaChartItem35.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la mi" & _
    "sma serie"
        '
        'ChartControlCommandGalleryItemGroup2DArea1
        '
        ChartControlCommandGalleryItemGroup2DArea1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem35, CreateFullStackedAreaChartItem35, CreateFullStackedSplineAreaChartItem35, CreateSplineAreaChartItem35, CreateStackedAreaChartItem35, CreateStackedSplineAreaChartItem35, CreateStepAreaChartItem35})
        '
        'CreateArea3DChartItem35
        '
        CreateArea3DChartItem35.Caption = "Área 3D"
        CreateArea3DChartItem35.Description = resources.GetString("CreateArea3DChartItem8.Description")
        CreateArea3DChartItem35.Hint = resources.GetString("CreateArea3DChartItem8.Hint")
        '
        'CreateFullStackedArea3DChartItem35
        '
        CreateFullStackedArea3DChartItem35.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem35.Description = resources.GetString("CreateFullStackedArea3DChartItem8.Description")
        CreateFullStackedArea3DChartItem35.Hint = resources.GetString("CreateFullStackedArea3DChartItem8.Hint")
        '
        'CreateFullStackedSplineArea3DChartItem35
        '
        CreateFullStackedSplineArea3DChartItem35.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem35.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una líne" & _
    "a a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem35.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una líne" & _
    "a a través de cada punto de los datos."
        '
        'CreateSplineArea3DChartItem35
        '
        CreateSplineArea3DChartItem35.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem35.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los punto" & _
    "s de cada serie."
        CreateSplineArea3DChartItem35.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los punto" & _
    "s de cada serie."
        '
        'CreateStackedArea3DChartItem35
        '
        CreateStackedArea3DChartItem35.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem35.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos" & _
    " se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem35.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos" & _
    " se agrega con los valores de datos subyacentes."
        '
        'CreateStackedSplineArea3DChartItem35
        '
        CreateStackedSplineArea3DChartItem35.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem35.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tra" & _
    "vés de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem35.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tra" & _
    "vés de cada punto en una serie ."
        '
        'CreateStepArea3DChartItem35
        '
        CreateStepArea3DChartItem35.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem35.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
    "sma serie"
        CreateStepArea3DChartItem35.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
    "sma serie"
        '
        'ChartControlCommandGalleryItemGroup3DArea1
        '
        ChartControlCommandGalleryItemGroup3DArea1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem35, CreateFullStackedArea3DChartItem35, CreateFullStackedSplineArea3DChartItem35, CreateSplineArea3DChartItem35, CreateStackedArea3DChartItem35, CreateStackedSplineArea3DChartItem35, CreateStepArea3DChartItem35})
        '
        'CommandBarGalleryDropDown5
        '
        Me.CommandBarGalleryDropDown5.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DArea1, ChartControlCommandGalleryItemGroup3DArea1})
        Me.CommandBarGalleryDropDown5.Manager = Nothing
        Me.CommandBarGalleryDropDown5.Name = "CommandBarGalleryDropDown5"
        '
        'CreateRotatedBarChartItem35
        '
        CreateRotatedBarChartItem35.Caption = "Barras"
        CreateRotatedBarChartItem35.Description = "Insertar un gráfico de barras." & vbCrLf & vbCrLf & "Gráfico de barras son los mejores gráficos para " & _
    "comparar múltiples valores." & vbCrLf & "    "
        CreateRotatedBarChartItem35.Hint = "Insertar un gráfico de barras." & vbCrLf & vbCrLf & "Gráfico de barras son los mejores gráficos para " & _
    "comparar múltiples valores." & vbCrLf & "    "
        '
        'CreateRotatedFullStackedBarChartItem35
        '
        CreateRotatedFullStackedBarChartItem35.Caption = "Barras Apiladas al 100%"
        CreateRotatedFullStackedBarChartItem35.Description = resources.GetString("CreateRotatedFullStackedBarChartItem8.Description")
        CreateRotatedFullStackedBarChartItem35.Hint = resources.GetString("CreateRotatedFullStackedBarChartItem8.Hint")
        '
        'CreateRotatedSideBySideFullStackedBarChartItem35
        '
        CreateRotatedSideBySideFullStackedBarChartItem35.Caption = "Barras Apiladas y Agrupadas 100%"
        CreateRotatedSideBySideFullStackedBarChartItem35.Description = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, p" & _
    "ara poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideFullStackedBarChartItem35.Hint = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, p" & _
    "ara poder apilar las barras y agruparlas en el mismo eje."
        '
        'CreateRotatedSideBySideStackedBarChartItem35
        '
        CreateRotatedSideBySideStackedBarChartItem35.Caption = "Barras Apiladas y Agrupadas"
        CreateRotatedSideBySideStackedBarChartItem35.Description = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para po" & _
    "der apilar las barras y agruparlos en el mismo eje."
        CreateRotatedSideBySideStackedBarChartItem35.Hint = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para po" & _
    "der apilar las barras y agruparlos en el mismo eje."
        '
        'CreateRotatedStackedBarChartItem35
        '
        CreateRotatedStackedBarChartItem35.Caption = "Barras Apiladas"
        CreateRotatedStackedBarChartItem35.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
    "n el formato de rectángulos horizontales."
        CreateRotatedStackedBarChartItem35.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar co" & _
    "n el formato de rectángulos horizontales."
        '
        'ChartControlCommandGalleryItemGroup2DBar1
        '
        ChartControlCommandGalleryItemGroup2DBar1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem35, CreateRotatedFullStackedBarChartItem35, CreateRotatedSideBySideFullStackedBarChartItem35, CreateRotatedSideBySideStackedBarChartItem35, CreateRotatedStackedBarChartItem35})
        '
        'CommandBarGalleryDropDown4
        '
        Me.CommandBarGalleryDropDown4.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DBar1})
        Me.CommandBarGalleryDropDown4.Manager = Nothing
        Me.CommandBarGalleryDropDown4.Name = "CommandBarGalleryDropDown4"
        '
        'CommandBarGalleryDropDown8
        '
        Me.CommandBarGalleryDropDown8.Manager = Nothing
        Me.CommandBarGalleryDropDown8.Name = "CommandBarGalleryDropDown8"
        '
        'CommandBarGalleryDropDown7
        '
        Me.CommandBarGalleryDropDown7.Manager = Nothing
        Me.CommandBarGalleryDropDown7.Name = "CommandBarGalleryDropDown7"
        '
        'ocxReportePersonal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ocxReportePersonal"
        Me.Size = New System.Drawing.Size(1024, 478)
        CType(Me.CommandBarGalleryDropDown28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.txtDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxDeposito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkUtilidad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        CType(Me.cbxClasificacion1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxClasificacion2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel4.ResumeLayout(False)
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel3.PerformLayout()
        Me.FlowLayoutPanel5.ResumeLayout(False)
        Me.FlowLayoutPanel5.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
