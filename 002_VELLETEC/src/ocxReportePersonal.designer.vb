Partial Class ocxReportePersonal
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartControlCommandGalleryItemGroup2DArea As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem1 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem2 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem2 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem2 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem2 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup3DArea As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem5 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReportePersonal))
        Dim CreateFullStackedArea3DChartItem5 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem5 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem5 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem5 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem5 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem5 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DPie As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim CreatePieChartItem5 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim CreateDoughnutChartItem4 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim ChartControlCommandGalleryItemGroup3DPie As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim CreatePie3DChartItem4 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim CreateDoughnut3DChartItem4 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        Me.CommandBarGalleryDropDown28 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.txtDesde = New DevExpress.XtraEditors.DateEdit()
        Me.txtHasta = New DevExpress.XtraEditors.DateEdit()
        Me.btnHoy = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSemana = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMes = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEsteAño = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSucursalNull = New DevExpress.XtraEditors.SimpleButton()
        Me.cbxSucursal = New DevExpress.XtraEditors.LookUpEdit()
        Me.CommandBarGalleryDropDown11 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.lblDeposito = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cbxDeposito = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnDepositoNull = New DevExpress.XtraEditors.SimpleButton()
        Me.chkCosto = New DevExpress.XtraEditors.CheckEdit()
        Me.chkVenta = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUtilidad = New DevExpress.XtraEditors.CheckEdit()
        Me.lblClasificacion1 = New DevExpress.XtraEditors.LabelControl()
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        Me.rdbPersonal = New System.Windows.Forms.RadioButton()
        Me.rdbProductoPersonal = New System.Windows.Forms.RadioButton()
        Me.lblOrdenado = New DevExpress.XtraEditors.LabelControl()
        Me.cbxOrdenado = New System.Windows.Forms.ComboBox()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.cbxClasificacion1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnClasificacion1Null = New DevExpress.XtraEditors.SimpleButton()
        Me.lblClasificacion2 = New DevExpress.XtraEditors.LabelControl()
        Me.cbxClasificacion2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnClasificacion2Null = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cbxOrdenadoTipo = New System.Windows.Forms.ComboBox()
        Me.btnActualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.FlowLayoutPanel5 = New System.Windows.Forms.FlowLayoutPanel()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.rdbRanking5 = New System.Windows.Forms.RadioButton()
        Me.rdbRanking10 = New System.Windows.Forms.RadioButton()
        Me.rdbRanking15 = New System.Windows.Forms.RadioButton()
        Me.rdbRanking20 = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.dgv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.CommandBarGalleryDropDown10 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown24 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown25 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown18 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown26 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown29 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown27 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown31 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown30 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown19 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown17 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown23 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown20 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown13 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown14 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown1 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown12 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown22 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown6 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown9 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown21 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown15 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown3 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown2 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown16 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown5 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown4 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown8 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown7 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        CType(Me.CommandBarGalleryDropDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.txtDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxDeposito.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCosto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVenta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUtilidad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.cbxClasificacion1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxClasificacion2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel4.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.FlowLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CommandBarGalleryDropDown28
        '
        Me.CommandBarGalleryDropDown28.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown28.Gallery.ColumnCount = 4
        CreateAreaChartItem1.Caption = "Área"
        CreateAreaChartItem1.Description = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan" & _
    " las diferencias entre distintos conjuntos de datos durante un periodo de tiemp" & _
    "o." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateAreaChartItem1.Hint = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resalt" & _
    "an las diferencias entre distintos conjuntos de datos durante un periodo de tie" & _
    "mpo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem2.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem2.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de " & _
    "categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la ten" & _
    "dencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem2.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de ca" & _
    "tegorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tende" & _
    "ncia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedSplineAreaChartItem2.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem2.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a t" & _
    "ravés de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem2.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tra" & _
    "vés de cada punto en una serie ."
        CreateSplineAreaChartItem2.Caption = "Contorno Área"
        CreateSplineAreaChartItem2.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cad" & _
    "a punto en una serie ."
        CreateSplineAreaChartItem2.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada" & _
    " punto en una serie ."
        CreateStackedAreaChartItem2.Caption = "Área de Contorno"
        CreateStackedAreaChartItem2.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las c" & _
    "ategorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los to" & _
    "tales a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedAreaChartItem2.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las c" & _
    "ategorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en los to" & _
    "tales a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedSplineAreaChartItem2.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem2.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través " & _
    "de cada punto en una serie ."
        CreateStackedSplineAreaChartItem2.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través d" & _
    "e cada punto en una serie ."
        CreateStepAreaChartItem2.Caption = "Área de Escalón"
        CreateStepAreaChartItem2.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la m" & _
    "isma serie"
        CreateStepAreaChartItem2.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la m" & _
    "isma serie"
        ChartControlCommandGalleryItemGroup2DArea.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem1, CreateFullStackedAreaChartItem2, CreateFullStackedSplineAreaChartItem2, CreateSplineAreaChartItem2, CreateStackedAreaChartItem2, CreateStackedSplineAreaChartItem2, CreateStepAreaChartItem2})
        CreateArea3DChartItem5.Caption = "Área 3D"
        CreateArea3DChartItem5.Description = resources.GetString("CreateArea3DChartItem5.Description")
        CreateArea3DChartItem5.Hint = resources.GetString("CreateArea3DChartItem5.Hint")
        CreateFullStackedArea3DChartItem5.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem5.Description = resources.GetString("CreateFullStackedArea3DChartItem5.Description")
        CreateFullStackedArea3DChartItem5.Hint = resources.GetString("CreateFullStackedArea3DChartItem5.Hint")
        CreateFullStackedSplineArea3DChartItem5.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem5.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lí" & _
    "nea a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem5.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una línea" & _
    " a través de cada punto de los datos."
        CreateSplineArea3DChartItem5.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem5.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los pu" & _
    "ntos de cada serie."
        CreateSplineArea3DChartItem5.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los p" & _
    "untos de cada serie."
        CreateStackedArea3DChartItem5.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem5.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de dato" & _
    "s se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem5.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de dat" & _
    "os se agrega con los valores de datos subyacentes."
        CreateStackedSplineArea3DChartItem5.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem5.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a t" & _
    "ravés de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem5.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tra" & _
    "vés de cada punto en una serie ."
        CreateStepArea3DChartItem5.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem5.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la m" & _
    "isma serie"
        CreateStepArea3DChartItem5.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la m" & _
    "isma serie"
        ChartControlCommandGalleryItemGroup3DArea.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem5, CreateFullStackedArea3DChartItem5, CreateFullStackedSplineArea3DChartItem5, CreateSplineArea3DChartItem5, CreateStackedArea3DChartItem5, CreateStackedSplineArea3DChartItem5, CreateStepArea3DChartItem5})
        Me.CommandBarGalleryDropDown28.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DArea, ChartControlCommandGalleryItemGroup3DArea})
        Me.CommandBarGalleryDropDown28.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown28.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown28.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown28.Manager = Nothing
        Me.CommandBarGalleryDropDown28.Name = "CommandBarGalleryDropDown28"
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
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(948, 30)
        Me.FlowLayoutPanel1.TabIndex = 1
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
        Me.txtDesde.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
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
        Me.txtHasta.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Classic
        Me.txtHasta.Properties.DisplayFormat.FormatString = "dddd, dd ""de"" MMMM ""de"" yyyy"
        Me.txtHasta.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtHasta.Properties.EditFormat.FormatString = "dddd, dd ""de"" MMMM ""de"" yyyy"
        Me.txtHasta.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtHasta.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtHasta.Size = New System.Drawing.Size(200, 22)
        Me.txtHasta.TabIndex = 1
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
        'CommandBarGalleryDropDown11
        '
        Me.CommandBarGalleryDropDown11.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown11.Gallery.ColumnCount = 2
        CreatePieChartItem5.Caption = "Tarta"
        CreatePieChartItem5.Description = resources.GetString("CreatePieChartItem5.Description")
        CreatePieChartItem5.Hint = resources.GetString("CreatePieChartItem5.Hint")
        CreateDoughnutChartItem4.Caption = "Donut"
        CreateDoughnutChartItem4.Description = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pe" & _
    "ro permite múltiples series."
        CreateDoughnutChartItem4.Hint = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pe" & _
    "ro permite múltiples series."
        ChartControlCommandGalleryItemGroup2DPie.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem5, CreateDoughnutChartItem4})
        CreatePie3DChartItem4.Caption = "Tarta en 3D"
        CreatePie3DChartItem4.Description = "Mostrar la contribución de cada punto sobre un total."
        CreatePie3DChartItem4.Hint = "Mostrar la contribución de cada punto sobre un total."
        CreateDoughnut3DChartItem4.Caption = "Donut en 3D"
        CreateDoughnut3DChartItem4.Description = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el format" & _
    "o de tarta, pero con un agujero en medio."
        CreateDoughnut3DChartItem4.Hint = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el format" & _
    "o de tarta, pero con un agujero en medio."
        ChartControlCommandGalleryItemGroup3DPie.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem4, CreateDoughnut3DChartItem4})
        Me.CommandBarGalleryDropDown11.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DPie, ChartControlCommandGalleryItemGroup3DPie})
        Me.CommandBarGalleryDropDown11.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown11.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown11.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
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
        Me.lblDeposito.Size = New System.Drawing.Size(31, 16)
        Me.lblDeposito.TabIndex = 3
        Me.lblDeposito.Text = "Dep.:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.Location = New System.Drawing.Point(246, 4)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(42, 11)
        Me.LabelControl4.TabIndex = 1
        Me.LabelControl4.Text = "Visualizar:"
        '
        'cbxDeposito
        '
        Me.cbxDeposito.Location = New System.Drawing.Point(259, 5)
        Me.cbxDeposito.Margin = New System.Windows.Forms.Padding(3, 5, 1, 3)
        Me.cbxDeposito.Name = "cbxDeposito"
        Me.cbxDeposito.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cbxDeposito.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxDeposito.Properties.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.cbxDeposito.Properties.Appearance.Options.UseBackColor = True
        Me.cbxDeposito.Properties.Appearance.Options.UseFont = True
        Me.cbxDeposito.Properties.Appearance.Options.UseForeColor = True
        Me.cbxDeposito.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxDeposito.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxDeposito.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.cbxDeposito.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbxDeposito.Properties.NullText = "---"
        Me.cbxDeposito.Size = New System.Drawing.Size(153, 20)
        Me.cbxDeposito.TabIndex = 4
        '
        'btnDepositoNull
        '
        Me.btnDepositoNull.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnDepositoNull.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDepositoNull.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnDepositoNull.Appearance.Options.UseBackColor = True
        Me.btnDepositoNull.Appearance.Options.UseFont = True
        Me.btnDepositoNull.Appearance.Options.UseForeColor = True
        Me.btnDepositoNull.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnDepositoNull.Image = CType(resources.GetObject("btnDepositoNull.Image"), System.Drawing.Image)
        Me.btnDepositoNull.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnDepositoNull.Location = New System.Drawing.Point(413, 6)
        Me.btnDepositoNull.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDepositoNull.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDepositoNull.Margin = New System.Windows.Forms.Padding(0, 6, 3, 3)
        Me.btnDepositoNull.Name = "btnDepositoNull"
        Me.btnDepositoNull.Size = New System.Drawing.Size(23, 18)
        Me.btnDepositoNull.TabIndex = 5
        '
        'chkCosto
        '
        Me.chkCosto.EditValue = True
        Me.chkCosto.Location = New System.Drawing.Point(291, 0)
        Me.chkCosto.Margin = New System.Windows.Forms.Padding(0)
        Me.chkCosto.Name = "chkCosto"
        Me.chkCosto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCosto.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkCosto.Properties.Appearance.Options.UseFont = True
        Me.chkCosto.Properties.Appearance.Options.UseForeColor = True
        Me.chkCosto.Properties.Caption = "Costo"
        Me.chkCosto.Size = New System.Drawing.Size(54, 19)
        Me.chkCosto.TabIndex = 2
        '
        'chkVenta
        '
        Me.chkVenta.EditValue = True
        Me.chkVenta.Location = New System.Drawing.Point(345, 0)
        Me.chkVenta.Margin = New System.Windows.Forms.Padding(0)
        Me.chkVenta.Name = "chkVenta"
        Me.chkVenta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub

End Class
