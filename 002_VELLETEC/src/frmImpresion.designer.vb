Partial Class frmImpresion
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImpresion))
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.btnCancelar = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnEliminar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnActualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNuevo = New DevExpress.XtraEditors.SimpleButton()
        Me.tcFormulario = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.GridControlCabecera = New DevExpress.XtraGrid.GridControl()
        Me.dgvCabecera = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btnEliminarCabecera = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgregarCabecera = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.GridControlDetalle = New DevExpress.XtraGrid.GridControl()
        Me.dgvDetalle = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btnEliminarCampoDetalle = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgregarCampoDetalle = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.chkDetalle = New DevExpress.XtraEditors.CheckEdit()
        Me.btnAplicarConfiguracion = New DevExpress.XtraEditors.SimpleButton()
        Me.lklCorrdenadasCopias = New System.Windows.Forms.LinkLabel()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.nudCopia = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.nudCantidadDetalle = New DevExpress.XtraEditors.SpinEdit()
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.btnAplicar = New DevExpress.XtraEditors.SimpleButton()
        Me.lklAplicarATodos = New System.Windows.Forms.LinkLabel()
        Me.rdbCursiva = New DevExpress.XtraEditors.CheckEdit()
        Me.rdbNegrita = New DevExpress.XtraEditors.CheckEdit()
        Me.rdbNormal = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.nudTamaño = New DevExpress.XtraEditors.SpinEdit()
        Me.cbxFuente = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.btnAplicarTipo = New DevExpress.XtraEditors.SimpleButton()
        Me.chkPuedeCrecer = New DevExpress.XtraEditors.CheckEdit()
        Me.nudInterlineado = New DevExpress.XtraEditors.SpinEdit()
        Me.lblInterlineado = New DevExpress.XtraEditors.LabelControl()
        Me.nudMargenPrimeraLinea = New DevExpress.XtraEditors.SpinEdit()
        Me.lblMargen = New DevExpress.XtraEditors.LabelControl()
        Me.nudLineas = New DevExpress.XtraEditors.SpinEdit()
        Me.lblLargo = New DevExpress.XtraEditors.LabelControl()
        Me.lblLinea = New DevExpress.XtraEditors.LabelControl()
        Me.chkNumerico = New DevExpress.XtraEditors.CheckEdit()
        Me.nudLargo = New DevExpress.XtraEditors.SpinEdit()
        Me.lblAlineacion = New DevExpress.XtraEditors.LabelControl()
        Me.cbxAlineacion = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cbxDocumento = New DevExpress.XtraEditors.LookUpEdit()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.lblZOOM = New DevExpress.XtraEditors.LabelControl()
        Me.nudZoom = New DevExpress.XtraEditors.SpinEdit()
        Me.chkDibujarCuadricula = New DevExpress.XtraEditors.CheckEdit()
        Me.btnImprimir = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrevisualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.lklSeleccionarImpresora = New System.Windows.Forms.LinkLabel()
        Me.txtImpresora = New DevExpress.XtraEditors.TextEdit()
        Me.lblImpresora = New DevExpress.XtraEditors.LabelControl()
        Me.ppd = New System.Windows.Forms.PrintPreviewControl()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.nudMargenAbajo = New DevExpress.XtraEditors.SpinEdit()
        Me.lblAbajo = New DevExpress.XtraEditors.LabelControl()
        Me.nudMargenArriba = New DevExpress.XtraEditors.SpinEdit()
        Me.lblArriba = New DevExpress.XtraEditors.LabelControl()
        Me.nudMargenIzquierda = New DevExpress.XtraEditors.SpinEdit()
        Me.lblDerecha = New DevExpress.XtraEditors.LabelControl()
        Me.lblIzquierda = New DevExpress.XtraEditors.LabelControl()
        Me.nudMargenDerecha = New DevExpress.XtraEditors.SpinEdit()
        Me.lblMargenes = New DevExpress.XtraEditors.LabelControl()
        Me.rdbHorizontal = New DevExpress.XtraEditors.CheckEdit()
        Me.rdbVertical = New DevExpress.XtraEditors.CheckEdit()
        Me.lblOrientacion = New DevExpress.XtraEditors.LabelControl()
        Me.nudTamañoPapelY = New DevExpress.XtraEditors.SpinEdit()
        Me.nudTamañoPapelX = New DevExpress.XtraEditors.SpinEdit()
        Me.txtTamañoPapel = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.btnEstablecerPapel = New DevExpress.XtraEditors.SimpleButton()
        Me.lblConfiguracionDePapel = New DevExpress.XtraEditors.LabelControl()
        Me.GalleryControlGallery1 = New DevExpress.XtraBars.Ribbon.Gallery.GalleryControlGallery()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.tcFormulario, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tcFormulario.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.GridControlCabecera, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvCabecera, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.GridControlDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.chkDetalle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudCopia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudCantidadDetalle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.rdbCursiva.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdbNegrita.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdbNormal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTamaño.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxFuente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.chkPuedeCrecer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudInterlineado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMargenPrimeraLinea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLineas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNumerico.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudLargo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxAlineacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxDocumento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.nudZoom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDibujarCuadricula.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.txtImpresora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        CType(Me.nudMargenAbajo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMargenArriba.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMargenIzquierda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMargenDerecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdbHorizontal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdbVertical.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTamañoPapelY.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTamañoPapelX.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTamañoPapel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'btnCancelar
        '
        Me.btnCancelar.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnCancelar.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCancelar.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnCancelar.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnCancelar.Appearance.Options.UseBackColor = True
        Me.btnCancelar.Appearance.Options.UseFont = True
        Me.btnCancelar.Appearance.Options.UseForeColor = True
        Me.btnCancelar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCancelar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancelar.Image = CType(resources.GetObject("btnCancelar.Image"), System.Drawing.Image)
        Me.btnCancelar.Location = New System.Drawing.Point(1171, 527)
        Me.btnCancelar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(157, 68)
        Me.btnCancelar.TabIndex = 2
        Me.btnCancelar.Text = "SALIR"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel1, 2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(1, 527)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1170, 68)
        Me.Panel1.TabIndex = 6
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
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 157.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 157.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblTitulo, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCancelar, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1329, 596)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'lblTitulo
        '
        Me.lblTitulo.AutoSize = True
        Me.lblTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblTitulo, 3)
        Me.lblTitulo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitulo.Font = New System.Drawing.Font("Tahoma", 23.75!)
        Me.lblTitulo.ForeColor = System.Drawing.Color.White
        Me.lblTitulo.Location = New System.Drawing.Point(1, 1)
        Me.lblTitulo.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(1327, 67)
        Me.lblTitulo.TabIndex = 0
        Me.lblTitulo.Text = "SELECCION DE IMPRESORA"
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel2, 3)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 286.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 253.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel8, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel9, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ppd, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel10, 2, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(1, 68)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 14.90066!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 85.09933!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1327, 459)
        Me.TableLayoutPanel2.TabIndex = 7
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.tcFormulario, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.XtraTabControl2, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.cbxDocumento, 0, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 4
        Me.TableLayoutPanel2.SetRowSpan(Me.TableLayoutPanel3, 2)
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 42.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.831461!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 90.16854!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 213.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(286, 459)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnEliminar)
        Me.Panel2.Controls.Add(Me.btnActualizar)
        Me.Panel2.Controls.Add(Me.btnNuevo)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(286, 42)
        Me.Panel2.TabIndex = 0
        '
        'btnEliminar
        '
        Me.btnEliminar.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnEliminar.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnEliminar.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnEliminar.Appearance.Options.UseBackColor = True
        Me.btnEliminar.Appearance.Options.UseForeColor = True
        Me.btnEliminar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnEliminar.Image = CType(resources.GetObject("btnEliminar.Image"), System.Drawing.Image)
        Me.btnEliminar.Location = New System.Drawing.Point(119, 6)
        Me.btnEliminar.Name = "btnEliminar"
        Me.btnEliminar.Size = New System.Drawing.Size(36, 33)
        Me.btnEliminar.TabIndex = 2
        '
        'btnActualizar
        '
        Me.btnActualizar.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnActualizar.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnActualizar.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnActualizar.Appearance.Options.UseBackColor = True
        Me.btnActualizar.Appearance.Options.UseForeColor = True
        Me.btnActualizar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnActualizar.Image = CType(resources.GetObject("btnActualizar.Image"), System.Drawing.Image)
        Me.btnActualizar.Location = New System.Drawing.Point(64, 6)
        Me.btnActualizar.Name = "btnActualizar"
        Me.btnActualizar.Size = New System.Drawing.Size(36, 33)
        Me.btnActualizar.TabIndex = 1
        '
        'btnNuevo
        '
        Me.btnNuevo.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnNuevo.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnNuevo.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnNuevo.Appearance.Options.UseBackColor = True
        Me.btnNuevo.Appearance.Options.UseForeColor = True
        Me.btnNuevo.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnNuevo.Image = CType(resources.GetObject("btnNuevo.Image"), System.Drawing.Image)
        Me.btnNuevo.Location = New System.Drawing.Point(9, 6)
        Me.btnNuevo.Name = "btnNuevo"
        Me.btnNuevo.Size = New System.Drawing.Size(36, 33)
        Me.btnNuevo.TabIndex = 0
        '
        'tcFormulario
        '
        Me.tcFormulario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcFormulario.Location = New System.Drawing.Point(0, 62)
        Me.tcFormulario.Margin = New System.Windows.Forms.Padding(0)
        Me.tcFormulario.Name = "tcFormulario"
        Me.tcFormulario.SelectedTabPage = Me.XtraTabPage1
        Me.tcFormulario.Size = New System.Drawing.Size(286, 183)
        Me.tcFormulario.TabIndex = 1
        Me.tcFormulario.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.TableLayoutPanel4)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(280, 155)
        Me.XtraTabPage1.Text = "Cabecera"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.GridControlCabecera, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel3, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(280, 155)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'GridControlCabecera
        '
        Me.GridControlCabecera.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlCabecera.Location = New System.Drawing.Point(3, 43)
        Me.GridControlCabecera.MainView = Me.dgvCabecera
        Me.GridControlCabecera.Name = "GridControlCabecera"
        Me.GridControlCabecera.Size = New System.Drawing.Size(274, 109)
        Me.GridControlCabecera.TabIndex = 0
        Me.GridControlCabecera.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvCabecera})
        '
        'dgvCabecera
        '
        Me.dgvCabecera.GridControl = Me.GridControlCabecera
        Me.dgvCabecera.Name = "dgvCabecera"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.btnEliminarCabecera)
        Me.Panel3.Controls.Add(Me.btnAgregarCabecera)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(280, 40)
        Me.Panel3.TabIndex = 2
        '
        'btnEliminarCabecera
        '
        Me.btnEliminarCabecera.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnEliminarCabecera.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnEliminarCabecera.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnEliminarCabecera.Appearance.Options.UseBackColor = True
        Me.btnEliminarCabecera.Appearance.Options.UseForeColor = True
        Me.btnEliminarCabecera.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnEliminarCabecera.Image = CType(resources.GetObject("btnEliminarCabecera.Image"), System.Drawing.Image)
        Me.btnEliminarCabecera.Location = New System.Drawing.Point(64, 5)
        Me.btnEliminarCabecera.Name = "btnEliminarCabecera"
        Me.btnEliminarCabecera.Size = New System.Drawing.Size(36, 33)
        Me.btnEliminarCabecera.TabIndex = 1
        '
        'btnAgregarCabecera
        '
        Me.btnAgregarCabecera.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnAgregarCabecera.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAgregarCabecera.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnAgregarCabecera.Appearance.Options.UseBackColor = True
        Me.btnAgregarCabecera.Appearance.Options.UseForeColor = True
        Me.btnAgregarCabecera.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnAgregarCabecera.Image = CType(resources.GetObject("btnAgregarCabecera.Image"), System.Drawing.Image)
        Me.btnAgregarCabecera.Location = New System.Drawing.Point(9, 5)
        Me.btnAgregarCabecera.Name = "btnAgregarCabecera"
        Me.btnAgregarCabecera.Size = New System.Drawing.Size(36, 33)
        Me.btnAgregarCabecera.TabIndex = 0
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.TableLayoutPanel5)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(280, 155)
        Me.XtraTabPage2.Text = "Detalle"
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.GridControlDetalle, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Panel4, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(280, 155)
        Me.TableLayoutPanel5.TabIndex = 1
        '
        'GridControlDetalle
        '
        Me.GridControlDetalle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlDetalle.Location = New System.Drawing.Point(3, 43)
        Me.GridControlDetalle.MainView = Me.dgvDetalle
        Me.GridControlDetalle.Name = "GridControlDetalle"
        Me.GridControlDetalle.Size = New System.Drawing.Size(274, 109)
        Me.GridControlDetalle.TabIndex = 1
        Me.GridControlDetalle.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvDetalle})
        '
        'dgvDetalle
        '
        Me.dgvDetalle.GridControl = Me.GridControlDetalle
        Me.dgvDetalle.Name = "dgvDetalle"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.btnEliminarCampoDetalle)
        Me.Panel4.Controls.Add(Me.btnAgregarCampoDetalle)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(280, 40)
        Me.Panel4.TabIndex = 2
        '
        'btnEliminarCampoDetalle
        '
        Me.btnEliminarCampoDetalle.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnEliminarCampoDetalle.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnEliminarCampoDetalle.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnEliminarCampoDetalle.Appearance.Options.UseBackColor = True
        Me.btnEliminarCampoDetalle.Appearance.Options.UseForeColor = True
        Me.btnEliminarCampoDetalle.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnEliminarCampoDetalle.Image = CType(resources.GetObject("btnEliminarCampoDetalle.Image"), System.Drawing.Image)
        Me.btnEliminarCampoDetalle.Location = New System.Drawing.Point(64, 5)
        Me.btnEliminarCampoDetalle.Name = "btnEliminarCampoDetalle"
        Me.btnEliminarCampoDetalle.Size = New System.Drawing.Size(36, 33)
        Me.btnEliminarCampoDetalle.TabIndex = 3
        '
        'btnAgregarCampoDetalle
        '
        Me.btnAgregarCampoDetalle.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnAgregarCampoDetalle.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAgregarCampoDetalle.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnAgregarCampoDetalle.Appearance.Options.UseBackColor = True
        Me.btnAgregarCampoDetalle.Appearance.Options.UseForeColor = True
        Me.btnAgregarCampoDetalle.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnAgregarCampoDetalle.Image = CType(resources.GetObject("btnAgregarCampoDetalle.Image"), System.Drawing.Image)
        Me.btnAgregarCampoDetalle.Location = New System.Drawing.Point(9, 5)
        Me.btnAgregarCampoDetalle.Name = "btnAgregarCampoDetalle"
        Me.btnAgregarCampoDetalle.Size = New System.Drawing.Size(36, 33)
        Me.btnAgregarCampoDetalle.TabIndex = 1
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.Panel5)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(280, 155)
        Me.XtraTabPage3.Text = "Opciones de formulario"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel5.Controls.Add(Me.chkDetalle)
        Me.Panel5.Controls.Add(Me.btnAplicarConfiguracion)
        Me.Panel5.Controls.Add(Me.lklCorrdenadasCopias)
        Me.Panel5.Controls.Add(Me.LabelControl2)
        Me.Panel5.Controls.Add(Me.nudCopia)
        Me.Panel5.Controls.Add(Me.LabelControl1)
        Me.Panel5.Controls.Add(Me.nudCantidadDetalle)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(280, 155)
        Me.Panel5.TabIndex = 0
        '
        'chkDetalle
        '
        Me.chkDetalle.EditValue = True
        Me.chkDetalle.Location = New System.Drawing.Point(39, 26)
        Me.chkDetalle.Name = "chkDetalle"
        Me.chkDetalle.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.chkDetalle.Properties.Appearance.Options.UseFont = True
        Me.chkDetalle.Properties.Caption = "Documento con Detalle"
        Me.chkDetalle.Size = New System.Drawing.Size(215, 23)
        Me.chkDetalle.TabIndex = 7
        '
        'btnAplicarConfiguracion
        '
        Me.btnAplicarConfiguracion.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnAplicarConfiguracion.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAplicarConfiguracion.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAplicarConfiguracion.Appearance.Options.UseBackColor = True
        Me.btnAplicarConfiguracion.Appearance.Options.UseFont = True
        Me.btnAplicarConfiguracion.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnAplicarConfiguracion.Image = CType(resources.GetObject("btnAplicarConfiguracion.Image"), System.Drawing.Image)
        Me.btnAplicarConfiguracion.Location = New System.Drawing.Point(142, 195)
        Me.btnAplicarConfiguracion.Name = "btnAplicarConfiguracion"
        Me.btnAplicarConfiguracion.Size = New System.Drawing.Size(118, 39)
        Me.btnAplicarConfiguracion.TabIndex = 6
        Me.btnAplicarConfiguracion.Text = "Aplicar"
        '
        'lklCorrdenadasCopias
        '
        Me.lklCorrdenadasCopias.AutoSize = True
        Me.lklCorrdenadasCopias.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lklCorrdenadasCopias.Location = New System.Drawing.Point(78, 139)
        Me.lklCorrdenadasCopias.Name = "lklCorrdenadasCopias"
        Me.lklCorrdenadasCopias.Size = New System.Drawing.Size(182, 19)
        Me.lklCorrdenadasCopias.TabIndex = 5
        Me.lklCorrdenadasCopias.TabStop = True
        Me.lklCorrdenadasCopias.Text = "Coordenadas Para Copia"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl2.Location = New System.Drawing.Point(19, 104)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(135, 19)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "Copias por Hoja:"
        '
        'nudCopia
        '
        Me.nudCopia.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudCopia.Location = New System.Drawing.Point(160, 101)
        Me.nudCopia.Name = "nudCopia"
        Me.nudCopia.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.nudCopia.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.nudCopia.Properties.Appearance.Options.UseFont = True
        Me.nudCopia.Properties.Appearance.Options.UseForeColor = True
        Me.nudCopia.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.nudCopia.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.nudCopia.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.nudCopia.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.nudCopia.Size = New System.Drawing.Size(100, 24)
        Me.nudCopia.TabIndex = 3
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl1.Location = New System.Drawing.Point(75, 67)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(79, 19)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Cantidad:"
        '
        'nudCantidadDetalle
        '
        Me.nudCantidadDetalle.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudCantidadDetalle.Location = New System.Drawing.Point(160, 63)
        Me.nudCantidadDetalle.Name = "nudCantidadDetalle"
        Me.nudCantidadDetalle.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.nudCantidadDetalle.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.nudCantidadDetalle.Properties.Appearance.Options.UseFont = True
        Me.nudCantidadDetalle.Properties.Appearance.Options.UseForeColor = True
        Me.nudCantidadDetalle.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.nudCantidadDetalle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.nudCantidadDetalle.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.nudCantidadDetalle.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.nudCantidadDetalle.Size = New System.Drawing.Size(100, 24)
        Me.nudCantidadDetalle.TabIndex = 1
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl2.Location = New System.Drawing.Point(0, 245)
        Me.XtraTabControl2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.XtraTabControl2.Margin = New System.Windows.Forms.Padding(0)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage4
        Me.XtraTabControl2.Size = New System.Drawing.Size(286, 214)
        Me.XtraTabControl2.TabIndex = 5
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage4, Me.XtraTabPage5})
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.Panel6)
        Me.XtraTabPage4.Margin = New System.Windows.Forms.Padding(0)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(280, 186)
        Me.XtraTabPage4.Text = "Formato"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel6.Controls.Add(Me.btnAplicar)
        Me.Panel6.Controls.Add(Me.lklAplicarATodos)
        Me.Panel6.Controls.Add(Me.rdbCursiva)
        Me.Panel6.Controls.Add(Me.rdbNegrita)
        Me.Panel6.Controls.Add(Me.rdbNormal)
        Me.Panel6.Controls.Add(Me.LabelControl5)
        Me.Panel6.Controls.Add(Me.LabelControl4)
        Me.Panel6.Controls.Add(Me.LabelControl3)
        Me.Panel6.Controls.Add(Me.nudTamaño)
        Me.Panel6.Controls.Add(Me.cbxFuente)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(280, 186)
        Me.Panel6.TabIndex = 0
        '
        'btnAplicar
        '
        Me.btnAplicar.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnAplicar.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAplicar.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAplicar.Appearance.Options.UseBackColor = True
        Me.btnAplicar.Appearance.Options.UseFont = True
        Me.btnAplicar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnAplicar.Image = CType(resources.GetObject("btnAplicar.Image"), System.Drawing.Image)
        Me.btnAplicar.Location = New System.Drawing.Point(173, 143)
        Me.btnAplicar.Name = "btnAplicar"
        Me.btnAplicar.Size = New System.Drawing.Size(91, 34)
        Me.btnAplicar.TabIndex = 22
        Me.btnAplicar.Text = "Aplicar"
        '
        'lklAplicarATodos
        '
        Me.lklAplicarATodos.AutoSize = True
        Me.lklAplicarATodos.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lklAplicarATodos.Location = New System.Drawing.Point(5, 118)
        Me.lklAplicarATodos.Name = "lklAplicarATodos"
        Me.lklAplicarATodos.Size = New System.Drawing.Size(264, 14)
        Me.lklAplicarATodos.TabIndex = 13
        Me.lklAplicarATodos.TabStop = True
        Me.lklAplicarATodos.Text = "* Aplicar esta configuracion a todos los campos"
        '
        'rdbCursiva
        '
        Me.rdbCursiva.Location = New System.Drawing.Point(158, 93)
        Me.rdbCursiva.Name = "rdbCursiva"
        Me.rdbCursiva.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Italic)
        Me.rdbCursiva.Properties.Appearance.Options.UseFont = True
        Me.rdbCursiva.Properties.Caption = "Cursiva"
        Me.rdbCursiva.Size = New System.Drawing.Size(70, 20)
        Me.rdbCursiva.TabIndex = 12
        '
        'rdbNegrita
        '
        Me.rdbNegrita.AllowDrop = True
        Me.rdbNegrita.Location = New System.Drawing.Point(83, 93)
        Me.rdbNegrita.Name = "rdbNegrita"
        Me.rdbNegrita.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.rdbNegrita.Properties.Appearance.Options.UseFont = True
        Me.rdbNegrita.Properties.Caption = "Negrita"
        Me.rdbNegrita.Size = New System.Drawing.Size(70, 20)
        Me.rdbNegrita.TabIndex = 11
        '
        'rdbNormal
        '
        Me.rdbNormal.Location = New System.Drawing.Point(8, 93)
        Me.rdbNormal.Name = "rdbNormal"
        Me.rdbNormal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.rdbNormal.Properties.Appearance.Options.UseFont = True
        Me.rdbNormal.Properties.Caption = "Normal"
        Me.rdbNormal.Size = New System.Drawing.Size(70, 20)
        Me.rdbNormal.TabIndex = 10
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl5.Location = New System.Drawing.Point(10, 67)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(42, 19)
        Me.LabelControl5.TabIndex = 9
        Me.LabelControl5.Text = "Tipo:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl4.Location = New System.Drawing.Point(154, 12)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(72, 19)
        Me.LabelControl4.TabIndex = 8
        Me.LabelControl4.Text = "Tamaño:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl3.Location = New System.Drawing.Point(10, 12)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(62, 19)
        Me.LabelControl3.TabIndex = 7
        Me.LabelControl3.Text = "Fuente:"
        '
        'nudTamaño
        '
        Me.nudTamaño.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudTamaño.Location = New System.Drawing.Point(154, 37)
        Me.nudTamaño.Name = "nudTamaño"
        Me.nudTamaño.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.nudTamaño.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.nudTamaño.Properties.Appearance.Options.UseFont = True
        Me.nudTamaño.Properties.Appearance.Options.UseForeColor = True
        Me.nudTamaño.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.nudTamaño.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.nudTamaño.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.nudTamaño.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.nudTamaño.Size = New System.Drawing.Size(100, 24)
        Me.nudTamaño.TabIndex = 7
        '
        'cbxFuente
        '
        Me.cbxFuente.Location = New System.Drawing.Point(10, 37)
        Me.cbxFuente.Name = "cbxFuente"
        Me.cbxFuente.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxFuente.Properties.Appearance.Options.UseFont = True
        Me.cbxFuente.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxFuente.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxFuente.Size = New System.Drawing.Size(129, 24)
        Me.cbxFuente.TabIndex = 0
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.Panel7)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(280, 186)
        Me.XtraTabPage5.Text = "Tipo"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel7.Controls.Add(Me.btnAplicarTipo)
        Me.Panel7.Controls.Add(Me.chkPuedeCrecer)
        Me.Panel7.Controls.Add(Me.nudInterlineado)
        Me.Panel7.Controls.Add(Me.lblInterlineado)
        Me.Panel7.Controls.Add(Me.nudMargenPrimeraLinea)
        Me.Panel7.Controls.Add(Me.lblMargen)
        Me.Panel7.Controls.Add(Me.nudLineas)
        Me.Panel7.Controls.Add(Me.lblLargo)
        Me.Panel7.Controls.Add(Me.lblLinea)
        Me.Panel7.Controls.Add(Me.chkNumerico)
        Me.Panel7.Controls.Add(Me.nudLargo)
        Me.Panel7.Controls.Add(Me.lblAlineacion)
        Me.Panel7.Controls.Add(Me.cbxAlineacion)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(280, 186)
        Me.Panel7.TabIndex = 0
        '
        'btnAplicarTipo
        '
        Me.btnAplicarTipo.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnAplicarTipo.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAplicarTipo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAplicarTipo.Appearance.Options.UseBackColor = True
        Me.btnAplicarTipo.Appearance.Options.UseFont = True
        Me.btnAplicarTipo.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnAplicarTipo.Image = CType(resources.GetObject("btnAplicarTipo.Image"), System.Drawing.Image)
        Me.btnAplicarTipo.Location = New System.Drawing.Point(173, 143)
        Me.btnAplicarTipo.Name = "btnAplicarTipo"
        Me.btnAplicarTipo.Size = New System.Drawing.Size(91, 34)
        Me.btnAplicarTipo.TabIndex = 21
        Me.btnAplicarTipo.Text = "Aplicar"
        '
        'chkPuedeCrecer
        '
        Me.chkPuedeCrecer.Location = New System.Drawing.Point(147, 92)
        Me.chkPuedeCrecer.Name = "chkPuedeCrecer"
        Me.chkPuedeCrecer.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkPuedeCrecer.Properties.Appearance.Options.UseFont = True
        Me.chkPuedeCrecer.Properties.Caption = "Puede Crecer"
        Me.chkPuedeCrecer.Size = New System.Drawing.Size(116, 23)
        Me.chkPuedeCrecer.TabIndex = 20
        '
        'nudInterlineado
        '
        Me.nudInterlineado.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudInterlineado.Location = New System.Drawing.Point(82, 147)
        Me.nudInterlineado.Name = "nudInterlineado"
        Me.nudInterlineado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.nudInterlineado.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.nudInterlineado.Properties.Appearance.Options.UseFont = True
        Me.nudInterlineado.Properties.Appearance.Options.UseForeColor = True
        Me.nudInterlineado.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.nudInterlineado.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.nudInterlineado.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.nudInterlineado.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.nudInterlineado.Size = New System.Drawing.Size(58, 24)
        Me.nudInterlineado.TabIndex = 19
        '
        'lblInterlineado
        '
        Me.lblInterlineado.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblInterlineado.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblInterlineado.Location = New System.Drawing.Point(82, 123)
        Me.lblInterlineado.Name = "lblInterlineado"
        Me.lblInterlineado.Size = New System.Drawing.Size(98, 18)
        Me.lblInterlineado.TabIndex = 18
        Me.lblInterlineado.Text = "Interlineado:"
        '
        'nudMargenPrimeraLinea
        '
        Me.nudMargenPrimeraLinea.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudMargenPrimeraLinea.Location = New System.Drawing.Point(9, 147)
        Me.nudMargenPrimeraLinea.Name = "nudMargenPrimeraLinea"
        Me.nudMargenPrimeraLinea.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.nudMargenPrimeraLinea.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.nudMargenPrimeraLinea.Properties.Appearance.Options.UseFont = True
        Me.nudMargenPrimeraLinea.Properties.Appearance.Options.UseForeColor = True
        Me.nudMargenPrimeraLinea.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.nudMargenPrimeraLinea.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.nudMargenPrimeraLinea.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.nudMargenPrimeraLinea.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.nudMargenPrimeraLinea.Size = New System.Drawing.Size(58, 24)
        Me.nudMargenPrimeraLinea.TabIndex = 17
        '
        'lblMargen
        '
        Me.lblMargen.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblMargen.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblMargen.Location = New System.Drawing.Point(9, 123)
        Me.lblMargen.Name = "lblMargen"
        Me.lblMargen.Size = New System.Drawing.Size(61, 18)
        Me.lblMargen.TabIndex = 16
        Me.lblMargen.Text = "Margen:"
        '
        'nudLineas
        '
        Me.nudLineas.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudLineas.Location = New System.Drawing.Point(9, 92)
        Me.nudLineas.Name = "nudLineas"
        Me.nudLineas.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.nudLineas.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.nudLineas.Properties.Appearance.Options.UseFont = True
        Me.nudLineas.Properties.Appearance.Options.UseForeColor = True
        Me.nudLineas.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.nudLineas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.nudLineas.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.nudLineas.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.nudLineas.Size = New System.Drawing.Size(58, 24)
        Me.nudLineas.TabIndex = 15
        '
        'lblLargo
        '
        Me.lblLargo.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblLargo.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblLargo.Location = New System.Drawing.Point(82, 68)
        Me.lblLargo.Name = "lblLargo"
        Me.lblLargo.Size = New System.Drawing.Size(48, 18)
        Me.lblLargo.TabIndex = 14
        Me.lblLargo.Text = "Largo:"
        '
        'lblLinea
        '
        Me.lblLinea.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblLinea.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblLinea.Location = New System.Drawing.Point(9, 68)
        Me.lblLinea.Name = "lblLinea"
        Me.lblLinea.Size = New System.Drawing.Size(54, 18)
        Me.lblLinea.TabIndex = 13
        Me.lblLinea.Text = "Lineas:"
        '
        'chkNumerico
        '
        Me.chkNumerico.Location = New System.Drawing.Point(161, 38)
        Me.chkNumerico.Name = "chkNumerico"
        Me.chkNumerico.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkNumerico.Properties.Appearance.Options.UseFont = True
        Me.chkNumerico.Properties.Caption = "Numerico"
        Me.chkNumerico.Size = New System.Drawing.Size(93, 23)
        Me.chkNumerico.TabIndex = 12
        '
        'nudLargo
        '
        Me.nudLargo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudLargo.Location = New System.Drawing.Point(82, 92)
        Me.nudLargo.Name = "nudLargo"
        Me.nudLargo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.nudLargo.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.nudLargo.Properties.Appearance.Options.UseFont = True
        Me.nudLargo.Properties.Appearance.Options.UseForeColor = True
        Me.nudLargo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.nudLargo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.nudLargo.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.nudLargo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.nudLargo.Size = New System.Drawing.Size(58, 24)
        Me.nudLargo.TabIndex = 11
        '
        'lblAlineacion
        '
        Me.lblAlineacion.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAlineacion.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblAlineacion.Location = New System.Drawing.Point(10, 12)
        Me.lblAlineacion.Name = "lblAlineacion"
        Me.lblAlineacion.Size = New System.Drawing.Size(91, 19)
        Me.lblAlineacion.TabIndex = 9
        Me.lblAlineacion.Text = "Alineacion:"
        '
        'cbxAlineacion
        '
        Me.cbxAlineacion.Location = New System.Drawing.Point(10, 37)
        Me.cbxAlineacion.Name = "cbxAlineacion"
        Me.cbxAlineacion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxAlineacion.Properties.Appearance.Options.UseFont = True
        Me.cbxAlineacion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxAlineacion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxAlineacion.Size = New System.Drawing.Size(145, 24)
        Me.cbxAlineacion.TabIndex = 8
        '
        'cbxDocumento
        '
        Me.cbxDocumento.Location = New System.Drawing.Point(3, 45)
        Me.cbxDocumento.Name = "cbxDocumento"
        Me.cbxDocumento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxDocumento.Properties.Appearance.Options.UseFont = True
        Me.cbxDocumento.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.cbxDocumento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxDocumento.Properties.NullText = ""
        Me.cbxDocumento.Properties.PopupSizeable = False
        Me.cbxDocumento.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cbxDocumento.Size = New System.Drawing.Size(275, 26)
        Me.cbxDocumento.TabIndex = 0
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.lblZOOM)
        Me.Panel8.Controls.Add(Me.nudZoom)
        Me.Panel8.Controls.Add(Me.chkDibujarCuadricula)
        Me.Panel8.Controls.Add(Me.btnImprimir)
        Me.Panel8.Controls.Add(Me.btnPrevisualizar)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(286, 0)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(788, 68)
        Me.Panel8.TabIndex = 0
        '
        'lblZOOM
        '
        Me.lblZOOM.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZOOM.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblZOOM.Location = New System.Drawing.Point(585, 36)
        Me.lblZOOM.Name = "lblZOOM"
        Me.lblZOOM.Size = New System.Drawing.Size(54, 19)
        Me.lblZOOM.TabIndex = 15
        Me.lblZOOM.Text = "ZOOM:"
        '
        'nudZoom
        '
        Me.nudZoom.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudZoom.Location = New System.Drawing.Point(645, 33)
        Me.nudZoom.Name = "nudZoom"
        Me.nudZoom.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.nudZoom.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.nudZoom.Properties.Appearance.Options.UseFont = True
        Me.nudZoom.Properties.Appearance.Options.UseForeColor = True
        Me.nudZoom.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.nudZoom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.nudZoom.Properties.DisplayFormat.FormatString = "N2"
        Me.nudZoom.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.nudZoom.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.nudZoom.Properties.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.nudZoom.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.nudZoom.Size = New System.Drawing.Size(62, 24)
        Me.nudZoom.TabIndex = 2
        '
        'chkDibujarCuadricula
        '
        Me.chkDibujarCuadricula.Location = New System.Drawing.Point(408, 34)
        Me.chkDibujarCuadricula.Name = "chkDibujarCuadricula"
        Me.chkDibujarCuadricula.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkDibujarCuadricula.Properties.Appearance.Options.UseFont = True
        Me.chkDibujarCuadricula.Properties.Caption = "Dibujar Cuadricula"
        Me.chkDibujarCuadricula.Size = New System.Drawing.Size(155, 23)
        Me.chkDibujarCuadricula.TabIndex = 13
        '
        'btnImprimir
        '
        Me.btnImprimir.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnImprimir.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnImprimir.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImprimir.Appearance.Options.UseBackColor = True
        Me.btnImprimir.Appearance.Options.UseFont = True
        Me.btnImprimir.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnImprimir.Image = CType(resources.GetObject("btnImprimir.Image"), System.Drawing.Image)
        Me.btnImprimir.Location = New System.Drawing.Point(244, 26)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(142, 39)
        Me.btnImprimir.TabIndex = 1
        Me.btnImprimir.Text = "IMPRIMIR"
        '
        'btnPrevisualizar
        '
        Me.btnPrevisualizar.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnPrevisualizar.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPrevisualizar.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrevisualizar.Appearance.Options.UseBackColor = True
        Me.btnPrevisualizar.Appearance.Options.UseFont = True
        Me.btnPrevisualizar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnPrevisualizar.Image = CType(resources.GetObject("btnPrevisualizar.Image"), System.Drawing.Image)
        Me.btnPrevisualizar.Location = New System.Drawing.Point(28, 26)
        Me.btnPrevisualizar.Name = "btnPrevisualizar"
        Me.btnPrevisualizar.Size = New System.Drawing.Size(194, 39)
        Me.btnPrevisualizar.TabIndex = 0
        Me.btnPrevisualizar.Text = "PREVISUALISAR"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.lklSeleccionarImpresora)
        Me.Panel9.Controls.Add(Me.txtImpresora)
        Me.Panel9.Controls.Add(Me.lblImpresora)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(1074, 0)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(253, 68)
        Me.Panel9.TabIndex = 3
        '
        'lklSeleccionarImpresora
        '
        Me.lklSeleccionarImpresora.AutoSize = True
        Me.lklSeleccionarImpresora.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lklSeleccionarImpresora.Location = New System.Drawing.Point(32, 64)
        Me.lklSeleccionarImpresora.Name = "lklSeleccionarImpresora"
        Me.lklSeleccionarImpresora.Size = New System.Drawing.Size(166, 19)
        Me.lklSeleccionarImpresora.TabIndex = 0
        Me.lklSeleccionarImpresora.TabStop = True
        Me.lklSeleccionarImpresora.Text = "Seleccionar Impresora"
        '
        'txtImpresora
        '
        Me.txtImpresora.Location = New System.Drawing.Point(30, 31)
        Me.txtImpresora.Name = "txtImpresora"
        Me.txtImpresora.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtImpresora.Properties.Appearance.Options.UseFont = True
        Me.txtImpresora.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtImpresora.Size = New System.Drawing.Size(195, 24)
        Me.txtImpresora.TabIndex = 17
        '
        'lblImpresora
        '
        Me.lblImpresora.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImpresora.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblImpresora.Location = New System.Drawing.Point(13, 6)
        Me.lblImpresora.Name = "lblImpresora"
        Me.lblImpresora.Size = New System.Drawing.Size(90, 19)
        Me.lblImpresora.TabIndex = 16
        Me.lblImpresora.Text = "Impresora:"
        '
        'ppd
        '
        Me.ppd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ppd.Location = New System.Drawing.Point(286, 68)
        Me.ppd.Margin = New System.Windows.Forms.Padding(0)
        Me.ppd.Name = "ppd"
        Me.ppd.Size = New System.Drawing.Size(788, 391)
        Me.ppd.TabIndex = 1
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.nudMargenAbajo)
        Me.Panel10.Controls.Add(Me.lblAbajo)
        Me.Panel10.Controls.Add(Me.nudMargenArriba)
        Me.Panel10.Controls.Add(Me.lblArriba)
        Me.Panel10.Controls.Add(Me.nudMargenIzquierda)
        Me.Panel10.Controls.Add(Me.lblDerecha)
        Me.Panel10.Controls.Add(Me.lblIzquierda)
        Me.Panel10.Controls.Add(Me.nudMargenDerecha)
        Me.Panel10.Controls.Add(Me.lblMargenes)
        Me.Panel10.Controls.Add(Me.rdbHorizontal)
        Me.Panel10.Controls.Add(Me.rdbVertical)
        Me.Panel10.Controls.Add(Me.lblOrientacion)
        Me.Panel10.Controls.Add(Me.nudTamañoPapelY)
        Me.Panel10.Controls.Add(Me.nudTamañoPapelX)
        Me.Panel10.Controls.Add(Me.txtTamañoPapel)
        Me.Panel10.Controls.Add(Me.LabelControl14)
        Me.Panel10.Controls.Add(Me.btnEstablecerPapel)
        Me.Panel10.Controls.Add(Me.lblConfiguracionDePapel)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(1074, 68)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(253, 391)
        Me.Panel10.TabIndex = 5
        '
        'nudMargenAbajo
        '
        Me.nudMargenAbajo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudMargenAbajo.Location = New System.Drawing.Point(151, 453)
        Me.nudMargenAbajo.Name = "nudMargenAbajo"
        Me.nudMargenAbajo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.nudMargenAbajo.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.nudMargenAbajo.Properties.Appearance.Options.UseFont = True
        Me.nudMargenAbajo.Properties.Appearance.Options.UseForeColor = True
        Me.nudMargenAbajo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.nudMargenAbajo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.nudMargenAbajo.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.nudMargenAbajo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.nudMargenAbajo.Size = New System.Drawing.Size(74, 24)
        Me.nudMargenAbajo.TabIndex = 34
        '
        'lblAbajo
        '
        Me.lblAbajo.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblAbajo.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblAbajo.Location = New System.Drawing.Point(151, 429)
        Me.lblAbajo.Name = "lblAbajo"
        Me.lblAbajo.Size = New System.Drawing.Size(47, 18)
        Me.lblAbajo.TabIndex = 33
        Me.lblAbajo.Text = "Abajo:"
        '
        'nudMargenArriba
        '
        Me.nudMargenArriba.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudMargenArriba.Location = New System.Drawing.Point(30, 453)
        Me.nudMargenArriba.Name = "nudMargenArriba"
        Me.nudMargenArriba.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.nudMargenArriba.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.nudMargenArriba.Properties.Appearance.Options.UseFont = True
        Me.nudMargenArriba.Properties.Appearance.Options.UseForeColor = True
        Me.nudMargenArriba.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.nudMargenArriba.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.nudMargenArriba.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.nudMargenArriba.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.nudMargenArriba.Size = New System.Drawing.Size(74, 24)
        Me.nudMargenArriba.TabIndex = 32
        '
        'lblArriba
        '
        Me.lblArriba.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblArriba.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblArriba.Location = New System.Drawing.Point(30, 429)
        Me.lblArriba.Name = "lblArriba"
        Me.lblArriba.Size = New System.Drawing.Size(52, 18)
        Me.lblArriba.TabIndex = 31
        Me.lblArriba.Text = "Arriba:"
        '
        'nudMargenIzquierda
        '
        Me.nudMargenIzquierda.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudMargenIzquierda.Location = New System.Drawing.Point(30, 398)
        Me.nudMargenIzquierda.Name = "nudMargenIzquierda"
        Me.nudMargenIzquierda.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.nudMargenIzquierda.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.nudMargenIzquierda.Properties.Appearance.Options.UseFont = True
        Me.nudMargenIzquierda.Properties.Appearance.Options.UseForeColor = True
        Me.nudMargenIzquierda.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.nudMargenIzquierda.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.nudMargenIzquierda.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.nudMargenIzquierda.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.nudMargenIzquierda.Size = New System.Drawing.Size(74, 24)
        Me.nudMargenIzquierda.TabIndex = 30
        '
        'lblDerecha
        '
        Me.lblDerecha.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblDerecha.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblDerecha.Location = New System.Drawing.Point(151, 374)
        Me.lblDerecha.Name = "lblDerecha"
        Me.lblDerecha.Size = New System.Drawing.Size(67, 18)
        Me.lblDerecha.TabIndex = 29
        Me.lblDerecha.Text = "Derecha:"
        '
        'lblIzquierda
        '
        Me.lblIzquierda.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblIzquierda.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblIzquierda.Location = New System.Drawing.Point(30, 374)
        Me.lblIzquierda.Name = "lblIzquierda"
        Me.lblIzquierda.Size = New System.Drawing.Size(77, 18)
        Me.lblIzquierda.TabIndex = 28
        Me.lblIzquierda.Text = "Izquierda:"
        '
        'nudMargenDerecha
        '
        Me.nudMargenDerecha.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.nudMargenDerecha.Location = New System.Drawing.Point(151, 398)
        Me.nudMargenDerecha.Name = "nudMargenDerecha"
        Me.nudMargenDerecha.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.nudMargenDerecha.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.nudMargenDerecha.Properties.Appearance.Options.UseFont = True
        Me.nudMargenDerecha.Properties.Appearance.Options.UseForeColor = True
        Me.nudMargenDerecha.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.nudMargenDerecha.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.nudMargenDerecha.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.nudMargenDerecha.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.nudMargenDerecha.Size = New System.Drawing.Size(74, 24)
        Me.nudMargenDerecha.TabIndex = 27
        '
        'lblMargenes
        '
        Me.lblMargenes.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMargenes.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblMargenes.Location = New System.Drawing.Point(13, 333)
        Me.lblMargenes.Name = "lblMargenes"
        Me.lblMargenes.Size = New System.Drawing.Size(85, 19)
        Me.lblMargenes.TabIndex = 26
        Me.lblMargenes.Text = "Margenes:"
        '
        'rdbHorizontal
        '
        Me.rdbHorizontal.Location = New System.Drawing.Point(127, 261)
        Me.rdbHorizontal.Name = "rdbHorizontal"
        Me.rdbHorizontal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.rdbHorizontal.Properties.Appearance.Options.UseFont = True
        Me.rdbHorizontal.Properties.Caption = "Horizontal"
        Me.rdbHorizontal.Size = New System.Drawing.Size(93, 23)
        Me.rdbHorizontal.TabIndex = 25
        '
        'rdbVertical
        '
        Me.rdbVertical.Location = New System.Drawing.Point(28, 261)
        Me.rdbVertical.Name = "rdbVertical"
        Me.rdbVertical.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.rdbVertical.Properties.Appearance.Options.UseFont = True
        Me.rdbVertical.Properties.Caption = "Vertical"
        Me.rdbVertical.Size = New System.Drawing.Size(93, 23)
        Me.rdbVertical.TabIndex = 24
        '
        'lblOrientacion
        '
        Me.lblOrientacion.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOrientacion.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblOrientacion.Location = New System.Drawing.Point(13, 232)
        Me.lblOrientacion.Name = "lblOrientacion"
        Me.lblOrientacion.Size = New System.Drawing.Size(100, 19)
        Me.lblOrientacion.TabIndex = 23
        Me.lblOrientacion.Text = "Orientacion:"
        '
        'nudTamañoPapelY
        '
        Me.nudTamañoPapelY.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudTamañoPapelY.Location = New System.Drawing.Point(145, 171)
        Me.nudTamañoPapelY.Name = "nudTamañoPapelY"
        Me.nudTamañoPapelY.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.nudTamañoPapelY.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.nudTamañoPapelY.Properties.Appearance.Options.UseFont = True
        Me.nudTamañoPapelY.Properties.Appearance.Options.UseForeColor = True
        Me.nudTamañoPapelY.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.nudTamañoPapelY.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.nudTamañoPapelY.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.nudTamañoPapelY.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.nudTamañoPapelY.Size = New System.Drawing.Size(80, 24)
        Me.nudTamañoPapelY.TabIndex = 22
        '
        'nudTamañoPapelX
        '
        Me.nudTamañoPapelX.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudTamañoPapelX.Location = New System.Drawing.Point(30, 171)
        Me.nudTamañoPapelX.Name = "nudTamañoPapelX"
        Me.nudTamañoPapelX.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.nudTamañoPapelX.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.nudTamañoPapelX.Properties.Appearance.Options.UseFont = True
        Me.nudTamañoPapelX.Properties.Appearance.Options.UseForeColor = True
        Me.nudTamañoPapelX.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.nudTamañoPapelX.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.nudTamañoPapelX.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.nudTamañoPapelX.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.nudTamañoPapelX.Size = New System.Drawing.Size(80, 24)
        Me.nudTamañoPapelX.TabIndex = 21
        '
        'txtTamañoPapel
        '
        Me.txtTamañoPapel.Location = New System.Drawing.Point(30, 141)
        Me.txtTamañoPapel.Name = "txtTamañoPapel"
        Me.txtTamañoPapel.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtTamañoPapel.Properties.Appearance.Options.UseFont = True
        Me.txtTamañoPapel.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtTamañoPapel.Size = New System.Drawing.Size(195, 24)
        Me.txtTamañoPapel.TabIndex = 20
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl14.Location = New System.Drawing.Point(13, 116)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(147, 19)
        Me.LabelControl14.TabIndex = 19
        Me.LabelControl14.Text = "Tamaño de papel:"
        '
        'btnEstablecerPapel
        '
        Me.btnEstablecerPapel.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnEstablecerPapel.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnEstablecerPapel.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEstablecerPapel.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnEstablecerPapel.Appearance.Options.UseBackColor = True
        Me.btnEstablecerPapel.Appearance.Options.UseFont = True
        Me.btnEstablecerPapel.Appearance.Options.UseForeColor = True
        Me.btnEstablecerPapel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnEstablecerPapel.Image = CType(resources.GetObject("btnEstablecerPapel.Image"), System.Drawing.Image)
        Me.btnEstablecerPapel.Location = New System.Drawing.Point(44, 45)
        Me.btnEstablecerPapel.Name = "btnEstablecerPapel"
        Me.btnEstablecerPapel.Size = New System.Drawing.Size(160, 39)
        Me.btnEstablecerPapel.TabIndex = 0
        Me.btnEstablecerPapel.Text = "ESTABLECER"
        '
        'lblConfiguracionDePapel
        '
        Me.lblConfiguracionDePapel.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConfiguracionDePapel.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblConfiguracionDePapel.Location = New System.Drawing.Point(13, 12)
        Me.lblConfiguracionDePapel.Name = "lblConfiguracionDePapel"
        Me.lblConfiguracionDePapel.Size = New System.Drawing.Size(226, 19)
        Me.lblConfiguracionDePapel.TabIndex = 17
        Me.lblConfiguracionDePapel.Text = "CONFIGURACION DE PAPEL"
        '
        'frmImpresion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1329, 596)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frmImpresion"
        Me.Text = "frmImpresion"
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.tcFormulario, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tcFormulario.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        CType(Me.GridControlCabecera, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvCabecera, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        CType(Me.GridControlDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.chkDetalle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudCopia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudCantidadDetalle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl2.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.rdbCursiva.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdbNegrita.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdbNormal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTamaño.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxFuente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.chkPuedeCrecer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudInterlineado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMargenPrimeraLinea.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLineas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNumerico.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudLargo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxAlineacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxDocumento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.nudZoom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDibujarCuadricula.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.txtImpresora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.nudMargenAbajo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMargenArriba.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMargenIzquierda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMargenDerecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdbHorizontal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdbVertical.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTamañoPapelY.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTamañoPapelX.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTamañoPapel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
