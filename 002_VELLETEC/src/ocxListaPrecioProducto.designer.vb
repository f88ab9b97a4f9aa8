Partial Class ocxListaPrecioProducto
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartControlCommandGalleryItemGroup2DArea1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem1 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem1 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup3DArea1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxListaPrecioProducto))
        Dim CreateFullStackedArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim CreatePieChartItem1 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim CreateDoughnutChartItem1 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim ChartControlCommandGalleryItemGroup3DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim CreatePie3DChartItem1 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim CreateDoughnut3DChartItem1 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DLine1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
        Dim CreateLineChartItem1 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem()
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
        Me.CommandBarGalleryDropDown28 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.cbxListaPrecio = New DevExpress.XtraEditors.LookUpEdit()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.chkGeneral = New DevExpress.XtraEditors.CheckButton()
        Me.lblListaPrecio = New DevExpress.XtraEditors.LabelControl()
        Me.CommandBarGalleryDropDown11 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnListaPrecioNull = New DevExpress.XtraEditors.SimpleButton()
        Me.btnActualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.dgv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.rdbProducto = New System.Windows.Forms.RadioButton()
        Me.lblOrdenado = New DevExpress.XtraEditors.LabelControl()
        Me.cbxOrdenado = New System.Windows.Forms.ComboBox()
        Me.cbxOrdenadoTipo = New System.Windows.Forms.ComboBox()
        Me.CommandBarGalleryDropDown10 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown12 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown24 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown25 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown18 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown26 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown29 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown27 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown31 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown30 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown19 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown14 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown17 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown23 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown6 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown13 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown9 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown1 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown15 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown22 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown2 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown5 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown21 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown20 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown3 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown7 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown16 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown8 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown4 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        CType(Me.CommandBarGalleryDropDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxListaPrecio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.CommandBarGalleryDropDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel4.SuspendLayout()
        CType(Me.CommandBarGalleryDropDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CommandBarGalleryDropDown28
        '
        '
        '
        '
        Me.CommandBarGalleryDropDown28.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown28.Gallery.ColumnCount = 4
        CreateAreaChartItem1.Caption = "Área"
        CreateAreaChartItem1.Description = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las diferencia" & _
    "s entre distintos conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateAreaChartItem1.Hint = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las diferenci" & _
    "as entre distintos conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem1.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem1.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de" & _
    " categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar l" & _
    "a tendencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem1.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de" & _
    " categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar l" & _
    "a tendencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedSplineAreaChartItem1.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem1.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a t" & _
    "ravés de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem1.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a t" & _
    "ravés de cada punto en una serie ."
        CreateSplineAreaChartItem1.Caption = "Contorno Área"
        CreateSplineAreaChartItem1.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de c" & _
    "ada punto en una serie ."
        CreateSplineAreaChartItem1.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de c" & _
    "ada punto en una serie ."
        CreateStackedAreaChartItem1.Caption = "Área de Contorno"
        CreateStackedAreaChartItem1.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las " & _
    "categorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las t" & _
    "endencias en los totales a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedAreaChartItem1.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las " & _
    "categorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las t" & _
    "endencias en los totales a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedSplineAreaChartItem1.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem1.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través " & _
    "de cada punto en una serie ."
        CreateStackedSplineAreaChartItem1.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través " & _
    "de cada punto en una serie ."
        CreateStepAreaChartItem1.Caption = "Área de Escalón"
        CreateStepAreaChartItem1.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la m" & _
    "isma serie"
        CreateStepAreaChartItem1.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la m" & _
    "isma serie"
        ChartControlCommandGalleryItemGroup2DArea1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem1, CreateFullStackedAreaChartItem1, CreateFullStackedSplineAreaChartItem1, CreateSplineAreaChartItem1, CreateStackedAreaChartItem1, CreateStackedSplineAreaChartItem1, CreateStepAreaChartItem1})
        CreateArea3DChartItem1.Caption = "Área 3D"
        CreateArea3DChartItem1.Description = resources.GetString("CreateArea3DChartItem1.Description")
        CreateArea3DChartItem1.Hint = resources.GetString("CreateArea3DChartItem1.Hint")
        CreateFullStackedArea3DChartItem1.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem1.Description = resources.GetString("CreateFullStackedArea3DChartItem1.Description")
        CreateFullStackedArea3DChartItem1.Hint = resources.GetString("CreateFullStackedArea3DChartItem1.Hint")
        CreateFullStackedSplineArea3DChartItem1.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem1.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lín" & _
    "ea a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem1.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lín" & _
    "ea a través de cada punto de los datos."
        CreateSplineArea3DChartItem1.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem1.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los pun" & _
    "tos de cada serie."
        CreateSplineArea3DChartItem1.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los pun" & _
    "tos de cada serie."
        CreateStackedArea3DChartItem1.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem1.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de dato" & _
    "s se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem1.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de dato" & _
    "s se agrega con los valores de datos subyacentes."
        CreateStackedSplineArea3DChartItem1.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem1.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a t" & _
    "ravés de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem1.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a t" & _
    "ravés de cada punto en una serie ."
        CreateStepArea3DChartItem1.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem1.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
    "sma serie"
        CreateStepArea3DChartItem1.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
    "sma serie"
        ChartControlCommandGalleryItemGroup3DArea1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem1, CreateFullStackedArea3DChartItem1, CreateFullStackedSplineArea3DChartItem1, CreateSplineArea3DChartItem1, CreateStackedArea3DChartItem1, CreateStackedSplineArea3DChartItem1, CreateStepArea3DChartItem1})
        Me.CommandBarGalleryDropDown28.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DArea1, ChartControlCommandGalleryItemGroup3DArea1})
        Me.CommandBarGalleryDropDown28.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown28.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown28.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown28.Manager = Nothing
        Me.CommandBarGalleryDropDown28.Name = "CommandBarGalleryDropDown28"
        '
        'cbxListaPrecio
        '
        Me.cbxListaPrecio.Location = New System.Drawing.Point(57, 5)
        Me.cbxListaPrecio.Margin = New System.Windows.Forms.Padding(3, 5, 1, 3)
        Me.cbxListaPrecio.Name = "cbxListaPrecio"
        Me.cbxListaPrecio.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.cbxListaPrecio.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cbxListaPrecio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxListaPrecio.Properties.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.cbxListaPrecio.Properties.Appearance.Options.UseBackColor = True
        Me.cbxListaPrecio.Properties.Appearance.Options.UseFont = True
        Me.cbxListaPrecio.Properties.Appearance.Options.UseForeColor = True
        Me.cbxListaPrecio.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxListaPrecio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxListaPrecio.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.cbxListaPrecio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbxListaPrecio.Properties.NullText = "---"
        Me.cbxListaPrecio.Size = New System.Drawing.Size(153, 20)
        Me.cbxListaPrecio.TabIndex = 1
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.DimGray
        Me.FlowLayoutPanel1.Controls.Add(Me.chkGeneral)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 33)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1049, 30)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'chkGeneral
        '
        Me.chkGeneral.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.chkGeneral.Location = New System.Drawing.Point(3, 3)
        Me.chkGeneral.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.chkGeneral.Name = "chkGeneral"
        Me.chkGeneral.Size = New System.Drawing.Size(75, 23)
        Me.chkGeneral.TabIndex = 6
        Me.chkGeneral.Text = "General"
        '
        'lblListaPrecio
        '
        Me.lblListaPrecio.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblListaPrecio.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.lblListaPrecio.Location = New System.Drawing.Point(3, 7)
        Me.lblListaPrecio.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.lblListaPrecio.Name = "lblListaPrecio"
        Me.lblListaPrecio.Size = New System.Drawing.Size(48, 16)
        Me.lblListaPrecio.TabIndex = 0
        Me.lblListaPrecio.Text = "L. Prec.:"
        '
        'CommandBarGalleryDropDown11
        '
        '
        '
        '
        Me.CommandBarGalleryDropDown11.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown11.Gallery.ColumnCount = 2
        CreatePieChartItem1.Caption = "Tarta"
        CreatePieChartItem1.Description = resources.GetString("CreatePieChartItem1.Description")
        CreatePieChartItem1.Hint = resources.GetString("CreatePieChartItem1.Hint")
        CreateDoughnutChartItem1.Caption = "Donut"
        CreateDoughnutChartItem1.Description = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pe" & _
    "ro permite múltiples series."
        CreateDoughnutChartItem1.Hint = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pe" & _
    "ro permite múltiples series."
        ChartControlCommandGalleryItemGroup2DPie1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem1, CreateDoughnutChartItem1})
        CreatePie3DChartItem1.Caption = "Tarta en 3D"
        CreatePie3DChartItem1.Description = "Mostrar la contribución de cada punto sobre un total."
        CreatePie3DChartItem1.Hint = "Mostrar la contribución de cada punto sobre un total."
        CreateDoughnut3DChartItem1.Caption = "Donut en 3D"
        CreateDoughnut3DChartItem1.Description = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el formato " & _
    "de tarta, pero con un agujero en medio."
        CreateDoughnut3DChartItem1.Hint = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el formato " & _
    "de tarta, pero con un agujero en medio."
        ChartControlCommandGalleryItemGroup3DPie1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem1, CreateDoughnut3DChartItem1})
        Me.CommandBarGalleryDropDown11.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DPie1, ChartControlCommandGalleryItemGroup3DPie1})
        Me.CommandBarGalleryDropDown11.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown11.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown11.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown11.Manager = Nothing
        Me.CommandBarGalleryDropDown11.Name = "CommandBarGalleryDropDown11"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.FlowLayoutPanel2, 2)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblListaPrecio)
        Me.FlowLayoutPanel2.Controls.Add(Me.cbxListaPrecio)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnListaPrecioNull)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 63)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(1125, 29)
        Me.FlowLayoutPanel2.TabIndex = 3
        '
        'btnListaPrecioNull
        '
        Me.btnListaPrecioNull.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnListaPrecioNull.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnListaPrecioNull.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnListaPrecioNull.Appearance.Options.UseBackColor = True
        Me.btnListaPrecioNull.Appearance.Options.UseFont = True
        Me.btnListaPrecioNull.Appearance.Options.UseForeColor = True
        Me.btnListaPrecioNull.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnListaPrecioNull.Image = CType(resources.GetObject("btnListaPrecioNull.Image"), System.Drawing.Image)
        Me.btnListaPrecioNull.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnListaPrecioNull.Location = New System.Drawing.Point(211, 6)
        Me.btnListaPrecioNull.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnListaPrecioNull.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnListaPrecioNull.Margin = New System.Windows.Forms.Padding(0, 6, 3, 3)
        Me.btnListaPrecioNull.Name = "btnListaPrecioNull"
        Me.btnListaPrecioNull.Size = New System.Drawing.Size(23, 18)
        Me.btnListaPrecioNull.TabIndex = 2
        '
        'btnActualizar
        '
        Me.btnActualizar.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnActualizar.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnActualizar.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnActualizar.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnActualizar.Appearance.Options.UseBackColor = True
        Me.btnActualizar.Appearance.Options.UseFont = True
        Me.btnActualizar.Appearance.Options.UseForeColor = True
        Me.btnActualizar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnActualizar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnActualizar.Image = CType(resources.GetObject("btnActualizar.Image"), System.Drawing.Image)
        Me.btnActualizar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnActualizar.Location = New System.Drawing.Point(1049, 0)
        Me.btnActualizar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnActualizar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnActualizar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnActualizar.Name = "btnActualizar"
        Me.TableLayoutPanel1.SetRowSpan(Me.btnActualizar, 2)
        Me.btnActualizar.Size = New System.Drawing.Size(76, 63)
        Me.btnActualizar.TabIndex = 2
        Me.btnActualizar.ToolTip = "Actualizar"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.GridControl1, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel4, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnActualizar, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1125, 617)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'GridControl1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.GridControl1, 2)
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 92)
        Me.GridControl1.MainView = Me.dgv
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1125, 525)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgv})
        '
        'dgv
        '
        Me.dgv.GridControl = Me.GridControl1
        Me.dgv.Name = "dgv"
        Me.dgv.OptionsFind.AlwaysVisible = True
        Me.dgv.OptionsFind.SearchInPreview = True
        Me.dgv.OptionsView.AllowGlyphSkinning = True
        Me.dgv.OptionsView.ShowFooter = True
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.BackColor = System.Drawing.Color.DimGray
        Me.FlowLayoutPanel4.Controls.Add(Me.LabelControl2)
        Me.FlowLayoutPanel4.Controls.Add(Me.rdbProducto)
        Me.FlowLayoutPanel4.Controls.Add(Me.lblOrdenado)
        Me.FlowLayoutPanel4.Controls.Add(Me.cbxOrdenado)
        Me.FlowLayoutPanel4.Controls.Add(Me.cbxOrdenadoTipo)
        Me.FlowLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(1049, 33)
        Me.FlowLayoutPanel4.TabIndex = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(3, 4)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(100, 27)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "Tipo de Reporte:"
        '
        'rdbProducto
        '
        Me.rdbProducto.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbProducto.Checked = True
        Me.rdbProducto.FlatAppearance.BorderSize = 0
        Me.rdbProducto.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbProducto.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbProducto.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbProducto.Location = New System.Drawing.Point(109, 3)
        Me.rdbProducto.Name = "rdbProducto"
        Me.rdbProducto.Size = New System.Drawing.Size(84, 27)
        Me.rdbProducto.TabIndex = 10
        Me.rdbProducto.TabStop = True
        Me.rdbProducto.Text = "Producto"
        Me.rdbProducto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbProducto.UseVisualStyleBackColor = True
        '
        'lblOrdenado
        '
        Me.lblOrdenado.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrdenado.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblOrdenado.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblOrdenado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblOrdenado.Location = New System.Drawing.Point(199, 4)
        Me.lblOrdenado.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
        Me.lblOrdenado.Name = "lblOrdenado"
        Me.lblOrdenado.Size = New System.Drawing.Size(64, 27)
        Me.lblOrdenado.TabIndex = 7
        Me.lblOrdenado.Text = "Ordenado:"
        '
        'cbxOrdenado
        '
        Me.cbxOrdenado.BackColor = System.Drawing.Color.DimGray
        Me.cbxOrdenado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxOrdenado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbxOrdenado.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.cbxOrdenado.FormattingEnabled = True
        Me.cbxOrdenado.Items.AddRange(New Object() {"Existencia", "Costo Promedio", "Total Valorizado"})
        Me.cbxOrdenado.Location = New System.Drawing.Point(269, 6)
        Me.cbxOrdenado.Margin = New System.Windows.Forms.Padding(3, 6, 0, 3)
        Me.cbxOrdenado.Name = "cbxOrdenado"
        Me.cbxOrdenado.Size = New System.Drawing.Size(94, 21)
        Me.cbxOrdenado.TabIndex = 8
        '
        'cbxOrdenadoTipo
        '
        Me.cbxOrdenadoTipo.BackColor = System.Drawing.Color.DimGray
        Me.cbxOrdenadoTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxOrdenadoTipo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbxOrdenadoTipo.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.cbxOrdenadoTipo.FormattingEnabled = True
        Me.cbxOrdenadoTipo.Items.AddRange(New Object() {"ASC", "DESC"})
        Me.cbxOrdenadoTipo.Location = New System.Drawing.Point(364, 6)
        Me.cbxOrdenadoTipo.Margin = New System.Windows.Forms.Padding(1, 6, 3, 3)
        Me.cbxOrdenadoTipo.Name = "cbxOrdenadoTipo"
        Me.cbxOrdenadoTipo.Size = New System.Drawing.Size(54, 21)
        Me.cbxOrdenadoTipo.TabIndex = 9
        '
        'CommandBarGalleryDropDown10
        '
        '
        '
        '
        Me.CommandBarGalleryDropDown10.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown10.Gallery.ColumnCount = 3
        CreateLineChartItem1.Caption = "Línea"
        CreateLineChartItem1.Description = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas." & _
    " Sirve para mostrar muchos puntos de datos cuando el orden carece de importancia" & _
    "."
        CreateLineChartItem1.Hint = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas." & _
    " Sirve para mostrar muchos puntos de datos cuando el orden carece de importancia" & _
    "."
        CreateFullStackedLineChartItem1.Caption = "Líneas Apiladas 100%"
        CreateFullStackedLineChartItem1.Description = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenadas" & _
    "." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usan" & _
    "do el gráfico de Área Apilada 100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateFullStackedLineChartItem1.Hint = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenada" & _
    "s." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usan" & _
    "do el gráfico de Área Apilada 100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateScatterLineChartItem1.Caption = "Línea Dispersión"
        CreateScatterLineChartItem1.Description = "Representa puntos de una serie en el mismo orden que la colección."
        CreateScatterLineChartItem1.Hint = "Representa puntos de una serie en el mismo orden que la colección."
        CreateSplineChartItem1.Caption = "Contorno"
        CreateSplineChartItem1.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSplineChartItem1.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateStackedLineChartItem1.Caption = "Líneas Apiladas"
        CreateStackedLineChartItem1.Description = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por ca" & _
    "tegorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería con" & _
    "siderar el gráfico de Área Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedLineChartItem1.Hint = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por ca" & _
    "tegorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería con" & _
    "siderar el gráfico de Área Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStepLineChartItem1.Caption = "Línea Escalonada"
        CreateStepLineChartItem1.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la m" & _
    "isma serie"
        CreateStepLineChartItem1.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la m" & _
    "isma serie"
        ChartControlCommandGalleryItemGroup2DLine1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem1, CreateFullStackedLineChartItem1, CreateScatterLineChartItem1, CreateSplineChartItem1, CreateStackedLineChartItem1, CreateStepLineChartItem1})
        CreateLine3DChartItem1.Caption = "Líneas 3D"
        CreateLine3DChartItem1.Description = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres e" & _
    "jes."
        CreateLine3DChartItem1.Hint = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres e" & _
    "jes."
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
        CreateStackedLine3DChartItem1.Description = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente " & _
    "útil para comparar cuanto de cada series contribuye al total agregado para los a" & _
    "rgumentos específicos."
        CreateStackedLine3DChartItem1.Hint = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente " & _
    "útil para comparar cuanto de cada series contribuye al total agregado para los a" & _
    "rgumentos específicos."
        CreateStepLine3DChartItem1.Caption = "Línea de Escalones en 3D"
        CreateStepLine3DChartItem1.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
    "sma serie"
        CreateStepLine3DChartItem1.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
    "sma serie"
        ChartControlCommandGalleryItemGroup3DLine1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem1, CreateFullStackedLine3DChartItem1, CreateSpline3DChartItem1, CreateStackedLine3DChartItem1, CreateStepLine3DChartItem1})
        Me.CommandBarGalleryDropDown10.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DLine1, ChartControlCommandGalleryItemGroup3DLine1})
        Me.CommandBarGalleryDropDown10.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown10.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown10.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown10.Manager = Nothing
        Me.CommandBarGalleryDropDown10.Name = "CommandBarGalleryDropDown10"
        '
        'CommandBarGalleryDropDown12
        '
        '
        '
        '
        Me.CommandBarGalleryDropDown12.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown12.Gallery.ColumnCount = 3
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
