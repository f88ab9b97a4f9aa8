<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReciboRegistrado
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReciboRegistrado))
        Me.btnRegistrosPorFecha = New DevExpress.XtraEditors.SimpleButton()
        Me.chkSoloAnulados = New DevExpress.XtraEditors.CheckEdit()
        Me.btnRegistrosDelDia = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRegistrosDelMes = New DevExpress.XtraEditors.SimpleButton()
        Me.dtpHasta = New DevExpress.XtraEditors.DateEdit()
        Me.btnRegistrosAnuales = New DevExpress.XtraEditors.SimpleButton()
        Me.dtpDesde = New DevExpress.XtraEditors.DateEdit()
        Me.GridOperacion = New DevExpress.XtraGrid.GridControl()
        Me.dgvRecibo = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtNumeroRecibo = New DevExpress.XtraEditors.SpinEdit()
        Me.btnAgregar = New DevExpress.XtraEditors.SimpleButton()
        Me.GridDetalle = New DevExpress.XtraGrid.GridControl()
        Me.dgvDetalle = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.chkIncluirAnulados = New DevExpress.XtraEditors.CheckEdit()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnAnular = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancelar = New DevExpress.XtraEditors.SimpleButton()
        Me.lblClasificacion2 = New DevExpress.XtraEditors.LabelControl()
        Me.btnSucursalNull = New DevExpress.XtraEditors.SimpleButton()
        Me.cbxSucursal = New DevExpress.XtraEditors.LookUpEdit()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.txtNumeroTicket = New DevExpress.XtraEditors.TextEdit()
        CType(Me.chkSoloAnulados.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridOperacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvRecibo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.txtNumeroRecibo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIncluirAnulados.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumeroTicket.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnRegistrosPorFecha
        '
        Me.btnRegistrosPorFecha.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRegistrosPorFecha.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRegistrosPorFecha.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnRegistrosPorFecha.Appearance.Options.UseBackColor = True
        Me.btnRegistrosPorFecha.Appearance.Options.UseFont = True
        Me.btnRegistrosPorFecha.Appearance.Options.UseForeColor = True
        Me.btnRegistrosPorFecha.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.TableLayoutPanel3.SetColumnSpan(Me.btnRegistrosPorFecha, 2)
        Me.btnRegistrosPorFecha.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRegistrosPorFecha.Location = New System.Drawing.Point(0, 154)
        Me.btnRegistrosPorFecha.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnRegistrosPorFecha.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnRegistrosPorFecha.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRegistrosPorFecha.Name = "btnRegistrosPorFecha"
        Me.btnRegistrosPorFecha.Size = New System.Drawing.Size(261, 28)
        Me.btnRegistrosPorFecha.TabIndex = 5
        Me.btnRegistrosPorFecha.Text = "REGISTROS POR FECHA"
        '
        'chkSoloAnulados
        '
        Me.chkSoloAnulados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkSoloAnulados.Location = New System.Drawing.Point(130, 182)
        Me.chkSoloAnulados.Margin = New System.Windows.Forms.Padding(0)
        Me.chkSoloAnulados.Name = "chkSoloAnulados"
        Me.chkSoloAnulados.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.chkSoloAnulados.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkSoloAnulados.Properties.Appearance.Options.UseFont = True
        Me.chkSoloAnulados.Properties.Appearance.Options.UseForeColor = True
        Me.chkSoloAnulados.Properties.Appearance.Options.UseTextOptions = True
        Me.chkSoloAnulados.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.chkSoloAnulados.Properties.AutoHeight = False
        Me.chkSoloAnulados.Properties.Caption = "Solo Anulados"
        Me.chkSoloAnulados.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkSoloAnulados.Size = New System.Drawing.Size(131, 54)
        Me.chkSoloAnulados.TabIndex = 45
        '
        'btnRegistrosDelDia
        '
        Me.btnRegistrosDelDia.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRegistrosDelDia.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnRegistrosDelDia.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnRegistrosDelDia.Appearance.Options.UseBackColor = True
        Me.btnRegistrosDelDia.Appearance.Options.UseFont = True
        Me.btnRegistrosDelDia.Appearance.Options.UseForeColor = True
        Me.btnRegistrosDelDia.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.TableLayoutPanel3.SetColumnSpan(Me.btnRegistrosDelDia, 2)
        Me.btnRegistrosDelDia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRegistrosDelDia.Location = New System.Drawing.Point(0, 0)
        Me.btnRegistrosDelDia.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnRegistrosDelDia.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnRegistrosDelDia.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRegistrosDelDia.Name = "btnRegistrosDelDia"
        Me.btnRegistrosDelDia.Size = New System.Drawing.Size(261, 28)
        Me.btnRegistrosDelDia.TabIndex = 0
        Me.btnRegistrosDelDia.Text = "REGISTROS DEL DIA"
        '
        'btnRegistrosDelMes
        '
        Me.btnRegistrosDelMes.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRegistrosDelMes.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnRegistrosDelMes.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnRegistrosDelMes.Appearance.Options.UseBackColor = True
        Me.btnRegistrosDelMes.Appearance.Options.UseFont = True
        Me.btnRegistrosDelMes.Appearance.Options.UseForeColor = True
        Me.btnRegistrosDelMes.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.TableLayoutPanel3.SetColumnSpan(Me.btnRegistrosDelMes, 2)
        Me.btnRegistrosDelMes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRegistrosDelMes.Location = New System.Drawing.Point(0, 28)
        Me.btnRegistrosDelMes.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnRegistrosDelMes.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnRegistrosDelMes.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRegistrosDelMes.Name = "btnRegistrosDelMes"
        Me.btnRegistrosDelMes.Size = New System.Drawing.Size(261, 28)
        Me.btnRegistrosDelMes.TabIndex = 1
        Me.btnRegistrosDelMes.Text = "REGISTROS DEL MES"
        '
        'dtpHasta
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.dtpHasta, 2)
        Me.dtpHasta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtpHasta.EditValue = "01-01-2016"
        Me.dtpHasta.Location = New System.Drawing.Point(0, 119)
        Me.dtpHasta.Margin = New System.Windows.Forms.Padding(0)
        Me.dtpHasta.Name = "dtpHasta"
        Me.dtpHasta.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dtpHasta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.dtpHasta.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.dtpHasta.Properties.Appearance.Options.UseBackColor = True
        Me.dtpHasta.Properties.Appearance.Options.UseFont = True
        Me.dtpHasta.Properties.Appearance.Options.UseForeColor = True
        Me.dtpHasta.Properties.Appearance.Options.UseTextOptions = True
        Me.dtpHasta.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.dtpHasta.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.dtpHasta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpHasta.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpHasta.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.dtpHasta.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpHasta.Size = New System.Drawing.Size(261, 18)
        Me.dtpHasta.TabIndex = 4
        '
        'btnRegistrosAnuales
        '
        Me.btnRegistrosAnuales.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRegistrosAnuales.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnRegistrosAnuales.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnRegistrosAnuales.Appearance.Options.UseBackColor = True
        Me.btnRegistrosAnuales.Appearance.Options.UseFont = True
        Me.btnRegistrosAnuales.Appearance.Options.UseForeColor = True
        Me.btnRegistrosAnuales.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.TableLayoutPanel3.SetColumnSpan(Me.btnRegistrosAnuales, 2)
        Me.btnRegistrosAnuales.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRegistrosAnuales.Location = New System.Drawing.Point(0, 56)
        Me.btnRegistrosAnuales.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnRegistrosAnuales.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnRegistrosAnuales.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRegistrosAnuales.Name = "btnRegistrosAnuales"
        Me.btnRegistrosAnuales.Size = New System.Drawing.Size(261, 28)
        Me.btnRegistrosAnuales.TabIndex = 2
        Me.btnRegistrosAnuales.Text = "REGISTROS DEL AÑO"
        '
        'dtpDesde
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.dtpDesde, 2)
        Me.dtpDesde.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtpDesde.EditValue = "01-01-2016"
        Me.dtpDesde.Location = New System.Drawing.Point(0, 84)
        Me.dtpDesde.Margin = New System.Windows.Forms.Padding(0)
        Me.dtpDesde.Name = "dtpDesde"
        Me.dtpDesde.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dtpDesde.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.dtpDesde.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.dtpDesde.Properties.Appearance.Options.UseBackColor = True
        Me.dtpDesde.Properties.Appearance.Options.UseFont = True
        Me.dtpDesde.Properties.Appearance.Options.UseForeColor = True
        Me.dtpDesde.Properties.Appearance.Options.UseTextOptions = True
        Me.dtpDesde.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.dtpDesde.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.dtpDesde.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpDesde.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpDesde.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.Vista
        Me.dtpDesde.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpDesde.Size = New System.Drawing.Size(261, 18)
        Me.dtpDesde.TabIndex = 3
        '
        'GridOperacion
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.GridOperacion, 2)
        Me.GridOperacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridOperacion.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridOperacion.Location = New System.Drawing.Point(0, 61)
        Me.GridOperacion.MainView = Me.dgvRecibo
        Me.GridOperacion.Margin = New System.Windows.Forms.Padding(0)
        Me.GridOperacion.Name = "GridOperacion"
        Me.GridOperacion.Size = New System.Drawing.Size(927, 202)
        Me.GridOperacion.TabIndex = 3
        Me.GridOperacion.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvRecibo})
        '
        'dgvRecibo
        '
        Me.dgvRecibo.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.dgvRecibo.Appearance.Empty.Options.UseBackColor = True
        Me.dgvRecibo.Appearance.Row.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgvRecibo.Appearance.Row.Options.UseBackColor = True
        Me.dgvRecibo.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.dgvRecibo.GridControl = Me.GridOperacion
        Me.dgvRecibo.Name = "dgvRecibo"
        Me.dgvRecibo.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvRecibo.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel1, 3)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1188, 61)
        Me.Panel1.TabIndex = 43
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 53.86666!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 46.13334!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 151.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 549.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 128.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txtNumeroRecibo, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1188, 61)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(187, 61)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "NRO RECIBO:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNumeroRecibo
        '
        Me.txtNumeroRecibo.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtNumeroRecibo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNumeroRecibo.Location = New System.Drawing.Point(198, 12)
        Me.txtNumeroRecibo.Margin = New System.Windows.Forms.Padding(5, 12, 5, 12)
        Me.txtNumeroRecibo.Name = "txtNumeroRecibo"
        Me.txtNumeroRecibo.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.txtNumeroRecibo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumeroRecibo.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.txtNumeroRecibo.Properties.Appearance.Options.UseBackColor = True
        Me.txtNumeroRecibo.Properties.Appearance.Options.UseFont = True
        Me.txtNumeroRecibo.Properties.Appearance.Options.UseForeColor = True
        Me.txtNumeroRecibo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNumeroRecibo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNumeroRecibo.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNumeroRecibo.Properties.AutoHeight = False
        Me.txtNumeroRecibo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNumeroRecibo.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtNumeroRecibo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtNumeroRecibo.Size = New System.Drawing.Size(156, 37)
        Me.txtNumeroRecibo.TabIndex = 3
        '
        'btnAgregar
        '
        Me.btnAgregar.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.btnAgregar.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnAgregar.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnAgregar.Appearance.Options.UseBackColor = True
        Me.btnAgregar.Appearance.Options.UseFont = True
        Me.btnAgregar.Appearance.Options.UseForeColor = True
        Me.btnAgregar.Appearance.Options.UseTextOptions = True
        Me.btnAgregar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnAgregar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.TableLayoutPanel4.SetColumnSpan(Me.btnAgregar, 2)
        Me.btnAgregar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAgregar.Image = CType(resources.GetObject("btnAgregar.Image"), System.Drawing.Image)
        Me.btnAgregar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnAgregar.Location = New System.Drawing.Point(0, 50)
        Me.btnAgregar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAgregar.Name = "btnAgregar"
        Me.btnAgregar.Size = New System.Drawing.Size(261, 55)
        Me.btnAgregar.TabIndex = 4
        Me.btnAgregar.Text = "NUEVO"
        '
        'GridDetalle
        '
        Me.GridDetalle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.GridDetalle, 2)
        Me.GridDetalle.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridDetalle.Location = New System.Drawing.Point(0, 297)
        Me.GridDetalle.MainView = Me.dgvDetalle
        Me.GridDetalle.Margin = New System.Windows.Forms.Padding(0)
        Me.GridDetalle.Name = "GridDetalle"
        Me.GridDetalle.Size = New System.Drawing.Size(927, 330)
        Me.GridDetalle.TabIndex = 38
        Me.GridDetalle.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvDetalle})
        '
        'dgvDetalle
        '
        Me.dgvDetalle.Appearance.Empty.BackColor = System.Drawing.Color.White
        Me.dgvDetalle.Appearance.Empty.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.dgvDetalle.Appearance.Empty.Options.UseBackColor = True
        Me.dgvDetalle.Appearance.Empty.Options.UseFont = True
        Me.dgvDetalle.Appearance.Row.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgvDetalle.Appearance.Row.Options.UseBackColor = True
        Me.dgvDetalle.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.dgvDetalle.GridControl = Me.GridDetalle
        Me.dgvDetalle.Name = "dgvDetalle"
        Me.dgvDetalle.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvDetalle.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'chkIncluirAnulados
        '
        Me.chkIncluirAnulados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkIncluirAnulados.EditValue = True
        Me.chkIncluirAnulados.Location = New System.Drawing.Point(0, 182)
        Me.chkIncluirAnulados.Margin = New System.Windows.Forms.Padding(0)
        Me.chkIncluirAnulados.Name = "chkIncluirAnulados"
        Me.chkIncluirAnulados.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.chkIncluirAnulados.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkIncluirAnulados.Properties.Appearance.Options.UseFont = True
        Me.chkIncluirAnulados.Properties.Appearance.Options.UseForeColor = True
        Me.chkIncluirAnulados.Properties.AutoHeight = False
        Me.chkIncluirAnulados.Properties.Caption = "Incluir Anulados"
        Me.chkIncluirAnulados.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkIncluirAnulados.Size = New System.Drawing.Size(130, 54)
        Me.chkIncluirAnulados.TabIndex = 46
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.chkIncluirAnulados, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.btnRegistrosPorFecha, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.chkSoloAnulados, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.btnRegistrosDelDia, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnRegistrosDelMes, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.dtpHasta, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.btnRegistrosAnuales, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.dtpDesde, 0, 3)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(927, 61)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 7
        Me.TableLayoutPanel1.SetRowSpan(Me.TableLayoutPanel3, 2)
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 51.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(261, 236)
        Me.TableLayoutPanel3.TabIndex = 44
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.87035!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.12965!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 260.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel4, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GridOperacion, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GridDetalle, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 330.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 13.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1188, 640)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.btnAnular, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.btnCancelar, 0, 6)
        Me.TableLayoutPanel4.Controls.Add(Me.lblClasificacion2, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.btnSucursalNull, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.cbxSucursal, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.btnAgregar, 0, 2)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(927, 297)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 7
        Me.TableLayoutPanel1.SetRowSpan(Me.TableLayoutPanel4, 2)
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(261, 343)
        Me.TableLayoutPanel4.TabIndex = 70
        '
        'btnAnular
        '
        Me.btnAnular.Appearance.BackColor = System.Drawing.Color.Ivory
        Me.btnAnular.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnAnular.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnAnular.Appearance.Options.UseBackColor = True
        Me.btnAnular.Appearance.Options.UseFont = True
        Me.btnAnular.Appearance.Options.UseForeColor = True
        Me.btnAnular.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.TableLayoutPanel4.SetColumnSpan(Me.btnAnular, 2)
        Me.btnAnular.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAnular.Image = CType(resources.GetObject("btnAnular.Image"), System.Drawing.Image)
        Me.btnAnular.Location = New System.Drawing.Point(0, 105)
        Me.btnAnular.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAnular.Name = "btnAnular"
        Me.btnAnular.Size = New System.Drawing.Size(261, 55)
        Me.btnAnular.TabIndex = 53
        Me.btnAnular.Text = "ANULAR"
        '
        'btnCancelar
        '
        Me.btnCancelar.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnCancelar.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.btnCancelar.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnCancelar.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnCancelar.Appearance.Options.UseBackColor = True
        Me.btnCancelar.Appearance.Options.UseFont = True
        Me.btnCancelar.Appearance.Options.UseForeColor = True
        Me.btnCancelar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.TableLayoutPanel4.SetColumnSpan(Me.btnCancelar, 2)
        Me.btnCancelar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancelar.Image = CType(resources.GetObject("btnCancelar.Image"), System.Drawing.Image)
        Me.btnCancelar.Location = New System.Drawing.Point(0, 288)
        Me.btnCancelar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(261, 55)
        Me.btnCancelar.TabIndex = 52
        Me.btnCancelar.Text = "CANCELAR"
        '
        'lblClasificacion2
        '
        Me.lblClasificacion2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClasificacion2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblClasificacion2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblClasificacion2.Location = New System.Drawing.Point(32, 7)
        Me.lblClasificacion2.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.lblClasificacion2.Name = "lblClasificacion2"
        Me.lblClasificacion2.Size = New System.Drawing.Size(54, 16)
        Me.lblClasificacion2.TabIndex = 49
        Me.lblClasificacion2.Text = "Sucursal:"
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
        Me.btnSucursalNull.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSucursalNull.Image = CType(resources.GetObject("btnSucursalNull.Image"), System.Drawing.Image)
        Me.btnSucursalNull.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnSucursalNull.Location = New System.Drawing.Point(0, 0)
        Me.btnSucursalNull.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSucursalNull.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSucursalNull.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSucursalNull.Name = "btnSucursalNull"
        Me.btnSucursalNull.Size = New System.Drawing.Size(29, 25)
        Me.btnSucursalNull.TabIndex = 50
        '
        'cbxSucursal
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.cbxSucursal, 2)
        Me.cbxSucursal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxSucursal.Location = New System.Drawing.Point(3, 30)
        Me.cbxSucursal.Margin = New System.Windows.Forms.Padding(3, 5, 1, 3)
        Me.cbxSucursal.Name = "cbxSucursal"
        Me.cbxSucursal.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cbxSucursal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxSucursal.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxSucursal.Properties.Appearance.Options.UseBackColor = True
        Me.cbxSucursal.Properties.Appearance.Options.UseFont = True
        Me.cbxSucursal.Properties.Appearance.Options.UseForeColor = True
        Me.cbxSucursal.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxSucursal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxSucursal.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.cbxSucursal.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbxSucursal.Properties.NullText = "---"
        Me.cbxSucursal.Size = New System.Drawing.Size(257, 20)
        Me.cbxSucursal.TabIndex = 0
        '
        'txtNumeroTicket
        '
        Me.txtNumeroTicket.AllowDrop = True
        Me.txtNumeroTicket.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtNumeroTicket.EditValue = "99999"
        Me.txtNumeroTicket.Location = New System.Drawing.Point(203, 12)
        Me.txtNumeroTicket.Margin = New System.Windows.Forms.Padding(5, 12, 5, 12)
        Me.txtNumeroTicket.Name = "txtNumeroTicket"
        Me.txtNumeroTicket.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.txtNumeroTicket.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumeroTicket.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.txtNumeroTicket.Properties.Appearance.Options.UseBackColor = True
        Me.txtNumeroTicket.Properties.Appearance.Options.UseFont = True
        Me.txtNumeroTicket.Properties.Appearance.Options.UseForeColor = True
        Me.txtNumeroTicket.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNumeroTicket.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNumeroTicket.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNumeroTicket.Properties.AutoHeight = False
        Me.txtNumeroTicket.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNumeroTicket.Size = New System.Drawing.Size(154, 37)
        Me.txtNumeroTicket.TabIndex = 3
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Appearance.Options.UseBackColor = True
        '
        'frmReciboRegistrado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1188, 640)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmReciboRegistrado"
        Me.Text = "frmReciboRegistrado"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.chkSoloAnulados.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridOperacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvRecibo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.txtNumeroRecibo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIncluirAnulados.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumeroTicket.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnRegistrosPorFecha As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents chkIncluirAnulados As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSoloAnulados As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnRegistrosDelDia As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRegistrosDelMes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dtpHasta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnRegistrosAnuales As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dtpDesde As DevExpress.XtraEditors.DateEdit
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GridOperacion As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvRecibo As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridDetalle As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvDetalle As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblClasificacion2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSucursalNull As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbxSucursal As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtNumeroTicket As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnAgregar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAnular As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancelar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtNumeroRecibo As DevExpress.XtraEditors.SpinEdit
End Class
