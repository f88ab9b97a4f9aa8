<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ocxTicketProducto
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxTicketProducto))
        Me.chkAutomatico = New DevExpress.XtraEditors.ToggleSwitch()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnActualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.txtBusqueda = New DevExpress.XtraEditors.TextEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.StockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CambiarPrecioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CantidadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComplementoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AplicarDescuentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AsignarPersonalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.dgvProducto = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnMasVEndidos = New DevExpress.XtraEditors.SimpleButton()
        Me.btnStock = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFavoritos = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSeleccionar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCantidad = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.OcxProductos1 = New VELLETEC.ocxProductos()
        Me.xtpMesa = New DevExpress.XtraTab.XtraTabPage()
        Me.OcxMesas1 = New VELLETEC.ocxMesas()
        Me.xtpKDS = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.dgvKDS = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.txtCantidad = New DevExpress.XtraEditors.SpinEdit()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblCantidad = New DevExpress.XtraEditors.LabelControl()
        Me.OcxCodigoBarra1 = New VELLETEC.ocxCodigoBarra()
        Me.OcxMascotas1 = New VELLETEC.ocxMascotas()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.chkAutomatico.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.txtBusqueda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.dgvProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.xtpMesa.SuspendLayout()
        Me.xtpKDS.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvKDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantidad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkAutomatico
        '
        Me.chkAutomatico.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chkAutomatico.EditValue = True
        Me.chkAutomatico.Location = New System.Drawing.Point(905, 0)
        Me.chkAutomatico.Margin = New System.Windows.Forms.Padding(0)
        Me.chkAutomatico.Name = "chkAutomatico"
        Me.chkAutomatico.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkAutomatico.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.chkAutomatico.Properties.Appearance.Options.UseFont = True
        Me.chkAutomatico.Properties.Appearance.Options.UseForeColor = True
        Me.chkAutomatico.Properties.AutoHeight = False
        Me.chkAutomatico.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkAutomatico.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkAutomatico.Properties.OffText = "Manu"
        Me.chkAutomatico.Properties.OnText = "Auto"
        Me.chkAutomatico.Size = New System.Drawing.Size(123, 32)
        Me.chkAutomatico.TabIndex = 3
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Appearance.BackColor = System.Drawing.Color.Gray
        Me.XtraTabControl1.Appearance.Options.UseBackColor = True
        Me.XtraTabControl1.AppearancePage.Header.BackColor = System.Drawing.Color.DarkGray
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.XtraTabControl1.AppearancePage.Header.Options.UseBackColor = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseForeColor = True
        Me.XtraTabControl1.AppearancePage.PageClient.BackColor = System.Drawing.Color.Gray
        Me.XtraTabControl1.AppearancePage.PageClient.Options.UseBackColor = True
        Me.XtraTabControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.XtraTabControl1.BorderStylePage = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.TableLayoutPanel1.SetColumnSpan(Me.XtraTabControl1, 7)
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.HeaderLocation = CType(1, DevExpress.XtraTab.TabHeaderLocation)
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 32)
        Me.XtraTabControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.XtraTabControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.PaintStyleName = "Flat"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Size = New System.Drawing.Size(1028, 409)
        Me.XtraTabControl1.TabIndex = 9
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.xtpMesa, Me.xtpKDS})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.XtraTabPage1.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraTabPage1.Controls.Add(Me.TableLayoutPanel2)
        Me.XtraTabPage1.Margin = New System.Windows.Forms.Padding(0)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(997, 407)
        Me.XtraTabPage1.Text = "Productos"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 82.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.LabelControl1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnActualizar, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txtBusqueda, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.GridControl1, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(997, 407)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(82, 37)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Producto:  "
        '
        'btnActualizar
        '
        Me.btnActualizar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnActualizar.Image = CType(resources.GetObject("btnActualizar.Image"), System.Drawing.Image)
        Me.btnActualizar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnActualizar.Location = New System.Drawing.Point(897, 0)
        Me.btnActualizar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnActualizar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnActualizar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnActualizar.Name = "btnActualizar"
        Me.btnActualizar.Size = New System.Drawing.Size(100, 37)
        Me.btnActualizar.TabIndex = 2
        Me.btnActualizar.ToolTip = "Actualizar el listado de Productos"
        '
        'txtBusqueda
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.txtBusqueda, 3)
        Me.txtBusqueda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBusqueda.Location = New System.Drawing.Point(82, 0)
        Me.txtBusqueda.Margin = New System.Windows.Forms.Padding(0)
        Me.txtBusqueda.Name = "txtBusqueda"
        Me.txtBusqueda.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBusqueda.Properties.Appearance.Options.UseFont = True
        Me.txtBusqueda.Properties.AutoHeight = False
        Me.txtBusqueda.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.txtBusqueda.Size = New System.Drawing.Size(815, 37)
        Me.txtBusqueda.TabIndex = 1
        '
        'GridControl1
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.GridControl1, 5)
        Me.GridControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 77)
        Me.GridControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.GridControl1.MainView = Me.dgvProducto
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(997, 330)
        Me.GridControl1.TabIndex = 5
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvProducto})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StockToolStripMenuItem, Me.CambiarPrecioToolStripMenuItem, Me.CantidadToolStripMenuItem, Me.ComplementoToolStripMenuItem, Me.ToolStripSeparator1, Me.AplicarDescuentoToolStripMenuItem, Me.AsignarPersonalToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(205, 142)
        '
        'StockToolStripMenuItem
        '
        Me.StockToolStripMenuItem.Image = CType(resources.GetObject("StockToolStripMenuItem.Image"), System.Drawing.Image)
        Me.StockToolStripMenuItem.Name = "StockToolStripMenuItem"
        Me.StockToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.StockToolStripMenuItem.Text = "Stock en otros Depositos"
        '
        'CambiarPrecioToolStripMenuItem
        '
        Me.CambiarPrecioToolStripMenuItem.Image = CType(resources.GetObject("CambiarPrecioToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CambiarPrecioToolStripMenuItem.Name = "CambiarPrecioToolStripMenuItem"
        Me.CambiarPrecioToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.CambiarPrecioToolStripMenuItem.Text = "Cambiar Precio"
        '
        'CantidadToolStripMenuItem
        '
        Me.CantidadToolStripMenuItem.Image = CType(resources.GetObject("CantidadToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CantidadToolStripMenuItem.Name = "CantidadToolStripMenuItem"
        Me.CantidadToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.CantidadToolStripMenuItem.Text = "Cantidad"
        '
        'ComplementoToolStripMenuItem
        '
        Me.ComplementoToolStripMenuItem.Image = CType(resources.GetObject("ComplementoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ComplementoToolStripMenuItem.Name = "ComplementoToolStripMenuItem"
        Me.ComplementoToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.ComplementoToolStripMenuItem.Text = "Complemento"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(201, 6)
        '
        'AplicarDescuentoToolStripMenuItem
        '
        Me.AplicarDescuentoToolStripMenuItem.Image = CType(resources.GetObject("AplicarDescuentoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AplicarDescuentoToolStripMenuItem.Name = "AplicarDescuentoToolStripMenuItem"
        Me.AplicarDescuentoToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.AplicarDescuentoToolStripMenuItem.Text = "Aplicar Descuento"
        '
        'AsignarPersonalToolStripMenuItem
        '
        Me.AsignarPersonalToolStripMenuItem.Image = CType(resources.GetObject("AsignarPersonalToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AsignarPersonalToolStripMenuItem.Name = "AsignarPersonalToolStripMenuItem"
        Me.AsignarPersonalToolStripMenuItem.Size = New System.Drawing.Size(204, 22)
        Me.AsignarPersonalToolStripMenuItem.Text = "Asignar Personal"
        '
        'dgvProducto
        '
        Me.dgvProducto.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvProducto.Appearance.Row.Options.UseFont = True
        Me.dgvProducto.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.dgvProducto.GridControl = Me.GridControl1
        Me.dgvProducto.Name = "dgvProducto"
        Me.dgvProducto.OptionsView.ShowGroupPanel = False
        Me.dgvProducto.RowHeight = 20
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 5
        Me.TableLayoutPanel2.SetColumnSpan(Me.TableLayoutPanel3, 5)
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 29.41176!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.64706!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.64706!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.64706!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 17.64706!))
        Me.TableLayoutPanel3.Controls.Add(Me.btnMasVEndidos, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnStock, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnFavoritos, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnSeleccionar, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnCantidad, 1, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 37)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(997, 40)
        Me.TableLayoutPanel3.TabIndex = 10
        '
        'btnMasVEndidos
        '
        Me.btnMasVEndidos.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnMasVEndidos.Appearance.Options.UseBackColor = True
        Me.btnMasVEndidos.Appearance.Options.UseTextOptions = True
        Me.btnMasVEndidos.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnMasVEndidos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMasVEndidos.Image = CType(resources.GetObject("btnMasVEndidos.Image"), System.Drawing.Image)
        Me.btnMasVEndidos.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnMasVEndidos.Location = New System.Drawing.Point(818, 0)
        Me.btnMasVEndidos.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnMasVEndidos.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnMasVEndidos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMasVEndidos.Name = "btnMasVEndidos"
        Me.btnMasVEndidos.Size = New System.Drawing.Size(179, 40)
        Me.btnMasVEndidos.TabIndex = 4
        Me.btnMasVEndidos.Text = "MAS VENDIDOS"
        Me.btnMasVEndidos.ToolTip = "Mas Vendidos"
        '
        'btnStock
        '
        Me.btnStock.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnStock.Appearance.Options.UseBackColor = True
        Me.btnStock.Appearance.Options.UseTextOptions = True
        Me.btnStock.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnStock.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnStock.Image = CType(resources.GetObject("btnStock.Image"), System.Drawing.Image)
        Me.btnStock.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnStock.Location = New System.Drawing.Point(468, 0)
        Me.btnStock.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnStock.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnStock.Margin = New System.Windows.Forms.Padding(0)
        Me.btnStock.Name = "btnStock"
        Me.btnStock.Size = New System.Drawing.Size(175, 40)
        Me.btnStock.TabIndex = 9
        Me.btnStock.Text = "STOCK EN DEPOSITOS"
        '
        'btnFavoritos
        '
        Me.btnFavoritos.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFavoritos.Appearance.Options.UseBackColor = True
        Me.btnFavoritos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnFavoritos.Image = CType(resources.GetObject("btnFavoritos.Image"), System.Drawing.Image)
        Me.btnFavoritos.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnFavoritos.Location = New System.Drawing.Point(643, 0)
        Me.btnFavoritos.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnFavoritos.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnFavoritos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFavoritos.Name = "btnFavoritos"
        Me.btnFavoritos.Size = New System.Drawing.Size(175, 40)
        Me.btnFavoritos.TabIndex = 3
        Me.btnFavoritos.Text = "FAVORITOS"
        Me.btnFavoritos.ToolTip = "Favoritos"
        '
        'btnSeleccionar
        '
        Me.btnSeleccionar.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.btnSeleccionar.Appearance.Options.UseBackColor = True
        Me.btnSeleccionar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSeleccionar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSeleccionar.Image = CType(resources.GetObject("btnSeleccionar.Image"), System.Drawing.Image)
        Me.btnSeleccionar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnSeleccionar.Location = New System.Drawing.Point(0, 0)
        Me.btnSeleccionar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSeleccionar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSeleccionar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSeleccionar.Name = "btnSeleccionar"
        Me.btnSeleccionar.Size = New System.Drawing.Size(293, 40)
        Me.btnSeleccionar.TabIndex = 8
        Me.btnSeleccionar.Text = "SELECCIONAR"
        '
        'btnCantidad
        '
        Me.btnCantidad.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCantidad.Appearance.Options.UseBackColor = True
        Me.btnCantidad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCantidad.Image = CType(resources.GetObject("btnCantidad.Image"), System.Drawing.Image)
        Me.btnCantidad.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnCantidad.Location = New System.Drawing.Point(293, 0)
        Me.btnCantidad.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCantidad.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCantidad.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCantidad.Name = "btnCantidad"
        Me.btnCantidad.Size = New System.Drawing.Size(175, 40)
        Me.btnCantidad.TabIndex = 7
        Me.btnCantidad.Text = "CANTIDAD"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.OcxProductos1)
        Me.XtraTabPage2.Margin = New System.Windows.Forms.Padding(0)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(997, 407)
        Me.XtraTabPage2.Text = "TPV"
        '
        'OcxProductos1
        '
        Me.OcxProductos1.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.OcxProductos1.Appearance.Options.UseBackColor = True
        Me.OcxProductos1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OcxProductos1.dt = Nothing
        Me.OcxProductos1.IDClasificacion1 = 0
        Me.OcxProductos1.IDClasificacion2 = 0
        Me.OcxProductos1.IDClasificacion3 = 0
        Me.OcxProductos1.IDDeposito = 0
        Me.OcxProductos1.IDListaPrecio = 0
        Me.OcxProductos1.IDTransaccionCaja = 0
        Me.OcxProductos1.Location = New System.Drawing.Point(0, 0)
        Me.OcxProductos1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OcxProductos1.Name = "OcxProductos1"
        Me.OcxProductos1.OrderBy = 0
        Me.OcxProductos1.Size = New System.Drawing.Size(997, 407)
        Me.OcxProductos1.TabIndex = 0
        '
        'xtpMesa
        '
        Me.xtpMesa.Controls.Add(Me.OcxMesas1)
        Me.xtpMesa.Name = "xtpMesa"
        Me.xtpMesa.Size = New System.Drawing.Size(997, 407)
        Me.xtpMesa.Text = "Mesas"
        '
        'OcxMesas1
        '
        Me.OcxMesas1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OcxMesas1.Location = New System.Drawing.Point(0, 0)
        Me.OcxMesas1.Name = "OcxMesas1"
        Me.OcxMesas1.Size = New System.Drawing.Size(997, 407)
        Me.OcxMesas1.TabIndex = 0
        '
        'xtpKDS
        '
        Me.xtpKDS.Controls.Add(Me.GridControl2)
        Me.xtpKDS.Name = "xtpKDS"
        Me.xtpKDS.Size = New System.Drawing.Size(997, 407)
        Me.xtpKDS.Text = "KDS"
        '
        'GridControl2
        '
        Me.GridControl2.ContextMenuStrip = Me.ContextMenuStrip2
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(0, 0)
        Me.GridControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.GridControl2.MainView = Me.dgvKDS
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(997, 407)
        Me.GridControl2.TabIndex = 6
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvKDS})
        '
        'dgvKDS
        '
        Me.dgvKDS.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgvKDS.Appearance.Row.Options.UseFont = True
        Me.dgvKDS.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.dgvKDS.GridControl = Me.GridControl2
        Me.dgvKDS.Name = "dgvKDS"
        Me.dgvKDS.OptionsView.ShowGroupPanel = False
        Me.dgvKDS.RowHeight = 20
        '
        'txtCantidad
        '
        Me.txtCantidad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCantidad.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtCantidad.Location = New System.Drawing.Point(845, 0)
        Me.txtCantidad.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtCantidad.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCantidad.Properties.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.txtCantidad.Properties.Appearance.Options.UseBackColor = True
        Me.txtCantidad.Properties.Appearance.Options.UseFont = True
        Me.txtCantidad.Properties.Appearance.Options.UseForeColor = True
        Me.txtCantidad.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtCantidad.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(-5, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.txtCantidad.Size = New System.Drawing.Size(60, 30)
        Me.txtCantidad.TabIndex = 2
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.ColumnCount = 7
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 99.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 103.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 123.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblCantidad, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtCantidad, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.XtraTabControl1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.chkAutomatico, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OcxCodigoBarra1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OcxMascotas1, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 166.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1028, 607)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lblCantidad
        '
        Me.lblCantidad.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCantidad.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.lblCantidad.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCantidad.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCantidad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCantidad.Location = New System.Drawing.Point(795, 4)
        Me.lblCantidad.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
        Me.lblCantidad.Name = "lblCantidad"
        Me.lblCantidad.Size = New System.Drawing.Size(47, 25)
        Me.lblCantidad.TabIndex = 1
        Me.lblCantidad.Text = "CANT:"
        '
        'OcxCodigoBarra1
        '
        Me.OcxCodigoBarra1.ActivarCantidad = False
        Me.OcxCodigoBarra1.Administrador = False
        Me.OcxCodigoBarra1.btnAceptarVisible = False
        Me.OcxCodigoBarra1.CantidadEstablecida = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OcxCodigoBarra1.CantidadKilo = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TableLayoutPanel1.SetColumnSpan(Me.OcxCodigoBarra1, 4)
        Me.OcxCodigoBarra1.Compra = False
        Me.OcxCodigoBarra1.Comprobante = ""
        Me.OcxCodigoBarra1.DepositoEntrada = 0
        Me.OcxCodigoBarra1.DepositoSalida = 0
        Me.OcxCodigoBarra1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OcxCodigoBarra1.ExigirMascota = True
        Me.OcxCodigoBarra1.ExigirPersonal = False
        Me.OcxCodigoBarra1.FactorDiscriminado = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OcxCodigoBarra1.IDCliente = 0
        Me.OcxCodigoBarra1.IDImpuesto = 0
        Me.OcxCodigoBarra1.IDListaPrecio = 0
        Me.OcxCodigoBarra1.IDProducto = 0
        Me.OcxCodigoBarra1.IDTransaccion = 0
        Me.OcxCodigoBarra1.Location = New System.Drawing.Point(0, 0)
        Me.OcxCodigoBarra1.Margin = New System.Windows.Forms.Padding(0)
        Me.OcxCodigoBarra1.Name = "OcxCodigoBarra1"
        Me.OcxCodigoBarra1.NotaCreditoProveedor = False
        Me.OcxCodigoBarra1.PermitirInactivos = True
        Me.OcxCodigoBarra1.PermitirPrecioEspecial = False
        Me.OcxCodigoBarra1.Precio = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OcxCodigoBarra1.ProductoKilo = False
        Me.OcxCodigoBarra1.Registro = Nothing
        Me.OcxCodigoBarra1.Seleccionado = False
        Me.OcxCodigoBarra1.Size = New System.Drawing.Size(792, 32)
        Me.OcxCodigoBarra1.SoloLectura = False
        Me.OcxCodigoBarra1.SoloServicios = False
        Me.OcxCodigoBarra1.TabIndex = 0
        Me.OcxCodigoBarra1.VisualizarTitulo = True
        '
        'OcxMascotas1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.OcxMascotas1, 7)
        Me.OcxMascotas1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OcxMascotas1.IDCliente = 0
        Me.OcxMascotas1.IDMascota = 0
        Me.OcxMascotas1.Location = New System.Drawing.Point(3, 444)
        Me.OcxMascotas1.Name = "OcxMascotas1"
        Me.OcxMascotas1.Size = New System.Drawing.Size(1022, 160)
        Me.OcxMascotas1.TabIndex = 10
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(127, 26)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(126, 22)
        Me.ToolStripMenuItem2.Text = "Actualizar"
        '
        'ocxTicketProducto
        '
        Me.Appearance.BackColor = System.Drawing.Color.Gray
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "ocxTicketProducto"
        Me.Size = New System.Drawing.Size(1028, 607)
        CType(Me.chkAutomatico.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.txtBusqueda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.dgvProducto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.xtpMesa.ResumeLayout(False)
        Me.xtpKDS.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvKDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantidad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtCantidad As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents txtBusqueda As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnActualizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkAutomatico As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents dgvProducto As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblCantidad As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OcxProductos1 As ocxProductos
    Friend WithEvents btnCantidad As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMasVEndidos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFavoritos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OcxCodigoBarra1 As ocxCodigoBarra
    Friend WithEvents btnSeleccionar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents StockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CambiarPrecioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnStock As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents AplicarDescuentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents xtpMesa As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents OcxMesas1 As ocxMesas
    Friend WithEvents AsignarPersonalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CantidadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OcxMascotas1 As ocxMascotas
    Friend WithEvents ComplementoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents xtpKDS As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvKDS As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem

End Class
