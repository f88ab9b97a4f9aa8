Partial Class ocxReporteExtractoProducto
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim ChartControlCommandGalleryItemGroup2DLine1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
        Dim CreateLineChartItem1 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem()
        Dim CreateStackedLineChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem()
        Dim CreateScatterLineChartItem1 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem()
        Dim CreateSplineChartItem7 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem()
        Dim CreateStackedLineChartItem3 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem()
        Dim CreateStepLineChartItem1 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem()
        Dim ChartControlCommandGalleryItemGroup3DLine1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine()
        Dim CreateLine3DChartItem4 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem()
        Dim CreateStackedLine3DChartItem4 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem()
        Dim CreateSpline3DChartItem1 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem()
        Dim CreateStackedLine3DChartItem3 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem()
        Dim CreateStepLine3DChartItem4 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DArea1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem12 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateStackedAreaChartItem12 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem7 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem7 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem10 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem8 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup3DArea1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateStackedArea3DChartItem6 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem6 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem4 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem21 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroup1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim CreatePieChartItem8 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim CreateDoughnutChartItem1 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim ChartControlCommandGalleryItemGroup2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim CreatePieChart3DItem4 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim CreatePieChartItem9 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        Dim ChartControlCommandGalleryItemGroup3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar()
        Dim CreateBarChartItem10 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem()
        Dim CreateStackedBarChartItem3 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem()
        Dim CreateStackedBarChartItem19 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem()
        Dim CreateStackedBarChartItem18 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem()
        Dim CreateStackedBarChartItem20 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem()
        CreateLineChartItem1.Caption = "Línea"
        CreateLineChartItem1.Description = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas. Sirve para mostrar muchos puntos de datos cuando el orden carece de importancia."
        CreateLineChartItem1.Hint = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas. Sirve para mostrar muchos puntos de datos cuando el orden carece de importancia."
        CreateStackedLineChartItem2.Caption = "Líneas Apiladas 100%"
        CreateStackedLineChartItem2.Description = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenadas." & vbCrLf & vbCrLf & "Quizás debe considerar usando el gráfico de Área Apilada 100% en su lugar." & vbCrLf & "...."
        CreateStackedLineChartItem2.Hint = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenadas." & vbCrLf & vbCrLf & "Quizás debe considerar usando el gráfico de Área Apilada 100% en su lugar." & vbCrLf & "...."
        CreateScatterLineChartItem1.Caption = "Línea Dispersión"
        CreateScatterLineChartItem1.Description = "Representa puntos de una serie en el mismo orden que la colección."
        CreateScatterLineChartItem1.Hint = "Representa puntos de una serie en el mismo orden que la colección."
        CreateSplineChartItem7.Caption = "Contorno"
        CreateSplineChartItem7.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSplineChartItem7.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateStackedLineChartItem3.Caption = "Líneas Apiladas"
        CreateStackedLineChartItem3.Description = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por categorías ordenadas." & vbCrLf & vbCrLf & "Quizás debería considerar el gráfico de Área Apilada en su lugar." & vbCrLf & "    "
        CreateStackedLineChartItem3.Hint = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por categorías ordenadas." & vbCrLf & vbCrLf & "Quizás debería considerar el gráfico de Área Apilada en su lugar." & vbCrLf & "    "
        CreateStepLineChartItem1.Caption = "Línea Escalonada"
        CreateStepLineChartItem1.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        CreateStepLineChartItem1.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        ChartControlCommandGalleryItemGroup2DLine1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem1, CreateStackedLineChartItem2, CreateScatterLineChartItem1, CreateSplineChartItem7, CreateStackedLineChartItem3, CreateStepLineChartItem1})
        CreateLine3DChartItem4.Caption = "Líneas 3D"
        CreateLine3DChartItem4.Description = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres ejes."
        CreateLine3DChartItem4.Hint = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres ejes."
        CreateStackedLine3DChartItem4.Caption = "Líneas Apiladas 3D 100%"
        CreateStackedLine3DChartItem4.Description = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada serie al total agregado para los argumentos específicos (por ejemplo porcentajes)."
        CreateStackedLine3DChartItem4.Hint = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada serie al total agregado para los argumentos específicos (por ejemplo porcentajes)."
        CreateSpline3DChartItem1.Caption = "Contorno 3D"
        CreateSpline3DChartItem1.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSpline3DChartItem1.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateStackedLine3DChartItem3.Caption = "Líneas Apiladas en 3D"
        CreateStackedLine3DChartItem3.Description = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente útil para comparar cuanto de cada series contribuye al total agregado para los argumentos específicos."
        CreateStackedLine3DChartItem3.Hint = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente útil para comparar cuanto de cada series contribuye al total agregado para los argumentos específicos."
        CreateStepLine3DChartItem4.Caption = "Línea de Escalones en 3D"
        CreateStepLine3DChartItem4.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        CreateStepLine3DChartItem4.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        ChartControlCommandGalleryItemGroup3DLine1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem4, CreateStackedLine3DChartItem4, CreateSpline3DChartItem1, CreateStackedLine3DChartItem3, CreateStepLine3DChartItem4})
        Me.CommandBarGalleryDropDown10.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DLine1, ChartControlCommandGalleryItemGroup3DLine1})
        Me.CommandBarGalleryDropDown10.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown10.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown10.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown10.Manager = Nothing
        Me.CommandBarGalleryDropDown10.Name = "CommandBarGalleryDropDown10"
        Me.CommandBarGalleryDropDown13.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown13.Gallery.ColumnCount = 4
        CreateAreaChartItem12.Caption = "Área"
        CreateAreaChartItem12.Description = "Insertar un gráfico de área." & vbCrLf & vbCrLf & "Los gráficos de área resaltan las diferencias entre distintos conjuntos de datos durante un periodo de tiempo." & vbCrLf & "    "
        CreateAreaChartItem12.Hint = "Insertar un gráfico de área." & vbCrLf & vbCrLf & "Los gráficos de área resaltan las diferencias entre distintos conjuntos de datos durante un periodo de tiempo." & vbCrLf & "    "
        CreateStackedAreaChartItem12.Caption = "Área Apliada 100%"
        CreateStackedAreaChartItem12.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de categorías ordenadas." & vbCrLf & vbCrLf & "Se emplea para resaltar la tendencia en proporción a cada serie." & vbCrLf & "    "
        CreateStackedAreaChartItem12.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de categorías ordenadas." & vbCrLf & vbCrLf & "Se emplea para resaltar la tendencia en proporción a cada serie." & vbCrLf & "    "
        CreateStackedSplineAreaChartItem7.Caption = "Área de Contorno Apilado 100%"
        CreateStackedSplineAreaChartItem7.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a través de cada punto en una serie ."
        CreateStackedSplineAreaChartItem7.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a través de cada punto en una serie ."
        CreateSplineAreaChartItem7.Caption = "Contorno Área"
        CreateSplineAreaChartItem7.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada punto en una serie ."
        CreateSplineAreaChartItem7.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada punto en una serie ."
        CreateStackedAreaChartItem10.Caption = "Área de Contorno"
        CreateStackedAreaChartItem10.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las categorías." & vbCrLf & vbCrLf & "Se emplea para resaltar las tendencias en los totales a través de las series para una categoría." & vbCrLf & "    "
        CreateStackedAreaChartItem10.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las categorías." & vbCrLf & vbCrLf & "Se emplea para resaltar las tendencias en los totales a través de las series para una categoría." & vbCrLf & "    "
        CreateStackedSplineAreaChartItem8.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem8.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través de cada punto en una serie ."
        CreateStackedSplineAreaChartItem8.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través de cada punto en una serie ."
        CreateStepAreaChartItem1.Caption = "Área de Escalón"
        CreateStepAreaChartItem1.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la misma serie"
        CreateStepAreaChartItem1.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la misma serie"
        ChartControlCommandGalleryItemGroup2DArea1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem12, CreateStackedAreaChartItem12, CreateStackedSplineAreaChartItem7, CreateSplineAreaChartItem7, CreateStackedAreaChartItem10, CreateStackedSplineAreaChartItem8, CreateStepAreaChartItem1})
        CreateArea3DChartItem4.Caption = "Área 3D"
        CreateStackedArea3DChartItem6.Caption = "Área Apliada3D 100%"
        CreateStackedSplineArea3DChartItem6.Caption = "Área de Contorno Apilado 3D 100%"
        CreateStackedSplineArea3DChartItem6.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una línea a través de cada punto de los datos."
        CreateStackedSplineArea3DChartItem6.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una línea a través de cada punto de los datos."
        CreateSplineArea3DChartItem4.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem4.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los puntos de cada serie."
        CreateSplineArea3DChartItem4.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los puntos de cada serie."
        CreateStackedArea3DChartItem4.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem4.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem4.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos se agrega con los valores de datos subyacentes."
        CreateStackedSplineArea3DChartItem21.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem21.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a través de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem21.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a través de cada punto en una serie ."
        CreateStepArea3DChartItem1.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem1.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        CreateStepArea3DChartItem1.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        ChartControlCommandGalleryItemGroup3DArea1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem4, CreateStackedArea3DChartItem6, CreateStackedSplineArea3DChartItem6, CreateSplineArea3DChartItem4, CreateStackedArea3DChartItem4, CreateStackedSplineArea3DChartItem21, CreateStepArea3DChartItem1})
        Me.CommandBarGalleryDropDown13.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DArea1, ChartControlCommandGalleryItemGroup3DArea1})
        Me.CommandBarGalleryDropDown13.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown13.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown13.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown13.Manager = Nothing
        Me.CommandBarGalleryDropDown13.Name = "CommandBarGalleryDropDown13"
        Me.CommandBarGalleryDropDown11.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown11.Gallery.ColumnCount = 2
        CreatePieChartItem8.Caption = "Tarta"
        CreateDoughnutChartItem1.Caption = "Donut"
        CreateDoughnutChartItem1.Description = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pero permite múltiples series."
        CreateDoughnutChartItem1.Hint = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pero permite múltiples series."
        ChartControlCommandGalleryItemGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem8, CreateDoughnutChartItem1})
        CreatePieChart3DItem4.Caption = "Tarta en 3D"
        CreatePieChart3DItem4.Description = "Mostrar la contribución de cada punto sobre un total."
        CreatePieChart3DItem4.Hint = "Mostrar la contribución de cada punto sobre un total."
        CreatePieChartItem9.Caption = "Donut en 3D"
        CreatePieChartItem9.Description = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el formato de tarta, pero con un agujero en medio."
        CreatePieChartItem9.Hint = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el formato de tarta, pero con un agujero en medio."
        ChartControlCommandGalleryItemGroup2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChart3DItem4, CreatePieChartItem9})
        Me.CommandBarGalleryDropDown11.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup1, ChartControlCommandGalleryItemGroup2})
        Me.CommandBarGalleryDropDown11.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown11.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown11.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown11.Manager = Nothing
        Me.CommandBarGalleryDropDown11.Name = "CommandBarGalleryDropDown11"
        Me.CommandBarGalleryDropDown12.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown12.Gallery.ColumnCount = 3
        CreateBarChartItem10.Caption = "Barras"
        CreateBarChartItem10.Description = "Insertar un gráfico de barras." & vbCrLf & vbCrLf & "Gráfico de barras son los mejores gráficos para comparar múltiples valores." & vbCrLf & "    "
        CreateBarChartItem10.Hint = "Insertar un gráfico de barras." & vbCrLf & vbCrLf & "Gráfico de barras son los mejores gráficos para comparar múltiples valores." & vbCrLf & "    "
        CreateStackedBarChartItem3.Caption = "Barras Apiladas al 100%"
        CreateStackedBarChartItem19.Caption = "Barras Apiladas y Agrupadas 100%"
        CreateStackedBarChartItem19.Description = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, para poder apilar las barras y agruparlas en el mismo eje."
        CreateStackedBarChartItem19.Hint = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas, para poder apilar las barras y agruparlas en el mismo eje."
        CreateStackedBarChartItem18.Caption = "Barras Apiladas y Agrupadas"
        CreateStackedBarChartItem18.Description = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para poder apilar las barras y agruparlos en el mismo eje."
        CreateStackedBarChartItem18.Hint = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para poder apilar las barras y agruparlos en el mismo eje."
        CreateStackedBarChartItem20.Caption = "Barras Apiladas"
        CreateStackedBarChartItem20.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con el formato de rectángulos horizontales."
        CreateStackedBarChartItem20.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar con el formato de rectángulos horizontales."
        ChartControlCommandGalleryItemGroup3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateBarChartItem10, CreateStackedBarChartItem3, CreateStackedBarChartItem19, CreateStackedBarChartItem18, CreateStackedBarChartItem20})
        Me.CommandBarGalleryDropDown12.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup3})
        Me.CommandBarGalleryDropDown12.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown12.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown12.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown12.Manager = Nothing
        Me.CommandBarGalleryDropDown12.Name = "CommandBarGalleryDropDown12"
        Me.CommandBarGalleryDropDown8.Manager = Nothing
        Me.CommandBarGalleryDropDown8.Name = "CommandBarGalleryDropDown8"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ocxReporteExtractoProducto"
        Me.Size = New System.Drawing.Size(1358, 389)
        CType(Me.CommandBarGalleryDropDown28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.txtDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxDeposito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel4.ResumeLayout(False)
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel3.PerformLayout()
        CType(Me.CommandBarGalleryDropDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
