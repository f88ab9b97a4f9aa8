Partial Class ocxReporteTicketDetallado
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GalleryItemGroup1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem5 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem5 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem5 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem5 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem5 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem5 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem5 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim GalleryItemGroup6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem5 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteTicketDetallado))
        Dim CreateFullStackedArea3DChartItem5 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem5 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem5 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem5 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem5 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem5 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim GalleryItemGroup2 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine()
        Dim CreateLineChartItem5 As DevExpress.XtraCharts.UI.CreateLineChartItem = New DevExpress.XtraCharts.UI.CreateLineChartItem()
        Dim CreateFullStackedLineChartItem5 As DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLineChartItem()
        Dim CreateScatterLineChartItem5 As DevExpress.XtraCharts.UI.CreateScatterLineChartItem = New DevExpress.XtraCharts.UI.CreateScatterLineChartItem()
        Dim CreateSplineChartItem5 As DevExpress.XtraCharts.UI.CreateSplineChartItem = New DevExpress.XtraCharts.UI.CreateSplineChartItem()
        Dim CreateStackedLineChartItem5 As DevExpress.XtraCharts.UI.CreateStackedLineChartItem = New DevExpress.XtraCharts.UI.CreateStackedLineChartItem()
        Dim CreateStepLineChartItem5 As DevExpress.XtraCharts.UI.CreateStepLineChartItem = New DevExpress.XtraCharts.UI.CreateStepLineChartItem()
        Dim GalleryItemGroup4 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine()
        Dim CreateLine3DChartItem5 As DevExpress.XtraCharts.UI.CreateLine3DChartItem = New DevExpress.XtraCharts.UI.CreateLine3DChartItem()
        Dim CreateFullStackedLine3DChartItem5 As DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedLine3DChartItem()
        Dim CreateSpline3DChartItem5 As DevExpress.XtraCharts.UI.CreateSpline3DChartItem = New DevExpress.XtraCharts.UI.CreateSpline3DChartItem()
        Dim CreateStackedLine3DChartItem5 As DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedLine3DChartItem()
        Dim CreateStepLine3DChartItem5 As DevExpress.XtraCharts.UI.CreateStepLine3DChartItem = New DevExpress.XtraCharts.UI.CreateStepLine3DChartItem()
        Dim GalleryItemGroup7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim CreatePieChartItem5 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim CreateDoughnutChartItem5 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim GalleryItemGroup8 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim CreatePie3DChartItem5 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim CreateDoughnut3DChartItem5 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.CommandBarGalleryDropDown28 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.txtDesde = New DevExpress.XtraEditors.DateEdit()
        Me.txtHasta = New DevExpress.XtraEditors.DateEdit()
        Me.cbxSucursal = New DevExpress.XtraEditors.LookUpEdit()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnHoy = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSemana = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMes = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEsteAño = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSucursalNull = New DevExpress.XtraEditors.SimpleButton()
        Me.CommandBarGalleryDropDown10 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown11 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.lblDeposito = New DevExpress.XtraEditors.LabelControl()
        Me.cbxCliente = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.rdbGeneral = New System.Windows.Forms.RadioButton()
        Me.btnActualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.dgv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.CommandBarGalleryDropDown12 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown9 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown26 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown18 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown25 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown24 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown17 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown31 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown19 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown29 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown27 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown30 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown20 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown2 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown21 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown14 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown23 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown13 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown1 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown22 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown6 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown15 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown3 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown16 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown4 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown7 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown5 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown8 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.btnClienteNull = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.CommandBarGalleryDropDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.CommandBarGalleryDropDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.CommandBarGalleryDropDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.LabelControl1.Location = New System.Drawing.Point(3, 7)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(30, 16)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Suc.:"
        '
        'CommandBarGalleryDropDown28
        '
        '
        'CommandBarGalleryDropDown28.Gallery
        '
        Me.CommandBarGalleryDropDown28.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown28.Gallery.ColumnCount = 4
        CreateAreaChartItem5.Caption = "Área"
        CreateAreaChartItem5.Description = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan l" &
    "as diferencias entre distintos conjuntos de datos durante un periodo de tiempo." &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateAreaChartItem5.Hint = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las" &
    " diferencias entre distintos conjuntos de datos durante un periodo de tiempo." &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem5.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem5.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de " &
    "categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en p" &
    "roporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem5.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de cat" &
    "egorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia en proporc" &
    "ión a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedSplineAreaChartItem5.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem5.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a " &
    "través de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem5.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tra" &
    "vés de cada punto en una serie ."
        CreateSplineAreaChartItem5.Caption = "Contorno Área"
        CreateSplineAreaChartItem5.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada pun" &
    "to en una serie ."
        CreateSplineAreaChartItem5.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada punto" &
    " en una serie ."
        CreateStackedAreaChartItem5.Caption = "Área de Contorno"
        CreateStackedAreaChartItem5.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las cate" &
    "gorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los tota" &
    "les a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedAreaChartItem5.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las categor" &
    "ías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los totale" &
    "s a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedSplineAreaChartItem5.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem5.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través " &
    "de cada punto en una serie ."
        CreateStackedSplineAreaChartItem5.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través de " &
    "cada punto en una serie ."
        CreateStepAreaChartItem5.Caption = "Área de Escalón"
        CreateStepAreaChartItem5.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la misma s" &
    "erie"
        CreateStepAreaChartItem5.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la misma serie"
        GalleryItemGroup1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem5, CreateFullStackedAreaChartItem5, CreateFullStackedSplineAreaChartItem5, CreateSplineAreaChartItem5, CreateStackedAreaChartItem5, CreateStackedSplineAreaChartItem5, CreateStepAreaChartItem5})
        CreateArea3DChartItem5.Caption = "Área 3D"
        CreateArea3DChartItem5.Description = resources.GetString("CreateArea3DChartItem5.Description")
        CreateArea3DChartItem5.Hint = resources.GetString("CreateArea3DChartItem5.Hint")
        CreateFullStackedArea3DChartItem5.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem5.Description = resources.GetString("CreateFullStackedArea3DChartItem5.Description")
        CreateFullStackedArea3DChartItem5.Hint = resources.GetString("CreateFullStackedArea3DChartItem5.Hint")
        CreateFullStackedSplineArea3DChartItem5.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem5.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lín" &
    "ea a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem5.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una línea" &
    " a través de cada punto de los datos."
        CreateSplineArea3DChartItem5.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem5.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los puntos" &
    " de cada serie."
        CreateSplineArea3DChartItem5.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los puntos de " &
    "cada serie."
        CreateStackedArea3DChartItem5.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem5.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos s" &
    "e agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem5.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos se ag" &
    "rega con los valores de datos subyacentes."
        CreateStackedSplineArea3DChartItem5.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem5.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tr" &
    "avés de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem5.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a travé" &
    "s de cada punto en una serie ."
        CreateStepArea3DChartItem5.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem5.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma s" &
    "erie"
        CreateStepArea3DChartItem5.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        GalleryItemGroup6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem5, CreateFullStackedArea3DChartItem5, CreateFullStackedSplineArea3DChartItem5, CreateSplineArea3DChartItem5, CreateStackedArea3DChartItem5, CreateStackedSplineArea3DChartItem5, CreateStepArea3DChartItem5})
        Me.CommandBarGalleryDropDown28.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup1, GalleryItemGroup6})
        Me.CommandBarGalleryDropDown28.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown28.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown28.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown28.Manager = Nothing
        Me.CommandBarGalleryDropDown28.Name = "CommandBarGalleryDropDown28"
        '
        'txtDesde
        '
        Me.txtDesde.EditValue = New Date(2016, 9, 9, 10, 46, 5, 0)
        Me.txtDesde.Location = New System.Drawing.Point(0, 4)
        Me.txtDesde.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.txtDesde.Name = "txtDesde"
        Me.txtDesde.Properties.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.txtDesde.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesde.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.txtDesde.Properties.Appearance.Options.UseBackColor = True
        Me.txtDesde.Properties.Appearance.Options.UseFont = True
        Me.txtDesde.Properties.Appearance.Options.UseForeColor = True
        Me.txtDesde.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDesde.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDesde.Properties.AutoHeight = False
        Me.txtDesde.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtDesde.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDesde.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDesde.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.txtDesde.Properties.DisplayFormat.FormatString = "dddd, dd ""de"" MMMM ""de"" yyyy"
        Me.txtDesde.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtDesde.Properties.EditFormat.FormatString = "dddd, dd ""de"" MMMM ""de"" yyyy"
        Me.txtDesde.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtDesde.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtDesde.Size = New System.Drawing.Size(200, 22)
        Me.txtDesde.TabIndex = 0
        '
        'txtHasta
        '
        Me.txtHasta.EditValue = New Date(2016, 9, 9, 10, 46, 5, 0)
        Me.txtHasta.Location = New System.Drawing.Point(200, 4)
        Me.txtHasta.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.txtHasta.Name = "txtHasta"
        Me.txtHasta.Properties.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.txtHasta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHasta.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.txtHasta.Properties.Appearance.Options.UseBackColor = True
        Me.txtHasta.Properties.Appearance.Options.UseFont = True
        Me.txtHasta.Properties.Appearance.Options.UseForeColor = True
        Me.txtHasta.Properties.Appearance.Options.UseTextOptions = True
        Me.txtHasta.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtHasta.Properties.AutoHeight = False
        Me.txtHasta.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtHasta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtHasta.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtHasta.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.txtHasta.Properties.DisplayFormat.FormatString = "dddd, dd ""de"" MMMM ""de"" yyyy"
        Me.txtHasta.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtHasta.Properties.EditFormat.FormatString = "dddd, dd ""de"" MMMM ""de"" yyyy"
        Me.txtHasta.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtHasta.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtHasta.Size = New System.Drawing.Size(200, 22)
        Me.txtHasta.TabIndex = 1
        '
        'cbxSucursal
        '
        Me.cbxSucursal.Location = New System.Drawing.Point(39, 5)
        Me.cbxSucursal.Margin = New System.Windows.Forms.Padding(3, 5, 1, 3)
        Me.cbxSucursal.Name = "cbxSucursal"
        Me.cbxSucursal.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.cbxSucursal.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cbxSucursal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxSucursal.Properties.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.cbxSucursal.Properties.Appearance.Options.UseBackColor = True
        Me.cbxSucursal.Properties.Appearance.Options.UseFont = True
        Me.cbxSucursal.Properties.Appearance.Options.UseForeColor = True
        Me.cbxSucursal.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxSucursal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxSucursal.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.cbxSucursal.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbxSucursal.Properties.NullText = "---"
        Me.cbxSucursal.Size = New System.Drawing.Size(153, 20)
        Me.cbxSucursal.TabIndex = 1
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.DimGray
        Me.FlowLayoutPanel1.Controls.Add(Me.txtDesde)
        Me.FlowLayoutPanel1.Controls.Add(Me.txtHasta)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnHoy)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSemana)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnMes)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnEsteAño)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 33)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(921, 30)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'btnHoy
        '
        Me.btnHoy.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnHoy.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHoy.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnHoy.Appearance.Options.UseBackColor = True
        Me.btnHoy.Appearance.Options.UseFont = True
        Me.btnHoy.Appearance.Options.UseForeColor = True
        Me.btnHoy.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnHoy.Location = New System.Drawing.Point(400, 4)
        Me.btnHoy.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnHoy.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnHoy.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnHoy.Name = "btnHoy"
        Me.btnHoy.Size = New System.Drawing.Size(80, 22)
        Me.btnHoy.TabIndex = 2
        Me.btnHoy.Text = "Hoy"
        '
        'btnSemana
        '
        Me.btnSemana.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnSemana.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSemana.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnSemana.Appearance.Options.UseBackColor = True
        Me.btnSemana.Appearance.Options.UseFont = True
        Me.btnSemana.Appearance.Options.UseForeColor = True
        Me.btnSemana.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnSemana.Location = New System.Drawing.Point(480, 4)
        Me.btnSemana.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSemana.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSemana.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnSemana.Name = "btnSemana"
        Me.btnSemana.Size = New System.Drawing.Size(80, 22)
        Me.btnSemana.TabIndex = 3
        Me.btnSemana.Text = "Esta semana"
        '
        'btnMes
        '
        Me.btnMes.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnMes.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMes.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnMes.Appearance.Options.UseBackColor = True
        Me.btnMes.Appearance.Options.UseFont = True
        Me.btnMes.Appearance.Options.UseForeColor = True
        Me.btnMes.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnMes.Location = New System.Drawing.Point(560, 4)
        Me.btnMes.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnMes.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnMes.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnMes.Name = "btnMes"
        Me.btnMes.Size = New System.Drawing.Size(80, 22)
        Me.btnMes.TabIndex = 4
        Me.btnMes.Text = "Este Mes"
        '
        'btnEsteAño
        '
        Me.btnEsteAño.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnEsteAño.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEsteAño.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnEsteAño.Appearance.Options.UseBackColor = True
        Me.btnEsteAño.Appearance.Options.UseFont = True
        Me.btnEsteAño.Appearance.Options.UseForeColor = True
        Me.btnEsteAño.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnEsteAño.Location = New System.Drawing.Point(640, 4)
        Me.btnEsteAño.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnEsteAño.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEsteAño.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnEsteAño.Name = "btnEsteAño"
        Me.btnEsteAño.Size = New System.Drawing.Size(80, 22)
        Me.btnEsteAño.TabIndex = 5
        Me.btnEsteAño.Text = "Este Año"
        '
        'btnSucursalNull
        '
        Me.btnSucursalNull.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnSucursalNull.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSucursalNull.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnSucursalNull.Appearance.Options.UseBackColor = True
        Me.btnSucursalNull.Appearance.Options.UseFont = True
        Me.btnSucursalNull.Appearance.Options.UseForeColor = True
        Me.btnSucursalNull.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnSucursalNull.Image = CType(resources.GetObject("btnSucursalNull.Image"), System.Drawing.Image)
        Me.btnSucursalNull.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnSucursalNull.Location = New System.Drawing.Point(193, 6)
        Me.btnSucursalNull.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSucursalNull.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSucursalNull.Margin = New System.Windows.Forms.Padding(0, 6, 3, 3)
        Me.btnSucursalNull.Name = "btnSucursalNull"
        Me.btnSucursalNull.Size = New System.Drawing.Size(23, 18)
        Me.btnSucursalNull.TabIndex = 2
        '
        'CommandBarGalleryDropDown10
        '
        '
        'CommandBarGalleryDropDown10.Gallery
        '
        Me.CommandBarGalleryDropDown10.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown10.Gallery.ColumnCount = 3
        CreateLineChartItem5.Caption = "Línea"
        CreateLineChartItem5.Description = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas." &
    " Sirve para mostrar muchos puntos de datos cuando el orden carece de importancia."
        CreateLineChartItem5.Hint = "Mostrar tendencias a través del tiempo (fechas, años) sobre categorías ordenadas. S" &
    "irve para mostrar muchos puntos de datos cuando el orden carece de importancia."
        CreateFullStackedLineChartItem5.Caption = "Líneas Apiladas 100%"
        CreateFullStackedLineChartItem5.Description = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenadas." &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usando el gráfico de Á" &
    "rea Apilada 100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateFullStackedLineChartItem5.Hint = "Muestra la tendencia de un porcentaje durante un periodo o sobre categorías ordenadas." &
    Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debe considerar usando el gráfico de Ár" &
    "ea Apilada 100% en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "...."
        CreateScatterLineChartItem5.Caption = "Línea Dispersión"
        CreateScatterLineChartItem5.Description = "Representa puntos de una serie en el mismo orden que la colección."
        CreateScatterLineChartItem5.Hint = "Representa puntos de una serie en el mismo orden que la colección."
        CreateSplineChartItem5.Caption = "Contorno"
        CreateSplineChartItem5.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSplineChartItem5.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateStackedLineChartItem5.Caption = "Líneas Apiladas"
        CreateStackedLineChartItem5.Description = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por catego" &
    "rías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería considerar el gráfi" &
    "co de Área Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedLineChartItem5.Hint = "Muestra la tendencia de la contribución de cada valor a través del tiempo o por categorí" &
    "as ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Quizás debería considerar el gráfico de Áre" &
    "a Apilada en su lugar." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStepLineChartItem5.Caption = "Línea Escalonada"
        CreateStepLineChartItem5.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        CreateStepLineChartItem5.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        GalleryItemGroup2.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLineChartItem5, CreateFullStackedLineChartItem5, CreateScatterLineChartItem5, CreateSplineChartItem5, CreateStackedLineChartItem5, CreateStepLineChartItem5})
        CreateLine3DChartItem5.Caption = "Líneas 3D"
        CreateLine3DChartItem5.Description = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres ej" &
    "es."
        CreateLine3DChartItem5.Hint = "Mostrar cada fila o columna de datos como una cinta en 3 dimensiones en los tres ejes."
        CreateFullStackedLine3DChartItem5.Caption = "Líneas Apiladas 3D 100%"
        CreateFullStackedLine3DChartItem5.Description = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada s" &
    "erie al total agregado para los argumentos específicos (por ejemplo porcentajes)."
        CreateFullStackedLine3DChartItem5.Hint = "Muestra todas las series apiladas y se emplea para comparar cuánto contribuye cada serie" &
    " al total agregado para los argumentos específicos (por ejemplo porcentajes)."
        CreateSpline3DChartItem5.Caption = "Contorno 3D"
        CreateSpline3DChartItem5.Description = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateSpline3DChartItem5.Hint = "Tramar una curva ajustada a cada punto de datos de la serie."
        CreateStackedLine3DChartItem5.Caption = "Líneas Apiladas en 3D"
        CreateStackedLine3DChartItem5.Description = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente útil" &
    " para comparar cuanto de cada series contribuye al total agregado para los argumen" &
    "tos específicos."
        CreateStackedLine3DChartItem5.Hint = "Muestra todos los puntos de las distintas series de modo apilada. Es especialmente útil par" &
    "a comparar cuanto de cada series contribuye al total agregado para los argumentos " &
    "específicos."
        CreateStepLine3DChartItem5.Caption = "Línea de Escalones en 3D"
        CreateStepLine3DChartItem5.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        CreateStepLine3DChartItem5.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma serie"
        GalleryItemGroup4.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateLine3DChartItem5, CreateFullStackedLine3DChartItem5, CreateSpline3DChartItem5, CreateStackedLine3DChartItem5, CreateStepLine3DChartItem5})
        Me.CommandBarGalleryDropDown10.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup2, GalleryItemGroup4})
        Me.CommandBarGalleryDropDown10.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown10.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown10.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown10.Manager = Nothing
        Me.CommandBarGalleryDropDown10.Name = "CommandBarGalleryDropDown10"
        '
        'CommandBarGalleryDropDown11
        '
        '
        'CommandBarGalleryDropDown11.Gallery
        '
        Me.CommandBarGalleryDropDown11.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown11.Gallery.ColumnCount = 2
        CreatePieChartItem5.Caption = "Tarta"
        CreatePieChartItem5.Description = resources.GetString("CreatePieChartItem5.Description")
        CreatePieChartItem5.Hint = resources.GetString("CreatePieChartItem5.Hint")
        CreateDoughnutChartItem5.Caption = "Donut"
        CreateDoughnutChartItem5.Description = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pero" &
    " permite múltiples series."
        CreateDoughnutChartItem5.Hint = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pero permi" &
    "te múltiples series."
        GalleryItemGroup7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem5, CreateDoughnutChartItem5})
        CreatePie3DChartItem5.Caption = "Tarta en 3D"
        CreatePie3DChartItem5.Description = "Mostrar la contribución de cada punto sobre un total."
        CreatePie3DChartItem5.Hint = "Mostrar la contribución de cada punto sobre un total."
        CreateDoughnut3DChartItem5.Caption = "Donut en 3D"
        CreateDoughnut3DChartItem5.Description = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el formato de" &
    " tarta, pero con un agujero en medio."
        CreateDoughnut3DChartItem5.Hint = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el formato de tart" &
    "a, pero con un agujero en medio."
        GalleryItemGroup8.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem5, CreateDoughnut3DChartItem5})
        Me.CommandBarGalleryDropDown11.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup7, GalleryItemGroup8})
        Me.CommandBarGalleryDropDown11.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown11.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown11.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown11.Manager = Nothing
        Me.CommandBarGalleryDropDown11.Name = "CommandBarGalleryDropDown11"
        '
        'lblDeposito
        '
        Me.lblDeposito.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeposito.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.lblDeposito.Location = New System.Drawing.Point(222, 7)
        Me.lblDeposito.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.lblDeposito.Name = "lblDeposito"
        Me.lblDeposito.Size = New System.Drawing.Size(44, 16)
        Me.lblDeposito.TabIndex = 3
        Me.lblDeposito.Text = "Cliente:"
        '
        'cbxCliente
        '
        Me.cbxCliente.Location = New System.Drawing.Point(272, 5)
        Me.cbxCliente.Margin = New System.Windows.Forms.Padding(3, 5, 1, 3)
        Me.cbxCliente.Name = "cbxCliente"
        Me.cbxCliente.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
