<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmListPrecio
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmListPrecio))
        Me.GalleryControlGallery1 = New DevExpress.XtraBars.Ribbon.Gallery.GalleryControlGallery()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnBotones = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblEstado = New DevExpress.XtraEditors.LabelControl()
        Me.chkEstado = New DevExpress.XtraEditors.ToggleSwitch()
        Me.lblPredeterminado = New DevExpress.XtraEditors.LabelControl()
        Me.chkPredeterminado = New DevExpress.XtraEditors.ToggleSwitch()
        Me.lblCodigo = New DevExpress.XtraEditors.LabelControl()
        Me.txtReferencia = New DevExpress.XtraEditors.TextEdit()
        Me.lblID = New DevExpress.XtraEditors.LabelControl()
        Me.txtID = New DevExpress.XtraEditors.TextEdit()
        Me.txtDescripcion = New DevExpress.XtraEditors.TextEdit()
        Me.lblDescripcion = New DevExpress.XtraEditors.LabelControl()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.dgvSucursalControl = New DevExpress.XtraGrid.GridControl()
        Me.dgv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.lblSucursal = New DevExpress.XtraEditors.LabelControl()
        Me.cbxSucursal = New DevExpress.XtraEditors.LookUpEdit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.chkEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPredeterminado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReferencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dgvSucursalControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel2, 3)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblTitulo, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(598, 67)
        Me.TableLayoutPanel2.TabIndex = 5
        '
        'lblTitulo
        '
        Me.lblTitulo.AutoSize = True
        Me.lblTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTitulo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitulo.Font = New System.Drawing.Font("Tahoma", 23.75!)
        Me.lblTitulo.ForeColor = System.Drawing.Color.White
        Me.lblTitulo.Location = New System.Drawing.Point(0, 0)
        Me.lblTitulo.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(598, 67)
        Me.lblTitulo.TabIndex = 1
        Me.lblTitulo.Text = "LISTA DE PRECIOS"
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel2, 3)
        Me.Panel2.Controls.Add(Me.btnBotones)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1, 424)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(598, 68)
        Me.Panel2.TabIndex = 6
        '
        'btnBotones
        '
        Me.btnBotones.AllowGlyphSkinning = True
        Me.btnBotones.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Nuevo", CType(resources.GetObject("btnBotones.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 3, True, Nothing, True, False, True, Nothing, Nothing, -1, True, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Editar", CType(resources.GetObject("btnBotones.Buttons1"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 2, True, Nothing, True, False, True, Nothing, Nothing, -1, True, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Guardar", CType(resources.GetObject("btnBotones.Buttons2"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 1, True, Nothing, True, False, True, Nothing, Nothing, -1, True, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Eliminar", CType(resources.GetObject("btnBotones.Buttons3"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 0, True, Nothing, True, False, True, Nothing, Nothing, -1, True, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Cancelar", CType(resources.GetObject("btnBotones.Buttons4"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 5, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Imprimir", Nothing, -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, -1, True, Nothing, True, False, False, Nothing, Nothing, -1, False, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Salir", CType(resources.GetObject("btnBotones.Buttons5"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 6, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False)})
        Me.btnBotones.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBotones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBotones.Location = New System.Drawing.Point(0, 0)
        Me.btnBotones.Name = "btnBotones"
        Me.btnBotones.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.btnBotones.Size = New System.Drawing.Size(598, 68)
        Me.btnBotones.TabIndex = 0
        Me.btnBotones.Text = "WindowsUIButtonPanel1"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel1, 3)
        Me.Panel1.Controls.Add(Me.lblSucursal)
        Me.Panel1.Controls.Add(Me.lblEstado)
        Me.Panel1.Controls.Add(Me.chkEstado)
        Me.Panel1.Controls.Add(Me.lblPredeterminado)
        Me.Panel1.Controls.Add(Me.chkPredeterminado)
        Me.Panel1.Controls.Add(Me.lblCodigo)
        Me.Panel1.Controls.Add(Me.txtReferencia)
        Me.Panel1.Controls.Add(Me.lblID)
        Me.Panel1.Controls.Add(Me.txtID)
        Me.Panel1.Controls.Add(Me.txtDescripcion)
        Me.Panel1.Controls.Add(Me.lblDescripcion)
        Me.Panel1.Controls.Add(Me.cbxSucursal)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(1, 68)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(598, 118)
        Me.Panel1.TabIndex = 0
        '
        'lblEstado
        '
        Me.lblEstado.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstado.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblEstado.Location = New System.Drawing.Point(46, 87)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(61, 19)
        Me.lblEstado.TabIndex = 20
        Me.lblEstado.Text = "Estado:"
        '
        'chkEstado
        '
        Me.chkEstado.Location = New System.Drawing.Point(108, 81)
        Me.chkEstado.Name = "chkEstado"
        Me.chkEstado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkEstado.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkEstado.Properties.Appearance.Options.UseFont = True
        Me.chkEstado.Properties.Appearance.Options.UseForeColor = True
        Me.chkEstado.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkEstado.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkEstado.Properties.OffText = "Desactivado"
        Me.chkEstado.Properties.OnText = "Activado"
        Me.chkEstado.Size = New System.Drawing.Size(179, 30)
        Me.chkEstado.TabIndex = 3
        '
        'lblPredeterminado
        '
        Me.lblPredeterminado.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPredeterminado.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblPredeterminado.Location = New System.Drawing.Point(326, 87)
        Me.lblPredeterminado.Name = "lblPredeterminado"
        Me.lblPredeterminado.Size = New System.Drawing.Size(138, 19)
        Me.lblPredeterminado.TabIndex = 18
        Me.lblPredeterminado.Text = "Predeterminado:"
        '
        'chkPredeterminado
        '
        Me.chkPredeterminado.Location = New System.Drawing.Point(470, 81)
        Me.chkPredeterminado.Name = "chkPredeterminado"
        Me.chkPredeterminado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkPredeterminado.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkPredeterminado.Properties.Appearance.Options.UseFont = True
        Me.chkPredeterminado.Properties.Appearance.Options.UseForeColor = True
        Me.chkPredeterminado.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkPredeterminado.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkPredeterminado.Properties.OffText = "No"
        Me.chkPredeterminado.Properties.OnText = "Si"
        Me.chkPredeterminado.Size = New System.Drawing.Size(116, 30)
        Me.chkPredeterminado.TabIndex = 4
        '
        'lblCodigo
        '
        Me.lblCodigo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodigo.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblCodigo.Location = New System.Drawing.Point(407, 13)
        Me.lblCodigo.Name = "lblCodigo"
        Me.lblCodigo.Size = New System.Drawing.Size(62, 19)
        Me.lblCodigo.TabIndex = 16
        Me.lblCodigo.Text = "Codigo:"
        '
        'txtReferencia
        '
        Me.txtReferencia.Location = New System.Drawing.Point(472, 10)
        Me.txtReferencia.Margin = New System.Windows.Forms.Padding(0)
        Me.txtReferencia.Name = "txtReferencia"
        Me.txtReferencia.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtReferencia.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReferencia.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtReferencia.Properties.Appearance.Options.UseBackColor = True
        Me.txtReferencia.Properties.Appearance.Options.UseFont = True
        Me.txtReferencia.Properties.Appearance.Options.UseForeColor = True
        Me.txtReferencia.Properties.Appearance.Options.UseTextOptions = True
        Me.txtReferencia.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtReferencia.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtReferencia.Size = New System.Drawing.Size(114, 24)
        Me.txtReferencia.TabIndex = 1
        '
        'lblID
        '
        Me.lblID.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblID.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblID.Location = New System.Drawing.Point(81, 13)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(25, 19)
        Me.lblID.TabIndex = 14
        Me.lblID.Text = "ID:"
        '
        'txtID
        '
        Me.txtID.Enabled = False
        Me.txtID.Location = New System.Drawing.Point(110, 10)
        Me.txtID.Margin = New System.Windows.Forms.Padding(0)
        Me.txtID.Name = "txtID"
        Me.txtID.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtID.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtID.Properties.Appearance.Options.UseBackColor = True
        Me.txtID.Properties.Appearance.Options.UseFont = True
        Me.txtID.Properties.Appearance.Options.UseForeColor = True
        Me.txtID.Properties.Appearance.Options.UseTextOptions = True
        Me.txtID.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtID.Size = New System.Drawing.Size(53, 24)
        Me.txtID.TabIndex = 0
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Location = New System.Drawing.Point(110, 45)
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtDescripcion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescripcion.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtDescripcion.Properties.Appearance.Options.UseBackColor = True
        Me.txtDescripcion.Properties.Appearance.Options.UseFont = True
        Me.txtDescripcion.Properties.Appearance.Options.UseForeColor = True
        Me.txtDescripcion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDescripcion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDescripcion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.txtDescripcion.Size = New System.Drawing.Size(476, 24)
        Me.txtDescripcion.TabIndex = 2
        '
        'lblDescripcion
        '
        Me.lblDescripcion.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescripcion.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblDescripcion.Location = New System.Drawing.Point(8, 47)
        Me.lblDescripcion.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Size = New System.Drawing.Size(99, 19)
        Me.lblDescripcion.TabIndex = 0
        Me.lblDescripcion.Text = "Descripcion:"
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
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 118.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.dgvSucursalControl, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 118.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(600, 493)
        Me.TableLayoutPanel1.TabIndex = 6
        '
        'dgvSucursalControl
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.dgvSucursalControl, 3)
        Me.dgvSucursalControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvSucursalControl.Location = New System.Drawing.Point(1, 186)
        Me.dgvSucursalControl.MainView = Me.dgv
        Me.dgvSucursalControl.Margin = New System.Windows.Forms.Padding(0)
        Me.dgvSucursalControl.Name = "dgvSucursalControl"
        Me.dgvSucursalControl.Size = New System.Drawing.Size(598, 238)
        Me.dgvSucursalControl.TabIndex = 0
        Me.dgvSucursalControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgv})
        '
        'dgv
        '
        Me.dgv.GridControl = Me.dgvSucursalControl
        Me.dgv.Name = "dgv"
        Me.dgv.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgv.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgv.OptionsBehavior.Editable = False
        Me.dgv.OptionsView.ShowGroupPanel = False
        '
        'lblSucursal
        '
        Me.lblSucursal.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSucursal.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblSucursal.Location = New System.Drawing.Point(183, 13)
        Me.lblSucursal.Name = "lblSucursal"
        Me.lblSucursal.Size = New System.Drawing.Size(74, 19)
        Me.lblSucursal.TabIndex = 18
        Me.lblSucursal.Text = "Sucursal:"
        '
        'cbxSucursal
        '
        Me.cbxSucursal.Location = New System.Drawing.Point(260, 10)
        Me.cbxSucursal.Margin = New System.Windows.Forms.Padding(0)
        Me.cbxSucursal.Name = "cbxSucursal"
        Me.cbxSucursal.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbxSucursal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxSucursal.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxSucursal.Properties.Appearance.Options.UseBackColor = True
        Me.cbxSucursal.Properties.Appearance.Options.UseFont = True
        Me.cbxSucursal.Properties.Appearance.Options.UseForeColor = True
        Me.cbxSucursal.Properties.Appearance.Options.UseTextOptions = True
        Me.cbxSucursal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.cbxSucursal.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.cbxSucursal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxSucursal.Size = New System.Drawing.Size(114, 24)
        Me.cbxSucursal.TabIndex = 17
        '
        'frmListPrecio
        '
        Me.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(602, 495)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmListPrecio"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.Text = "frmListPrecio"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.chkEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPredeterminado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReferencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.dgvSucursalControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GalleryControlGallery1 As DevExpress.XtraBars.Ribbon.Gallery.GalleryControlGallery
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblCodigo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtReferencia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDescripcion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDescripcion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents btnBotones As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents lblPredeterminado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkPredeterminado As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents chkEstado As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents lblEstado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTitulo As System.Windows.Forms.Label
    Friend WithEvents dgvSucursalControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblSucursal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxSucursal As DevExpress.XtraEditors.LookUpEdit
End Class
