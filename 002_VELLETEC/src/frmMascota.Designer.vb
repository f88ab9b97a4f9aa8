<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMascota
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMascota))
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem
        Me.btnQuitarCliente = New DevExpress.XtraEditors.SimpleButton
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtAños = New DevExpress.XtraEditors.TextEdit
        Me.lblAños = New DevExpress.XtraEditors.LabelControl
        Me.txtNacimiento = New DevExpress.XtraEditors.DateEdit
        Me.lblNacimiento = New DevExpress.XtraEditors.LabelControl
        Me.txtObservacion = New DevExpress.XtraEditors.MemoEdit
        Me.lblObservacion = New DevExpress.XtraEditors.LabelControl
        Me.txtFechaFallecido = New DevExpress.XtraEditors.DateEdit
        Me.rdbSexo = New DevExpress.XtraEditors.RadioGroup
        Me.lblSexo = New DevExpress.XtraEditors.LabelControl
        Me.bntQuitarRaza = New DevExpress.XtraEditors.SimpleButton
        Me.chkFallecido = New DevExpress.XtraEditors.CheckEdit
        Me.lblBytes = New DevExpress.XtraEditors.LabelControl
        Me.btnCapturar = New DevExpress.XtraEditors.SimpleButton
        Me.btnEliminarImagen = New DevExpress.XtraEditors.SimpleButton
        Me.btnCargarImagen = New DevExpress.XtraEditors.SimpleButton
        Me.pbxImagen = New DevExpress.XtraEditors.PictureEdit
        Me.lklCliente = New DevExpress.XtraEditors.HyperLinkEdit
        Me.lklRaza = New DevExpress.XtraEditors.HyperLinkEdit
        Me.lblID = New DevExpress.XtraEditors.LabelControl
        Me.txtID = New DevExpress.XtraEditors.TextEdit
        Me.txtNombre = New DevExpress.XtraEditors.TextEdit
        Me.lblDescripcion = New DevExpress.XtraEditors.LabelControl
        Me.cbxRaza = New DevExpress.XtraEditors.SearchLookUpEdit
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.cbxCliente = New DevExpress.XtraEditors.SearchLookUpEdit
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton
        Me.btnCancelar = New DevExpress.XtraEditors.SimpleButton
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.GalleryControlGallery1 = New DevExpress.XtraBars.Ribbon.Gallery.GalleryControlGallery
        Me.ToolTipController2 = New DevExpress.Utils.ToolTipController(Me.components)
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.txtAños.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNacimiento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNacimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaFallecido.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaFallecido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdbSexo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFallecido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lklCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lklRaza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNombre.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxRaza.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.CustomizationFormText = "ID:"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem1"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(122, 24)
        Me.LayoutControlItem2.Text = "ID:"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(64, 13)
        Me.LayoutControlItem2.TextToControlDistance = 5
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
        'btnQuitarCliente
        '
        Me.btnQuitarCliente.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnQuitarCliente.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnQuitarCliente.Appearance.Options.UseBackColor = True
        Me.btnQuitarCliente.Appearance.Options.UseForeColor = True
        Me.btnQuitarCliente.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnQuitarCliente.Image = CType(resources.GetObject("btnQuitarCliente.Image"), System.Drawing.Image)
        Me.btnQuitarCliente.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnQuitarCliente.Location = New System.Drawing.Point(508, 98)
        Me.btnQuitarCliente.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnQuitarCliente.Name = "btnQuitarCliente"
        Me.btnQuitarCliente.Size = New System.Drawing.Size(31, 24)
        Me.btnQuitarCliente.TabIndex = 9
        Me.btnQuitarCliente.TabStop = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 156.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 157.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnAceptar, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCancelar, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(884, 491)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel1, 3)
        Me.Panel1.Controls.Add(Me.txtAños)
        Me.Panel1.Controls.Add(Me.lblAños)
        Me.Panel1.Controls.Add(Me.txtNacimiento)
        Me.Panel1.Controls.Add(Me.lblNacimiento)
        Me.Panel1.Controls.Add(Me.txtObservacion)
        Me.Panel1.Controls.Add(Me.lblObservacion)
        Me.Panel1.Controls.Add(Me.txtFechaFallecido)
        Me.Panel1.Controls.Add(Me.rdbSexo)
        Me.Panel1.Controls.Add(Me.lblSexo)
        Me.Panel1.Controls.Add(Me.btnQuitarCliente)
        Me.Panel1.Controls.Add(Me.bntQuitarRaza)
        Me.Panel1.Controls.Add(Me.chkFallecido)
        Me.Panel1.Controls.Add(Me.lblBytes)
        Me.Panel1.Controls.Add(Me.btnCapturar)
        Me.Panel1.Controls.Add(Me.btnEliminarImagen)
        Me.Panel1.Controls.Add(Me.btnCargarImagen)
        Me.Panel1.Controls.Add(Me.pbxImagen)
        Me.Panel1.Controls.Add(Me.lklCliente)
        Me.Panel1.Controls.Add(Me.lklRaza)
        Me.Panel1.Controls.Add(Me.lblID)
        Me.Panel1.Controls.Add(Me.txtID)
        Me.Panel1.Controls.Add(Me.txtNombre)
        Me.Panel1.Controls.Add(Me.lblDescripcion)
        Me.Panel1.Controls.Add(Me.cbxRaza)
        Me.Panel1.Controls.Add(Me.cbxCliente)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(1, 68)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(882, 354)
        Me.Panel1.TabIndex = 0
        '
        'txtAños
        '
        Me.txtAños.Location = New System.Drawing.Point(312, 137)
        Me.txtAños.Name = "txtAños"
        Me.txtAños.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtAños.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAños.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtAños.Properties.Appearance.Options.UseBackColor = True
        Me.txtAños.Properties.Appearance.Options.UseFont = True
        Me.txtAños.Properties.Appearance.Options.UseForeColor = True
        Me.txtAños.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAños.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtAños.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtAños.Properties.ReadOnly = True
        Me.txtAños.Size = New System.Drawing.Size(227, 24)
        Me.txtAños.TabIndex = 24
        '
        'lblAños
        '
        Me.lblAños.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAños.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblAños.Location = New System.Drawing.Point(260, 139)
        Me.lblAños.Name = "lblAños"
        Me.lblAños.Size = New System.Drawing.Size(46, 19)
        Me.lblAños.TabIndex = 23
        Me.lblAños.Text = "Años:"
        '
        'txtNacimiento
        '
        Me.txtNacimiento.EditValue = Nothing
        Me.txtNacimiento.Location = New System.Drawing.Point(116, 136)
        Me.txtNacimiento.Name = "txtNacimiento"
        Me.txtNacimiento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNacimiento.Properties.Appearance.Options.UseFont = True
        Me.txtNacimiento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtNacimiento.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtNacimiento.Size = New System.Drawing.Size(138, 26)
        Me.txtNacimiento.TabIndex = 22
        '
        'lblNacimiento
        '
        Me.lblNacimiento.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNacimiento.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblNacimiento.Location = New System.Drawing.Point(10, 139)
        Me.lblNacimiento.Name = "lblNacimiento"
        Me.lblNacimiento.Size = New System.Drawing.Size(98, 19)
        Me.lblNacimiento.TabIndex = 21
        Me.lblNacimiento.Text = "Nacimiento:"
        '
        'txtObservacion
        '
        Me.txtObservacion.Location = New System.Drawing.Point(116, 241)
        Me.txtObservacion.Name = "txtObservacion"
        Me.txtObservacion.Size = New System.Drawing.Size(423, 61)
        Me.txtObservacion.TabIndex = 15
        Me.txtObservacion.UseOptimizedRendering = True
        '
        'lblObservacion
        '
        Me.lblObservacion.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblObservacion.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblObservacion.Location = New System.Drawing.Point(116, 216)
        Me.lblObservacion.Name = "lblObservacion"
        Me.lblObservacion.Size = New System.Drawing.Size(105, 19)
        Me.lblObservacion.TabIndex = 14
        Me.lblObservacion.Text = "Observacion:"
        '
        'txtFechaFallecido
        '
        Me.txtFechaFallecido.EditValue = Nothing
        Me.txtFechaFallecido.Enabled = False
        Me.txtFechaFallecido.Location = New System.Drawing.Point(401, 174)
        Me.txtFechaFallecido.Name = "txtFechaFallecido"
        Me.txtFechaFallecido.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaFallecido.Properties.Appearance.Options.UseFont = True
        Me.txtFechaFallecido.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFechaFallecido.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFechaFallecido.Size = New System.Drawing.Size(138, 26)
        Me.txtFechaFallecido.TabIndex = 13
        '
        'rdbSexo
        '
        Me.rdbSexo.Location = New System.Drawing.Point(116, 174)
        Me.rdbSexo.Name = "rdbSexo"
        Me.rdbSexo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdbSexo.Properties.Appearance.Options.UseFont = True
        Me.rdbSexo.Properties.Columns = 2
        Me.rdbSexo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Macho"), New DevExpress.XtraEditors.Controls.RadioGroupItem(True, "Hembra")})
        Me.rdbSexo.Size = New System.Drawing.Size(169, 26)
        Me.rdbSexo.TabIndex = 11
        '
        'lblSexo
        '
        Me.lblSexo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSexo.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblSexo.Location = New System.Drawing.Point(62, 178)
        Me.lblSexo.Name = "lblSexo"
        Me.lblSexo.Size = New System.Drawing.Size(46, 19)
        Me.lblSexo.TabIndex = 10
        Me.lblSexo.Text = "Sexo:"
        '
        'bntQuitarRaza
        '
        Me.bntQuitarRaza.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.bntQuitarRaza.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.bntQuitarRaza.Appearance.Options.UseBackColor = True
        Me.bntQuitarRaza.Appearance.Options.UseForeColor = True
        Me.bntQuitarRaza.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.bntQuitarRaza.Image = CType(resources.GetObject("bntQuitarRaza.Image"), System.Drawing.Image)
        Me.bntQuitarRaza.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.bntQuitarRaza.Location = New System.Drawing.Point(508, 56)
        Me.bntQuitarRaza.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.bntQuitarRaza.Name = "bntQuitarRaza"
        Me.bntQuitarRaza.Size = New System.Drawing.Size(31, 24)
        Me.bntQuitarRaza.TabIndex = 6
        Me.bntQuitarRaza.TabStop = False
        '
        'chkFallecido
        '
        Me.chkFallecido.Location = New System.Drawing.Point(295, 176)
        Me.chkFallecido.Name = "chkFallecido"
        Me.chkFallecido.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFallecido.Properties.Appearance.Options.UseFont = True
        Me.chkFallecido.Properties.Caption = "Fallecido"
        Me.chkFallecido.Size = New System.Drawing.Size(104, 23)
        Me.chkFallecido.TabIndex = 12
        '
        'lblBytes
        '
        Me.lblBytes.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBytes.Location = New System.Drawing.Point(838, 1)
        Me.lblBytes.Name = "lblBytes"
        Me.lblBytes.Size = New System.Drawing.Size(36, 13)
        Me.lblBytes.TabIndex = 16
        Me.lblBytes.Text = "0 Bytes"
        '
        'btnCapturar
        '
        Me.btnCapturar.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnCapturar.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCapturar.Appearance.ForeColor = System.Drawing.Color.LightGray
        Me.btnCapturar.Appearance.Options.UseBackColor = True
        Me.btnCapturar.Appearance.Options.UseFont = True
        Me.btnCapturar.Appearance.Options.UseForeColor = True
        Me.btnCapturar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCapturar.Location = New System.Drawing.Point(665, 276)
        Me.btnCapturar.Name = "btnCapturar"
        Me.btnCapturar.Size = New System.Drawing.Size(105, 26)
        Me.btnCapturar.TabIndex = 19
        Me.btnCapturar.TabStop = False
        Me.btnCapturar.Text = "CAPTURAR"
        '
        'btnEliminarImagen
        '
        Me.btnEliminarImagen.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnEliminarImagen.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEliminarImagen.Appearance.ForeColor = System.Drawing.Color.LightGray
        Me.btnEliminarImagen.Appearance.Options.UseBackColor = True
        Me.btnEliminarImagen.Appearance.Options.UseFont = True
        Me.btnEliminarImagen.Appearance.Options.UseForeColor = True
        Me.btnEliminarImagen.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnEliminarImagen.Location = New System.Drawing.Point(770, 276)
        Me.btnEliminarImagen.Name = "btnEliminarImagen"
        Me.btnEliminarImagen.Size = New System.Drawing.Size(105, 26)
        Me.btnEliminarImagen.TabIndex = 20
        Me.btnEliminarImagen.TabStop = False
        Me.btnEliminarImagen.Text = "ELIMINAR"
        '
        'btnCargarImagen
        '
        Me.btnCargarImagen.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnCargarImagen.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCargarImagen.Appearance.ForeColor = System.Drawing.Color.LightGray
        Me.btnCargarImagen.Appearance.Options.UseBackColor = True
        Me.btnCargarImagen.Appearance.Options.UseFont = True
        Me.btnCargarImagen.Appearance.Options.UseForeColor = True
        Me.btnCargarImagen.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCargarImagen.Location = New System.Drawing.Point(560, 276)
        Me.btnCargarImagen.Name = "btnCargarImagen"
        Me.btnCargarImagen.Size = New System.Drawing.Size(105, 26)
        Me.btnCargarImagen.TabIndex = 18
        Me.btnCargarImagen.TabStop = False
        Me.btnCargarImagen.Text = "CARGAR"
        '
        'pbxImagen
        '
        Me.pbxImagen.Location = New System.Drawing.Point(561, 20)
        Me.pbxImagen.Name = "pbxImagen"
        Me.pbxImagen.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pbxImagen.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.pbxImagen.Size = New System.Drawing.Size(314, 250)
        Me.pbxImagen.TabIndex = 17
        '
        'lklCliente
        '
        Me.lklCliente.EditValue = "Cliente:"
        Me.lklCliente.Location = New System.Drawing.Point(34, 98)
        Me.lklCliente.Name = "lklCliente"
        Me.lklCliente.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lklCliente.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lklCliente.Properties.Appearance.Options.UseBackColor = True
        Me.lklCliente.Properties.Appearance.Options.UseFont = True
        Me.lklCliente.Properties.Appearance.Options.UseTextOptions = True
        Me.lklCliente.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lklCliente.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lklCliente.Size = New System.Drawing.Size(74, 24)
        Me.lklCliente.TabIndex = 7
        Me.lklCliente.TabStop = False
        '
        'lklRaza
        '
        Me.lklRaza.EditValue = "Raza:"
        Me.lklRaza.Location = New System.Drawing.Point(34, 56)
        Me.lklRaza.Name = "lklRaza"
        Me.lklRaza.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lklRaza.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lklRaza.Properties.Appearance.Options.UseBackColor = True
        Me.lklRaza.Properties.Appearance.Options.UseFont = True
        Me.lklRaza.Properties.Appearance.Options.UseTextOptions = True
        Me.lklRaza.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lklRaza.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lklRaza.Size = New System.Drawing.Size(74, 24)
        Me.lklRaza.TabIndex = 4
        Me.lklRaza.TabStop = False
        '
        'lblID
        '
        Me.lblID.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblID.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblID.Location = New System.Drawing.Point(83, 18)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(25, 19)
        Me.lblID.TabIndex = 0
        Me.lblID.Text = "ID:"
        '
        'txtID
        '
        Me.txtID.Enabled = False
        Me.txtID.Location = New System.Drawing.Point(116, 16)
        Me.txtID.Margin = New System.Windows.Forms.Padding(0)
        Me.txtID.Name = "txtID"
        Me.txtID.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtID.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtID.Properties.Appearance.Options.UseBackColor = True
        Me.txtID.Properties.Appearance.Options.UseFont = True
        Me.txtID.Properties.Appearance.Options.UseForeColor = True
        Me.txtID.Properties.Appearance.Options.UseTextOptions = True
        Me.txtID.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtID.Properties.ReadOnly = True
        Me.txtID.Size = New System.Drawing.Size(53, 24)
        Me.txtID.TabIndex = 1
        '
        'txtNombre
        '
        Me.txtNombre.Location = New System.Drawing.Point(246, 16)
        Me.txtNombre.Name = "txtNombre"
        Me.txtNombre.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtNombre.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNombre.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtNombre.Properties.Appearance.Options.UseBackColor = True
        Me.txtNombre.Properties.Appearance.Options.UseFont = True
        Me.txtNombre.Properties.Appearance.Options.UseForeColor = True
        Me.txtNombre.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNombre.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtNombre.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNombre.Size = New System.Drawing.Size(293, 24)
        Me.txtNombre.TabIndex = 3
        '
        'lblDescripcion
        '
        Me.lblDescripcion.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescripcion.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblDescripcion.Location = New System.Drawing.Point(170, 18)
        Me.lblDescripcion.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Size = New System.Drawing.Size(70, 19)
        Me.lblDescripcion.TabIndex = 2
        Me.lblDescripcion.Text = "Nombre:"
        '
        'cbxRaza
        '
        Me.cbxRaza.Location = New System.Drawing.Point(116, 56)
        Me.cbxRaza.Name = "cbxRaza"
        Me.cbxRaza.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxRaza.Properties.Appearance.Options.UseFont = True
        Me.cbxRaza.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxRaza.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxRaza.Properties.View = Me.SearchLookUpEdit1View
        Me.cbxRaza.Size = New System.Drawing.Size(385, 24)
        Me.cbxRaza.TabIndex = 5
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
        '
        'cbxCliente
        '
        Me.cbxCliente.Location = New System.Drawing.Point(116, 98)
        Me.cbxCliente.Name = "cbxCliente"
        Me.cbxCliente.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxCliente.Properties.Appearance.Options.UseFont = True
        Me.cbxCliente.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxCliente.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxCliente.Properties.View = Me.GridView1
        Me.cbxCliente.Size = New System.Drawing.Size(385, 24)
        Me.cbxCliente.TabIndex = 8
        '
        'GridView1
        '
        Me.GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'btnAceptar
        '
        Me.btnAceptar.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAceptar.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnAceptar.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnAceptar.Appearance.Options.UseBackColor = True
        Me.btnAceptar.Appearance.Options.UseFont = True
        Me.btnAceptar.Appearance.Options.UseForeColor = True
        Me.btnAceptar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnAceptar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAceptar.Image = CType(resources.GetObject("btnAceptar.Image"), System.Drawing.Image)
        Me.btnAceptar.Location = New System.Drawing.Point(570, 422)
        Me.btnAceptar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(156, 68)
        Me.btnAceptar.TabIndex = 2
        Me.btnAceptar.Text = "ACEPTAR"
        '
        'btnCancelar
        '
        Me.btnCancelar.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCancelar.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnCancelar.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnCancelar.Appearance.Options.UseBackColor = True
        Me.btnCancelar.Appearance.Options.UseFont = True
        Me.btnCancelar.Appearance.Options.UseForeColor = True
        Me.btnCancelar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCancelar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancelar.Image = CType(resources.GetObject("btnCancelar.Image"), System.Drawing.Image)
        Me.btnCancelar.Location = New System.Drawing.Point(726, 422)
        Me.btnCancelar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(157, 68)
        Me.btnCancelar.TabIndex = 3
        Me.btnCancelar.Text = "CANCELAR"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel2, 3)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(882, 67)
        Me.TableLayoutPanel2.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 23.75!)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(882, 67)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "MASCOTA"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1, 422)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(569, 68)
        Me.Panel2.TabIndex = 1
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.CustomizationFormText = "ID:"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem1"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(122, 24)
        Me.LayoutControlItem4.Text = "ID:"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(64, 13)
        Me.LayoutControlItem4.TextToControlDistance = 5
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.CustomizationFormText = "ID:"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem1"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(122, 24)
        Me.LayoutControlItem3.Text = "ID:"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(64, 13)
        Me.LayoutControlItem3.TextToControlDistance = 5
        '
        'frmMascota
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 491)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frmMascota"
        Me.Text = "frmMascota"
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.txtAños.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNacimiento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNacimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaFallecido.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaFallecido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdbSexo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFallecido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lklCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lklRaza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNombre.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxRaza.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnQuitarCliente As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents bntQuitarRaza As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkFallecido As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblBytes As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCapturar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEliminarImagen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCargarImagen As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pbxImagen As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lklCliente As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents lklRaza As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents lblID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtNombre As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDescripcion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancelar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents GalleryControlGallery1 As DevExpress.XtraBars.Ribbon.Gallery.GalleryControlGallery
    Friend WithEvents ToolTipController2 As DevExpress.Utils.ToolTipController
    Friend WithEvents rdbSexo As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblSexo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFechaFallecido As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblObservacion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObservacion As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtNacimiento As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblNacimiento As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAños As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAños As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbxRaza As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cbxCliente As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
End Class
