Partial Class ocxReporteCompraVenta
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartControlCommandGalleryItemGroup2DArea1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem2 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem2 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem2 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim ChartControlCommandGalleryItemGroup3DArea1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteCompraVenta))
        Dim CreateFullStackedArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem2 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim ChartControlCommandGalleryItemGroup2DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim CreatePieChartItem1 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim CreateDoughnutChartItem1 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim ChartControlCommandGalleryItemGroup3DPie1 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim CreatePie3DChartItem1 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim CreateDoughnut3DChartItem1 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        Me.CommandBarGalleryDropDown28 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDesdeCompras = New DevExpress.XtraEditors.DateEdit()
        Me.txtHastaCompras = New DevExpress.XtraEditors.DateEdit()
        Me.btnHoyCompras = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSemanaCompras = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMesCompras = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEsteAñoCompras = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSucursalNull = New DevExpress.XtraEditors.SimpleButton()
        Me.cbxSucursal = New DevExpress.XtraEditors.LookUpEdit()
        Me.CommandBarGalleryDropDown11 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.chkCosto = New DevExpress.XtraEditors.CheckEdit()
        Me.chkVenta = New DevExpress.XtraEditors.CheckEdit()
        Me.chkUtilidad = New DevExpress.XtraEditors.CheckEdit()
        Me.lblClasificacion1 = New DevExpress.XtraEditors.LabelControl()
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        Me.rdbAgrupado = New System.Windows.Forms.RadioButton()
        Me.rdbDetallado = New System.Windows.Forms.RadioButton()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.cbxClasificacion1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnClasificacion1Null = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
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
        Me.FlowLayoutPanel6 = New System.Windows.Forms.FlowLayoutPanel()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDesdeVentas = New DevExpress.XtraEditors.DateEdit()
        Me.txtHastaVentas = New DevExpress.XtraEditors.DateEdit()
        Me.btnHoyVentas = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSemanaVentas = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEsteMesVentas = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEsteAñoVentas = New DevExpress.XtraEditors.SimpleButton()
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
        Me.FlowLayoutPanel7 = New System.Windows.Forms.FlowLayoutPanel()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        CType(Me.CommandBarGalleryDropDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.txtDesdeCompras.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDesdeCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHastaCompras.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHastaCompras.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCosto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVenta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkUtilidad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.cbxClasificacion1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel4.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.FlowLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel6.SuspendLayout()
        CType(Me.txtDesdeVentas.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDesdeVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHastaVentas.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHastaVentas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.FlowLayoutPanel7.SuspendLayout()
        Me.SuspendLayout()
        '
        'CommandBarGalleryDropDown28
        '
        DirectCast(Me.CommandBarGalleryDropDown28.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).AllowFilter = False
        Me.CommandBarGalleryDropDown28.Gallery.ColumnCount = 4
        CreateAreaChartItem2.Caption = "Área"
        CreateAreaChartItem2.Description = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10 _
        ) & "Los gráficos de área resaltan las diferencias entre distintos conjuntos de da" &
    "tos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateAreaChartItem2.Hint = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10 _
        ) & "Los gráficos de área resaltan las diferencias entre distintos conjuntos de da" &
    "tos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem2.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem2.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de c" &
    "ategorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se " &
    "emplea para resaltar la tendencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem2.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de c" &
    "ategorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se " &
    "emplea para resaltar la tendencia en proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedSplineAreaChartItem1.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem1.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a" &
    " través de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem1.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a t" &
    "ravés de cada punto en una serie ."
        CreateSplineAreaChartItem2.Caption = "Contorno Área"
        CreateSplineAreaChartItem2.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada p" &
    "unto en una serie ."
        CreateSplineAreaChartItem2.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada pu" &
    "nto en una serie ."
        CreateStackedAreaChartItem2.Caption = "Área de Contorno"
        CreateStackedAreaChartItem2.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las categ" &
    "orías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se " &
    "emplea para resaltar las tendencias en los totales a través de las series para un" &
    "a categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedAreaChartItem2.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las categ" &
    "orías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se " &
    "emplea para resaltar las tendencias en los totales a través de las series para un" &
    "a categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedSplineAreaChartItem1.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem1.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través" &
    " de cada punto en una serie ."
        CreateStackedSplineAreaChartItem1.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través de" &
    " cada punto en una serie ."
        CreateStepAreaChartItem1.Caption = "Área de Escalón"
        CreateStepAreaChartItem1.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la misma s" &
    "erie"
        CreateStepAreaChartItem1.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la misma s" &
    "erie"
        ChartControlCommandGalleryItemGroup2DArea1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem2, CreateFullStackedAreaChartItem2, CreateFullStackedSplineAreaChartItem1, CreateSplineAreaChartItem2, CreateStackedAreaChartItem2, CreateStackedSplineAreaChartItem1, CreateStepAreaChartItem1})
        CreateArea3DChartItem2.Caption = "Área 3D"
        CreateArea3DChartItem2.Description = resources.GetString("CreateArea3DChartItem1.Description")
        CreateArea3DChartItem2.Hint = resources.GetString("CreateArea3DChartItem1.Hint")
        CreateFullStackedArea3DChartItem2.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem2.Description = resources.GetString("CreateFullStackedArea3DChartItem1.Description")
        CreateFullStackedArea3DChartItem2.Hint = resources.GetString("CreateFullStackedArea3DChartItem1.Hint")
        CreateFullStackedSplineArea3DChartItem1.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem1.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lí" &
    "nea a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem1.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lín" &
    "ea a través de cada punto de los datos."
        CreateSplineArea3DChartItem2.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem2.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los puntos" &
    " de cada serie."
        CreateSplineArea3DChartItem2.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los puntos " &
    "de cada serie."
        CreateStackedArea3DChartItem2.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem2.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos s" &
    "e agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem2.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos s" &
    "e agrega con los valores de datos subyacentes."
        CreateStackedSplineArea3DChartItem1.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem1.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tr" &
    "avés de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem1.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a trav" &
    "és de cada punto en una serie ."
        CreateStepArea3DChartItem1.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem1.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma s" &
    "erie"
        CreateStepArea3DChartItem1.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la misma s" &
    "erie"
        ChartControlCommandGalleryItemGroup3DArea1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem2, CreateFullStackedArea3DChartItem2, CreateFullStackedSplineArea3DChartItem1, CreateSplineArea3DChartItem2, CreateStackedArea3DChartItem2, CreateStackedSplineArea3DChartItem1, CreateStepArea3DChartItem1})
        Me.CommandBarGalleryDropDown28.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DArea1, ChartControlCommandGalleryItemGroup3DArea1})
        Me.CommandBarGalleryDropDown28.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown28.Gallery.RowCount = 4
        DirectCast(Me.CommandBarGalleryDropDown28.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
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
        Me.FlowLayoutPanel1.Controls.Add(Me.LabelControl5)
        Me.FlowLayoutPanel1.Controls.Add(Me.txtDesdeCompras)
        Me.FlowLayoutPanel1.Controls.Add(Me.txtHastaCompras)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnHoyCompras)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSemanaCompras)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnMesCompras)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnEsteAñoCompras)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 33)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(949, 30)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(145, 30)
        Me.LabelControl5.TabIndex = 0
        Me.LabelControl5.Text = "FECHA PARA COMPRAS:   "
        '
        'txtDesdeCompras
        '
        Me.txtDesdeCompras.EditValue = New Date(2016, 9, 9, 10, 46, 5, 0)
        Me.txtDesdeCompras.Location = New System.Drawing.Point(145, 4)
        Me.txtDesdeCompras.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.txtDesdeCompras.Name = "txtDesdeCompras"
        Me.txtDesdeCompras.Properties.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.txtDesdeCompras.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesdeCompras.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.txtDesdeCompras.Properties.Appearance.Options.UseBackColor = True
        Me.txtDesdeCompras.Properties.Appearance.Options.UseFont = True
        Me.txtDesdeCompras.Properties.Appearance.Options.UseForeColor = True
        Me.txtDesdeCompras.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDesdeCompras.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtDesdeCompras.Properties.AutoHeight = False
        Me.txtDesdeCompras.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtDesdeCompras.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDesdeCompras.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDesdeCompras.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.txtDesdeCompras.Properties.DisplayFormat.FormatString = "dddd, dd ""de"" MMMM ""de"" yyyy"
        Me.txtDesdeCompras.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtDesdeCompras.Properties.EditFormat.FormatString = "dddd, dd ""de"" MMMM ""de"" yyyy"
        Me.txtDesdeCompras.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtDesdeCompras.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtDesdeCompras.Size = New System.Drawing.Size(200, 22)
        Me.txtDesdeCompras.TabIndex = 1
        '
        'txtHastaCompras
        '
        Me.txtHastaCompras.EditValue = New Date(2016, 9, 9, 10, 46, 5, 0)
        Me.txtHastaCompras.Location = New System.Drawing.Point(345, 4)
        Me.txtHastaCompras.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.txtHastaCompras.Name = "txtHastaCompras"
        Me.txtHastaCompras.Properties.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.txtHastaCompras.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHastaCompras.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.txtHastaCompras.Properties.Appearance.Options.UseBackColor = True
        Me.txtHastaCompras.Properties.Appearance.Options.UseFont = True
        Me.txtHastaCompras.Properties.Appearance.Options.UseForeColor = True
        Me.txtHastaCompras.Properties.Appearance.Options.UseTextOptions = True
        Me.txtHastaCompras.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtHastaCompras.Properties.AutoHeight = False
        Me.txtHastaCompras.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtHastaCompras.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtHastaCompras.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtHastaCompras.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.txtHastaCompras.Properties.DisplayFormat.FormatString = "dddd, dd ""de"" MMMM ""de"" yyyy"
        Me.txtHastaCompras.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtHastaCompras.Properties.EditFormat.FormatString = "dddd, dd ""de"" MMMM ""de"" yyyy"
        Me.txtHastaCompras.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.txtHastaCompras.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtHastaCompras.Size = New System.Drawing.Size(200, 22)
        Me.txtHastaCompras.TabIndex = 2
        '
        'btnHoyCompras
        '
        Me.btnHoyCompras.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnHoyCompras.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHoyCompras.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnHoyCompras.Appearance.Options.UseBackColor = True
        Me.btnHoyCompras.Appearance.Options.UseFont = True
        Me.btnHoyCompras.Appearance.Options.UseForeColor = True
        Me.btnHoyCompras.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnHoyCompras.Location = New System.Drawing.Point(545, 4)
        Me.btnHoyCompras.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnHoyCompras.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnHoyCompras.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnHoyCompras.Name = "btnHoyCompras"
        Me.btnHoyCompras.Size = New System.Drawing.Size(80, 22)
        Me.btnHoyCompras.TabIndex = 3
        Me.btnHoyCompras.Text = "Hoy"
        '
        'btnSemanaCompras
        '
        Me.btnSemanaCompras.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnSemanaCompras.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSemanaCompras.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnSemanaCompras.Appearance.Options.UseBackColor = True
        Me.btnSemanaCompras.Appearance.Options.UseFont = True
        Me.btnSemanaCompras.Appearance.Options.UseForeColor = True
        Me.btnSemanaCompras.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnSemanaCompras.Location = New System.Drawing.Point(625, 4)
        Me.btnSemanaCompras.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSemanaCompras.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSemanaCompras.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnSemanaCompras.Name = "btnSemanaCompras"
        Me.btnSemanaCompras.Size = New System.Drawing.Size(80, 22)
        Me.btnSemanaCompras.TabIndex = 4
        Me.btnSemanaCompras.Text = "Esta semana"
        '
        'btnMesCompras
        '
        Me.btnMesCompras.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnMesCompras.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMesCompras.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnMesCompras.Appearance.Options.UseBackColor = True
        Me.btnMesCompras.Appearance.Options.UseFont = True
        Me.btnMesCompras.Appearance.Options.UseForeColor = True
        Me.btnMesCompras.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnMesCompras.Location = New System.Drawing.Point(705, 4)
        Me.btnMesCompras.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnMesCompras.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnMesCompras.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnMesCompras.Name = "btnMesCompras"
        Me.btnMesCompras.Size = New System.Drawing.Size(80, 22)
        Me.btnMesCompras.TabIndex = 5
        Me.btnMesCompras.Text = "Este Mes"
        '
        'btnEsteAñoCompras
        '
        Me.btnEsteAñoCompras.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnEsteAñoCompras.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEsteAñoCompras.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnEsteAñoCompras.Appearance.Options.UseBackColor = True
        Me.btnEsteAñoCompras.Appearance.Options.UseFont = True
        Me.btnEsteAñoCompras.Appearance.Options.UseForeColor = True
        Me.btnEsteAñoCompras.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnEsteAñoCompras.Location = New System.Drawing.Point(785, 4)
        Me.btnEsteAñoCompras.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnEsteAñoCompras.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEsteAñoCompras.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnEsteAñoCompras.Name = "btnEsteAñoCompras"
        Me.btnEsteAñoCompras.Size = New System.Drawing.Size(80, 22)
        Me.btnEsteAñoCompras.TabIndex = 6
        Me.btnEsteAñoCompras.Text = "Este Año"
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
        DirectCast(Me.CommandBarGalleryDropDown11.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).AllowFilter = False
        Me.CommandBarGalleryDropDown11.Gallery.ColumnCount = 2
        CreatePieChartItem1.Caption = "Tarta"
        CreatePieChartItem1.Description = resources.GetString("CreatePieChartItem1.Description")
        CreatePieChartItem1.Hint = resources.GetString("CreatePieChartItem1.Hint")
        CreateDoughnutChartItem1.Caption = "Donut"
        CreateDoughnutChartItem1.Description = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pe" &
    "ro permite múltiples series."
        CreateDoughnutChartItem1.Hint = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pe" &
    "ro permite múltiples series."
        ChartControlCommandGalleryItemGroup2DPie1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem1, CreateDoughnutChartItem1})
        CreatePie3DChartItem1.Caption = "Tarta en 3D"
        CreatePie3DChartItem1.Description = "Mostrar la contribución de cada punto sobre un total."
        CreatePie3DChartItem1.Hint = "Mostrar la contribución de cada punto sobre un total."
        CreateDoughnut3DChartItem1.Caption = "Donut en 3D"
        CreateDoughnut3DChartItem1.Description = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el formato" &
    " de tarta, pero con un agujero en medio."
        CreateDoughnut3DChartItem1.Hint = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el formato" &
    " de tarta, pero con un agujero en medio."
        ChartControlCommandGalleryItemGroup3DPie1.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem1, CreateDoughnut3DChartItem1})
        Me.CommandBarGalleryDropDown11.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {ChartControlCommandGalleryItemGroup2DPie1, ChartControlCommandGalleryItemGroup3DPie1})
        Me.CommandBarGalleryDropDown11.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown11.Gallery.RowCount = 2
        DirectCast(Me.CommandBarGalleryDropDown11.Gallery, DevExpress.XtraBars.Ribbon.Gallery.StandaloneGallery).ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Hide
        Me.CommandBarGalleryDropDown11.Manager = Nothing
        Me.CommandBarGalleryDropDown11.Name = "CommandBarGalleryDropDown11"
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
        Me.chkVenta.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkVenta.Properties.Appearance.Options.UseFont = True
        Me.chkVenta.Properties.Appearance.Options.UseForeColor = True
        Me.chkVenta.Properties.Caption = "Venta"
        Me.chkVenta.Size = New System.Drawing.Size(54, 19)
        Me.chkVenta.TabIndex = 3
        '
        'chkUtilidad
        '
        Me.chkUtilidad.EditValue = True
        Me.chkUtilidad.Location = New System.Drawing.Point(399, 0)
        Me.chkUtilidad.Margin = New System.Windows.Forms.Padding(0)
        Me.chkUtilidad.Name = "chkUtilidad"
        Me.chkUtilidad.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUtilidad.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkUtilidad.Properties.Appearance.Options.UseFont = True
        Me.chkUtilidad.Properties.Appearance.Options.UseForeColor = True
        Me.chkUtilidad.Properties.Caption = "Utilidad"
        Me.chkUtilidad.Size = New System.Drawing.Size(54, 19)
        Me.chkUtilidad.TabIndex = 4
        '
        'lblClasificacion1
        '
        Me.lblClasificacion1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClasificacion1.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.lblClasificacion1.Location = New System.Drawing.Point(222, 7)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()

    End Sub
End Class
