Partial Class frmProducto
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProducto))
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.GalleryControlGallery1 = New DevExpress.XtraBars.Ribbon.Gallery.GalleryControlGallery()
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancelar = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblInfo = New DevExpress.XtraEditors.LabelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblCantidadCodigoBarra = New DevExpress.XtraEditors.LabelControl()
        Me.btnCodigoBarra = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtStockInicial = New DevExpress.XtraEditors.SpinEdit()
        Me.btnMayorista = New DevExpress.XtraEditors.SimpleButton()
        Me.chkGuarnicion = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.chkEnviarBar = New DevExpress.XtraEditors.CheckEdit()
        Me.chkVentaPorMitad = New DevExpress.XtraEditors.CheckEdit()
        Me.chkMandarCocina = New DevExpress.XtraEditors.CheckEdit()
        Me.btnPreciosEspeciales = New DevExpress.XtraEditors.SimpleButton()
        Me.chkExigirMascota = New DevExpress.XtraEditors.CheckEdit()
        Me.btnPorcentaje = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCostoIVAIncluido = New DevExpress.XtraEditors.SpinEdit()
        Me.chkExigirObservacion = New DevExpress.XtraEditors.CheckEdit()
        Me.chkExigirPersonal = New DevExpress.XtraEditors.CheckEdit()
        Me.lblUtilidad = New DevExpress.XtraEditors.LabelControl()
        Me.lblInsumo = New DevExpress.XtraEditors.LabelControl()
        Me.lklEditarConsumo = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.dgvInsumo = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.chkInsumo = New DevExpress.XtraEditors.CheckEdit()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnQuitarClasificacion3 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnQuitarClasificacion2 = New DevExpress.XtraEditors.SimpleButton()
        Me.bntQuitarClasificacion1 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblCosto = New DevExpress.XtraEditors.LabelControl()
        Me.txtCosto = New DevExpress.XtraEditors.SpinEdit()
        Me.btnGenerarCodigoBarra = New DevExpress.XtraEditors.SimpleButton()
        Me.chkVentaKilo = New DevExpress.XtraEditors.CheckEdit()
        Me.lblPrecioMinimo = New DevExpress.XtraEditors.LabelControl()
        Me.txtPrecioMinimo = New DevExpress.XtraEditors.SpinEdit()
        Me.lblBytes = New DevExpress.XtraEditors.LabelControl()
        Me.btnCapturar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEliminarImagen = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCargarImagen = New DevExpress.XtraEditors.SimpleButton()
        Me.pbxImagen = New DevExpress.XtraEditors.PictureEdit()
        Me.lblPrecio = New DevExpress.XtraEditors.LabelControl()
        Me.lblColor = New DevExpress.XtraEditors.LabelControl()
        Me.lblImpuesto = New DevExpress.XtraEditors.LabelControl()
        Me.txtPrecio = New DevExpress.XtraEditors.SpinEdit()
        Me.txtColor = New DevExpress.XtraEditors.ColorPickEdit()
        Me.cbxImpuesto = New DevExpress.XtraEditors.LookUpEdit()
        Me.lklClasificacion3 = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.lklClasificacion2 = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.chkIncluirFavoritos = New DevExpress.XtraEditors.CheckEdit()
        Me.chkEstado = New DevExpress.XtraEditors.CheckEdit()
        Me.chkControlarExistencia = New DevExpress.XtraEditors.CheckEdit()
        Me.cbxClasificacion3 = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbxClasificacion2 = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbxClasificacion1 = New DevExpress.XtraEditors.LookUpEdit()
        Me.lklClasificacion1 = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.txtDescripcionTPV = New DevExpress.XtraEditors.TextEdit()
        Me.lblDescripcionTPV = New DevExpress.XtraEditors.LabelControl()
        Me.btnImprimirCodigoBarra = New DevExpress.XtraEditors.SimpleButton()
        Me.lblCodigoBarra = New DevExpress.XtraEditors.LabelControl()
        Me.txtCodigoBarra = New DevExpress.XtraEditors.TextEdit()
        Me.lblReferencia = New DevExpress.XtraEditors.LabelControl()
        Me.txtReferencia = New DevExpress.XtraEditors.TextEdit()
        Me.lblID = New DevExpress.XtraEditors.LabelControl()
        Me.txtID = New DevExpress.XtraEditors.TextEdit()
        Me.txtDescripcion = New DevExpress.XtraEditors.TextEdit()
        Me.lblDescripcion = New DevExpress.XtraEditors.LabelControl()
        Me.cbxComplemento = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolTipController2 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.lblCostoInsumo = New DevExpress.XtraEditors.LabelControl()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.txtStockInicial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGuarnicion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEnviarBar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVentaPorMitad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMandarCocina.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkExigirMascota.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCostoIVAIncluido.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkExigirObservacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkExigirPersonal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lklEditarConsumo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvInsumo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkInsumo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCosto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkVentaKilo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrecioMinimo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxImagen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrecio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtColor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxImpuesto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lklClasificacion3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lklClasificacion2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIncluirFavoritos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkControlarExistencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxClasificacion3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxClasificacion2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxClasificacion1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lklClasificacion1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescripcionTPV.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCodigoBarra.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReferencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxComplemento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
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
        Me.btnAceptar.Location = New System.Drawing.Point(586, 659)
        Me.btnAceptar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(156, 68)
        Me.btnAceptar.TabIndex = 1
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
        Me.btnCancelar.Location = New System.Drawing.Point(742, 659)
        Me.btnCancelar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(157, 68)
        Me.btnCancelar.TabIndex = 2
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
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(898, 67)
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
        Me.Label2.Size = New System.Drawing.Size(898, 67)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "PRODUCTO"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Controls.Add(Me.lblInfo)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1, 659)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(585, 68)
        Me.Panel2.TabIndex = 0
        '
        'lblInfo
        '
        Me.lblInfo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfo.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.lblInfo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblInfo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInfo.Location = New System.Drawing.Point(0, 0)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(585, 68)
        Me.lblInfo.TabIndex = 51
        Me.lblInfo.Text = "Info"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel1, 3)
        Me.Panel1.Controls.Add(Me.lblCostoInsumo)
        Me.Panel1.Controls.Add(Me.lblCantidadCodigoBarra)
        Me.Panel1.Controls.Add(Me.btnCodigoBarra)
        Me.Panel1.Controls.Add(Me.LabelControl3)
        Me.Panel1.Controls.Add(Me.txtStockInicial)
        Me.Panel1.Controls.Add(Me.btnMayorista)
        Me.Panel1.Controls.Add(Me.chkGuarnicion)
        Me.Panel1.Controls.Add(Me.LabelControl2)
        Me.Panel1.Controls.Add(Me.chkEnviarBar)
        Me.Panel1.Controls.Add(Me.chkVentaPorMitad)
        Me.Panel1.Controls.Add(Me.chkMandarCocina)
        Me.Panel1.Controls.Add(Me.btnPreciosEspeciales)
        Me.Panel1.Controls.Add(Me.chkExigirMascota)
        Me.Panel1.Controls.Add(Me.btnPorcentaje)
        Me.Panel1.Controls.Add(Me.LabelControl1)
        Me.Panel1.Controls.Add(Me.txtCostoIVAIncluido)
        Me.Panel1.Controls.Add(Me.chkExigirObservacion)
        Me.Panel1.Controls.Add(Me.chkExigirPersonal)
        Me.Panel1.Controls.Add(Me.lblUtilidad)
        Me.Panel1.Controls.Add(Me.lblInsumo)
        Me.Panel1.Controls.Add(Me.lklEditarConsumo)
        Me.Panel1.Controls.Add(Me.GridControl1)
        Me.Panel1.Controls.Add(Me.chkInsumo)
        Me.Panel1.Controls.Add(Me.btnBuscar)
        Me.Panel1.Controls.Add(Me.btnQuitarClasificacion3)
        Me.Panel1.Controls.Add(Me.btnQuitarClasificacion2)
        Me.Panel1.Controls.Add(Me.bntQuitarClasificacion1)
        Me.Panel1.Controls.Add(Me.lblCosto)
        Me.Panel1.Controls.Add(Me.txtCosto)
        Me.Panel1.Controls.Add(Me.btnGenerarCodigoBarra)
        Me.Panel1.Controls.Add(Me.chkVentaKilo)
        Me.Panel1.Controls.Add(Me.lblPrecioMinimo)
        Me.Panel1.Controls.Add(Me.txtPrecioMinimo)
        Me.Panel1.Controls.Add(Me.lblBytes)
        Me.Panel1.Controls.Add(Me.btnCapturar)
        Me.Panel1.Controls.Add(Me.btnEliminarImagen)
        Me.Panel1.Controls.Add(Me.btnCargarImagen)
        Me.Panel1.Controls.Add(Me.pbxImagen)
        Me.Panel1.Controls.Add(Me.lblPrecio)
        Me.Panel1.Controls.Add(Me.lblColor)
        Me.Panel1.Controls.Add(Me.lblImpuesto)
        Me.Panel1.Controls.Add(Me.txtPrecio)
        Me.Panel1.Controls.Add(Me.txtColor)
        Me.Panel1.Controls.Add(Me.cbxImpuesto)
        Me.Panel1.Controls.Add(Me.lklClasificacion3)
        Me.Panel1.Controls.Add(Me.lklClasificacion2)
        Me.Panel1.Controls.Add(Me.chkIncluirFavoritos)
        Me.Panel1.Controls.Add(Me.chkEstado)
        Me.Panel1.Controls.Add(Me.chkControlarExistencia)
        Me.Panel1.Controls.Add(Me.cbxClasificacion3)
        Me.Panel1.Controls.Add(Me.cbxClasificacion2)
        Me.Panel1.Controls.Add(Me.cbxClasificacion1)
        Me.Panel1.Controls.Add(Me.lklClasificacion1)
        Me.Panel1.Controls.Add(Me.txtDescripcionTPV)
        Me.Panel1.Controls.Add(Me.lblDescripcionTPV)
        Me.Panel1.Controls.Add(Me.btnImprimirCodigoBarra)
        Me.Panel1.Controls.Add(Me.lblCodigoBarra)
        Me.Panel1.Controls.Add(Me.txtCodigoBarra)
        Me.Panel1.Controls.Add(Me.lblReferencia)
        Me.Panel1.Controls.Add(Me.txtReferencia)
        Me.Panel1.Controls.Add(Me.lblID)
        Me.Panel1.Controls.Add(Me.txtID)
        Me.Panel1.Controls.Add(Me.txtDescripcion)
        Me.Panel1.Controls.Add(Me.lblDescripcion)
        Me.Panel1.Controls.Add(Me.cbxComplemento)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(1, 68)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(898, 591)
        Me.Panel1.TabIndex = 1
        '
        'lblCantidadCodigoBarra
        '
        Me.lblCantidadCodigoBarra.Appearance.BackColor = System.Drawing.Color.Aqua
        Me.lblCantidadCodigoBarra.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCantidadCodigoBarra.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblCantidadCodigoBarra.Location = New System.Drawing.Point(790, 7)
        Me.lblCantidadCodigoBarra.Name = "lblCantidadCodigoBarra"
        Me.lblCantidadCodigoBarra.Size = New System.Drawing.Size(7, 11)
        Me.lblCantidadCodigoBarra.TabIndex = 57
        Me.lblCantidadCodigoBarra.Text = "0"
        Me.lblCantidadCodigoBarra.Visible = False
        '
        'btnCodigoBarra
        '
        Me.btnCodigoBarra.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCodigoBarra.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCodigoBarra.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnCodigoBarra.Appearance.Options.UseBackColor = True
        Me.btnCodigoBarra.Appearance.Options.UseFont = True
        Me.btnCodigoBarra.Appearance.Options.UseForeColor = True
        Me.btnCodigoBarra.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCodigoBarra.Image = CType(resources.GetObject("btnCodigoBarra.Image"), System.Drawing.Image)
        Me.btnCodigoBarra.Location = New System.Drawing.Point(724, 7)
        Me.btnCodigoBarra.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCodigoBarra.Name = "btnCodigoBarra"
        Me.btnCodigoBarra.Size = New System.Drawing.Size(85, 40)
        Me.btnCodigoBarra.TabIndex = 8
        Me.btnCodigoBarra.TabStop = False
        Me.btnCodigoBarra.Text = "COD. BAR."
        Me.btnCodigoBarra.ToolTip = "Agregar mas de 1 codigo de Barras"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl3.Location = New System.Drawing.Point(308, 350)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(106, 19)
        Me.LabelControl3.TabIndex = 55
        Me.LabelControl3.Text = "Stock Inicial:"
        '
        'txtStockInicial
        '
        Me.txtStockInicial.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtStockInicial.Location = New System.Drawing.Point(422, 348)
        Me.txtStockInicial.Name = "txtStockInicial"
        Me.txtStockInicial.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStockInicial.Properties.Appearance.Options.UseFont = True
        Me.txtStockInicial.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtStockInicial.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtStockInicial.Size = New System.Drawing.Size(114, 24)
        Me.txtStockInicial.TabIndex = 56
        '
        'btnMayorista
        '
        Me.btnMayorista.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMayorista.Appearance.Options.UseBackColor = True
        Me.btnMayorista.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnMayorista.Image = CType(resources.GetObject("btnMayorista.Image"), System.Drawing.Image)
        Me.btnMayorista.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnMayorista.Location = New System.Drawing.Point(318, 309)
        Me.btnMayorista.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnMayorista.Name = "btnMayorista"
        Me.btnMayorista.Size = New System.Drawing.Size(24, 24)
        Me.btnMayorista.TabIndex = 31
        Me.btnMayorista.TabStop = False
        Me.btnMayorista.ToolTip = "Precio Mayorista"
        '
        'chkGuarnicion
        '
        Me.chkGuarnicion.Location = New System.Drawing.Point(363, 554)
        Me.chkGuarnicion.Name = "chkGuarnicion"
        Me.chkGuarnicion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkGuarnicion.Properties.Appearance.Options.UseFont = True
        Me.chkGuarnicion.Properties.Caption = "Guarnicion"
        Me.chkGuarnicion.Size = New System.Drawing.Size(176, 23)
        Me.chkGuarnicion.TabIndex = 47
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl2.Location = New System.Drawing.Point(13, 514)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(119, 19)
        Me.LabelControl2.TabIndex = 54
        Me.LabelControl2.Text = "Complemento:"
        '
        'chkEnviarBar
        '
        Me.chkEnviarBar.Location = New System.Drawing.Point(363, 470)
        Me.chkEnviarBar.Name = "chkEnviarBar"
        Me.chkEnviarBar.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEnviarBar.Properties.Appearance.Options.UseFont = True
        Me.chkEnviarBar.Properties.Caption = "Mandar a Bar"
        Me.chkEnviarBar.Size = New System.Drawing.Size(161, 23)
        Me.chkEnviarBar.TabIndex = 44
        '
        'chkVentaPorMitad
        '
        Me.chkVentaPorMitad.Location = New System.Drawing.Point(159, 432)
        Me.chkVentaPorMitad.Name = "chkVentaPorMitad"
        Me.chkVentaPorMitad.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVentaPorMitad.Properties.Appearance.Options.UseFont = True
        Me.chkVentaPorMitad.Properties.Caption = "Venta por Mitad"
        Me.chkVentaPorMitad.Size = New System.Drawing.Size(164, 23)
        Me.chkVentaPorMitad.TabIndex = 40
        Me.chkVentaPorMitad.Visible = False
        '
        'chkMandarCocina
        '
        Me.chkMandarCocina.Location = New System.Drawing.Point(363, 432)
        Me.chkMandarCocina.Name = "chkMandarCocina"
        Me.chkMandarCocina.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMandarCocina.Properties.Appearance.Options.UseFont = True
        Me.chkMandarCocina.Properties.Caption = "Mandar a Cocina"
        Me.chkMandarCocina.Size = New System.Drawing.Size(161, 23)
        Me.chkMandarCocina.TabIndex = 41
        '
        'btnPreciosEspeciales
        '
        Me.btnPreciosEspeciales.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnPreciosEspeciales.Image = CType(resources.GetObject("btnPreciosEspeciales.Image"), System.Drawing.Image)
        Me.btnPreciosEspeciales.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnPreciosEspeciales.Location = New System.Drawing.Point(288, 309)
        Me.btnPreciosEspeciales.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPreciosEspeciales.Name = "btnPreciosEspeciales"
        Me.btnPreciosEspeciales.Size = New System.Drawing.Size(24, 24)
        Me.btnPreciosEspeciales.TabIndex = 30
        Me.btnPreciosEspeciales.TabStop = False
        Me.btnPreciosEspeciales.ToolTip = "Precios Especiales"
        '
        'chkExigirMascota
        '
        Me.chkExigirMascota.Location = New System.Drawing.Point(363, 432)
        Me.chkExigirMascota.Name = "chkExigirMascota"
        Me.chkExigirMascota.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkExigirMascota.Properties.Appearance.Options.UseFont = True
        Me.chkExigirMascota.Properties.Caption = "Exigir Mascota"
        Me.chkExigirMascota.Size = New System.Drawing.Size(161, 23)
        Me.chkExigirMascota.TabIndex = 41
        Me.chkExigirMascota.Visible = False
        '
        'btnPorcentaje
        '
        Me.btnPorcentaje.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnPorcentaje.Appearance.Options.UseBackColor = True
        Me.btnPorcentaje.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnPorcentaje.Image = CType(resources.GetObject("btnPorcentaje.Image"), System.Drawing.Image)
        Me.btnPorcentaje.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnPorcentaje.Location = New System.Drawing.Point(264, 309)
        Me.btnPorcentaje.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPorcentaje.Name = "btnPorcentaje"
        Me.btnPorcentaje.Size = New System.Drawing.Size(24, 24)
        Me.btnPorcentaje.TabIndex = 29
        Me.btnPorcentaje.TabStop = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl1.Location = New System.Drawing.Point(297, 271)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(117, 19)
        Me.LabelControl1.TabIndex = 25
        Me.LabelControl1.Text = "Costo IVA Inc:"
        '
        'txtCostoIVAIncluido
        '
        Me.txtCostoIVAIncluido.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCostoIVAIncluido.Location = New System.Drawing.Point(422, 267)
        Me.txtCostoIVAIncluido.Name = "txtCostoIVAIncluido"
        Me.txtCostoIVAIncluido.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostoIVAIncluido.Properties.Appearance.Options.UseFont = True
        Me.txtCostoIVAIncluido.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtCostoIVAIncluido.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtCostoIVAIncluido.Size = New System.Drawing.Size(117, 24)
        Me.txtCostoIVAIncluido.TabIndex = 26
        '
        'chkExigirObservacion
        '
        Me.chkExigirObservacion.Location = New System.Drawing.Point(363, 512)
        Me.chkExigirObservacion.Name = "chkExigirObservacion"
        Me.chkExigirObservacion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkExigirObservacion.Properties.Appearance.Options.UseFont = True
        Me.chkExigirObservacion.Properties.Caption = "Exigir detalle de Servicio"
        Me.chkExigirObservacion.Size = New System.Drawing.Size(238, 23)
        Me.chkExigirObservacion.TabIndex = 46
        '
        'chkExigirPersonal
        '
        Me.chkExigirPersonal.Location = New System.Drawing.Point(159, 396)
        Me.chkExigirPersonal.Name = "chkExigirPersonal"
        Me.chkExigirPersonal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkExigirPersonal.Properties.Appearance.Options.UseFont = True
        Me.chkExigirPersonal.Properties.Caption = "Exigir Personal"
        Me.chkExigirPersonal.Size = New System.Drawing.Size(161, 23)
        Me.chkExigirPersonal.TabIndex = 37
        '
        'lblUtilidad
        '
        Me.lblUtilidad.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUtilidad.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.lblUtilidad.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblUtilidad.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblUtilidad.Location = New System.Drawing.Point(560, 497)
        Me.lblUtilidad.Name = "lblUtilidad"
        Me.lblUtilidad.Size = New System.Drawing.Size(314, 13)
        Me.lblUtilidad.TabIndex = 50
        Me.lblUtilidad.Text = "Total Costo: 0 - Utilidad: 0 - 0%"
        '
        'lblInsumo
        '
        Me.lblInsumo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInsumo.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblInsumo.Location = New System.Drawing.Point(561, 367)
        Me.lblInsumo.Margin = New System.Windows.Forms.Padding(0)
        Me.lblInsumo.Name = "lblInsumo"
        Me.lblInsumo.Size = New System.Drawing.Size(230, 13)
        Me.lblInsumo.TabIndex = 47
        Me.lblInsumo.Text = "Listado de de insumo para este producto"
        '
        'lklEditarConsumo
        '
        Me.lklEditarConsumo.EditValue = "Editar"
        Me.lklEditarConsumo.Location = New System.Drawing.Point(812, 364)
        Me.lklEditarConsumo.Name = "lklEditarConsumo"
        Me.lklEditarConsumo.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lklEditarConsumo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lklEditarConsumo.Properties.Appearance.Options.UseBackColor = True
        Me.lklEditarConsumo.Properties.Appearance.Options.UseFont = True
        Me.lklEditarConsumo.Properties.Appearance.Options.UseTextOptions = True
        Me.lklEditarConsumo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lklEditarConsumo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lklEditarConsumo.Size = New System.Drawing.Size(60, 18)
        Me.lklEditarConsumo.TabIndex = 48
        Me.lklEditarConsumo.TabStop = False
        '
        'GridControl1
        '
        Me.GridControl1.Location = New System.Drawing.Point(561, 386)
        Me.GridControl1.MainView = Me.dgvInsumo
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(315, 82)
        Me.GridControl1.TabIndex = 49
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvInsumo})
        '
        'dgvInsumo
        '
        Me.dgvInsumo.GridControl = Me.GridControl1
        Me.dgvInsumo.Name = "dgvInsumo"
        '
        'chkInsumo
        '
        Me.chkInsumo.Location = New System.Drawing.Point(14, 470)
        Me.chkInsumo.Name = "chkInsumo"
        Me.chkInsumo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkInsumo.Properties.Appearance.Options.UseFont = True
        Me.chkInsumo.Properties.Caption = "Insumo"
        Me.chkInsumo.Size = New System.Drawing.Size(104, 23)
        Me.chkInsumo.TabIndex = 42
        '
        'btnBuscar
        '
        Me.btnBuscar.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnBuscar.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBuscar.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnBuscar.Appearance.Options.UseBackColor = True
        Me.btnBuscar.Appearance.Options.UseFont = True
        Me.btnBuscar.Appearance.Options.UseForeColor = True
        Me.btnBuscar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.Location = New System.Drawing.Point(7, 7)
        Me.btnBuscar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(95, 40)
        Me.btnBuscar.TabIndex = 0
        Me.btnBuscar.TabStop = False
        Me.btnBuscar.Text = "BUSCAR"
        '
        'btnQuitarClasificacion3
        '
        Me.btnQuitarClasificacion3.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnQuitarClasificacion3.Appearance.Options.UseBackColor = True
        Me.btnQuitarClasificacion3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnQuitarClasificacion3.Image = CType(resources.GetObject("btnQuitarClasificacion3.Image"), System.Drawing.Image)
        Me.btnQuitarClasificacion3.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnQuitarClasificacion3.Location = New System.Drawing.Point(508, 227)
        Me.btnQuitarClasificacion3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnQuitarClasificacion3.Name = "btnQuitarClasificacion3"
        Me.btnQuitarClasificacion3.Size = New System.Drawing.Size(31, 24)
        Me.btnQuitarClasificacion3.TabIndex = 22
        Me.btnQuitarClasificacion3.TabStop = False
        '
        'btnQuitarClasificacion2
        '
        Me.btnQuitarClasificacion2.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnQuitarClasificacion2.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnQuitarClasificacion2.Appearance.Options.UseBackColor = True
        Me.btnQuitarClasificacion2.Appearance.Options.UseForeColor = True
        Me.btnQuitarClasificacion2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnQuitarClasificacion2.Image = CType(resources.GetObject("btnQuitarClasificacion2.Image"), System.Drawing.Image)
        Me.btnQuitarClasificacion2.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnQuitarClasificacion2.Location = New System.Drawing.Point(508, 186)
        Me.btnQuitarClasificacion2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnQuitarClasificacion2.Name = "btnQuitarClasificacion2"
        Me.btnQuitarClasificacion2.Size = New System.Drawing.Size(31, 24)
        Me.btnQuitarClasificacion2.TabIndex = 19
        Me.btnQuitarClasificacion2.TabStop = False
        '
        'bntQuitarClasificacion1
        '
        Me.bntQuitarClasificacion1.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.bntQuitarClasificacion1.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.bntQuitarClasificacion1.Appearance.Options.UseBackColor = True
        Me.bntQuitarClasificacion1.Appearance.Options.UseForeColor = True
        Me.bntQuitarClasificacion1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.bntQuitarClasificacion1.Image = CType(resources.GetObject("bntQuitarClasificacion1.Image"), System.Drawing.Image)
        Me.bntQuitarClasificacion1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.bntQuitarClasificacion1.Location = New System.Drawing.Point(508, 145)
        Me.bntQuitarClasificacion1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.bntQuitarClasificacion1.Name = "bntQuitarClasificacion1"
        Me.bntQuitarClasificacion1.Size = New System.Drawing.Size(31, 24)
        Me.bntQuitarClasificacion1.TabIndex = 16
        Me.bntQuitarClasificacion1.TabStop = False
        '
        'lblCosto
        '
        Me.lblCosto.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCosto.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblCosto.Location = New System.Drawing.Point(87, 272)
        Me.lblCosto.Margin = New System.Windows.Forms.Padding(0)
        Me.lblCosto.Name = "lblCosto"
        Me.lblCosto.Size = New System.Drawing.Size(52, 19)
        Me.lblCosto.TabIndex = 23
        Me.lblCosto.Text = "Costo:"
        '
        'txtCosto
        '
        Me.txtCosto.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCosto.Location = New System.Drawing.Point(150, 268)
        Me.txtCosto.Name = "txtCosto"
        Me.txtCosto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCosto.Properties.Appearance.Options.UseFont = True
        Me.txtCosto.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtCosto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtCosto.Size = New System.Drawing.Size(114, 24)
        Me.txtCosto.TabIndex = 24
        '
        'btnGenerarCodigoBarra
        '
        Me.btnGenerarCodigoBarra.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnGenerarCodigoBarra.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGenerarCodigoBarra.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnGenerarCodigoBarra.Appearance.Options.UseBackColor = True
        Me.btnGenerarCodigoBarra.Appearance.Options.UseFont = True
        Me.btnGenerarCodigoBarra.Appearance.Options.UseForeColor = True
        Me.btnGenerarCodigoBarra.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnGenerarCodigoBarra.Image = CType(resources.GetObject("btnGenerarCodigoBarra.Image"), System.Drawing.Image)
        Me.btnGenerarCodigoBarra.Location = New System.Drawing.Point(645, 7)
        Me.btnGenerarCodigoBarra.Margin = New System.Windows.Forms.Padding(0)
        Me.btnGenerarCodigoBarra.Name = "btnGenerarCodigoBarra"
        Me.btnGenerarCodigoBarra.Size = New System.Drawing.Size(77, 40)
        Me.btnGenerarCodigoBarra.TabIndex = 7
        Me.btnGenerarCodigoBarra.TabStop = False
        Me.btnGenerarCodigoBarra.Text = "GENERAR"
        '
        'chkVentaKilo
        '
        Me.chkVentaKilo.Location = New System.Drawing.Point(14, 396)
        Me.chkVentaKilo.Name = "chkVentaKilo"
        Me.chkVentaKilo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVentaKilo.Properties.Appearance.Options.UseFont = True
        Me.chkVentaKilo.Properties.Caption = "Venta por Kilo"
        Me.chkVentaKilo.Size = New System.Drawing.Size(143, 23)
        Me.chkVentaKilo.TabIndex = 36
        '
        'lblPrecioMinimo
        '
        Me.lblPrecioMinimo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecioMinimo.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblPrecioMinimo.Location = New System.Drawing.Point(353, 312)
        Me.lblPrecioMinimo.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPrecioMinimo.Name = "lblPrecioMinimo"
        Me.lblPrecioMinimo.Size = New System.Drawing.Size(61, 19)
        Me.lblPrecioMinimo.TabIndex = 32
        Me.lblPrecioMinimo.Text = "P. Min.:"
        Me.lblPrecioMinimo.ToolTip = "Precio Minimo"
        '
        'txtPrecioMinimo
        '
        Me.txtPrecioMinimo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPrecioMinimo.Location = New System.Drawing.Point(422, 309)
        Me.txtPrecioMinimo.Name = "txtPrecioMinimo"
        Me.txtPrecioMinimo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecioMinimo.Properties.Appearance.Options.UseFont = True
        Me.txtPrecioMinimo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtPrecioMinimo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtPrecioMinimo.Size = New System.Drawing.Size(117, 24)
        Me.txtPrecioMinimo.TabIndex = 33
        '
        'lblBytes
        '
        Me.lblBytes.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBytes.Location = New System.Drawing.Point(838, 44)
        Me.lblBytes.Name = "lblBytes"
        Me.lblBytes.Size = New System.Drawing.Size(36, 13)
        Me.lblBytes.TabIndex = 9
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
        Me.btnCapturar.Location = New System.Drawing.Point(665, 319)
        Me.btnCapturar.Name = "btnCapturar"
        Me.btnCapturar.Size = New System.Drawing.Size(105, 26)
        Me.btnCapturar.TabIndex = 45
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
        Me.btnEliminarImagen.Location = New System.Drawing.Point(770, 319)
        Me.btnEliminarImagen.Name = "btnEliminarImagen"
        Me.btnEliminarImagen.Size = New System.Drawing.Size(105, 26)
        Me.btnEliminarImagen.TabIndex = 46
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
        Me.btnCargarImagen.Location = New System.Drawing.Point(560, 319)
        Me.btnCargarImagen.Name = "btnCargarImagen"
        Me.btnCargarImagen.Size = New System.Drawing.Size(105, 26)
        Me.btnCargarImagen.TabIndex = 44
        Me.btnCargarImagen.TabStop = False
        Me.btnCargarImagen.Text = "CARGAR"
        '
        'pbxImagen
        '
        Me.pbxImagen.Location = New System.Drawing.Point(561, 63)
        Me.pbxImagen.Name = "pbxImagen"
        Me.pbxImagen.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pbxImagen.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.pbxImagen.Size = New System.Drawing.Size(314, 250)
        Me.pbxImagen.TabIndex = 43
        '
        'lblPrecio
        '
        Me.lblPrecio.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecio.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblPrecio.Location = New System.Drawing.Point(82, 312)
        Me.lblPrecio.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPrecio.Name = "lblPrecio"
        Me.lblPrecio.Size = New System.Drawing.Size(57, 19)
        Me.lblPrecio.TabIndex = 27
        Me.lblPrecio.Text = "Precio:"
        '
        'lblColor
        '
        Me.lblColor.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColor.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblColor.Location = New System.Drawing.Point(86, 557)
        Me.lblColor.Margin = New System.Windows.Forms.Padding(0)
        Me.lblColor.Name = "lblColor"
        Me.lblColor.Size = New System.Drawing.Size(49, 19)
        Me.lblColor.TabIndex = 34
        Me.lblColor.Text = "Color:"
        '
        'lblImpuesto
        '
        Me.lblImpuesto.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImpuesto.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblImpuesto.Location = New System.Drawing.Point(56, 351)
        Me.lblImpuesto.Margin = New System.Windows.Forms.Padding(0)
        Me.lblImpuesto.Name = "lblImpuesto"
        Me.lblImpuesto.Size = New System.Drawing.Size(83, 19)
        Me.lblImpuesto.TabIndex = 32
        Me.lblImpuesto.Text = "Impuesto:"
        '
        'txtPrecio
        '
        Me.txtPrecio.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPrecio.Location = New System.Drawing.Point(150, 309)
        Me.txtPrecio.Name = "txtPrecio"
        Me.txtPrecio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecio.Properties.Appearance.Options.UseFont = True
        Me.txtPrecio.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtPrecio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtPrecio.Size = New System.Drawing.Size(114, 24)
        Me.txtPrecio.TabIndex = 28
        '
        'txtColor
        '
        Me.txtColor.EditValue = System.Drawing.Color.Empty
        Me.txtColor.Location = New System.Drawing.Point(143, 554)
        Me.txtColor.Name = "txtColor"
        Me.txtColor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtColor.Properties.Appearance.Options.UseFont = True
        Me.txtColor.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtColor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtColor.Size = New System.Drawing.Size(211, 24)
        Me.txtColor.TabIndex = 35
        '
        'cbxImpuesto
        '
        Me.cbxImpuesto.Location = New System.Drawing.Point(150, 348)
        Me.cbxImpuesto.Name = "cbxImpuesto"
        Me.cbxImpuesto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxImpuesto.Properties.Appearance.Options.UseFont = True
        Me.cbxImpuesto.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxImpuesto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxImpuesto.Size = New System.Drawing.Size(114, 24)
        Me.cbxImpuesto.TabIndex = 34
        '
        'lklClasificacion3
        '
        Me.lklClasificacion3.EditValue = "Clasificacion 3:"
        Me.lklClasificacion3.Location = New System.Drawing.Point(16, 227)
        Me.lklClasificacion3.Name = "lklClasificacion3"
        Me.lklClasificacion3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lklClasificacion3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lklClasificacion3.Properties.Appearance.Options.UseBackColor = True
        Me.lklClasificacion3.Properties.Appearance.Options.UseFont = True
        Me.lklClasificacion3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lklClasificacion3.Size = New System.Drawing.Size(131, 24)
        Me.lklClasificacion3.TabIndex = 20
        Me.lklClasificacion3.TabStop = False
        '
        'lklClasificacion2
        '
        Me.lklClasificacion2.EditValue = "Clasificacion 2:"
        Me.lklClasificacion2.Location = New System.Drawing.Point(16, 184)
        Me.lklClasificacion2.Name = "lklClasificacion2"
        Me.lklClasificacion2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lklClasificacion2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lklClasificacion2.Properties.Appearance.Options.UseBackColor = True
        Me.lklClasificacion2.Properties.Appearance.Options.UseFont = True
        Me.lklClasificacion2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lklClasificacion2.Size = New System.Drawing.Size(131, 24)
        Me.lklClasificacion2.TabIndex = 17
        Me.lklClasificacion2.TabStop = False
        '
        'chkIncluirFavoritos
        '
        Me.chkIncluirFavoritos.Location = New System.Drawing.Point(363, 396)
        Me.chkIncluirFavoritos.Name = "chkIncluirFavoritos"
        Me.chkIncluirFavoritos.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkIncluirFavoritos.Properties.Appearance.Options.UseFont = True
        Me.chkIncluirFavoritos.Properties.Caption = "Incluir en Favoritos"
        Me.chkIncluirFavoritos.Size = New System.Drawing.Size(187, 23)
        Me.chkIncluirFavoritos.TabIndex = 38
        '
        'chkEstado
        '
        Me.chkEstado.EditValue = True
        Me.chkEstado.Location = New System.Drawing.Point(14, 432)
        Me.chkEstado.Name = "chkEstado"
        Me.chkEstado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEstado.Properties.Appearance.Options.UseFont = True
        Me.chkEstado.Properties.Caption = "Activo"
        Me.chkEstado.Size = New System.Drawing.Size(79, 23)
        Me.chkEstado.TabIndex = 39
        '
        'chkControlarExistencia
        '
        Me.chkControlarExistencia.EditValue = True
        Me.chkControlarExistencia.Location = New System.Drawing.Point(159, 470)
        Me.chkControlarExistencia.Name = "chkControlarExistencia"
        Me.chkControlarExistencia.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkControlarExistencia.Properties.Appearance.Options.UseFont = True
        Me.chkControlarExistencia.Properties.Caption = "Controlar Existencia"
        Me.chkControlarExistencia.Size = New System.Drawing.Size(195, 23)
        Me.chkControlarExistencia.TabIndex = 43
        '
        'cbxClasificacion3
        '
        Me.cbxClasificacion3.Location = New System.Drawing.Point(150, 227)
        Me.cbxClasificacion3.Name = "cbxClasificacion3"
        Me.cbxClasificacion3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxClasificacion3.Properties.Appearance.Options.UseFont = True
        Me.cbxClasificacion3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxClasificacion3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxClasificacion3.Size = New System.Drawing.Size(351, 24)
        Me.cbxClasificacion3.TabIndex = 21
        '
        'cbxClasificacion2
        '
        Me.cbxClasificacion2.Location = New System.Drawing.Point(150, 186)
        Me.cbxClasificacion2.Name = "cbxClasificacion2"
        Me.cbxClasificacion2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxClasificacion2.Properties.Appearance.Options.UseFont = True
        Me.cbxClasificacion2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxClasificacion2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxClasificacion2.Size = New System.Drawing.Size(351, 24)
        Me.cbxClasificacion2.TabIndex = 18
        '
        'cbxClasificacion1
        '
        Me.cbxClasificacion1.Location = New System.Drawing.Point(150, 145)
        Me.cbxClasificacion1.Name = "cbxClasificacion1"
        Me.cbxClasificacion1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxClasificacion1.Properties.Appearance.Options.UseFont = True
        Me.cbxClasificacion1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxClasificacion1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxClasificacion1.Size = New System.Drawing.Size(351, 24)
        Me.cbxClasificacion1.TabIndex = 15
        '
        'lklClasificacion1
        '
        Me.lklClasificacion1.EditValue = "Clasificacion 1:"
        Me.lklClasificacion1.Location = New System.Drawing.Point(16, 141)
        Me.lklClasificacion1.Name = "lklClasificacion1"
        Me.lklClasificacion1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lklClasificacion1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lklClasificacion1.Properties.Appearance.Options.UseBackColor = True
        Me.lklClasificacion1.Properties.Appearance.Options.UseFont = True
        Me.lklClasificacion1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lklClasificacion1.Size = New System.Drawing.Size(131, 24)
        Me.lklClasificacion1.TabIndex = 14
        Me.lklClasificacion1.TabStop = False
        '
        'txtDescripcionTPV
        '
        Me.txtDescripcionTPV.Location = New System.Drawing.Point(150, 104)
        Me.txtDescripcionTPV.Name = "txtDescripcionTPV"
        Me.txtDescripcionTPV.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtDescripcionTPV.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescripcionTPV.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtDescripcionTPV.Properties.Appearance.Options.UseBackColor = True
        Me.txtDescripcionTPV.Properties.Appearance.Options.UseFont = True
        Me.txtDescripcionTPV.Properties.Appearance.Options.UseForeColor = True
        Me.txtDescripcionTPV.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDescripcionTPV.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDescripcionTPV.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtDescripcionTPV.Size = New System.Drawing.Size(389, 24)
        Me.txtDescripcionTPV.TabIndex = 13
        '
        'lblDescripcionTPV
        '
        Me.lblDescripcionTPV.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescripcionTPV.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblDescripcionTPV.Location = New System.Drawing.Point(52, 103)
        Me.lblDescripcionTPV.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDescripcionTPV.Name = "lblDescripcionTPV"
        Me.lblDescripcionTPV.Size = New System.Drawing.Size(87, 19)
        Me.lblDescripcionTPV.TabIndex = 12
        Me.lblDescripcionTPV.Text = "Desc. TPV:"
        '
        'btnImprimirCodigoBarra
        '
        Me.btnImprimirCodigoBarra.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnImprimirCodigoBarra.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImprimirCodigoBarra.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnImprimirCodigoBarra.Appearance.Options.UseBackColor = True
        Me.btnImprimirCodigoBarra.Appearance.Options.UseFont = True
        Me.btnImprimirCodigoBarra.Appearance.Options.UseForeColor = True
        Me.btnImprimirCodigoBarra.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnImprimirCodigoBarra.Image = CType(resources.GetObject("btnImprimirCodigoBarra.Image"), System.Drawing.Image)
        Me.btnImprimirCodigoBarra.Location = New System.Drawing.Point(807, 7)
        Me.btnImprimirCodigoBarra.Margin = New System.Windows.Forms.Padding(0)
        Me.btnImprimirCodigoBarra.Name = "btnImprimirCodigoBarra"
        Me.btnImprimirCodigoBarra.Size = New System.Drawing.Size(86, 40)
        Me.btnImprimirCodigoBarra.TabIndex = 9
        Me.btnImprimirCodigoBarra.TabStop = False
        Me.btnImprimirCodigoBarra.Text = "IMPRIMIR"
        '
        'lblCodigoBarra
        '
        Me.lblCodigoBarra.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCodigoBarra.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblCodigoBarra.Location = New System.Drawing.Point(369, 18)
        Me.lblCodigoBarra.Name = "lblCodigoBarra"
        Me.lblCodigoBarra.Size = New System.Drawing.Size(137, 19)
        Me.lblCodigoBarra.TabIndex = 5
        Me.lblCodigoBarra.Text = "Codigo de Barra:"
        '
        'txtCodigoBarra
        '
        Me.txtCodigoBarra.EditValue = ""
        Me.txtCodigoBarra.Location = New System.Drawing.Point(506, 15)
        Me.txtCodigoBarra.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCodigoBarra.Name = "txtCodigoBarra"
        Me.txtCodigoBarra.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtCodigoBarra.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCodigoBarra.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtCodigoBarra.Properties.Appearance.Options.UseBackColor = True
        Me.txtCodigoBarra.Properties.Appearance.Options.UseFont = True
        Me.txtCodigoBarra.Properties.Appearance.Options.UseForeColor = True
        Me.txtCodigoBarra.Properties.Appearance.Options.UseTextOptions = True
        Me.txtCodigoBarra.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtCodigoBarra.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtCodigoBarra.Size = New System.Drawing.Size(139, 24)
        Me.txtCodigoBarra.TabIndex = 6
        '
        'lblReferencia
        '
        Me.lblReferencia.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReferencia.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblReferencia.Location = New System.Drawing.Point(190, 18)
        Me.lblReferencia.Name = "lblReferencia"
        Me.lblReferencia.Size = New System.Drawing.Size(94, 19)
        Me.lblReferencia.TabIndex = 3
        Me.lblReferencia.Text = "Referencia:"
        '
        'txtReferencia
        '
        Me.txtReferencia.Location = New System.Drawing.Point(284, 16)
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
        Me.txtReferencia.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtReferencia.Size = New System.Drawing.Size(85, 24)
        Me.txtReferencia.TabIndex = 4
        '
        'lblID
        '
        Me.lblID.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblID.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblID.Location = New System.Drawing.Point(113, 18)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(25, 19)
        Me.lblID.TabIndex = 1
        Me.lblID.Text = "ID:"
        '
        'txtID
        '
        Me.txtID.Enabled = False
        Me.txtID.Location = New System.Drawing.Point(150, 16)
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
        Me.txtID.Size = New System.Drawing.Size(40, 24)
        Me.txtID.TabIndex = 2
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Location = New System.Drawing.Point(150, 63)
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtDescripcion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescripcion.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtDescripcion.Properties.Appearance.Options.UseBackColor = True
        Me.txtDescripcion.Properties.Appearance.Options.UseFont = True
        Me.txtDescripcion.Properties.Appearance.Options.UseForeColor = True
        Me.txtDescripcion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDescripcion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDescripcion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtDescripcion.Size = New System.Drawing.Size(389, 24)
        Me.txtDescripcion.TabIndex = 11
        '
        'lblDescripcion
        '
        Me.lblDescripcion.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescripcion.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblDescripcion.Location = New System.Drawing.Point(40, 65)
        Me.lblDescripcion.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Size = New System.Drawing.Size(99, 19)
        Me.lblDescripcion.TabIndex = 10
        Me.lblDescripcion.Text = "Descripción:"
        '
        'cbxComplemento
        '
        Me.cbxComplemento.Location = New System.Drawing.Point(143, 511)
        Me.cbxComplemento.Name = "cbxComplemento"
        Me.cbxComplemento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxComplemento.Properties.Appearance.Options.UseFont = True
        Me.cbxComplemento.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxComplemento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxComplemento.Properties.View = Me.SearchLookUpEdit1View
        Me.cbxComplemento.Size = New System.Drawing.Size(211, 24)
        Me.cbxComplemento.TabIndex = 45
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SearchLookUpEdit1View.Name = "SearchLookUpEdit1View"
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = False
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
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 156.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 157.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnAceptar, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCancelar, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(900, 728)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lblCostoInsumo
        '
        Me.lblCostoInsumo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCostoInsumo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCostoInsumo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblCostoInsumo.Location = New System.Drawing.Point(561, 474)
        Me.lblCostoInsumo.Name = "lblCostoInsumo"
        Me.lblCostoInsumo.Size = New System.Drawing.Size(314, 13)
        Me.lblCostoInsumo.TabIndex = 58
        Me.lblCostoInsumo.Text = "Total Insumo:"
        '
        'frmProducto
        '
        Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(902, 730)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmProducto"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.Text = "frmProducto"
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.txtStockInicial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGuarnicion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEnviarBar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVentaPorMitad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMandarCocina.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkExigirMascota.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCostoIVAIncluido.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkExigirObservacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkExigirPersonal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lklEditarConsumo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvInsumo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkInsumo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVentaKilo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrecioMinimo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxImagen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrecio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtColor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxImpuesto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lklClasificacion3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lklClasificacion2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIncluirFavoritos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkControlarExistencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxClasificacion3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxClasificacion2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxClasificacion1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lklClasificacion1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescripcionTPV.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCodigoBarra.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReferencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxComplemento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


End Class
