Partial Class ocxReporteFormaPago
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxReporteFormaPago))
        Dim CommandBarGalleryItemGroup4 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea
        Dim CreateAreaChartItem8 As DevExpress.XtraCharts.UI.CreateAreaChartItem = New DevExpress.XtraCharts.UI.CreateAreaChartItem
        Dim CreateFullStackedAreaChartItem8 As DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedAreaChartItem
        Dim CreateFullStackedSplineAreaChartItem8 As DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineAreaChartItem
        Dim CreateSplineAreaChartItem8 As DevExpress.XtraCharts.UI.CreateSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateSplineAreaChartItem
        Dim CreateStackedAreaChartItem8 As DevExpress.XtraCharts.UI.CreateStackedAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedAreaChartItem
        Dim CreateStackedSplineAreaChartItem8 As DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineAreaChartItem
        Dim CreateStepAreaChartItem8 As DevExpress.XtraCharts.UI.CreateStepAreaChartItem = New DevExpress.XtraCharts.UI.CreateStepAreaChartItem
        Dim CommandBarGalleryItemGroup5 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea
        Dim CreateArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateArea3DChartItem = New DevExpress.XtraCharts.UI.CreateArea3DChartItem
        Dim CreateFullStackedArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedArea3DChartItem
        Dim CreateFullStackedSplineArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateFullStackedSplineArea3DChartItem
        Dim CreateSplineArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateSplineArea3DChartItem
        Dim CreateStackedArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedArea3DChartItem
        Dim CreateStackedSplineArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStackedSplineArea3DChartItem
        Dim CreateStepArea3DChartItem8 As DevExpress.XtraCharts.UI.CreateStepArea3DChartItem = New DevExpress.XtraCharts.UI.CreateStepArea3DChartItem
        Dim CommandBarGalleryItemGroup6 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie
        Dim CreatePieChartItem8 As DevExpress.XtraCharts.UI.CreatePieChartItem = New DevExpress.XtraCharts.UI.CreatePieChartItem
        Dim CreateDoughnutChartItem8 As DevExpress.XtraCharts.UI.CreateDoughnutChartItem = New DevExpress.XtraCharts.UI.CreateDoughnutChartItem
        Dim CommandBarGalleryItemGroup7 As DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie = New DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie
        Dim CreatePie3DChartItem8 As DevExpress.XtraCharts.UI.CreatePie3DChartItem = New DevExpress.XtraCharts.UI.CreatePie3DChartItem
        Dim CreateDoughnut3DChartItem8 As DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem = New DevExpress.XtraCharts.UI.CreateDoughnut3DChartItem
        '
        'btnHoy
        '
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
        'cbxTerminal
        '
        Me.cbxTerminal.Location = New System.Drawing.Point(65, 5)
        Me.cbxTerminal.Margin = New System.Windows.Forms.Padding(3, 5, 1, 3)
        Me.cbxTerminal.Name = "cbxTerminal"
        Me.cbxTerminal.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.cbxTerminal.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cbxTerminal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxTerminal.Properties.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.cbxTerminal.Properties.Appearance.Options.UseBackColor = True
        Me.cbxTerminal.Properties.Appearance.Options.UseFont = True
        Me.cbxTerminal.Properties.Appearance.Options.UseForeColor = True
        Me.cbxTerminal.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxTerminal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxTerminal.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.cbxTerminal.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbxTerminal.Properties.NullText = "---"
        Me.cbxTerminal.Size = New System.Drawing.Size(153, 20)
        Me.cbxTerminal.TabIndex = 1
        '
        'rdbGeneral
        '
        Me.rdbGeneral.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbGeneral.Checked = True
        Me.rdbGeneral.FlatAppearance.BorderSize = 0
        Me.rdbGeneral.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbGeneral.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbGeneral.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbGeneral.Location = New System.Drawing.Point(109, 3)
        Me.rdbGeneral.Name = "rdbGeneral"
        Me.rdbGeneral.Size = New System.Drawing.Size(84, 27)
        Me.rdbGeneral.TabIndex = 1
        Me.rdbGeneral.TabStop = True
        Me.rdbGeneral.Text = "General"
        Me.rdbGeneral.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbGeneral.UseVisualStyleBackColor = True
        '
        'CommandBarGalleryDropDown28
        '
        Me.CommandBarGalleryDropDown28.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown28.Gallery.ColumnCount = 4
        CreateAreaChartItem8.Caption = "Área"
        CreateAreaChartItem8.Description = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las diferencias en" & _
            "tre distintos conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateAreaChartItem8.Hint = "Insertar un gráfico de área." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Los gráficos de área resaltan las diferencias en" & _
            "tre distintos conjuntos de datos durante un periodo de tiempo." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem8.Caption = "Área Apliada 100%"
        CreateFullStackedAreaChartItem8.Description = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de" & _
            " categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia e" & _
            "n proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedAreaChartItem8.Hint = "Muestra la tendencia del porcentaje cada valor contribuye a través del tiempo o de" & _
            " categorías ordenadas." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar la tendencia e" & _
            "n proporción a cada serie." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateFullStackedSplineAreaChartItem8.Caption = "Área de Contorno Apilado 100%"
        CreateFullStackedSplineAreaChartItem8.Description = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        CreateFullStackedSplineAreaChartItem8.Hint = "Comportamiento similar a un gráfico de Área Apilada 100%, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        CreateSplineAreaChartItem8.Caption = "Contorno Área"
        CreateSplineAreaChartItem8.Description = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cad" & _
            "a punto en una serie ."
        CreateSplineAreaChartItem8.Hint = "Comportamiento similar a un gráfico de Área , pero traza una línea a través de cad" & _
            "a punto en una serie ."
        CreateStackedAreaChartItem8.Caption = "Área de Contorno"
        CreateStackedAreaChartItem8.Description = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las c" & _
            "ategorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en lo" & _
            "s totales a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedAreaChartItem8.Hint = "Mostrar la tendencia de la contribución de cada valor a travñes del tiempo y las c" & _
            "ategorías." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se emplea para resaltar las tendencias en lo" & _
            "s totales a través de las series para una categoría." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "
        CreateStackedSplineAreaChartItem8.Caption = "Área de Contorno Apilado"
        CreateStackedSplineAreaChartItem8.Description = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través d" & _
            "e cada punto en una serie ."
        CreateStackedSplineAreaChartItem8.Hint = "Comportamiento similar a un gráfico de Área Apilada, pero traza una línea a través d" & _
            "e cada punto en una serie ."
        CreateStepAreaChartItem8.Caption = "Área de Escalón"
        CreateStepAreaChartItem8.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la " & _
            "misma serie"
        CreateStepAreaChartItem8.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos de la " & _
            "misma serie"
        CommandBarGalleryItemGroup4.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateAreaChartItem8, CreateFullStackedAreaChartItem8, CreateFullStackedSplineAreaChartItem8, CreateSplineAreaChartItem8, CreateStackedAreaChartItem8, CreateStackedSplineAreaChartItem8, CreateStepAreaChartItem8})
        CreateArea3DChartItem8.Caption = "Área 3D"
        CreateArea3DChartItem8.Description = resources.GetString("CreateArea3DChartItem8.Description")
        CreateArea3DChartItem8.Hint = resources.GetString("CreateArea3DChartItem8.Hint")
        CreateFullStackedArea3DChartItem8.Caption = "Área Apliada3D 100%"
        CreateFullStackedArea3DChartItem8.Description = resources.GetString("CreateFullStackedArea3DChartItem8.Description")
        CreateFullStackedArea3DChartItem8.Hint = resources.GetString("CreateFullStackedArea3DChartItem8.Hint")
        CreateFullStackedSplineArea3DChartItem8.Caption = "Área de Contorno Apilado 3D 100%"
        CreateFullStackedSplineArea3DChartItem8.Description = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lín" & _
            "ea a través de cada punto de los datos."
        CreateFullStackedSplineArea3DChartItem8.Hint = "Comportamiento similar a un gráfico de Área Apilada 100% en 3D, pero traza una lín" & _
            "ea a través de cada punto de los datos."
        CreateSplineArea3DChartItem8.Caption = "Área de Contorno en 3D"
        CreateSplineArea3DChartItem8.Description = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los punt" & _
            "os de cada serie."
        CreateSplineArea3DChartItem8.Hint = "Comportamiento similar a un gráfico de Área 3D, pero tramando una curva con los punt" & _
            "os de cada serie."
        CreateStackedArea3DChartItem8.Caption = "Área Apilada en 3D"
        CreateStackedArea3DChartItem8.Description = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos" & _
            " se agrega con los valores de datos subyacentes."
        CreateStackedArea3DChartItem8.Hint = "Muestra una serie de áreas en un gráfico, para que cada valor de cada punto de datos" & _
            " se agrega con los valores de datos subyacentes."
        CreateStackedSplineArea3DChartItem8.Caption = "Área de Contorno Apilado en 3D"
        CreateStackedSplineArea3DChartItem8.Description = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        CreateStackedSplineArea3DChartItem8.Hint = "Comportamiento similar a un gráfico de Área Apilada en 3D, pero traza una línea a tr" & _
            "avés de cada punto en una serie ."
        CreateStepArea3DChartItem8.Caption = "Área de Escalones en 3D"
        CreateStepArea3DChartItem8.Description = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
            "sma serie"
        CreateStepArea3DChartItem8.Hint = "Muestra hasta que punto los valores cambian en relación a distintos puntos en la mi" & _
            "sma serie"
        CommandBarGalleryItemGroup5.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreateArea3DChartItem8, CreateFullStackedArea3DChartItem8, CreateFullStackedSplineArea3DChartItem8, CreateSplineArea3DChartItem8, CreateStackedArea3DChartItem8, CreateStackedSplineArea3DChartItem8, CreateStepArea3DChartItem8})
        Me.CommandBarGalleryDropDown28.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {CommandBarGalleryItemGroup4, CommandBarGalleryItemGroup5})
        Me.CommandBarGalleryDropDown28.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown28.Gallery.RowCount = 4
        Me.CommandBarGalleryDropDown28.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown28.Manager = Nothing
        Me.CommandBarGalleryDropDown28.Name = "CommandBarGalleryDropDown28"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.FlowLayoutPanel2, 2)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblTerminal)
        Me.FlowLayoutPanel2.Controls.Add(Me.cbxTerminal)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnTerminalNull)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblUsuario)
        Me.FlowLayoutPanel2.Controls.Add(Me.cbxUsuario)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnUsuarioNull)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 63)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(978, 29)
        Me.FlowLayoutPanel2.TabIndex = 3
        '
        'lblTerminal
        '
        Me.lblTerminal.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTerminal.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.lblTerminal.Location = New System.Drawing.Point(3, 7)
        Me.lblTerminal.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.lblTerminal.Name = "lblTerminal"
        Me.lblTerminal.Size = New System.Drawing.Size(56, 16)
        Me.lblTerminal.TabIndex = 0
        Me.lblTerminal.Text = "Terminal:"
        '
        'lblUsuario
        '
        Me.lblUsuario.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsuario.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.lblUsuario.Location = New System.Drawing.Point(248, 7)
        Me.lblUsuario.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.Size = New System.Drawing.Size(48, 16)
        Me.lblUsuario.TabIndex = 3
        Me.lblUsuario.Text = "Usuario:"
        '
        'cbxUsuario
        '
        Me.cbxUsuario.Location = New System.Drawing.Point(302, 5)
        Me.cbxUsuario.Margin = New System.Windows.Forms.Padding(3, 5, 1, 3)
        Me.cbxUsuario.Name = "cbxUsuario"
        Me.cbxUsuario.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.cbxUsuario.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cbxUsuario.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxUsuario.Properties.Appearance.ForeColor = System.Drawing.Color.Silver
        Me.cbxUsuario.Properties.Appearance.Options.UseBackColor = True
        Me.cbxUsuario.Properties.Appearance.Options.UseFont = True
        Me.cbxUsuario.Properties.Appearance.Options.UseForeColor = True
        Me.cbxUsuario.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxUsuario.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxUsuario.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.cbxUsuario.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbxUsuario.Properties.NullText = "---"
        Me.cbxUsuario.Size = New System.Drawing.Size(153, 20)
        Me.cbxUsuario.TabIndex = 4
        '
        'btnUsuarioNull
        '
        Me.btnUsuarioNull.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnUsuarioNull.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUsuarioNull.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnUsuarioNull.Appearance.Options.UseBackColor = True
        Me.btnUsuarioNull.Appearance.Options.UseFont = True
        Me.btnUsuarioNull.Appearance.Options.UseForeColor = True
        Me.btnUsuarioNull.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnUsuarioNull.Image = CType(resources.GetObject("btnUsuarioNull.Image"), System.Drawing.Image)
        Me.btnUsuarioNull.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnUsuarioNull.Location = New System.Drawing.Point(456, 6)
        Me.btnUsuarioNull.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUsuarioNull.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnUsuarioNull.Margin = New System.Windows.Forms.Padding(0, 6, 3, 3)
        Me.btnUsuarioNull.Name = "btnUsuarioNull"
        Me.btnUsuarioNull.Size = New System.Drawing.Size(23, 18)
        Me.btnUsuarioNull.TabIndex = 5
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.BackColor = System.Drawing.Color.DimGray
        Me.FlowLayoutPanel4.Controls.Add(Me.LabelControl2)
        Me.FlowLayoutPanel4.Controls.Add(Me.rdbGeneral)
        Me.FlowLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(902, 33)
        Me.FlowLayoutPanel4.TabIndex = 0
        '
        'CommandBarGalleryDropDown8
        '
        Me.CommandBarGalleryDropDown8.Manager = Nothing
        Me.CommandBarGalleryDropDown8.Name = "CommandBarGalleryDropDown8"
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
        Me.btnActualizar.Location = New System.Drawing.Point(902, 0)
        Me.btnActualizar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnActualizar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnActualizar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnActualizar.Name = "btnActualizar"
        Me.TableLayoutPanel1.SetRowSpan(Me.btnActualizar, 2)
        Me.btnActualizar.Size = New System.Drawing.Size(76, 63)
        Me.btnActualizar.TabIndex = 2
        Me.btnActualizar.ToolTip = "Actualizar"
        '
        'CommandBarGalleryDropDown11
        '
        Me.CommandBarGalleryDropDown11.Gallery.AllowFilter = False
        Me.CommandBarGalleryDropDown11.Gallery.ColumnCount = 2
        CreatePieChartItem8.Caption = "Tarta"
        CreatePieChartItem8.Description = resources.GetString("CreatePieChartItem8.Description")
        CreatePieChartItem8.Hint = resources.GetString("CreatePieChartItem8.Hint")
        CreateDoughnutChartItem8.Caption = "Donut"
        CreateDoughnutChartItem8.Description = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pe" & _
            "ro permite múltiples series."
        CreateDoughnutChartItem8.Hint = "Muestra la contribución de cada valor sobre el total como el gráfico de tarta, pe" & _
            "ro permite múltiples series."
        CommandBarGalleryItemGroup6.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePieChartItem8, CreateDoughnutChartItem8})
        CreatePie3DChartItem8.Caption = "Tarta en 3D"
        CreatePie3DChartItem8.Description = "Mostrar la contribución de cada punto sobre un total."
        CreatePie3DChartItem8.Hint = "Mostrar la contribución de cada punto sobre un total."
        CreateDoughnut3DChartItem8.Caption = "Donut en 3D"
        CreateDoughnut3DChartItem8.Description = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el format" & _
            "o de tarta, pero con un agujero en medio."
        CreateDoughnut3DChartItem8.Hint = "Comparar el porcentaje de los valores de la misma categoría y mostrar con el format" & _
            "o de tarta, pero con un agujero en medio."
        CommandBarGalleryItemGroup7.Items.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItem() {CreatePie3DChartItem8, CreateDoughnut3DChartItem8})
        Me.CommandBarGalleryDropDown11.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {CommandBarGalleryItemGroup6, CommandBarGalleryItemGroup7})
        Me.CommandBarGalleryDropDown11.Gallery.ImageSize = New System.Drawing.Size(32, 32)
        Me.CommandBarGalleryDropDown11.Gallery.RowCount = 2
        Me.CommandBarGalleryDropDown11.Gallery.ShowScrollBar = DevExpress.XtraBars.Ribbon.Gallery.ShowScrollBar.Auto
        Me.CommandBarGalleryDropDown11.Manager = Nothing
        Me.CommandBarGalleryDropDown11.Name = "CommandBarGalleryDropDown11"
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(978, 455)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'ocxReporteFormaPago
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ocxReporteFormaPago"
        Me.Size = New System.Drawing.Size(978, 455)
        CType(Me.CommandBarGalleryDropDown30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.txtDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxTerminal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        CType(Me.cbxUsuario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel4.ResumeLayout(False)
        CType(Me.CommandBarGalleryDropDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandBarGalleryDropDown11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
