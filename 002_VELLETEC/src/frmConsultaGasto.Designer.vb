<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaGasto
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConsultaGasto))
        Me.txtNumero = New DevExpress.XtraEditors.TextEdit()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblTotal = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCantidadOperacion = New DevExpress.XtraEditors.TextEdit()
        Me.txtTotalOperacion = New DevExpress.XtraEditors.TextEdit()
        Me.GridOperacion = New DevExpress.XtraGrid.GridControl()
        Me.dgvOperacion = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbxProveedor = New DevExpress.XtraEditors.LookUpEdit()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExportar = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnRegistrosDelDia = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRegistrosAnuales = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRegistrosDelMes = New DevExpress.XtraEditors.SimpleButton()
        Me.dtpDesde = New DevExpress.XtraEditors.DateEdit()
        Me.dtpHasta = New DevExpress.XtraEditors.DateEdit()
        Me.btnRegistrosPorFecha = New DevExpress.XtraEditors.SimpleButton()
        Me.chkSoloAnulados = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnUsuarioNull = New DevExpress.XtraEditors.SimpleButton()
        Me.cbxUsuario = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnFiltroTipoComprobanteNull = New DevExpress.XtraEditors.SimpleButton()
        Me.cbxComprobante = New DevExpress.XtraEditors.LookUpEdit()
        Me.chkIncluirAnulados = New DevExpress.XtraEditors.CheckEdit()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnOpciones = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.txtCantidadOperacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalOperacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridOperacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvOperacion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.cbxProveedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.dtpDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSoloAnulados.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.cbxUsuario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.cbxComprobante.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIncluirAnulados.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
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
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.87035!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.12965!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 215.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel6, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.GridOperacion, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel2, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel3, 2, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1048, 686)
        Me.TableLayoutPanel1.TabIndex = 3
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
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(3, 614)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(826, 69)
        Me.TableLayoutPanel6.TabIndex = 72
        '
        'lblTotal
        '
        Me.lblTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTotal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTotal.Location = New System.Drawing.Point(3, 3)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(94, 63)
        Me.lblTotal.TabIndex = 16
        Me.lblTotal.Text = "CANTIDAD:"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl11.Location = New System.Drawing.Point(641, 3)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(0, 3, 5, 0)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(60, 66)
        Me.LabelControl11.TabIndex = 35
        Me.LabelControl11.Text = "TOTAL:"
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
        Me.txtCantidadOperacion.Size = New System.Drawing.Size(115, 56)
        Me.txtCantidadOperacion.TabIndex = 0
        '
        'txtTotalOperacion
        '
        Me.txtTotalOperacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTotalOperacion.EditValue = "999.999.999"
        Me.txtTotalOperacion.Location = New System.Drawing.Point(709, 10)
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
        Me.txtTotalOperacion.Size = New System.Drawing.Size(114, 56)
        Me.txtTotalOperacion.TabIndex = 1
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
        Me.GridOperacion.Size = New System.Drawing.Size(832, 505)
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
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel1, 3)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1048, 61)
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
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1048, 61)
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
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.SimpleButton1)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnExportar)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 61)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(373, 45)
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
        Me.SimpleButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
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
        Me.btnExportar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnExportar.Location = New System.Drawing.Point(172, 3)
        Me.btnExportar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnExportar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnExportar.Name = "btnExportar"
        Me.btnExportar.Size = New System.Drawing.Size(142, 39)
        Me.btnExportar.TabIndex = 74
        Me.btnExportar.Text = "EXPORTAR"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.btnRegistrosDelDia)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnRegistrosAnuales)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnRegistrosDelMes)
        Me.FlowLayoutPanel2.Controls.Add(Me.dtpDesde)
        Me.FlowLayoutPanel2.Controls.Add(Me.dtpHasta)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnRegistrosPorFecha)
        Me.FlowLayoutPanel2.Controls.Add(Me.chkSoloAnulados)
        Me.FlowLayoutPanel2.Controls.Add(Me.LabelControl7)
        Me.FlowLayoutPanel2.Controls.Add(Me.TableLayoutPanel3)
        Me.FlowLayoutPanel2.Controls.Add(Me.LabelControl1)
        Me.FlowLayoutPanel2.Controls.Add(Me.TableLayoutPanel4)
        Me.FlowLayoutPanel2.Controls.Add(Me.chkIncluirAnulados)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(835, 64)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.TableLayoutPanel1.SetRowSpan(Me.FlowLayoutPanel2, 2)
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(210, 544)
        Me.FlowLayoutPanel2.TabIndex = 76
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
        Me.btnRegistrosDelDia.Location = New System.Drawing.Point(0, 0)
        Me.btnRegistrosDelDia.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnRegistrosDelDia.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnRegistrosDelDia.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRegistrosDelDia.Name = "btnRegistrosDelDia"
        Me.btnRegistrosDelDia.Size = New System.Drawing.Size(216, 39)
        Me.btnRegistrosDelDia.TabIndex = 0
        Me.btnRegistrosDelDia.Text = "REGISTROS DEL DIA"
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
        Me.btnRegistrosAnuales.Location = New System.Drawing.Point(0, 39)
        Me.btnRegistrosAnuales.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnRegistrosAnuales.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnRegistrosAnuales.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRegistrosAnuales.Name = "btnRegistrosAnuales"
        Me.btnRegistrosAnuales.Size = New System.Drawing.Size(216, 39)
        Me.btnRegistrosAnuales.TabIndex = 2
        Me.btnRegistrosAnuales.Text = "REGISTROS DEL AÑO"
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
        Me.btnRegistrosDelMes.Location = New System.Drawing.Point(0, 78)
        Me.btnRegistrosDelMes.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnRegistrosDelMes.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnRegistrosDelMes.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRegistrosDelMes.Name = "btnRegistrosDelMes"
        Me.btnRegistrosDelMes.Size = New System.Drawing.Size(216, 39)
        Me.btnRegistrosDelMes.TabIndex = 1
        Me.btnRegistrosDelMes.Text = "REGISTROS DEL MES"
        '
        'dtpDesde
        '
        Me.dtpDesde.EditValue = "01-01-2016"
        Me.dtpDesde.Location = New System.Drawing.Point(0, 137)
        Me.dtpDesde.Margin = New System.Windows.Forms.Padding(0, 20, 0, 20)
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
        'dtpHasta
        '
        Me.dtpHasta.EditValue = "01-01-2016"
        Me.dtpHasta.Location = New System.Drawing.Point(0, 175)
        Me.dtpHasta.Margin = New System.Windows.Forms.Padding(0, 0, 0, 20)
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
        'btnRegistrosPorFecha
        '
        Me.btnRegistrosPorFecha.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRegistrosPorFecha.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRegistrosPorFecha.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnRegistrosPorFecha.Appearance.Options.UseBackColor = True
        Me.btnRegistrosPorFecha.Appearance.Options.UseFont = True
        Me.btnRegistrosPorFecha.Appearance.Options.UseForeColor = True
        Me.btnRegistrosPorFecha.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnRegistrosPorFecha.Location = New System.Drawing.Point(0, 213)
        Me.btnRegistrosPorFecha.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnRegistrosPorFecha.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnRegistrosPorFecha.Margin = New System.Windows.Forms.Padding(0)
        Me.btnRegistrosPorFecha.Name = "btnRegistrosPorFecha"
        Me.btnRegistrosPorFecha.Size = New System.Drawing.Size(216, 39)
        Me.btnRegistrosPorFecha.TabIndex = 5
        Me.btnRegistrosPorFecha.Text = "REGISTROS POR FECHA"
        '
        'chkSoloAnulados
        '
        Me.chkSoloAnulados.Location = New System.Drawing.Point(0, 252)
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
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl7.Location = New System.Drawing.Point(3, 312)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(48, 16)
        Me.LabelControl7.TabIndex = 64
        Me.LabelControl7.Text = "Usuario:"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 29.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.btnUsuarioNull, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.cbxUsuario, 0, 0)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 334)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(210, 32)
        Me.TableLayoutPanel3.TabIndex = 86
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
        Me.btnUsuarioNull.ImageLocation = DevExpress.XtraEditors.ImageLocation.BottomCenter
        Me.btnUsuarioNull.Location = New System.Drawing.Point(181, 0)
        Me.btnUsuarioNull.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUsuarioNull.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnUsuarioNull.Margin = New System.Windows.Forms.Padding(0)
        Me.btnUsuarioNull.Name = "btnUsuarioNull"
        Me.btnUsuarioNull.Size = New System.Drawing.Size(29, 32)
        Me.btnUsuarioNull.TabIndex = 65
        '
        'cbxUsuario
        '
        Me.cbxUsuario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxUsuario.Location = New System.Drawing.Point(3, 5)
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
        Me.cbxUsuario.Size = New System.Drawing.Size(177, 20)
        Me.cbxUsuario.TabIndex = 3
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl1.Location = New System.Drawing.Point(3, 376)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(67, 16)
        Me.LabelControl1.TabIndex = 90
        Me.LabelControl1.Text = "Tipo Comp:"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 87.43961!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.56039!))
        Me.TableLayoutPanel4.Controls.Add(Me.btnFiltroTipoComprobanteNull, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.cbxComprobante, 0, 0)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 398)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(207, 31)
        Me.TableLayoutPanel4.TabIndex = 91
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
        Me.btnFiltroTipoComprobanteNull.ImageLocation = DevExpress.XtraEditors.ImageLocation.BottomCenter
        Me.btnFiltroTipoComprobanteNull.Location = New System.Drawing.Point(180, 0)
        Me.btnFiltroTipoComprobanteNull.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnFiltroTipoComprobanteNull.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnFiltroTipoComprobanteNull.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFiltroTipoComprobanteNull.Name = "btnFiltroTipoComprobanteNull"
        Me.btnFiltroTipoComprobanteNull.Size = New System.Drawing.Size(27, 31)
        Me.btnFiltroTipoComprobanteNull.TabIndex = 72
        '
        'cbxComprobante
        '
        Me.cbxComprobante.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxComprobante.Location = New System.Drawing.Point(3, 5)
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
        Me.cbxComprobante.Size = New System.Drawing.Size(176, 20)
        Me.cbxComprobante.TabIndex = 71
        '
        'chkIncluirAnulados
        '
        Me.chkIncluirAnulados.EditValue = True
        Me.chkIncluirAnulados.Location = New System.Drawing.Point(0, 432)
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
        Me.chkIncluirAnulados.TabIndex = 93
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.btnOpciones)
        Me.FlowLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel3.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(835, 614)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(210, 69)
        Me.FlowLayoutPanel3.TabIndex = 77
        '
        'btnOpciones
        '
        Me.btnOpciones.ButtonInterval = 30
        Me.btnOpciones.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("SALIR", CType(resources.GetObject("btnOpciones.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1)})
        Me.btnOpciones.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnOpciones.Location = New System.Drawing.Point(104, 0)
        Me.btnOpciones.Margin = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.btnOpciones.Name = "btnOpciones"
        Me.btnOpciones.Size = New System.Drawing.Size(86, 66)
        Me.btnOpciones.TabIndex = 85
        Me.btnOpciones.Text = "WindowsUIButtonPanel1"
        '
        'frmConsultaGasto
        '
        Me.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1048, 686)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmConsultaGasto"
        Me.Text = "frmConsultaGasto"
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        CType(Me.txtCantidadOperacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalOperacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridOperacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvOperacion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.cbxProveedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        CType(Me.dtpDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSoloAnulados.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.cbxUsuario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel4.ResumeLayout(False)
        CType(Me.cbxComprobante.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIncluirAnulados.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnRegistrosPorFecha As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkSoloAnulados As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnRegistrosDelDia As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRegistrosDelMes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dtpHasta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnRegistrosAnuales As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dtpDesde As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridOperacion As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvOperacion As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtNumero As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExportar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCantidadOperacion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalOperacion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbxProveedor As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnOpciones As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents cbxUsuario As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnUsuarioNull As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnFiltroTipoComprobanteNull As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbxComprobante As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents chkIncluirAnulados As DevExpress.XtraEditors.CheckEdit
End Class
