<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaCompra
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConsultaCompra))
        Me.btnRegistrosPorFecha = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNumero = New DevExpress.XtraEditors.TextEdit()
        Me.chkSoloAnulados = New DevExpress.XtraEditors.CheckEdit()
        Me.btnRegistrosDelDia = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRegistrosDelMes = New DevExpress.XtraEditors.SimpleButton()
        Me.dtpHasta = New DevExpress.XtraEditors.DateEdit()
        Me.btnRegistrosAnuales = New DevExpress.XtraEditors.SimpleButton()
        Me.dtpDesde = New DevExpress.XtraEditors.DateEdit()
        Me.GridOperacion = New DevExpress.XtraGrid.GridControl()
        Me.dgvOperacion = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.lblClasificacion2 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbxProveedor = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbxComprobante = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.btnOpciones = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.btnSucursalNull = New DevExpress.XtraEditors.SimpleButton()
        Me.GridDetalle = New DevExpress.XtraGrid.GridControl()
        Me.dgvDetalle = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.cbxSucursal = New DevExpress.XtraEditors.LookUpEdit()
        Me.chkIncluirAnulados = New DevExpress.XtraEditors.CheckEdit()
        Me.btnFiltroTipoComprobanteNull = New DevExpress.XtraEditors.SimpleButton()
        Me.cbxUsuario = New DevExpress.XtraEditors.LookUpEdit()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotal = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtCantidadOperacion = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalOperacion = New DevExpress.XtraEditors.TextEdit()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtTotalDetalle = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCantidadDetalle = New DevExpress.XtraEditors.TextEdit()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.btnUsuarioNull = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExportar = New DevExpress.XtraEditors.SimpleButton()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSoloAnulados.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridOperacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvOperacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.cbxProveedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxComprobante.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIncluirAnulados.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxUsuario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.txtCantidadOperacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalOperacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.txtTotalDetalle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantidadDetalle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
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
        Me.btnRegistrosPorFecha.Location = New System.Drawing.Point(0, 226)
        Me.btnRegistrosPorFecha.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnRegistrosPorFecha.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnRegistrosPorFecha.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRegistrosPorFecha.Name = "btnRegistrosPorFecha"
        Me.btnRegistrosPorFecha.Size = New System.Drawing.Size(216, 52)
        Me.btnRegistrosPorFecha.TabIndex = 5
        Me.btnRegistrosPorFecha.Text = "REGISTROS POR FECHA"
        '
        'txtNumero
        '
        Me.txtNumero.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtNumero.EditValue = "99999"
        Me.txtNumero.Location = New System.Drawing.Point(242, 16)
        Me.txtNumero.Margin = New System.Windows.Forms.Padding(5, 16, 5, 12)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.txtNumero.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.txtNumero.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.txtNumero.Properties.Appearance.Options.UseBackColor = True
        Me.txtNumero.Properties.Appearance.Options.UseFont = True
        Me.txtNumero.Properties.Appearance.Options.UseForeColor = True
        Me.txtNumero.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNumero.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtNumero.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNumero.Properties.AutoHeight = False
        Me.txtNumero.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNumero.Size = New System.Drawing.Size(253, 33)
        Me.txtNumero.TabIndex = 0
        '
        'chkSoloAnulados
        '
        Me.chkSoloAnulados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkSoloAnulados.Location = New System.Drawing.Point(108, 278)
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
        Me.chkSoloAnulados.Size = New System.Drawing.Size(108, 53)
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
        Me.btnRegistrosDelDia.Size = New System.Drawing.Size(216, 52)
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
        Me.btnRegistrosDelMes.Location = New System.Drawing.Point(0, 52)
        Me.btnRegistrosDelMes.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnRegistrosDelMes.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnRegistrosDelMes.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRegistrosDelMes.Name = "btnRegistrosDelMes"
        Me.btnRegistrosDelMes.Size = New System.Drawing.Size(216, 52)
        Me.btnRegistrosDelMes.TabIndex = 1
        Me.btnRegistrosDelMes.Text = "REGISTROS DEL MES"
        '
        'dtpHasta
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.dtpHasta, 2)
        Me.dtpHasta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtpHasta.EditValue = "01-01-2016"
        Me.dtpHasta.Location = New System.Drawing.Point(0, 191)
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
        Me.dtpHasta.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.TouchUI
        Me.dtpHasta.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpHasta.Size = New System.Drawing.Size(216, 18)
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
        Me.btnRegistrosAnuales.Location = New System.Drawing.Point(0, 104)
        Me.btnRegistrosAnuales.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnRegistrosAnuales.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnRegistrosAnuales.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRegistrosAnuales.Name = "btnRegistrosAnuales"
        Me.btnRegistrosAnuales.Size = New System.Drawing.Size(216, 52)
        Me.btnRegistrosAnuales.TabIndex = 2
        Me.btnRegistrosAnuales.Text = "REGISTROS DEL AÑO"
        '
        'dtpDesde
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.dtpDesde, 2)
        Me.dtpDesde.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtpDesde.EditValue = "01-01-2016"
        Me.dtpDesde.Location = New System.Drawing.Point(0, 156)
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
        Me.dtpDesde.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.TouchUI
        Me.dtpDesde.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.dtpDesde.Size = New System.Drawing.Size(216, 18)
        Me.dtpDesde.TabIndex = 3
        '
        'GridOperacion
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.GridOperacion, 2)
        Me.GridOperacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridOperacion.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridOperacion.Location = New System.Drawing.Point(0, 106)
        Me.GridOperacion.MainView = Me.dgvOperacion
        Me.GridOperacion.Margin = New System.Windows.Forms.Padding(0)
        Me.GridOperacion.Name = "GridOperacion"
        Me.GridOperacion.Size = New System.Drawing.Size(828, 274)
        Me.GridOperacion.TabIndex = 3
        Me.GridOperacion.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvOperacion})
        '
        'dgvOperacion
        '
        Me.dgvOperacion.Appearance.Empty.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgvOperacion.Appearance.Empty.Options.UseBackColor = True
        Me.dgvOperacion.Appearance.Row.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgvOperacion.Appearance.Row.Options.UseBackColor = True
        Me.dgvOperacion.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.dgvOperacion.GridControl = Me.GridOperacion
        Me.dgvOperacion.Name = "dgvOperacion"
        Me.dgvOperacion.OptionsView.ShowGroupPanel = False
        Me.dgvOperacion.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvOperacion.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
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
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel1, 3)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1044, 61)
        Me.Panel1.TabIndex = 43
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 237.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 263.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 198.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txtNumero, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cbxProveedor, 3, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1044, 61)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.Label2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Location = New System.Drawing.Point(507, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(188, 61)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "PROVEEDOR:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(8, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(226, 61)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "COMPROBANTE:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cbxProveedor
        '
        Me.cbxProveedor.Dock = System.Windows.Forms.DockStyle.Left
        Me.cbxProveedor.EditValue = ""
        Me.cbxProveedor.Location = New System.Drawing.Point(703, 16)
        Me.cbxProveedor.Margin = New System.Windows.Forms.Padding(5, 16, 5, 12)
        Me.cbxProveedor.Name = "cbxProveedor"
        Me.cbxProveedor.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.cbxProveedor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.cbxProveedor.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.cbxProveedor.Properties.Appearance.Options.UseBackColor = True
        Me.cbxProveedor.Properties.Appearance.Options.UseFont = True
        Me.cbxProveedor.Properties.Appearance.Options.UseForeColor = True
        Me.cbxProveedor.Properties.Appearance.Options.UseTextOptions = True
        Me.cbxProveedor.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbxProveedor.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.cbxProveedor.Properties.AutoHeight = False
        Me.cbxProveedor.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxProveedor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxProveedor.Properties.NullText = ""
        Me.cbxProveedor.Properties.PopupSizeable = False
        Me.cbxProveedor.Size = New System.Drawing.Size(336, 33)
        Me.cbxProveedor.TabIndex = 5
        '
        'cbxComprobante
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.cbxComprobante, 2)
        Me.cbxComprobante.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxComprobante.Location = New System.Drawing.Point(3, 147)
        Me.cbxComprobante.Margin = New System.Windows.Forms.Padding(3, 5, 1, 3)
        Me.cbxComprobante.Name = "cbxComprobante"
        Me.cbxComprobante.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cbxComprobante.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxComprobante.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxComprobante.Properties.Appearance.Options.UseBackColor = True
        Me.cbxComprobante.Properties.Appearance.Options.UseFont = True
        Me.cbxComprobante.Properties.Appearance.Options.UseForeColor = True
        Me.cbxComprobante.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxComprobante.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxComprobante.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.cbxComprobante.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbxComprobante.Properties.NullText = "---"
        Me.cbxComprobante.Size = New System.Drawing.Size(212, 20)
        Me.cbxComprobante.TabIndex = 4
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl5.Location = New System.Drawing.Point(32, 120)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl5.TabIndex = 67
        Me.LabelControl5.Text = "Tipo Comp:"
        '
        'btnOpciones
        '
        Me.btnOpciones.ButtonInterval = 30
        Me.btnOpciones.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("SALIR", CType(resources.GetObject("btnOpciones.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1)})
        Me.btnOpciones.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnOpciones.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnOpciones.Location = New System.Drawing.Point(143, 0)
        Me.btnOpciones.Margin = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.btnOpciones.Name = "btnOpciones"
        Me.btnOpciones.Size = New System.Drawing.Size(73, 60)
        Me.btnOpciones.TabIndex = 2
        Me.btnOpciones.Text = "WindowsUIButtonPanel1"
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
        Me.btnSucursalNull.Size = New System.Drawing.Size(29, 28)
        Me.btnSucursalNull.TabIndex = 50
        '
        'GridDetalle
        '
        Me.GridDetalle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.SetColumnSpan(Me.GridDetalle, 2)
        Me.GridDetalle.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridDetalle.Location = New System.Drawing.Point(0, 437)
        Me.GridDetalle.MainView = Me.dgvDetalle
        Me.GridDetalle.Margin = New System.Windows.Forms.Padding(0)
        Me.GridDetalle.Name = "GridDetalle"
        Me.GridDetalle.Size = New System.Drawing.Size(828, 283)
        Me.GridDetalle.TabIndex = 38
        Me.GridDetalle.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvDetalle})
        '
        'dgvDetalle
        '
        Me.dgvDetalle.Appearance.Empty.BackColor = System.Drawing.Color.WhiteSmoke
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
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.btnOpciones)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(828, 720)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(216, 60)
        Me.Panel8.TabIndex = 42
        '
        'cbxSucursal
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.cbxSucursal, 2)
        Me.cbxSucursal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxSucursal.Location = New System.Drawing.Point(3, 33)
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
        Me.cbxSucursal.Size = New System.Drawing.Size(212, 20)
        Me.cbxSucursal.TabIndex = 0
        '
        'chkIncluirAnulados
        '
        Me.chkIncluirAnulados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkIncluirAnulados.EditValue = True
        Me.chkIncluirAnulados.Location = New System.Drawing.Point(0, 278)
        Me.chkIncluirAnulados.Margin = New System.Windows.Forms.Padding(0)
        Me.chkIncluirAnulados.Name = "chkIncluirAnulados"
        Me.chkIncluirAnulados.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.chkIncluirAnulados.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkIncluirAnulados.Properties.Appearance.Options.UseFont = True
        Me.chkIncluirAnulados.Properties.Appearance.Options.UseForeColor = True
        Me.chkIncluirAnulados.Properties.AutoHeight = False
        Me.chkIncluirAnulados.Properties.Caption = "Incluir Anulados"
        Me.chkIncluirAnulados.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkIncluirAnulados.Size = New System.Drawing.Size(108, 53)
        Me.chkIncluirAnulados.TabIndex = 46
        '
        'btnFiltroTipoComprobanteNull
        '
        Me.btnFiltroTipoComprobanteNull.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnFiltroTipoComprobanteNull.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFiltroTipoComprobanteNull.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnFiltroTipoComprobanteNull.Appearance.Options.UseBackColor = True
        Me.btnFiltroTipoComprobanteNull.Appearance.Options.UseFont = True
        Me.btnFiltroTipoComprobanteNull.Appearance.Options.UseForeColor = True
        Me.btnFiltroTipoComprobanteNull.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnFiltroTipoComprobanteNull.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnFiltroTipoComprobanteNull.Image = CType(resources.GetObject("btnFiltroTipoComprobanteNull.Image"), System.Drawing.Image)
        Me.btnFiltroTipoComprobanteNull.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnFiltroTipoComprobanteNull.Location = New System.Drawing.Point(0, 113)
        Me.btnFiltroTipoComprobanteNull.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnFiltroTipoComprobanteNull.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnFiltroTipoComprobanteNull.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFiltroTipoComprobanteNull.Name = "btnFiltroTipoComprobanteNull"
        Me.btnFiltroTipoComprobanteNull.Size = New System.Drawing.Size(29, 29)
        Me.btnFiltroTipoComprobanteNull.TabIndex = 68
        '
        'cbxUsuario
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.cbxUsuario, 2)
        Me.cbxUsuario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUsuario.Location = New System.Drawing.Point(3, 89)
        Me.cbxUsuario.Margin = New System.Windows.Forms.Padding(3, 5, 1, 3)
        Me.cbxUsuario.Name = "cbxUsuario"
        Me.cbxUsuario.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cbxUsuario.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxUsuario.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxUsuario.Properties.Appearance.Options.UseBackColor = True
        Me.cbxUsuario.Properties.Appearance.Options.UseFont = True
        Me.cbxUsuario.Properties.Appearance.Options.UseForeColor = True
        Me.cbxUsuario.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxUsuario.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxUsuario.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.cbxUsuario.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbxUsuario.Properties.NullText = "---"
        Me.cbxUsuario.Size = New System.Drawing.Size(212, 20)
        Me.cbxUsuario.TabIndex = 3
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
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(828, 106)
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
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(216, 331)
        Me.TableLayoutPanel3.TabIndex = 44
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl11.Location = New System.Drawing.Point(637, 3)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(0, 3, 5, 0)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(60, 48)
        Me.LabelControl11.TabIndex = 35
        Me.LabelControl11.Text = "TOTAL:"
        '
        'lblTotal
        '
        Me.lblTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTotal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTotal.Location = New System.Drawing.Point(3, 3)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(94, 45)
        Me.lblTotal.TabIndex = 16
        Me.lblTotal.Text = "CANTIDAD:"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 5
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel6, 2)
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 121.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.lblTotal, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.LabelControl11, 3, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.txtCantidadOperacion, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.txtTotalOperacion, 4, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(3, 383)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(822, 51)
        Me.TableLayoutPanel6.TabIndex = 72
        '
        'txtCantidadOperacion
        '
        Me.txtCantidadOperacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCantidadOperacion.EditValue = "999.999.999"
        Me.txtCantidadOperacion.Location = New System.Drawing.Point(103, 10)
        Me.txtCantidadOperacion.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.txtCantidadOperacion.Name = "txtCantidadOperacion"
        Me.txtCantidadOperacion.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCantidadOperacion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtCantidadOperacion.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtCantidadOperacion.Properties.Appearance.Options.UseBackColor = True
        Me.txtCantidadOperacion.Properties.Appearance.Options.UseFont = True
        Me.txtCantidadOperacion.Properties.Appearance.Options.UseForeColor = True
        Me.txtCantidadOperacion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCantidadOperacion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtCantidadOperacion.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtCantidadOperacion.Properties.AutoHeight = False
        Me.txtCantidadOperacion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtCantidadOperacion.Size = New System.Drawing.Size(115, 38)
        Me.txtCantidadOperacion.TabIndex = 0
        '
        'txtTotalOperacion
        '
        Me.txtTotalOperacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTotalOperacion.EditValue = "999.999.999"
        Me.txtTotalOperacion.Location = New System.Drawing.Point(705, 10)
        Me.txtTotalOperacion.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.txtTotalOperacion.Name = "txtTotalOperacion"
        Me.txtTotalOperacion.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtTotalOperacion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalOperacion.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtTotalOperacion.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalOperacion.Properties.Appearance.Options.UseFont = True
        Me.txtTotalOperacion.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalOperacion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalOperacion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtTotalOperacion.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtTotalOperacion.Properties.AutoHeight = False
        Me.txtTotalOperacion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtTotalOperacion.Size = New System.Drawing.Size(114, 38)
        Me.txtTotalOperacion.TabIndex = 1
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.87035!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.12965!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel6, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel5, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel4, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.GridOperacion, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.GridDetalle, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel8, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 57.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 283.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1044, 780)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 5
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel5, 2)
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 99.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 115.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 119.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.txtTotalDetalle, 4, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelControl1, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelControl2, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.txtCantidadDetalle, 1, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 723)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(822, 54)
        Me.TableLayoutPanel5.TabIndex = 71
        '
        'txtTotalDetalle
        '
        Me.txtTotalDetalle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTotalDetalle.EditValue = "999.999.999"
        Me.txtTotalDetalle.Location = New System.Drawing.Point(706, 10)
        Me.txtTotalDetalle.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.txtTotalDetalle.Name = "txtTotalDetalle"
        Me.txtTotalDetalle.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtTotalDetalle.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalDetalle.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtTotalDetalle.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalDetalle.Properties.Appearance.Options.UseFont = True
        Me.txtTotalDetalle.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalDetalle.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalDetalle.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtTotalDetalle.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtTotalDetalle.Properties.AutoHeight = False
        Me.txtTotalDetalle.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtTotalDetalle.Size = New System.Drawing.Size(113, 41)
        Me.txtTotalDetalle.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(638, 3)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(0, 3, 5, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(60, 51)
        Me.LabelControl1.TabIndex = 37
        Me.LabelControl1.Text = "TOTAL:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.LabelControl2.Location = New System.Drawing.Point(5, 0)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(94, 54)
        Me.LabelControl2.TabIndex = 38
        Me.LabelControl2.Text = "CANTIDAD:"
        '
        'txtCantidadDetalle
        '
        Me.txtCantidadDetalle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCantidadDetalle.EditValue = "999.999.999"
        Me.txtCantidadDetalle.Location = New System.Drawing.Point(102, 10)
        Me.txtCantidadDetalle.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.txtCantidadDetalle.Name = "txtCantidadDetalle"
        Me.txtCantidadDetalle.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtCantidadDetalle.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtCantidadDetalle.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtCantidadDetalle.Properties.Appearance.Options.UseBackColor = True
        Me.txtCantidadDetalle.Properties.Appearance.Options.UseFont = True
        Me.txtCantidadDetalle.Properties.Appearance.Options.UseForeColor = True
        Me.txtCantidadDetalle.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCantidadDetalle.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtCantidadDetalle.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtCantidadDetalle.Properties.AutoHeight = False
        Me.txtCantidadDetalle.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtCantidadDetalle.Size = New System.Drawing.Size(109, 41)
        Me.txtCantidadDetalle.TabIndex = 36
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.lblClasificacion2, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.cbxComprobante, 0, 5)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelControl5, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.btnSucursalNull, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.cbxSucursal, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.btnFiltroTipoComprobanteNull, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.cbxUsuario, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelControl7, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.btnUsuarioNull, 0, 2)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(828, 437)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 7
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.04474!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.04474!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.04474!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.40233!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.3554!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.893993!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 39.92933!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(216, 283)
        Me.TableLayoutPanel4.TabIndex = 70
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl7.Location = New System.Drawing.Point(32, 63)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(48, 16)
        Me.LabelControl7.TabIndex = 64
        Me.LabelControl7.Text = "Usuario:"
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
        Me.btnUsuarioNull.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnUsuarioNull.Image = CType(resources.GetObject("btnUsuarioNull.Image"), System.Drawing.Image)
        Me.btnUsuarioNull.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnUsuarioNull.Location = New System.Drawing.Point(0, 56)
        Me.btnUsuarioNull.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUsuarioNull.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnUsuarioNull.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUsuarioNull.Name = "btnUsuarioNull"
        Me.btnUsuarioNull.Size = New System.Drawing.Size(29, 28)
        Me.btnUsuarioNull.TabIndex = 65
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.SimpleButton1)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnExportar)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 61)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(371, 45)
        Me.FlowLayoutPanel1.TabIndex = 75
        '
        'SimpleButton1
        '
        Me.SimpleButton1.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton1.Location = New System.Drawing.Point(3, 3)
        Me.SimpleButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.SimpleButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(163, 39)
        Me.SimpleButton1.TabIndex = 75
        Me.SimpleButton1.Text = "SELECCIONAR"
        '
        'btnExportar
        '
        Me.btnExportar.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnExportar.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnExportar.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnExportar.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnExportar.Appearance.Options.UseBackColor = True
        Me.btnExportar.Appearance.Options.UseFont = True
        Me.btnExportar.Appearance.Options.UseForeColor = True
        Me.btnExportar.Image = CType(resources.GetObject("btnExportar.Image"), System.Drawing.Image)
        Me.btnExportar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnExportar.Location = New System.Drawing.Point(172, 3)
        Me.btnExportar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnExportar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnExportar.Name = "btnExportar"
        Me.btnExportar.Size = New System.Drawing.Size(142, 39)
        Me.btnExportar.TabIndex = 74
        Me.btnExportar.Text = "EXPORTAR"
        '
        'frmConsultaCompra
        '
        Me.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1044, 780)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmConsultaCompra"
        Me.Text = "frmConsultaCompra"
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSoloAnulados.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridOperacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvOperacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.cbxProveedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxComprobante.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIncluirAnulados.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxUsuario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        CType(Me.txtCantidadOperacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalOperacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        CType(Me.txtTotalDetalle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantidadDetalle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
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
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCantidadOperacion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalOperacion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblClasificacion2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxComprobante As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSucursalNull As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbxSucursal As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnFiltroTipoComprobanteNull As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbxUsuario As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnUsuarioNull As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridOperacion As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvOperacion As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridDetalle As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvDetalle As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents btnOpciones As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtNumero As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbxProveedor As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents TableLayoutPanel5 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtTotalDetalle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCantidadDetalle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnExportar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
