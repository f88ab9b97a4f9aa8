<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHistoricoProductoPrecio
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHistoricoProductoPrecio))
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim LineSeriesView1 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim LineSeriesView2 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Dim LineSeriesView3 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.dgv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblRangoFecha = New DevExpress.XtraEditors.LabelControl()
        Me.txtDesde = New DevExpress.XtraEditors.DateEdit()
        Me.txtHasta = New DevExpress.XtraEditors.DateEdit()
        Me.btnActualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblPrecio = New DevExpress.XtraEditors.LabelControl()
        Me.txtPrecioMinimo = New DevExpress.XtraEditors.SpinEdit()
        Me.txtPrecioPromedio = New DevExpress.XtraEditors.SpinEdit()
        Me.txtPrecioMaximo = New DevExpress.XtraEditors.SpinEdit()
        Me.lblCostos = New DevExpress.XtraEditors.LabelControl()
        Me.lblRegistro = New DevExpress.XtraEditors.LabelControl()
        Me.txtRegistros = New DevExpress.XtraEditors.SpinEdit()
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl()
        Me.txtCostoMinimo = New DevExpress.XtraEditors.SpinEdit()
        Me.txtCostoPromedio = New DevExpress.XtraEditors.SpinEdit()
        Me.txtCostoMaximo = New DevExpress.XtraEditors.SpinEdit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.txtDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.txtPrecioMinimo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrecioPromedio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrecioMaximo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegistros.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCostoMinimo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCostoPromedio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCostoMaximo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblTitulo, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GridControl1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel2, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ChartControl1, 0, 4)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 257.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1119, 581)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 93)
        Me.GridControl1.MainView = Me.dgv
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1119, 194)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgv})
        '
        'dgv
        '
        Me.dgv.GridControl = Me.GridControl1
        Me.dgv.Name = "dgv"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.lblRangoFecha)
        Me.FlowLayoutPanel1.Controls.Add(Me.txtDesde)
        Me.FlowLayoutPanel1.Controls.Add(Me.txtHasta)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnActualizar)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 46)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1119, 47)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'lblRangoFecha
        '
        Me.lblRangoFecha.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRangoFecha.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblRangoFecha.Location = New System.Drawing.Point(20, 15)
        Me.lblRangoFecha.Margin = New System.Windows.Forms.Padding(20, 15, 0, 0)
        Me.lblRangoFecha.Name = "lblRangoFecha"
        Me.lblRangoFecha.Size = New System.Drawing.Size(135, 19)
        Me.lblRangoFecha.TabIndex = 0
        Me.lblRangoFecha.Text = "Rango de Fecha:"
        '
        'txtDesde
        '
        Me.txtDesde.EditValue = Nothing
        Me.txtDesde.Location = New System.Drawing.Point(158, 12)
        Me.txtDesde.Margin = New System.Windows.Forms.Padding(3, 12, 3, 3)
        Me.txtDesde.Name = "txtDesde"
        Me.txtDesde.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtDesde.Properties.Appearance.Options.UseFont = True
        Me.txtDesde.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtDesde.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDesde.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDesde.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.txtDesde.Properties.EditFormat.FormatString = "dd/MM/yyyy"
        Me.txtDesde.Properties.Mask.EditMask = ""
        Me.txtDesde.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtDesde.Properties.NullText = "[Vacío]"
        Me.txtDesde.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtDesde.Size = New System.Drawing.Size(172, 24)
        Me.txtDesde.TabIndex = 1
        '
        'txtHasta
        '
        Me.txtHasta.EditValue = Nothing
        Me.txtHasta.Location = New System.Drawing.Point(336, 12)
        Me.txtHasta.Margin = New System.Windows.Forms.Padding(3, 12, 3, 3)
        Me.txtHasta.Name = "txtHasta"
        Me.txtHasta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtHasta.Properties.Appearance.Options.UseFont = True
        Me.txtHasta.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtHasta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtHasta.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtHasta.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.txtHasta.Properties.EditFormat.FormatString = "dd/MM/yyyy"
        Me.txtHasta.Properties.Mask.EditMask = ""
        Me.txtHasta.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtHasta.Properties.NullText = "[Vacío]"
        Me.txtHasta.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtHasta.Size = New System.Drawing.Size(172, 24)
        Me.txtHasta.TabIndex = 2
        '
        'btnActualizar
        '
        Me.btnActualizar.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnActualizar.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnActualizar.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnActualizar.Appearance.Options.UseBackColor = True
        Me.btnActualizar.Appearance.Options.UseFont = True
        Me.btnActualizar.Appearance.Options.UseForeColor = True
        Me.btnActualizar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnActualizar.Image = CType(resources.GetObject("btnActualizar.Image"), System.Drawing.Image)
        Me.btnActualizar.Location = New System.Drawing.Point(511, 5)
        Me.btnActualizar.Margin = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.btnActualizar.Name = "btnActualizar"
        Me.btnActualizar.Size = New System.Drawing.Size(194, 36)
        Me.btnActualizar.TabIndex = 3
        Me.btnActualizar.Text = "ACTUALIZAR"
        '
        'lblTitulo
        '
        Me.lblTitulo.AutoSize = True
        Me.lblTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTitulo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitulo.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.lblTitulo.ForeColor = System.Drawing.Color.White
        Me.lblTitulo.Location = New System.Drawing.Point(0, 0)
        Me.lblTitulo.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(1119, 46)
        Me.lblTitulo.TabIndex = 0
        Me.lblTitulo.Text = "HISTORICO DE PRODUCTO - 00000001 - LATAS DE ATUN"
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.lblPrecio)
        Me.FlowLayoutPanel2.Controls.Add(Me.txtPrecioMinimo)
        Me.FlowLayoutPanel2.Controls.Add(Me.txtPrecioPromedio)
        Me.FlowLayoutPanel2.Controls.Add(Me.txtPrecioMaximo)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblCostos)
        Me.FlowLayoutPanel2.Controls.Add(Me.txtCostoMinimo)
        Me.FlowLayoutPanel2.Controls.Add(Me.txtCostoPromedio)
        Me.FlowLayoutPanel2.Controls.Add(Me.txtCostoMaximo)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblRegistro)
        Me.FlowLayoutPanel2.Controls.Add(Me.txtRegistros)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 287)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(1119, 37)
        Me.FlowLayoutPanel2.TabIndex = 4
        '
        'lblPrecio
        '
        Me.lblPrecio.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecio.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblPrecio.Location = New System.Drawing.Point(3, 10)
        Me.lblPrecio.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.lblPrecio.Name = "lblPrecio"
        Me.lblPrecio.Size = New System.Drawing.Size(65, 19)
        Me.lblPrecio.TabIndex = 0
        Me.lblPrecio.Text = "Precios:"
        '
        'txtPrecioMinimo
        '
        Me.txtPrecioMinimo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPrecioMinimo.Location = New System.Drawing.Point(71, 8)
        Me.txtPrecioMinimo.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.txtPrecioMinimo.Name = "txtPrecioMinimo"
        Me.txtPrecioMinimo.Properties.Appearance.BackColor = System.Drawing.Color.Linen
        Me.txtPrecioMinimo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecioMinimo.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtPrecioMinimo.Properties.Appearance.Options.UseBackColor = True
        Me.txtPrecioMinimo.Properties.Appearance.Options.UseFont = True
        Me.txtPrecioMinimo.Properties.Appearance.Options.UseForeColor = True
        Me.txtPrecioMinimo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPrecioMinimo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPrecioMinimo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtPrecioMinimo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtPrecioMinimo.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtPrecioMinimo.Size = New System.Drawing.Size(120, 24)
        Me.txtPrecioMinimo.TabIndex = 1
        Me.txtPrecioMinimo.ToolTip = "Precio Minimo"
        '
        'txtPrecioPromedio
        '
        Me.txtPrecioPromedio.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPrecioPromedio.Location = New System.Drawing.Point(191, 8)
        Me.txtPrecioPromedio.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.txtPrecioPromedio.Name = "txtPrecioPromedio"
        Me.txtPrecioPromedio.Properties.Appearance.BackColor = System.Drawing.Color.LightCyan
        Me.txtPrecioPromedio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecioPromedio.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtPrecioPromedio.Properties.Appearance.Options.UseBackColor = True
        Me.txtPrecioPromedio.Properties.Appearance.Options.UseFont = True
        Me.txtPrecioPromedio.Properties.Appearance.Options.UseForeColor = True
        Me.txtPrecioPromedio.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPrecioPromedio.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPrecioPromedio.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtPrecioPromedio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtPrecioPromedio.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtPrecioPromedio.Size = New System.Drawing.Size(120, 24)
        Me.txtPrecioPromedio.TabIndex = 2
        Me.txtPrecioPromedio.ToolTip = "Precio Promedio"
        '
        'txtPrecioMaximo
        '
        Me.txtPrecioMaximo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPrecioMaximo.Location = New System.Drawing.Point(311, 8)
        Me.txtPrecioMaximo.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.txtPrecioMaximo.Name = "txtPrecioMaximo"
        Me.txtPrecioMaximo.Properties.Appearance.BackColor = System.Drawing.Color.Honeydew
        Me.txtPrecioMaximo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecioMaximo.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtPrecioMaximo.Properties.Appearance.Options.UseBackColor = True
        Me.txtPrecioMaximo.Properties.Appearance.Options.UseFont = True
        Me.txtPrecioMaximo.Properties.Appearance.Options.UseForeColor = True
        Me.txtPrecioMaximo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPrecioMaximo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPrecioMaximo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtPrecioMaximo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtPrecioMaximo.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtPrecioMaximo.Size = New System.Drawing.Size(120, 24)
        Me.txtPrecioMaximo.TabIndex = 3
        Me.txtPrecioMaximo.ToolTip = "Precio Maximo"
        '
        'lblCostos
        '
        Me.lblCostos.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCostos.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblCostos.Location = New System.Drawing.Point(434, 10)
        Me.lblCostos.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.lblCostos.Name = "lblCostos"
        Me.lblCostos.Size = New System.Drawing.Size(60, 19)
        Me.lblCostos.TabIndex = 4
        Me.lblCostos.Text = "Costos:"
        '
        'lblRegistro
        '
        Me.lblRegistro.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistro.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblRegistro.Location = New System.Drawing.Point(860, 10)
        Me.lblRegistro.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.lblRegistro.Name = "lblRegistro"
        Me.lblRegistro.Size = New System.Drawing.Size(83, 19)
        Me.lblRegistro.TabIndex = 8
        Me.lblRegistro.Text = "Registros:"
        '
        'txtRegistros
        '
        Me.txtRegistros.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRegistros.Location = New System.Drawing.Point(946, 8)
        Me.txtRegistros.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.txtRegistros.Name = "txtRegistros"
        Me.txtRegistros.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtRegistros.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRegistros.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtRegistros.Properties.Appearance.Options.UseBackColor = True
        Me.txtRegistros.Properties.Appearance.Options.UseFont = True
        Me.txtRegistros.Properties.Appearance.Options.UseForeColor = True
        Me.txtRegistros.Properties.Appearance.Options.UseTextOptions = True
        Me.txtRegistros.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtRegistros.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtRegistros.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtRegistros.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtRegistros.Size = New System.Drawing.Size(89, 24)
        Me.txtRegistros.TabIndex = 9
        '
        'ChartControl1
        '
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        Me.ChartControl1.Diagram = XyDiagram1
        Me.ChartControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChartControl1.Location = New System.Drawing.Point(3, 327)
        Me.ChartControl1.Name = "ChartControl1"
        Series1.Name = "Series 1"
        Series1.View = LineSeriesView1
        Series2.Name = "Series 2"
        Series2.View = LineSeriesView2
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1, Series2}
        Me.ChartControl1.SeriesTemplate.View = LineSeriesView3
        Me.ChartControl1.Size = New System.Drawing.Size(1113, 251)
        Me.ChartControl1.TabIndex = 0
        '
        'txtCostoMinimo
        '
        Me.txtCostoMinimo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCostoMinimo.Location = New System.Drawing.Point(497, 8)
        Me.txtCostoMinimo.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.txtCostoMinimo.Name = "txtCostoMinimo"
        Me.txtCostoMinimo.Properties.Appearance.BackColor = System.Drawing.Color.Linen
        Me.txtCostoMinimo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostoMinimo.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtCostoMinimo.Properties.Appearance.Options.UseBackColor = True
        Me.txtCostoMinimo.Properties.Appearance.Options.UseFont = True
        Me.txtCostoMinimo.Properties.Appearance.Options.UseForeColor = True
        Me.txtCostoMinimo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCostoMinimo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCostoMinimo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtCostoMinimo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtCostoMinimo.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtCostoMinimo.Size = New System.Drawing.Size(120, 24)
        Me.txtCostoMinimo.TabIndex = 5
        Me.txtCostoMinimo.ToolTip = "Costo Minimo"
        '
        'txtCostoPromedio
        '
        Me.txtCostoPromedio.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCostoPromedio.Location = New System.Drawing.Point(617, 8)
        Me.txtCostoPromedio.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.txtCostoPromedio.Name = "txtCostoPromedio"
        Me.txtCostoPromedio.Properties.Appearance.BackColor = System.Drawing.Color.LightCyan
        Me.txtCostoPromedio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostoPromedio.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtCostoPromedio.Properties.Appearance.Options.UseBackColor = True
        Me.txtCostoPromedio.Properties.Appearance.Options.UseFont = True
        Me.txtCostoPromedio.Properties.Appearance.Options.UseForeColor = True
        Me.txtCostoPromedio.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCostoPromedio.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCostoPromedio.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtCostoPromedio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtCostoPromedio.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtCostoPromedio.Size = New System.Drawing.Size(120, 24)
        Me.txtCostoPromedio.TabIndex = 6
        Me.txtCostoPromedio.ToolTip = "Costo Promedio"
        '
        'txtCostoMaximo
        '
        Me.txtCostoMaximo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCostoMaximo.Location = New System.Drawing.Point(737, 8)
        Me.txtCostoMaximo.Margin = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.txtCostoMaximo.Name = "txtCostoMaximo"
        Me.txtCostoMaximo.Properties.Appearance.BackColor = System.Drawing.Color.Honeydew
        Me.txtCostoMaximo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostoMaximo.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtCostoMaximo.Properties.Appearance.Options.UseBackColor = True
        Me.txtCostoMaximo.Properties.Appearance.Options.UseFont = True
        Me.txtCostoMaximo.Properties.Appearance.Options.UseForeColor = True
        Me.txtCostoMaximo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCostoMaximo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCostoMaximo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtCostoMaximo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtCostoMaximo.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtCostoMaximo.Size = New System.Drawing.Size(120, 24)
        Me.txtCostoMaximo.TabIndex = 7
        Me.txtCostoMaximo.ToolTip = "Costo Maximo"
        '
        'frmHistoricoProductoPrecio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1119, 581)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frmHistoricoProductoPrecio"
        Me.Text = "frmHistoricoProductoPrecio"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        CType(Me.txtDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        CType(Me.txtPrecioMinimo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrecioPromedio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrecioMaximo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegistros.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCostoMinimo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCostoPromedio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCostoMaximo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblRangoFecha As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDesde As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtHasta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnActualizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblTitulo As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblPrecio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPrecioMinimo As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtPrecioPromedio As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtPrecioMaximo As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblCostos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRegistro As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRegistros As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ChartControl1 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents txtCostoMinimo As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtCostoPromedio As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtCostoMaximo As DevExpress.XtraEditors.SpinEdit
End Class
