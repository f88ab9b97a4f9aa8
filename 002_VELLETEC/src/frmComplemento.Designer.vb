<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmComplemento
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmComplemento))
        Me.btnBotones = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtComplemento = New DevExpress.XtraEditors.TextEdit()
        Me.btnComplementoAgregar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnComplementoEliminar = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.dgvComplemento = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.dgvSucursalControl = New DevExpress.XtraGrid.GridControl()
        Me.dgvDetalleComplemento = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtDetalleComplemento = New DevExpress.XtraEditors.TextEdit()
        Me.btnAgregarDetalleComplemento = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEliminarDetalleComplemento = New DevExpress.XtraEditors.SimpleButton()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.GalleryControlGallery1 = New DevExpress.XtraBars.Ribbon.Gallery.GalleryControlGallery()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.txtComplemento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvComplemento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSucursalControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDetalleComplemento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.txtDetalleComplemento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnBotones
        '
        Me.btnBotones.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Salir", CType(resources.GetObject("btnBotones.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.Default, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 6, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False)})
        Me.btnBotones.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBotones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBotones.Location = New System.Drawing.Point(0, 0)
        Me.btnBotones.Name = "btnBotones"
        Me.btnBotones.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.btnBotones.Size = New System.Drawing.Size(496, 68)
        Me.btnBotones.TabIndex = 0
        Me.btnBotones.Text = "WindowsUIButtonPanel1"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GridControl1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.dgvSucursalControl, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 0, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 57.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(498, 502)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblTitulo, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 57.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(496, 57)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'lblTitulo
        '
        Me.lblTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTitulo.Font = New System.Drawing.Font("Tahoma", 23.75!)
        Me.lblTitulo.ForeColor = System.Drawing.Color.White
        Me.lblTitulo.Location = New System.Drawing.Point(0, 0)
        Me.lblTitulo.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(484, 57)
        Me.lblTitulo.TabIndex = 0
        Me.lblTitulo.Text = "COMPLEMENTOS"
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Controls.Add(Me.btnBotones)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1, 433)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(496, 68)
        Me.Panel2.TabIndex = 6
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.Label1)
        Me.FlowLayoutPanel2.Controls.Add(Me.txtComplemento)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnComplementoAgregar)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnComplementoEliminar)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(1, 58)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(496, 30)
        Me.FlowLayoutPanel2.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "COMPLEMENTO:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtComplemento
        '
        Me.txtComplemento.Location = New System.Drawing.Point(110, 3)
        Me.txtComplemento.Name = "txtComplemento"
        Me.txtComplemento.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtComplemento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComplemento.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtComplemento.Properties.Appearance.Options.UseBackColor = True
        Me.txtComplemento.Properties.Appearance.Options.UseFont = True
        Me.txtComplemento.Properties.Appearance.Options.UseForeColor = True
        Me.txtComplemento.Properties.Appearance.Options.UseTextOptions = True
        Me.txtComplemento.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtComplemento.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtComplemento.Size = New System.Drawing.Size(207, 24)
        Me.txtComplemento.TabIndex = 1
        '
        'btnComplementoAgregar
        '
        Me.btnComplementoAgregar.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnComplementoAgregar.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnComplementoAgregar.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnComplementoAgregar.Appearance.Options.UseBackColor = True
        Me.btnComplementoAgregar.Appearance.Options.UseFont = True
        Me.btnComplementoAgregar.Appearance.Options.UseForeColor = True
        Me.btnComplementoAgregar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnComplementoAgregar.Image = CType(resources.GetObject("btnComplementoAgregar.Image"), System.Drawing.Image)
        Me.btnComplementoAgregar.Location = New System.Drawing.Point(320, 3)
        Me.btnComplementoAgregar.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.btnComplementoAgregar.Name = "btnComplementoAgregar"
        Me.btnComplementoAgregar.Size = New System.Drawing.Size(84, 24)
        Me.btnComplementoAgregar.TabIndex = 2
        Me.btnComplementoAgregar.Text = "AGREGAR"
        '
        'btnComplementoEliminar
        '
        Me.btnComplementoEliminar.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnComplementoEliminar.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnComplementoEliminar.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnComplementoEliminar.Appearance.Options.UseBackColor = True
        Me.btnComplementoEliminar.Appearance.Options.UseFont = True
        Me.btnComplementoEliminar.Appearance.Options.UseForeColor = True
        Me.btnComplementoEliminar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnComplementoEliminar.Image = CType(resources.GetObject("btnComplementoEliminar.Image"), System.Drawing.Image)
        Me.btnComplementoEliminar.Location = New System.Drawing.Point(404, 3)
        Me.btnComplementoEliminar.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.btnComplementoEliminar.Name = "btnComplementoEliminar"
        Me.btnComplementoEliminar.Size = New System.Drawing.Size(84, 24)
        Me.btnComplementoEliminar.TabIndex = 3
        Me.btnComplementoEliminar.Text = "ELIMINAR"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridControl1.Location = New System.Drawing.Point(1, 88)
        Me.GridControl1.MainView = Me.dgvComplemento
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(496, 126)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvComplemento})
        '
        'dgvComplemento
        '
        Me.dgvComplemento.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgvComplemento.Appearance.FilterCloseButton.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvComplemento.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.dgvComplemento.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.dgvComplemento.Appearance.FilterCloseButton.Options.UseFont = True
        Me.dgvComplemento.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.dgvComplemento.Appearance.FilterPanel.BackColor = System.Drawing.Color.White
        Me.dgvComplemento.Appearance.FilterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.dgvComplemento.Appearance.FilterPanel.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.dgvComplemento.Appearance.FilterPanel.Options.UseBackColor = True
        Me.dgvComplemento.Appearance.FilterPanel.Options.UseBorderColor = True
        Me.dgvComplemento.Appearance.FilterPanel.Options.UseFont = True
        Me.dgvComplemento.Appearance.GroupButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgvComplemento.Appearance.GroupButton.BackColor2 = System.Drawing.Color.WhiteSmoke
        Me.dgvComplemento.Appearance.GroupButton.BorderColor = System.Drawing.Color.Transparent
        Me.dgvComplemento.Appearance.GroupButton.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.dgvComplemento.Appearance.GroupButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.dgvComplemento.Appearance.GroupButton.Options.UseBackColor = True
        Me.dgvComplemento.Appearance.GroupButton.Options.UseBorderColor = True
        Me.dgvComplemento.Appearance.GroupButton.Options.UseFont = True
        Me.dgvComplemento.Appearance.GroupButton.Options.UseForeColor = True
        Me.dgvComplemento.GridControl = Me.GridControl1
        Me.dgvComplemento.Name = "dgvComplemento"
        Me.dgvComplemento.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvComplemento.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvComplemento.OptionsBehavior.Editable = False
        Me.dgvComplemento.OptionsFind.SearchInPreview = True
        Me.dgvComplemento.OptionsView.ShowGroupPanel = False
        Me.dgvComplemento.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvComplemento.OptionsView.ShowPreviewRowLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvComplemento.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'dgvSucursalControl
        '
        Me.dgvSucursalControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvSucursalControl.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.dgvSucursalControl.Location = New System.Drawing.Point(1, 244)
        Me.dgvSucursalControl.MainView = Me.dgvDetalleComplemento
        Me.dgvSucursalControl.Margin = New System.Windows.Forms.Padding(0)
        Me.dgvSucursalControl.Name = "dgvSucursalControl"
        Me.dgvSucursalControl.Size = New System.Drawing.Size(496, 189)
        Me.dgvSucursalControl.TabIndex = 4
        Me.dgvSucursalControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvDetalleComplemento})
        '
        'dgvDetalleComplemento
        '
        Me.dgvDetalleComplemento.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgvDetalleComplemento.Appearance.FilterCloseButton.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvDetalleComplemento.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.dgvDetalleComplemento.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.dgvDetalleComplemento.Appearance.FilterCloseButton.Options.UseFont = True
        Me.dgvDetalleComplemento.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.dgvDetalleComplemento.Appearance.FilterPanel.BackColor = System.Drawing.Color.White
        Me.dgvDetalleComplemento.Appearance.FilterPanel.BorderColor = System.Drawing.Color.Transparent
        Me.dgvDetalleComplemento.Appearance.FilterPanel.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.dgvDetalleComplemento.Appearance.FilterPanel.Options.UseBackColor = True
        Me.dgvDetalleComplemento.Appearance.FilterPanel.Options.UseBorderColor = True
        Me.dgvDetalleComplemento.Appearance.FilterPanel.Options.UseFont = True
        Me.dgvDetalleComplemento.Appearance.GroupButton.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgvDetalleComplemento.Appearance.GroupButton.BackColor2 = System.Drawing.Color.WhiteSmoke
        Me.dgvDetalleComplemento.Appearance.GroupButton.BorderColor = System.Drawing.Color.Transparent
        Me.dgvDetalleComplemento.Appearance.GroupButton.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.dgvDetalleComplemento.Appearance.GroupButton.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.dgvDetalleComplemento.Appearance.GroupButton.Options.UseBackColor = True
        Me.dgvDetalleComplemento.Appearance.GroupButton.Options.UseBorderColor = True
        Me.dgvDetalleComplemento.Appearance.GroupButton.Options.UseFont = True
        Me.dgvDetalleComplemento.Appearance.GroupButton.Options.UseForeColor = True
        Me.dgvDetalleComplemento.GridControl = Me.dgvSucursalControl
        Me.dgvDetalleComplemento.Name = "dgvDetalleComplemento"
        Me.dgvDetalleComplemento.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvDetalleComplemento.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvDetalleComplemento.OptionsBehavior.Editable = False
        Me.dgvDetalleComplemento.OptionsFind.SearchInPreview = True
        Me.dgvDetalleComplemento.OptionsView.ShowGroupPanel = False
        Me.dgvDetalleComplemento.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[True]
        Me.dgvDetalleComplemento.OptionsView.ShowPreviewRowLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvDetalleComplemento.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.Label2)
        Me.FlowLayoutPanel1.Controls.Add(Me.txtDetalleComplemento)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnAgregarDetalleComplemento)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnEliminarDetalleComplemento)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(1, 214)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(496, 30)
        Me.FlowLayoutPanel1.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 30)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "DETALLE:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtDetalleComplemento
        '
        Me.txtDetalleComplemento.Location = New System.Drawing.Point(110, 3)
        Me.txtDetalleComplemento.Name = "txtDetalleComplemento"
        Me.txtDetalleComplemento.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtDetalleComplemento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDetalleComplemento.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtDetalleComplemento.Properties.Appearance.Options.UseBackColor = True
        Me.txtDetalleComplemento.Properties.Appearance.Options.UseFont = True
        Me.txtDetalleComplemento.Properties.Appearance.Options.UseForeColor = True
        Me.txtDetalleComplemento.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDetalleComplemento.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDetalleComplemento.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtDetalleComplemento.Size = New System.Drawing.Size(207, 24)
        Me.txtDetalleComplemento.TabIndex = 1
        '
        'btnAgregarDetalleComplemento
        '
        Me.btnAgregarDetalleComplemento.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAgregarDetalleComplemento.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgregarDetalleComplemento.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnAgregarDetalleComplemento.Appearance.Options.UseBackColor = True
        Me.btnAgregarDetalleComplemento.Appearance.Options.UseFont = True
        Me.btnAgregarDetalleComplemento.Appearance.Options.UseForeColor = True
        Me.btnAgregarDetalleComplemento.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnAgregarDetalleComplemento.Image = CType(resources.GetObject("btnAgregarDetalleComplemento.Image"), System.Drawing.Image)
        Me.btnAgregarDetalleComplemento.Location = New System.Drawing.Point(320, 3)
        Me.btnAgregarDetalleComplemento.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.btnAgregarDetalleComplemento.Name = "btnAgregarDetalleComplemento"
        Me.btnAgregarDetalleComplemento.Size = New System.Drawing.Size(84, 24)
        Me.btnAgregarDetalleComplemento.TabIndex = 2
        Me.btnAgregarDetalleComplemento.Text = "AGREGAR"
        '
        'btnEliminarDetalleComplemento
        '
        Me.btnEliminarDetalleComplemento.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnEliminarDetalleComplemento.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEliminarDetalleComplemento.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnEliminarDetalleComplemento.Appearance.Options.UseBackColor = True
        Me.btnEliminarDetalleComplemento.Appearance.Options.UseFont = True
        Me.btnEliminarDetalleComplemento.Appearance.Options.UseForeColor = True
        Me.btnEliminarDetalleComplemento.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnEliminarDetalleComplemento.Image = CType(resources.GetObject("btnEliminarDetalleComplemento.Image"), System.Drawing.Image)
        Me.btnEliminarDetalleComplemento.Location = New System.Drawing.Point(404, 3)
        Me.btnEliminarDetalleComplemento.Margin = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.btnEliminarDetalleComplemento.Name = "btnEliminarDetalleComplemento"
        Me.btnEliminarDetalleComplemento.Size = New System.Drawing.Size(84, 24)
        Me.btnEliminarDetalleComplemento.TabIndex = 3
        Me.btnEliminarDetalleComplemento.Text = "ELIMINAR"
        '
        'LayoutControlItem23
        '
        Me.LayoutControlItem23.AppearanceItemCaption.BackColor = System.Drawing.Color.Transparent
        Me.LayoutControlItem23.AppearanceItemCaption.Options.UseBackColor = True
        Me.LayoutControlItem23.CustomizationFormText = "LayoutControlItem23"
        Me.LayoutControlItem23.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem23.Name = "LayoutControlItem23"
        Me.LayoutControlItem23.Size = New System.Drawing.Size(87, 22)
        Me.LayoutControlItem23.Text = "LayoutControlItem23"
        Me.LayoutControlItem23.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem23.TextToControlDistance = 0
        Me.LayoutControlItem23.TextVisible = False
        '
        'frmComplemento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(498, 502)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frmComplemento"
        Me.Text = "frmProductoComplemento"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        CType(Me.txtComplemento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvComplemento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSucursalControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDetalleComplemento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.txtDetalleComplemento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnBotones As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblTitulo As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents dgvSucursalControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvDetalleComplemento As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents GalleryControlGallery1 As DevExpress.XtraBars.Ribbon.Gallery.GalleryControlGallery
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents txtDetalleComplemento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnAgregarDetalleComplemento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvComplemento As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents txtComplemento As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnComplementoAgregar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnComplementoEliminar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEliminarDetalleComplemento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
