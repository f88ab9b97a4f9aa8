<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClasificacionesProducto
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClasificacionesProducto))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.dgvProducto = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel5 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnAdministrarClasificacion3 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancelarClasificacion3 = New DevExpress.XtraEditors.SimpleButton()
        Me.chkActivarClasificacion3 = New DevExpress.XtraEditors.ToggleSwitch()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnAdministrarClasificacion2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancelarClasificacion2 = New DevExpress.XtraEditors.SimpleButton()
        Me.chkActivarClasificacion2 = New DevExpress.XtraEditors.ToggleSwitch()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnAdministrarClasificacion1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancelarClasificacion1 = New DevExpress.XtraEditors.SimpleButton()
        Me.chkActivarClasificacion1 = New DevExpress.XtraEditors.ToggleSwitch()
        Me.lbClasificacion1 = New DevExpress.XtraEditors.ListBoxControl()
        Me.lbClasificacion2 = New DevExpress.XtraEditors.ListBoxControl()
        Me.lbClasificacion3 = New DevExpress.XtraEditors.ListBoxControl()
        Me.GridControl5 = New DevExpress.XtraGrid.GridControl()
        Me.dgvProductoClasificado = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel5.SuspendLayout()
        CType(Me.chkActivarClasificacion3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel4.SuspendLayout()
        CType(Me.chkActivarClasificacion2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel3.SuspendLayout()
        CType(Me.chkActivarClasificacion1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbClasificacion1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbClasificacion2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbClasificacion3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvProductoClasificado, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 385.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 288.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblTitulo, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GridControl1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.GridControl5, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel2, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 2, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1267, 597)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lblTitulo
        '
        Me.lblTitulo.AutoSize = True
        Me.lblTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblTitulo, 4)
        Me.lblTitulo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitulo.Font = New System.Drawing.Font("Tahoma", 23.75!)
        Me.lblTitulo.ForeColor = System.Drawing.Color.White
        Me.lblTitulo.Location = New System.Drawing.Point(0, 0)
        Me.lblTitulo.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(1267, 59)
        Me.lblTitulo.TabIndex = 1
        Me.lblTitulo.Text = "ASIGNACION DE CLASIFICACIONES"
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 79)
        Me.GridControl1.MainView = Me.dgvProducto
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(385, 471)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvProducto})
        '
        'dgvProducto
        '
        Me.dgvProducto.GridControl = Me.GridControl1
        Me.dgvProducto.Name = "dgvProducto"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.FlowLayoutPanel5, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.FlowLayoutPanel4, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.FlowLayoutPanel3, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lbClasificacion1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lbClasificacion2, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lbClasificacion3, 0, 5)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(385, 79)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 6
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(288, 471)
        Me.TableLayoutPanel2.TabIndex = 4
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.Controls.Add(Me.Label3)
        Me.FlowLayoutPanel5.Controls.Add(Me.btnAdministrarClasificacion3)
        Me.FlowLayoutPanel5.Controls.Add(Me.btnCancelarClasificacion3)
        Me.FlowLayoutPanel5.Controls.Add(Me.chkActivarClasificacion3)
        Me.FlowLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(0, 314)
        Me.FlowLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(288, 22)
        Me.FlowLayoutPanel5.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(137, 20)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "CLASIFICACION 3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnAdministrarClasificacion3
        '
        Me.btnAdministrarClasificacion3.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnAdministrarClasificacion3.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAdministrarClasificacion3.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Bold)
        Me.btnAdministrarClasificacion3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnAdministrarClasificacion3.Appearance.Options.UseBackColor = True
        Me.btnAdministrarClasificacion3.Appearance.Options.UseFont = True
        Me.btnAdministrarClasificacion3.Appearance.Options.UseForeColor = True
        Me.btnAdministrarClasificacion3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnAdministrarClasificacion3.Enabled = False
        Me.btnAdministrarClasificacion3.Image = CType(resources.GetObject("btnAdministrarClasificacion3.Image"), System.Drawing.Image)
        Me.btnAdministrarClasificacion3.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnAdministrarClasificacion3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.btnAdministrarClasificacion3.Location = New System.Drawing.Point(137, 0)
        Me.btnAdministrarClasificacion3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnAdministrarClasificacion3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAdministrarClasificacion3.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAdministrarClasificacion3.Name = "btnAdministrarClasificacion3"
        Me.btnAdministrarClasificacion3.Size = New System.Drawing.Size(28, 20)
        Me.btnAdministrarClasificacion3.TabIndex = 4
        Me.btnAdministrarClasificacion3.TabStop = False
        '
        'btnCancelarClasificacion3
        '
        Me.btnCancelarClasificacion3.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnCancelarClasificacion3.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCancelarClasificacion3.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Bold)
        Me.btnCancelarClasificacion3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnCancelarClasificacion3.Appearance.Options.UseBackColor = True
        Me.btnCancelarClasificacion3.Appearance.Options.UseFont = True
        Me.btnCancelarClasificacion3.Appearance.Options.UseForeColor = True
        Me.btnCancelarClasificacion3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCancelarClasificacion3.Enabled = False
        Me.btnCancelarClasificacion3.Image = CType(resources.GetObject("btnCancelarClasificacion3.Image"), System.Drawing.Image)
        Me.btnCancelarClasificacion3.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnCancelarClasificacion3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.btnCancelarClasificacion3.Location = New System.Drawing.Point(165, 0)
        Me.btnCancelarClasificacion3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnCancelarClasificacion3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCancelarClasificacion3.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCancelarClasificacion3.Name = "btnCancelarClasificacion3"
        Me.btnCancelarClasificacion3.Size = New System.Drawing.Size(28, 20)
        Me.btnCancelarClasificacion3.TabIndex = 7
        Me.btnCancelarClasificacion3.TabStop = False
        '
        'chkActivarClasificacion3
        '
        Me.chkActivarClasificacion3.AutoSizeInLayoutControl = True
        Me.chkActivarClasificacion3.Location = New System.Drawing.Point(193, 0)
        Me.chkActivarClasificacion3.Margin = New System.Windows.Forms.Padding(0)
        Me.chkActivarClasificacion3.Name = "chkActivarClasificacion3"
        Me.chkActivarClasificacion3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.chkActivarClasificacion3.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkActivarClasificacion3.Properties.Appearance.Options.UseFont = True
        Me.chkActivarClasificacion3.Properties.Appearance.Options.UseForeColor = True
        Me.chkActivarClasificacion3.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkActivarClasificacion3.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkActivarClasificacion3.Properties.OffText = "OFF"
        Me.chkActivarClasificacion3.Properties.OnText = "ON"
        Me.chkActivarClasificacion3.Size = New System.Drawing.Size(95, 22)
        Me.chkActivarClasificacion3.TabIndex = 8
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.Controls.Add(Me.Label2)
        Me.FlowLayoutPanel4.Controls.Add(Me.btnAdministrarClasificacion2)
        Me.FlowLayoutPanel4.Controls.Add(Me.btnCancelarClasificacion2)
        Me.FlowLayoutPanel4.Controls.Add(Me.chkActivarClasificacion2)
        Me.FlowLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(0, 157)
        Me.FlowLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(288, 24)
        Me.FlowLayoutPanel4.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(137, 20)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "CLASIFICACION 2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnAdministrarClasificacion2
        '
        Me.btnAdministrarClasificacion2.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnAdministrarClasificacion2.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAdministrarClasificacion2.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Bold)
        Me.btnAdministrarClasificacion2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnAdministrarClasificacion2.Appearance.Options.UseBackColor = True
        Me.btnAdministrarClasificacion2.Appearance.Options.UseFont = True
        Me.btnAdministrarClasificacion2.Appearance.Options.UseForeColor = True
        Me.btnAdministrarClasificacion2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnAdministrarClasificacion2.Enabled = False
        Me.btnAdministrarClasificacion2.Image = CType(resources.GetObject("btnAdministrarClasificacion2.Image"), System.Drawing.Image)
        Me.btnAdministrarClasificacion2.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnAdministrarClasificacion2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.btnAdministrarClasificacion2.Location = New System.Drawing.Point(137, 0)
        Me.btnAdministrarClasificacion2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnAdministrarClasificacion2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAdministrarClasificacion2.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAdministrarClasificacion2.Name = "btnAdministrarClasificacion2"
        Me.btnAdministrarClasificacion2.Size = New System.Drawing.Size(28, 20)
        Me.btnAdministrarClasificacion2.TabIndex = 4
        Me.btnAdministrarClasificacion2.TabStop = False
        '
        'btnCancelarClasificacion2
        '
        Me.btnCancelarClasificacion2.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnCancelarClasificacion2.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCancelarClasificacion2.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Bold)
        Me.btnCancelarClasificacion2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnCancelarClasificacion2.Appearance.Options.UseBackColor = True
        Me.btnCancelarClasificacion2.Appearance.Options.UseFont = True
        Me.btnCancelarClasificacion2.Appearance.Options.UseForeColor = True
        Me.btnCancelarClasificacion2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCancelarClasificacion2.Enabled = False
        Me.btnCancelarClasificacion2.Image = CType(resources.GetObject("btnCancelarClasificacion2.Image"), System.Drawing.Image)
        Me.btnCancelarClasificacion2.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnCancelarClasificacion2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.btnCancelarClasificacion2.Location = New System.Drawing.Point(165, 0)
        Me.btnCancelarClasificacion2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnCancelarClasificacion2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCancelarClasificacion2.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCancelarClasificacion2.Name = "btnCancelarClasificacion2"
        Me.btnCancelarClasificacion2.Size = New System.Drawing.Size(28, 20)
        Me.btnCancelarClasificacion2.TabIndex = 7
        Me.btnCancelarClasificacion2.TabStop = False
        '
        'chkActivarClasificacion2
        '
        Me.chkActivarClasificacion2.AutoSizeInLayoutControl = True
        Me.chkActivarClasificacion2.Location = New System.Drawing.Point(193, 0)
        Me.chkActivarClasificacion2.Margin = New System.Windows.Forms.Padding(0)
        Me.chkActivarClasificacion2.Name = "chkActivarClasificacion2"
        Me.chkActivarClasificacion2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.chkActivarClasificacion2.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkActivarClasificacion2.Properties.Appearance.Options.UseFont = True
        Me.chkActivarClasificacion2.Properties.Appearance.Options.UseForeColor = True
        Me.chkActivarClasificacion2.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkActivarClasificacion2.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkActivarClasificacion2.Properties.OffText = "OFF"
        Me.chkActivarClasificacion2.Properties.OnText = "ON"
        Me.chkActivarClasificacion2.Size = New System.Drawing.Size(95, 22)
        Me.chkActivarClasificacion2.TabIndex = 8
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.Label1)
        Me.FlowLayoutPanel3.Controls.Add(Me.btnAdministrarClasificacion1)
        Me.FlowLayoutPanel3.Controls.Add(Me.btnCancelarClasificacion1)
        Me.FlowLayoutPanel3.Controls.Add(Me.chkActivarClasificacion1)
        Me.FlowLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(288, 24)
        Me.FlowLayoutPanel3.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 20)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "CLASIFICACION 1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnAdministrarClasificacion1
        '
        Me.btnAdministrarClasificacion1.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnAdministrarClasificacion1.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAdministrarClasificacion1.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Bold)
        Me.btnAdministrarClasificacion1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnAdministrarClasificacion1.Appearance.Options.UseBackColor = True
        Me.btnAdministrarClasificacion1.Appearance.Options.UseFont = True
        Me.btnAdministrarClasificacion1.Appearance.Options.UseForeColor = True
        Me.btnAdministrarClasificacion1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnAdministrarClasificacion1.Enabled = False
        Me.btnAdministrarClasificacion1.Image = CType(resources.GetObject("btnAdministrarClasificacion1.Image"), System.Drawing.Image)
        Me.btnAdministrarClasificacion1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnAdministrarClasificacion1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.btnAdministrarClasificacion1.Location = New System.Drawing.Point(137, 0)
        Me.btnAdministrarClasificacion1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnAdministrarClasificacion1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAdministrarClasificacion1.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAdministrarClasificacion1.Name = "btnAdministrarClasificacion1"
        Me.btnAdministrarClasificacion1.Size = New System.Drawing.Size(28, 20)
        Me.btnAdministrarClasificacion1.TabIndex = 4
        Me.btnAdministrarClasificacion1.TabStop = False
        '
        'btnCancelarClasificacion1
        '
        Me.btnCancelarClasificacion1.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnCancelarClasificacion1.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCancelarClasificacion1.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Bold)
        Me.btnCancelarClasificacion1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnCancelarClasificacion1.Appearance.Options.UseBackColor = True
        Me.btnCancelarClasificacion1.Appearance.Options.UseFont = True
        Me.btnCancelarClasificacion1.Appearance.Options.UseForeColor = True
        Me.btnCancelarClasificacion1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCancelarClasificacion1.Enabled = False
        Me.btnCancelarClasificacion1.Image = CType(resources.GetObject("btnCancelarClasificacion1.Image"), System.Drawing.Image)
        Me.btnCancelarClasificacion1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnCancelarClasificacion1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.btnCancelarClasificacion1.Location = New System.Drawing.Point(165, 0)
        Me.btnCancelarClasificacion1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnCancelarClasificacion1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCancelarClasificacion1.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCancelarClasificacion1.Name = "btnCancelarClasificacion1"
        Me.btnCancelarClasificacion1.Size = New System.Drawing.Size(28, 20)
        Me.btnCancelarClasificacion1.TabIndex = 6
        Me.btnCancelarClasificacion1.TabStop = False
        '
        'chkActivarClasificacion1
        '
        Me.chkActivarClasificacion1.AutoSizeInLayoutControl = True
        Me.chkActivarClasificacion1.Location = New System.Drawing.Point(193, 0)
        Me.chkActivarClasificacion1.Margin = New System.Windows.Forms.Padding(0)
        Me.chkActivarClasificacion1.Name = "chkActivarClasificacion1"
        Me.chkActivarClasificacion1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.chkActivarClasificacion1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkActivarClasificacion1.Properties.Appearance.Options.UseFont = True
        Me.chkActivarClasificacion1.Properties.Appearance.Options.UseForeColor = True
        Me.chkActivarClasificacion1.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkActivarClasificacion1.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkActivarClasificacion1.Properties.OffText = "OFF"
        Me.chkActivarClasificacion1.Properties.OnText = "ON"
        Me.chkActivarClasificacion1.Size = New System.Drawing.Size(95, 22)
        Me.chkActivarClasificacion1.TabIndex = 7
        '
        'lbClasificacion1
        '
        Me.lbClasificacion1.Appearance.BackColor = System.Drawing.Color.Gainsboro
        Me.lbClasificacion1.Appearance.Options.UseBackColor = True
        Me.lbClasificacion1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbClasificacion1.Enabled = False
        Me.lbClasificacion1.Location = New System.Drawing.Point(3, 27)
        Me.lbClasificacion1.Name = "lbClasificacion1"
        Me.lbClasificacion1.Size = New System.Drawing.Size(282, 127)
        Me.lbClasificacion1.TabIndex = 12
        '
        'lbClasificacion2
        '
        Me.lbClasificacion2.Appearance.BackColor = System.Drawing.Color.Gainsboro
        Me.lbClasificacion2.Appearance.Options.UseBackColor = True
        Me.lbClasificacion2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbClasificacion2.Enabled = False
        Me.lbClasificacion2.Location = New System.Drawing.Point(3, 184)
        Me.lbClasificacion2.Name = "lbClasificacion2"
        Me.lbClasificacion2.Size = New System.Drawing.Size(282, 127)
        Me.lbClasificacion2.TabIndex = 13
        '
        'lbClasificacion3
        '
        Me.lbClasificacion3.Appearance.BackColor = System.Drawing.Color.Gainsboro
        Me.lbClasificacion3.Appearance.Options.UseBackColor = True
        Me.lbClasificacion3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbClasificacion3.Enabled = False
        Me.lbClasificacion3.Location = New System.Drawing.Point(3, 339)
        Me.lbClasificacion3.Name = "lbClasificacion3"
        Me.lbClasificacion3.Size = New System.Drawing.Size(282, 129)
        Me.lbClasificacion3.TabIndex = 14
        '
        'GridControl5
        '
        Me.GridControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl5.Location = New System.Drawing.Point(724, 82)
        Me.GridControl5.MainView = Me.dgvProductoClasificado
        Me.GridControl5.Name = "GridControl5"
        Me.GridControl5.Size = New System.Drawing.Size(540, 465)
        Me.GridControl5.TabIndex = 5
        Me.GridControl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvProductoClasificado})
        '
        'dgvProductoClasificado
        '
        Me.dgvProductoClasificado.GridControl = Me.GridControl5
        Me.dgvProductoClasificado.Name = "dgvProductoClasificado"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.btnSalir)
        Me.FlowLayoutPanel2.Controls.Add(Me.SimpleButton3)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(721, 550)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(546, 47)
        Me.FlowLayoutPanel2.TabIndex = 7
        '
        'btnSalir
        '
        Me.btnSalir.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnSalir.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Bold)
        Me.btnSalir.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnSalir.Appearance.Options.UseBackColor = True
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Appearance.Options.UseForeColor = True
        Me.btnSalir.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSalir.Image = CType(resources.GetObject("btnSalir.Image"), System.Drawing.Image)
        Me.btnSalir.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnSalir.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.btnSalir.Location = New System.Drawing.Point(419, 0)
        Me.btnSalir.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnSalir.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSalir.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(127, 47)
        Me.btnSalir.TabIndex = 3
        Me.btnSalir.TabStop = False
        Me.btnSalir.Text = "SALIR"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton3.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SimpleButton3.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.SimpleButton3.Appearance.Options.UseBackColor = True
        Me.SimpleButton3.Appearance.Options.UseFont = True
        Me.SimpleButton3.Appearance.Options.UseForeColor = True
        Me.SimpleButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.SimpleButton3.Image = CType(resources.GetObject("SimpleButton3.Image"), System.Drawing.Image)
        Me.SimpleButton3.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.SimpleButton3.Location = New System.Drawing.Point(205, 0)
        Me.SimpleButton3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SimpleButton3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton3.Margin = New System.Windows.Forms.Padding(0)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(214, 47)
        Me.SimpleButton3.TabIndex = 4
        Me.SimpleButton3.TabStop = False
        Me.SimpleButton3.Text = "ACTUALIZAR"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.FlowLayoutPanel1, 0, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(673, 79)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 106.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 80.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(48, 471)
        Me.TableLayoutPanel3.TabIndex = 8
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.SimpleButton1)
        Me.FlowLayoutPanel1.Controls.Add(Me.SimpleButton2)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 73)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(48, 106)
        Me.FlowLayoutPanel1.TabIndex = 6
        '
        'SimpleButton1
        '
        Me.SimpleButton1.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.SimpleButton1.Location = New System.Drawing.Point(0, 0)
        Me.SimpleButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SimpleButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(0)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(47, 47)
        Me.SimpleButton1.TabIndex = 4
        Me.SimpleButton1.TabStop = False
        '
        'SimpleButton2
        '
        Me.SimpleButton2.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton2.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SimpleButton2.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleButton2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.SimpleButton2.Appearance.Options.UseBackColor = True
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Appearance.Options.UseForeColor = True
        Me.SimpleButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.SimpleButton2.Image = CType(resources.GetObject("SimpleButton2.Image"), System.Drawing.Image)
        Me.SimpleButton2.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.SimpleButton2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.SimpleButton2.Location = New System.Drawing.Point(0, 47)
        Me.SimpleButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SimpleButton2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton2.Margin = New System.Windows.Forms.Padding(0)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(47, 47)
        Me.SimpleButton2.TabIndex = 5
        Me.SimpleButton2.TabStop = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(0, 59)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(385, 20)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "PRODUCTOS SIN ASOCIAR"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(385, 59)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(288, 20)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "CLASIFICACIONES"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(94, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label6, 2)
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(673, 59)
        Me.Label6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(594, 20)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "PRODUCTOS YA ASOCIADOS"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmClasificacionesProducto
        '
        Me.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1267, 597)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmClasificacionesProducto"
        Me.Text = "frmClasificacionesProducto"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvProducto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel5.ResumeLayout(False)
        CType(Me.chkActivarClasificacion3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel4.ResumeLayout(False)
        CType(Me.chkActivarClasificacion2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        CType(Me.chkActivarClasificacion1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbClasificacion1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbClasificacion2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbClasificacion3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvProductoClasificado, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblTitulo As System.Windows.Forms.Label
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvProducto As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GridControl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvProductoClasificado As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel5 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnAdministrarClasificacion3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnAdministrarClasificacion2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnAdministrarClasificacion1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnCancelarClasificacion3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancelarClasificacion2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancelarClasificacion1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lbClasificacion1 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents lbClasificacion2 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents lbClasificacion3 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents chkActivarClasificacion3 As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents chkActivarClasificacion2 As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents chkActivarClasificacion1 As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
End Class
