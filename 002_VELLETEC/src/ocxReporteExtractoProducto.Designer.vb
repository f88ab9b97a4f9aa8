Partial Class ocxReporteExtractoProducto
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No la modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim GalleryItemGroup3 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea()
        Dim CreateAreaChartItem1 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem()
        Dim CreateFullStackedAreaChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem()
        Dim CreateFullStackedSplineAreaChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem()
        Dim CreateSplineAreaChartItem1 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem()
        Dim CreateStackedAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem()
        Dim CreateStackedSplineAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem()
        Dim CreateStepAreaChartItem1 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem()
        Dim GalleryItemGroup4 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea()
        Dim CreateArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem()
        Dim CreateFullStackedArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem()
        Dim CreateFullStackedSplineArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem()
        Dim CreateSplineArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem()
        Dim CreateStackedArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem()
        Dim CreateStackedSplineArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem()
        Dim CreateStepArea3DChartItem1 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteExtractoProducto))
        Me.CommandBarGalleryDropDown28 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.dgv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.txtDesde = New DevExpress.XtraEditors.DateEdit()
        Me.txtHasta = New DevExpress.XtraEditors.DateEdit()
        Me.btnHoy = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSemana = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMes = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEsteAño = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cbxSucursal = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnSucursalNull = New DevExpress.XtraEditors.SimpleButton()
        Me.lblDeposito = New DevExpress.XtraEditors.LabelControl()
        Me.cbxDeposito = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnDepositoNull = New DevExpress.XtraEditors.SimpleButton()
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblProducto = New DevExpress.XtraEditors.LabelControl()
        Me.OcxCodigoBarra1 = New VELLETEC.ocxCodigoBarra()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.rdbDetallado = New System.Windows.Forms.RadioButton()
        Me.rdbResumido = New System.Windows.Forms.RadioButton()
        Me.btnActualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblSaldo = New DevExpress.XtraEditors.LabelControl()
        Me.lblRegistros = New DevExpress.XtraEditors.LabelControl()
        Me.CommandBarGalleryDropDown29 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown27 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown30 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown19 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown31 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown26 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown18 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown25 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown24 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown20 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown17 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown21 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown2 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown22 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown3 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown16 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown4 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown7 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown5 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown15 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown6 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown1 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown14 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown9 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown23 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown10 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown13 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown11 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown12 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown8 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        CType(Me.CommandBarGalleryDropDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.txtDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxDeposito.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel4.SuspendLayout()
        Me.FlowLayoutPanel3.SuspendLayout()
        CType(Me.CommandBarGalleryDropDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CommandBarGalleryDropDown28
        '
        Me.CommandBarGalleryDropDown28.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown28.Gallery.ColumnCount = 4
        CreateAreaChartItem1.Caption = "Área"
        CreateAreaChartItem1.Description = "Insertar un gráfico de área." & vbCrLf & vbCrLf & "Los gráficos de área resaltan las diferencias entre distint" & _
    "os conjuntos de datos durante un periodo de tiempo." & vbCrLf & "    "
        CreateAreaChartItem1.Hint = "Insertar un gráfico de área." & vbCrLf & vbCrLf & "Los gráficos de área resaltan las diferencias entre distint" & _
    "os conjuntos de datos durante un periodo de tiempo." & vbCrLf & "    "
        CreateFullStackedAreaChartItem1.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem1.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de c" & _
    "ategorías ordenadas." & vbCrLf & vbCrLf & "Se emplea para resaltar la tendencia en proporción a cada serie." & _
    vbCrLf & "    "
        CreateFullStackedAreaChartItem1.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de c" & _
    "ategorías ordenadas." & vbCrLf & vbCrLf & "Se emplea para resaltar la tendencia en proporción a cada serie." & _
    vbCrLf & "    "
        CreateFullStackedSplineAreaChartItem1.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem1.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tra" & _
    "vés de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem1.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tra" & _
    "vés de cada punto en una serie ."
        CreateSplineAreaChartItem1.Caption = "Contorno Área"
        CreateSplineAreaChartItem1.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada p" & _
    "unto en una serie ."
        CreateSplineAreaChartItem1.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cada p" & _
    "unto en una serie ."
        CreateStackedAreaChartItem1.Caption = "Área de Contorno"
        CreateStackedAreaChartItem1.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las cat" & _
    "egorías." & vbCrLf & vbCrLf & "Se emplea para resaltar las tendencias en los totales a través de las s" & _
    "eries para una categoría." & vbCrLf & "    "
        CreateStackedAreaChartItem1.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las cat" & _
    "egorías." & vbCrLf & vbCrLf & "Se emplea para resaltar las tendencias en los totales a través de las s" & _
    "eries para una categoría." & vbCrLf & "    "
        CreateStackedSplineAreaChartItem1.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem1.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través de " & _
    "cada punto en una serie ."
        CreateStackedSplineAreaChartItem1.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través de " & _
    "cada punto en una serie ."
        CreateStepAreaChartItem1.Caption = "Área de Escalón"
        CreateStepAreaChartItem1.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la misma " & _
    "serie"
        CreateStepAreaChartItem1.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la misma " & _
    "serie"
        GalleryItemGroup3.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem1, CreateFullStackedAreaChartItem1, CreateFullStackedSplineAreaChartItem1, CreateSplineAreaChartItem1, CreateStackedAreaChartItem1, CreateStackedSplineAreaChartItem1, CreateStepAreaChartItem1})
        CreateArea3DChartItem1.Caption = "Área 3D"
        CreateFullStackedArea3DChartItem1.Caption = "Área Apliada3D 100%"
        CreateFullStackedSplineArea3DChartItem1.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem1.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una líne" & _
    "a a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem1.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una líne" & _
    "a a través de cada punto de los datos."
        CreateSplineArea3DChartItem1.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem1.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los punto" & _
    "s de cada serie."
        CreateSplineArea3DChartItem1.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los punto" & _
    "s de cada serie."
        CreateStackedArea3DChartItem1.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem1.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos " & _
    "se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem1.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos " & _
    "se agrega con los valores de datos subyacentes."
        CreateStackedSplineArea3DChartItem1.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem1.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tra" & _
    "vés de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem1.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tra" & _
    "vés de cada punto en una serie ."
        CreateStepArea3DChartItem1.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem1.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mism" & _
    "a serie"
        CreateStepArea3DChartItem1.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mism" & _
    "a serie"
        GalleryItemGroup4.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem1, CreateFullStackedArea3DChartItem1, CreateFullStackedSplineArea3DChartItem1, CreateSplineArea3DChartItem1, CreateStackedArea3DChartItem1, CreateStackedSplineArea3DChartItem1, CreateStepArea3DChartItem1})
        Me.CommandBarGalleryDropDown28.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup3, GalleryItemGroup4})
        Me.CommandBarGalleryDropDown28.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown28.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown28.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Show
        Me.CommandBarGalleryDropDown28.Manager = Nothing
        Me.CommandBarGalleryDropDown28.Name = "CommandBarGalleryDropDown28"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.GridControl1, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ChartControl1, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel4, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnActualizar, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel3, 0, 4)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 65.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1358, 389)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'GridControl1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.GridControl1, 2)
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 83)
        Me.GridControl1.MainView = Me.dgv
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1358, 181)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgv})
        '
        'dgv
        '
        Me.dgv.GridControl = Me.GridControl1
        Me.dgv.Name = "dgv"
        Me.dgv.OptionsView.ShowGroupPanel = False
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
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 28)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1282, 26)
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
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.FlowLayoutPanel2, 2)
        Me.FlowLayoutPanel2.Controls.Add(Me.LabelControl1)
        Me.FlowLayoutPanel2.Controls.Add(Me.cbxSucursal)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnSucursalNull)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblDeposito)
        Me.FlowLayoutPanel2.Controls.Add(Me.cbxDeposito)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnDepositoNull)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 54)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(1358, 29)
        Me.FlowLayoutPanel2.TabIndex = 3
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
        'ChartControl1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.ChartControl1, 2)
        Me.ChartControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl1.Location = New System.Drawing.Point(0, 291)
        Me.ChartControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.ChartControl1.Name = "ChartControl1"
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series(-1) {}
        Me.ChartControl1.Size = New System.Drawing.Size(1358, 98)
        Me.ChartControl1.TabIndex = 6
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.BackColor = System.Drawing.Color.DimGray
        Me.FlowLayoutPanel4.Controls.Add(Me.lblProducto)
        Me.FlowLayoutPanel4.Controls.Add(Me.OcxCodigoBarra1)
        Me.FlowLayoutPanel4.Controls.Add(Me.LabelControl2)
        Me.FlowLayoutPanel4.Controls.Add(Me.rdbDetallado)
        Me.FlowLayoutPanel4.Controls.Add(Me.rdbResumido)
        Me.FlowLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(1282, 28)
        Me.FlowLayoutPanel4.TabIndex = 0
        '
        'lblProducto
        '
        Me.lblProducto.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProducto.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblProducto.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblProducto.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblProducto.Location = New System.Drawing.Point(3, 4)
        Me.lblProducto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
        Me.lblProducto.Name = "lblProducto"
        Me.lblProducto.Size = New System.Drawing.Size(67, 21)
        Me.lblProducto.TabIndex = 0
        Me.lblProducto.Text = "Producto:"
        '
        'OcxCodigoBarra1
        '
        Me.OcxCodigoBarra1.ActivarCantidad = False
        Me.OcxCodigoBarra1.Administrador = False
        Me.OcxCodigoBarra1.btnAceptarVisible = False
        Me.OcxCodigoBarra1.CantidadKilo = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OcxCodigoBarra1.DepositoEntrada = 0
        Me.OcxCodigoBarra1.DepositoSalida = 0
        Me.OcxCodigoBarra1.IDCliente = 0
        Me.OcxCodigoBarra1.IDListaPrecio = 0
        Me.OcxCodigoBarra1.IDProducto = 0
        Me.OcxCodigoBarra1.Location = New System.Drawing.Point(73, 0)
        Me.OcxCodigoBarra1.Margin = New System.Windows.Forms.Padding(0)
        Me.OcxCodigoBarra1.Name = "OcxCodigoBarra1"
        Me.OcxCodigoBarra1.NotaCreditoProveedor = False
        Me.OcxCodigoBarra1.Precio = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OcxCodigoBarra1.ProductoKilo = False
        Me.OcxCodigoBarra1.Registro = Nothing
        Me.OcxCodigoBarra1.Seleccionado = False
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
