Partial Class ocxReporteTicketDetallado
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteTicketDetallado))
        Dim GalleryItemImagePadding10 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges
        Dim GalleryItemTextPadding10 As DevExpress.Skins.SkinPaddingEdges = New DevExpress.Skins.SkinPaddingEdges
        Dim GalleryItemGroup47 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie
        Dim CreatePieChartItem8 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem
        Dim CreateDoughnutChartItem8 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem
        Dim GalleryItemGroup58 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie
        Dim CreatePie3DChartItem8 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem
        Dim CreateDoughnut3DChartItem8 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem
        Dim GalleryItemGroup59 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar
        Dim CreateRotatedBarChartItem8 As DevExpress.XtraCharts.UI.CreateRotatedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedBarChartItem
        Dim CreateRotatedFullStackedBarChartItem8 As DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedFullStackedBarChartItem
        Dim CreateRotatedSideBySideFullStackedBarChartItem8 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideFullStackedBarChartItem
        Dim CreateRotatedSideBySideStackedBarChartItem8 As DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedSideBySideStackedBarChartItem
        Dim CreateRotatedStackedBarChartItem8 As DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem = New DevExpress.XtraCharts.UI.CreateRotatedStackedBarChartItem
        Dim GalleryItemGroup60 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea
        Dim CreateAreaChartItem8 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem
        Dim CreateFullStackedAreaChartItem8 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem
        Dim CreateFullStackedSplineAreaChartItem8 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem
        Dim CreateSplineAreaChartItem8 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem
        Dim CreateStackedAreaChartItem8 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem
        Dim CreateStackedSplineAreaChartItem8 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem
        Dim CreateStepAreaChartItem8 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem
        Dim GalleryItemGroup61 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea
        Dim CreateArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem
        Dim CreateFullStackedArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem
        Dim CreateFullStackedSplineArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem
        Dim CreateSplineArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem
        Dim CreateStackedArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem
        Dim CreateStackedSplineArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem
        Dim CreateStepArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem
        '
        'CommandBarGalleryDropDown15
        '
        GalleryItemImagePadding10.Bottom = -3
        GalleryItemImagePadding10.Top = -3
        Me.CommandBarGalleryDropDown15.Gallery.ItemImagePadding = GalleryItemImagePadding10
        GalleryItemTextPadding10.Bottom = -3
        GalleryItemTextPadding10.Top = -3
        Me.CommandBarGalleryDropDown15.Gallery.ItemTextPadding = GalleryItemTextPadding10
        Me.CommandBarGalleryDropDown15.Gallery.RowCount = 10
        Me.CommandBarGalleryDropDown15.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown15.Gallery.ShowItemText = True
        Me.CommandBarGalleryDropDown15.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Show
        Me.CommandBarGalleryDropDown15.Manager = Nothing
        Me.CommandBarGalleryDropDown15.Name = "CommandBarGalleryDropDown15"
        '
        'CreatePieChartItem8
        '
        CreatePieChartItem8.Caption = "Tarta"
        CreatePieChartItem8.Description = resources.GetString("CreatePieChartItem8.Description")
        CreatePieChartItem8.Hint = resources.GetString("CreatePieChartItem8.Hint")
        '
        'CreateDoughnutChartItem8
        '
        CreateDoughnutChartItem8.Caption = "Donut"
        CreateDoughnutChartItem8.Description = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pe" & _
            "ro permite múltiples series."
        CreateDoughnutChartItem8.Hint = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pe" & _
            "ro permite múltiples series."
        GalleryItemGroup47.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem8, CreateDoughnutChartItem8})
        '
        'CreatePie3DChartItem8
        '
        CreatePie3DChartItem8.Caption = "Tarta en 3D"
        CreatePie3DChartItem8.Description = "Mostrar la contribución de cada punto sobre un total."
        CreatePie3DChartItem8.Hint = "Mostrar la contribución de cada punto sobre un total."
        '
        'CreateDoughnut3DChartItem8
        '
        CreateDoughnut3DChartItem8.Caption = "Donut en 3D"
        CreateDoughnut3DChartItem8.Description = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el form" & _
            "ato de tarta, pero con un agujero en medio."
        CreateDoughnut3DChartItem8.Hint = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el form" & _
            "ato de tarta, pero con un agujero en medio."
        GalleryItemGroup58.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem8, CreateDoughnut3DChartItem8})
        '
        'CommandBarGalleryDropDown3
        '
        Me.CommandBarGalleryDropDown3.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup47, GalleryItemGroup58})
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
        'CreateRotatedBarChartItem8
        '
        CreateRotatedBarChartItem8.Caption = "Barras"
        CreateRotatedBarChartItem8.Description = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras son l" & _
            "os mejores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateRotatedBarChartItem8.Hint = "Insertar un gráfico de barras." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gráfico de barras son l" & _
            "os mejores gráficos para comparar múltiples valores." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateRotatedFullStackedBarChartItem8
        '
        CreateRotatedFullStackedBarChartItem8.Caption = "Barras Apiladas al 100%"
        CreateRotatedFullStackedBarChartItem8.Description = resources.GetString("CreateRotatedFullStackedBarChartItem8.Description")
        CreateRotatedFullStackedBarChartItem8.Hint = resources.GetString("CreateRotatedFullStackedBarChartItem8.Hint")
        '
        'CreateRotatedSideBySideFullStackedBarChartItem8
        '
        CreateRotatedSideBySideFullStackedBarChartItem8.Caption = "Barras Apiladas y Agrupadas 100%"
        CreateRotatedSideBySideFullStackedBarChartItem8.Description = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas," & _
            " para poder apilar las barras y agruparlas en el mismo eje."
        CreateRotatedSideBySideFullStackedBarChartItem8.Hint = "Combina las ventajas de los gráficos de Barras Apiladas 100% y Barras Agrupadas," & _
            " para poder apilar las barras y agruparlas en el mismo eje."
        '
        'CreateRotatedSideBySideStackedBarChartItem8
        '
        CreateRotatedSideBySideStackedBarChartItem8.Caption = "Barras Apiladas y Agrupadas"
        CreateRotatedSideBySideStackedBarChartItem8.Description = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para " & _
            "poder apilar las barras y agruparlos en el mismo eje."
        CreateRotatedSideBySideStackedBarChartItem8.Hint = "Combina las ventajas de los gráficos de Barras Apiladas y Barras Agrupadas, para " & _
            "poder apilar las barras y agruparlos en el mismo eje."
        '
        'CreateRotatedStackedBarChartItem8
        '
        CreateRotatedStackedBarChartItem8.Caption = "Barras Apiladas"
        CreateRotatedStackedBarChartItem8.Description = "Comparar la contribución de cada valor a través de todas las categorías y mostrar " & _
            "con el formato de rectángulos horizontales."
        CreateRotatedStackedBarChartItem8.Hint = "Comparar la contribución de cada valor a través de todas las categorías y mostrar " & _
            "con el formato de rectángulos horizontales."
        GalleryItemGroup59.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRotatedBarChartItem8, CreateRotatedFullStackedBarChartItem8, CreateRotatedSideBySideFullStackedBarChartItem8, CreateRotatedSideBySideStackedBarChartItem8, CreateRotatedStackedBarChartItem8})
        '
        'CommandBarGalleryDropDown4
        '
        Me.CommandBarGalleryDropDown4.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup59})
        Me.CommandBarGalleryDropDown4.Manager = Nothing
        Me.CommandBarGalleryDropDown4.Name = "CommandBarGalleryDropDown4"
        '
        'CommandBarGalleryDropDown7
        '
        Me.CommandBarGalleryDropDown7.Manager = Nothing
        Me.CommandBarGalleryDropDown7.Name = "CommandBarGalleryDropDown7"
        '
        'CreateAreaChartItem8
        '
        CreateAreaChartItem8.Caption = "Área"
        CreateAreaChartItem8.Description = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan l" & _
            "as diferencias entre distintos conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateAreaChartItem8.Hint = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan l" & _
            "as diferencias entre distintos conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateFullStackedAreaChartItem8
        '
        CreateFullStackedAreaChartItem8.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem8.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de" & _
            " categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para res" & _
            "altar la tendencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem8.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de" & _
            " categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para res" & _
            "altar la tendencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateFullStackedSplineAreaChartItem8
        '
        CreateFullStackedSplineAreaChartItem8.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem8.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a t" & _
            "ravés de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem8.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a t" & _
            "ravés de cada punto en una serie ."
        '
        'CreateSplineAreaChartItem8
        '
        CreateSplineAreaChartItem8.Caption = "Contorno Área"
        CreateSplineAreaChartItem8.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de ca" & _
            "da punto en una serie ."
        CreateSplineAreaChartItem8.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de ca" & _
            "da punto en una serie ."
        '
        'CreateStackedAreaChartItem8
        '
        CreateStackedAreaChartItem8.Caption = "Área de Contorno"
        CreateStackedAreaChartItem8.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las c" & _
            "ategorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar l" & _
            "as tendencias en los totales a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedAreaChartItem8.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las c" & _
            "ategorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar l" & _
            "as tendencias en los totales a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        '
        'CreateStackedSplineAreaChartItem8
        '
        CreateStackedSplineAreaChartItem8.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem8.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través" & _
            " de cada punto en una serie ."
        CreateStackedSplineAreaChartItem8.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través" & _
            " de cada punto en una serie ."
        '
        'CreateStepAreaChartItem8
        '
        CreateStepAreaChartItem8.Caption = "Área de Escalón"
        CreateStepAreaChartItem8.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la " & _
            "misma serie"
        CreateStepAreaChartItem8.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la " & _
            "misma serie"
        GalleryItemGroup60.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem8, CreateFullStackedAreaChartItem8, CreateFullStackedSplineAreaChartItem8, CreateSplineAreaChartItem8, CreateStackedAreaChartItem8, CreateStackedSplineAreaChartItem8, CreateStepAreaChartItem8})
        '
        'CreateArea3DChartItem8
        '
        CreateArea3DChartItem8.Caption = "Área 3D"
        CreateArea3DChartItem8.Description = resources.GetString("CreateArea3DChartItem8.Description")
        CreateArea3DChartItem8.Hint = resources.GetString("CreateArea3DChartItem8.Hint")
        '
        'CreateFullStackedArea3DChartItem8
        '
        CreateFullStackedArea3DChartItem8.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem8.Description = resources.GetString("CreateFullStackedArea3DChartItem8.Description")
        CreateFullStackedArea3DChartItem8.Hint = resources.GetString("CreateFullStackedArea3DChartItem8.Hint")
        '
        'CreateFullStackedSplineArea3DChartItem8
        '
        CreateFullStackedSplineArea3DChartItem8.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem8.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lí" & _
            "nea a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem8.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lí" & _
            "nea a través de cada punto de los datos."
        '
        'CreateSplineArea3DChartItem8
        '
        CreateSplineArea3DChartItem8.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem8.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los pu" & _
            "ntos de cada serie."
        CreateSplineArea3DChartItem8.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los pu" & _
            "ntos de cada serie."
        '
        'CreateStackedArea3DChartItem8
        '
        CreateStackedArea3DChartItem8.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem8.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de dat" & _
            "os se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem8.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de dat" & _
            "os se agrega con los valores de datos subyacentes."
        '
        'CreateStackedSplineArea3DChartItem8
        '
        CreateStackedSplineArea3DChartItem8.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem8.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a" & _
            " través de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem8.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a" & _
            " través de cada punto en una serie ."
        '
        'CreateStepArea3DChartItem8
        '
        CreateStepArea3DChartItem8.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem8.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la m" & _
            "isma serie"
        CreateStepArea3DChartItem8.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la m" & _
            "isma serie"
        GalleryItemGroup61.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem8, CreateFullStackedArea3DChartItem8, CreateFullStackedSplineArea3DChartItem8, CreateSplineArea3DChartItem8, CreateStackedArea3DChartItem8, CreateStackedSplineArea3DChartItem8, CreateStepArea3DChartItem8})
        '
        'CommandBarGalleryDropDown5
        '
        Me.CommandBarGalleryDropDown5.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup60, GalleryItemGroup61})
        Me.CommandBarGalleryDropDown5.Manager = Nothing
        Me.CommandBarGalleryDropDown5.Name = "CommandBarGalleryDropDown5"
        '
        'CommandBarGalleryDropDown8
        '
        Me.CommandBarGalleryDropDown8.Manager = Nothing
        Me.CommandBarGalleryDropDown8.Name = "CommandBarGalleryDropDown8"
        '
        'btnClienteNull
        '
        Me.btnClienteNull.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnClienteNull.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClienteNull.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnClienteNull.Appearance.Options.UseBackColor = True
        Me.btnClienteNull.Appearance.Options.UseFont = True
        Me.btnClienteNull.Appearance.Options.UseForeColor = True
        Me.btnClienteNull.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnClienteNull.Image = CType(resources.GetObject("btnClienteNull.Image"), System.Drawing.Image)
        Me.btnClienteNull.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.btnClienteNull.Location = New System.Drawing.Point(743, 6)
        Me.btnClienteNull.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClienteNull.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnClienteNull.Margin = New System.Windows.Forms.Padding(0, 6, 3, 3)
        Me.btnClienteNull.Name = "btnClienteNull"
        Me.btnClienteNull.Size = New System.Drawing.Size(23, 18)
        Me.btnClienteNull.TabIndex = 5
        '
        'ocxReporteTicketDetallado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ocxReporteTicketDetallado"
        Me.Size = New System.Drawing.Size(997, 440)
        CType(Me.CommandBarGalleryDropDown28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.CommandBarGalleryDropDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        CType(Me.CommandBarGalleryDropDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
