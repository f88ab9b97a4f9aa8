Partial Class ocxReporteResumenCaja
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim GalleryItemGroup13 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie()
        Dim CreatePieChartItem5 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem()
        Dim CreateDoughnutChartItem5 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem()
        Dim GalleryItemGroup14 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie()
        Dim CreatePie3DChartItem5 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem()
        Dim CreateDoughnut3DChartItem5 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem()
        Dim GalleryItemGroup15 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint()
        Dim CreatePointChartItem5 As DevExpress.XtraCharts.UI.CreatePointChartItem = New DevExpress.XtraCharts.UI.CreatePointChartItem()
        Dim CreateBubbleChartItem5 As DevExpress.XtraCharts.UI.CreateBubbleChartItem = New DevExpress.XtraCharts.UI.CreateBubbleChartItem()
        Dim GalleryItemGroup16 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel()
        Dim CreateFunnelChartItem5 As DevExpress.XtraCharts.UI.CreateFunnelChartItem = New DevExpress.XtraCharts.UI.CreateFunnelChartItem()
        Dim CreateFunnel3DChartItem5 As DevExpress.XtraCharts.UI.CreateFunnel3DChartItem = New DevExpress.XtraCharts.UI.CreateFunnel3DChartItem()
        Dim GalleryItemGroup17 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial()
        Dim CreateStockChartItem5 As DevExpress.XtraCharts.UI.CreateStockChartItem = New DevExpress.XtraCharts.UI.CreateStockChartItem()
        Dim CreateCandleStickChartItem5 As DevExpress.XtraCharts.UI.CreateCandleStickChartItem = New DevExpress.XtraCharts.UI.CreateCandleStickChartItem()
        Dim GalleryItemGroup18 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar()
        Dim CreateRadarPointChartItem5 As DevExpress.XtraCharts.UI.CreateRadarPointChartItem = New DevExpress.XtraCharts.UI.CreateRadarPointChartItem()
        Dim CreateRadarLineChartItem5 As DevExpress.XtraCharts.UI.CreateRadarLineChartItem = New DevExpress.XtraCharts.UI.CreateRadarLineChartItem()
        Dim CreateRadarAreaChartItem5 As DevExpress.XtraCharts.UI.CreateRadarAreaChartItem = New DevExpress.XtraCharts.UI.CreateRadarAreaChartItem()
        Dim GalleryItemGroup19 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar()
        Dim CreatePolarPointChartItem5 As DevExpress.XtraCharts.UI.CreatePolarPointChartItem = New DevExpress.XtraCharts.UI.CreatePolarPointChartItem()
        Dim CreatePolarLineChartItem5 As DevExpress.XtraCharts.UI.CreatePolarLineChartItem = New DevExpress.XtraCharts.UI.CreatePolarLineChartItem()
        Dim CreatePolarAreaChartItem5 As DevExpress.XtraCharts.UI.CreatePolarAreaChartItem = New DevExpress.XtraCharts.UI.CreatePolarAreaChartItem()
        Dim GalleryItemGroup20 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange()
        Dim CreateRangeBarChartItem5 As DevExpress.XtraCharts.UI.CreateRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateRangeBarChartItem()
        Dim CreateSideBySideRangeBarChartItem5 As DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideRangeBarChartItem()
        Dim CreateRangeAreaChartItem5 As DevExpress.XtraCharts.UI.CreateRangeAreaChartItem = New DevExpress.XtraCharts.UI.CreateRangeAreaChartItem()
        Dim CreateRangeArea3DChartItem5 As DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem = New DevExpress.XtraCharts.UI.CreateRangeArea3DChartItem()
        Dim GalleryItemGroup21 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt()
        Dim CreateGanttChartItem5 As DevExpress.XtraCharts.UI.CreateGanttChartItem = New DevExpress.XtraCharts.UI.CreateGanttChartItem()
        Dim CreateSideBySideGanttChartItem5 As DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem = New DevExpress.XtraCharts.UI.CreateSideBySideGanttChartItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteResumenCaja))
        Me.lblAño = New DevExpress.XtraEditors.LabelControl()
        Me.txtAño = New DevExpress.XtraEditors.SpinEdit()
        Me.btnEnero = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFebrero = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.dgv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnMarzo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAbril = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMayo = New DevExpress.XtraEditors.SimpleButton()
        Me.CommandBarGalleryDropDown31 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.btnJunio = New DevExpress.XtraEditors.SimpleButton()
        Me.CommandBarGalleryDropDown26 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnJulio = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgosto = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSeptiembre = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOctubre = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNoviembre = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDiciembre = New DevExpress.XtraEditors.SimpleButton()
        Me.CommandBarGalleryDropDown29 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown27 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown30 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown19 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown28 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.btnActualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.CommandBarGalleryDropDown9 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown22 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown1 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown15 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown3 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown21 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown2 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown5 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown7 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown16 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown4 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown18 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown25 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown24 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown10 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown12 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown23 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown13 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown11 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown8 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown17 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown20 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown6 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.CommandBarGalleryDropDown14 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        CType(Me.txtAño.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.CommandBarGalleryDropDown29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandBarGalleryDropDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblAño
        '
        Me.lblAño.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAño.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblAño.Location = New System.Drawing.Point(0, 13)
        Me.lblAño.Margin = New System.Windows.Forms.Padding(0, 13, 0, 0)
        Me.lblAño.Name = "lblAño"
        Me.lblAño.Size = New System.Drawing.Size(42, 19)
        Me.lblAño.TabIndex = 26
        Me.lblAño.Text = "AÑO:"
        '
        'txtAño
        '
        Me.txtAño.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAño.Location = New System.Drawing.Point(45, 10)
        Me.txtAño.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.txtAño.Name = "txtAño"
        Me.txtAño.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAño.Properties.Appearance.Options.UseFont = True
        Me.txtAño.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtAño.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtAño.Size = New System.Drawing.Size(114, 24)
        Me.txtAño.TabIndex = 25
        '
        'btnEnero
        '
        Me.btnEnero.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnEnero.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnero.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnEnero.Appearance.Options.UseBackColor = True
        Me.btnEnero.Appearance.Options.UseFont = True
        Me.btnEnero.Appearance.Options.UseForeColor = True
        Me.btnEnero.Appearance.Options.UseTextOptions = True
        Me.btnEnero.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.btnEnero.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnEnero.Location = New System.Drawing.Point(162, 4)
        Me.btnEnero.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnEnero.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEnero.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnEnero.Name = "btnEnero"
        Me.btnEnero.Size = New System.Drawing.Size(41, 39)
        Me.btnEnero.TabIndex = 4
        Me.btnEnero.Text = "ENE"
        '
        'btnFebrero
        '
        Me.btnFebrero.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnFebrero.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFebrero.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnFebrero.Appearance.Options.UseBackColor = True
        Me.btnFebrero.Appearance.Options.UseFont = True
        Me.btnFebrero.Appearance.Options.UseForeColor = True
        Me.btnFebrero.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnFebrero.Location = New System.Drawing.Point(203, 4)
        Me.btnFebrero.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnFebrero.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnFebrero.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnFebrero.Name = "btnFebrero"
        Me.btnFebrero.Size = New System.Drawing.Size(41, 39)
        Me.btnFebrero.TabIndex = 5
        Me.btnFebrero.Text = "FEB"
        '
        'GridControl1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.GridControl1, 2)
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 43)
        Me.GridControl1.MainView = Me.dgv
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(994, 301)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgv, Me.GridView1})
        '
        'dgv
        '
        Me.dgv.GridControl = Me.GridControl1
        Me.dgv.Name = "dgv"
        Me.dgv.OptionsView.ShowFooter = True
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'btnMarzo
        '
        Me.btnMarzo.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnMarzo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMarzo.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnMarzo.Appearance.Options.UseBackColor = True
        Me.btnMarzo.Appearance.Options.UseFont = True
        Me.btnMarzo.Appearance.Options.UseForeColor = True
        Me.btnMarzo.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnMarzo.Location = New System.Drawing.Point(244, 4)
        Me.btnMarzo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnMarzo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnMarzo.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnMarzo.Name = "btnMarzo"
        Me.btnMarzo.Size = New System.Drawing.Size(41, 39)
        Me.btnMarzo.TabIndex = 6
        Me.btnMarzo.Text = "MAR"
        '
        'btnAbril
        '
        Me.btnAbril.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnAbril.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAbril.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnAbril.Appearance.Options.UseBackColor = True
        Me.btnAbril.Appearance.Options.UseFont = True
        Me.btnAbril.Appearance.Options.UseForeColor = True
        Me.btnAbril.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnAbril.Location = New System.Drawing.Point(285, 4)
        Me.btnAbril.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAbril.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAbril.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnAbril.Name = "btnAbril"
        Me.btnAbril.Size = New System.Drawing.Size(41, 39)
        Me.btnAbril.TabIndex = 7
        Me.btnAbril.Text = "ABR"
        '
        'btnMayo
        '
        Me.btnMayo.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnMayo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMayo.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnMayo.Appearance.Options.UseBackColor = True
        Me.btnMayo.Appearance.Options.UseFont = True
        Me.btnMayo.Appearance.Options.UseForeColor = True
        Me.btnMayo.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnMayo.Location = New System.Drawing.Point(326, 4)
        Me.btnMayo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnMayo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnMayo.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnMayo.Name = "btnMayo"
        Me.btnMayo.Size = New System.Drawing.Size(41, 39)
        Me.btnMayo.TabIndex = 8
        Me.btnMayo.Text = "MAY"
        '
        'CommandBarGalleryDropDown31
        '
        Me.CommandBarGalleryDropDown31.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown31.Gallery.ColumnCount = 7
        Me.CommandBarGalleryDropDown31.Gallery.ImageSize = New System.Drawing.Size(80, 50)
        Me.CommandBarGalleryDropDown31.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown31.Gallery.ShowGroupCaption = False
        Me.CommandBarGalleryDropDown31.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown31.Manager = Nothing
        Me.CommandBarGalleryDropDown31.Name = "CommandBarGalleryDropDown31"
        '
        'btnJunio
        '
        Me.btnJunio.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnJunio.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnJunio.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnJunio.Appearance.Options.UseBackColor = True
        Me.btnJunio.Appearance.Options.UseFont = True
        Me.btnJunio.Appearance.Options.UseForeColor = True
        Me.btnJunio.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnJunio.Location = New System.Drawing.Point(367, 4)
        Me.btnJunio.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnJunio.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnJunio.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnJunio.Name = "btnJunio"
        Me.btnJunio.Size = New System.Drawing.Size(41, 39)
        Me.btnJunio.TabIndex = 9
        Me.btnJunio.Text = "JUN"
        '
        'CommandBarGalleryDropDown26
        '
        Me.CommandBarGalleryDropDown26.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown26.Gallery.ColumnCount = 2
        CreatePieChartItem5.Caption = "Tarta"
        CreatePieChartItem5.Description = resources.GetString("CreatePieChartItem5.Description")
        CreatePieChartItem5.Hint = resources.GetString("CreatePieChartItem5.Hint")
        CreateDoughnutChartItem5.Caption = "Donut"
        CreateDoughnutChartItem5.Description = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pe" & _
    "ro permite múltiples series."
        CreateDoughnutChartItem5.Hint = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pe" & _
    "ro permite múltiples series."
        GalleryItemGroup13.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem5, CreateDoughnutChartItem5})
        CreatePie3DChartItem5.Caption = "Tarta en 3D"
        CreatePie3DChartItem5.Description = "Mostrar la contribución de cada punto sobre un total."
        CreatePie3DChartItem5.Hint = "Mostrar la contribución de cada punto sobre un total."
        CreateDoughnut3DChartItem5.Caption = "Donut en 3D"
        CreateDoughnut3DChartItem5.Description = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el fo" & _
    "rmato de tarta, pero con un agujero en medio."
        CreateDoughnut3DChartItem5.Hint = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el fo" & _
    "rmato de tarta, pero con un agujero en medio."
        GalleryItemGroup14.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem5, CreateDoughnut3DChartItem5})
        Me.CommandBarGalleryDropDown26.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup13, GalleryItemGroup14})
        Me.CommandBarGalleryDropDown26.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown26.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown26.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown26.Manager = Nothing
        Me.CommandBarGalleryDropDown26.Name = "CommandBarGalleryDropDown26"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.DimGray
        Me.FlowLayoutPanel1.Controls.Add(Me.lblAño)
        Me.FlowLayoutPanel1.Controls.Add(Me.txtAño)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnEnero)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnFebrero)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnMarzo)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnAbril)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnMayo)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnJunio)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnJulio)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnAgosto)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSeptiembre)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnOctubre)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnNoviembre)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnDiciembre)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.TableLayoutPanel1.SetRowSpan(Me.FlowLayoutPanel1, 2)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(918, 43)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'btnJulio
        '
        Me.btnJulio.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnJulio.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnJulio.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnJulio.Appearance.Options.UseBackColor = True
        Me.btnJulio.Appearance.Options.UseFont = True
        Me.btnJulio.Appearance.Options.UseForeColor = True
        Me.btnJulio.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnJulio.Location = New System.Drawing.Point(408, 4)
        Me.btnJulio.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnJulio.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnJulio.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnJulio.Name = "btnJulio"
        Me.btnJulio.Size = New System.Drawing.Size(41, 39)
        Me.btnJulio.TabIndex = 10
        Me.btnJulio.Text = "JUL"
        '
        'btnAgosto
        '
        Me.btnAgosto.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnAgosto.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgosto.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnAgosto.Appearance.Options.UseBackColor = True
        Me.btnAgosto.Appearance.Options.UseFont = True
        Me.btnAgosto.Appearance.Options.UseForeColor = True
        Me.btnAgosto.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnAgosto.Location = New System.Drawing.Point(449, 4)
        Me.btnAgosto.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAgosto.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAgosto.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnAgosto.Name = "btnAgosto"
        Me.btnAgosto.Size = New System.Drawing.Size(41, 39)
        Me.btnAgosto.TabIndex = 11
        Me.btnAgosto.Text = "AGO"
        '
        'btnSeptiembre
        '
        Me.btnSeptiembre.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnSeptiembre.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSeptiembre.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnSeptiembre.Appearance.Options.UseBackColor = True
        Me.btnSeptiembre.Appearance.Options.UseFont = True
        Me.btnSeptiembre.Appearance.Options.UseForeColor = True
        Me.btnSeptiembre.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnSeptiembre.Location = New System.Drawing.Point(490, 4)
        Me.btnSeptiembre.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSeptiembre.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSeptiembre.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnSeptiembre.Name = "btnSeptiembre"
        Me.btnSeptiembre.Size = New System.Drawing.Size(41, 39)
        Me.btnSeptiembre.TabIndex = 12
        Me.btnSeptiembre.Text = "SEP"
        '
        'btnOctubre
        '
        Me.btnOctubre.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnOctubre.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOctubre.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnOctubre.Appearance.Options.UseBackColor = True
        Me.btnOctubre.Appearance.Options.UseFont = True
        Me.btnOctubre.Appearance.Options.UseForeColor = True
        Me.btnOctubre.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnOctubre.Location = New System.Drawing.Point(531, 4)
        Me.btnOctubre.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnOctubre.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnOctubre.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnOctubre.Name = "btnOctubre"
        Me.btnOctubre.Size = New System.Drawing.Size(41, 39)
        Me.btnOctubre.TabIndex = 13
        Me.btnOctubre.Text = "OCT"
        '
        'btnNoviembre
        '
        Me.btnNoviembre.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnNoviembre.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNoviembre.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnNoviembre.Appearance.Options.UseBackColor = True
        Me.btnNoviembre.Appearance.Options.UseFont = True
        Me.btnNoviembre.Appearance.Options.UseForeColor = True
        Me.btnNoviembre.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnNoviembre.Location = New System.Drawing.Point(572, 4)
        Me.btnNoviembre.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNoviembre.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnNoviembre.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnNoviembre.Name = "btnNoviembre"
        Me.btnNoviembre.Size = New System.Drawing.Size(41, 39)
        Me.btnNoviembre.TabIndex = 14
        Me.btnNoviembre.Text = "NOV"
        '
        'btnDiciembre
        '
        Me.btnDiciembre.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnDiciembre.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDiciembre.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnDiciembre.Appearance.Options.UseBackColor = True
        Me.btnDiciembre.Appearance.Options.UseFont = True
        Me.btnDiciembre.Appearance.Options.UseForeColor = True
        Me.btnDiciembre.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnDiciembre.Location = New System.Drawing.Point(613, 4)
        Me.btnDiciembre.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDiciembre.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDiciembre.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnDiciembre.Name = "btnDiciembre"
        Me.btnDiciembre.Size = New System.Drawing.Size(41, 39)
        Me.btnDiciembre.TabIndex = 15
        Me.btnDiciembre.Text = "DIC"
        '
        'CommandBarGalleryDropDown29
        '
        Me.CommandBarGalleryDropDown29.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown29.Gallery.ColumnCount = 4
        CreatePointChartItem5.Caption = "Puntos"
        CreatePointChartItem5.Description = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreatePointChartItem5.Hint = "Concebido para mostrar puntos individuales en la misma traza del gráfico."
        CreateBubbleChartItem5.Caption = "Burbuja"
        CreateBubbleChartItem5.Description = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en" & _
    " lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        CreateBubbleChartItem5.Hint = "Se parece a un gráfico de Dispersión, pero compara conjuntos de tres valores en" & _
    " lugar de dos. El tercer valor indica el valor del marcador de burbuja."
        GalleryItemGroup15.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePointChartItem5, CreateBubbleChartItem5})
        CreateFunnelChartItem5.Caption = "Embudo"
        CreateFunnelChartItem5.Description = resources.GetString("CreateFunnelChartItem5.Description")
        CreateFunnelChartItem5.Hint = resources.GetString("CreateFunnelChartItem5.Hint")
        CreateFunnel3DChartItem5.Caption = "Embudo 3D"
        CreateFunnel3DChartItem5.Description = resources.GetString("CreateFunnel3DChartItem5.Description")
        CreateFunnel3DChartItem5.Hint = resources.GetString("CreateFunnel3DChartItem5.Hint")
        GalleryItemGroup16.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateFunnelChartItem5, CreateFunnel3DChartItem5})
        CreateStockChartItem5.Caption = "Stock"
        CreateStockChartItem5.Description = resources.GetString("CreateStockChartItem5.Description")
        CreateStockChartItem5.Hint = resources.GetString("CreateStockChartItem5.Hint")
        CreateCandleStickChartItem5.Caption = "Vela"
        CreateCandleStickChartItem5.Description = resources.GetString("CreateCandleStickChartItem5.Description")
        CreateCandleStickChartItem5.Hint = resources.GetString("CreateCandleStickChartItem5.Hint")
        GalleryItemGroup17.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateStockChartItem5, CreateCandleStickChartItem5})
        CreateRadarPointChartItem5.Caption = "Punto Radar"
        CreateRadarPointChartItem5.Description = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una re" & _
    "jilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarPointChartItem5.Hint = "Mostrar puntos de dos o mas series para los mismos puntos de argumentos en una re" & _
    "jilla circular que contiene múltiples ejes donde se trazaran sus datos."
        CreateRadarLineChartItem5.Caption = "Línea Radar"
        CreateRadarLineChartItem5.Description = "Muestra tendencias para varias series y compara sus valores para los mismos punto" & _
    "s de argumentos en una rejilla circular que contiene múltiples ejes donde se tra" & _
    "zaran sus datos."
        CreateRadarLineChartItem5.Hint = "Muestra tendencias para varias series y compara sus valores para los mismos punto" & _
    "s de argumentos en una rejilla circular que contiene múltiples ejes donde se tra" & _
    "zaran sus datos."
        CreateRadarAreaChartItem5.Caption = "Área Radar"
        CreateRadarAreaChartItem5.Description = "Mostrar las series como una área rellena en una rejilla circular que contiene m" & _
    "últiples ejes, a través de los cuales se tramará los puntos."
        CreateRadarAreaChartItem5.Hint = "Mostrar las series como una área rellena en una rejilla circular que contiene m" & _
    "últiples ejes, a través de los cuales se tramará los puntos."
        GalleryItemGroup18.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRadarPointChartItem5, CreateRadarLineChartItem5, CreateRadarAreaChartItem5})
        CreatePolarPointChartItem5.Caption = "Punto Polar"
        CreatePolarPointChartItem5.Description = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los á" & _
    "ngulos."
        CreatePolarPointChartItem5.Hint = "Mostrar puntos de uno o mas series en el mismo gráfico circular basándose en los á" & _
    "ngulos."
        CreatePolarLineChartItem5.Caption = "Línea Polar"
        CreatePolarLineChartItem5.Description = "Mostrar tendencias para varias series y comparar sus valores para los mismos punt" & _
    "os de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarLineChartItem5.Hint = "Mostrar tendencias para varias series y comparar sus valores para los mismos punt" & _
    "os de argumentos en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem5.Caption = "Área Polar"
        CreatePolarAreaChartItem5.Description = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        CreatePolarAreaChartItem5.Hint = "Mostrar series como zonas en un gráfico circular basándose en los ángulos."
        GalleryItemGroup19.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePolarPointChartItem5, CreatePolarLineChartItem5, CreatePolarAreaChartItem5})
        CreateRangeBarChartItem5.Caption = "Rango de Columnas"
        CreateRangeBarChartItem5.Description = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _
    "resenta un rango de datos para cada valor de argumento."
        CreateRangeBarChartItem5.Hint = "Mostrar columnas verticales en el eje  Y (el eje de los valores). Cada columna rep" & _
    "resenta un rango de datos para cada valor de argumento."
        CreateSideBySideRangeBarChartItem5.Caption = "Columnas Agrupadas por Rango"
        CreateSideBySideRangeBarChartItem5.Description = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada" & _
    " columna representa un rango de datos con dos valores cada uno."
        CreateSideBySideRangeBarChartItem5.Hint = "Mostrar columnas de actividad de series distintas agrupadas por sus argumentos. Cada" & _
    " columna representa un rango de datos con dos valores cada uno."
        CreateRangeAreaChartItem5.Caption = "Área de Rango"
        CreateRangeAreaChartItem5.Description = resources.GetString("CreateRangeAreaChartItem5.Description")
        CreateRangeAreaChartItem5.Hint = resources.GetString("CreateRangeAreaChartItem5.Hint")
        CreateRangeArea3DChartItem5.Caption = "Área de Rango en 3D"
        CreateRangeArea3DChartItem5.Description = resources.GetString("CreateRangeArea3DChartItem5.Description")
        CreateRangeArea3DChartItem5.Hint = resources.GetString("CreateRangeArea3DChartItem5.Hint")
        GalleryItemGroup20.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateRangeBarChartItem5, CreateSideBySideRangeBarChartItem5, CreateRangeAreaChartItem5, CreateRangeArea3DChartItem5})
        CreateGanttChartItem5.Caption = "Gantt"
        CreateGanttChartItem5.Description = "Trazar distintas actividades durante el mismo periodo."
        CreateGanttChartItem5.Hint = "Trazar distintas actividades durante el mismo periodo."
        CreateSideBySideGanttChartItem5.Caption = "Gantt Agrupado"
        CreateSideBySideGanttChartItem5.Description = resources.GetString("CreateSideBySideGanttChartItem5.Description")
        CreateSideBySideGanttChartItem5.Hint = resources.GetString("CreateSideBySideGanttChartItem5.Hint")
        GalleryItemGroup21.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateGanttChartItem5, CreateSideBySideGanttChartItem5})
        Me.CommandBarGalleryDropDown29.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup15, GalleryItemGroup16, GalleryItemGroup17, GalleryItemGroup18, GalleryItemGroup19, GalleryItemGroup20, GalleryItemGroup21})
        Me.CommandBarGalleryDropDown29.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown29.Gallery.RowCount = 7
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
