Partial Class frmCompra3
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCompra3))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.txtCosto = New DevExpress.XtraEditors.SpinEdit()
        Me.txtCantidad = New DevExpress.XtraEditors.SpinEdit()
        Me.lblTotal = New DevExpress.XtraEditors.LabelControl()
        Me.lblPrecioVenta = New DevExpress.XtraEditors.LabelControl()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.lblSubTotal = New DevExpress.XtraEditors.LabelControl()
        Me.lblUltimoCosto = New DevExpress.XtraEditors.LabelControl()
        Me.txtUltimoCosto = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OcxCodigoBarra1 = New VELLETEC.ocxCodigoBarra()
        Me.txtSubTotal = New DevExpress.XtraEditors.SpinEdit()
        Me.txtPrecioVenta = New DevExpress.XtraEditors.SpinEdit()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblPrecioActual = New DevExpress.XtraEditors.LabelControl()
        Me.txtPrecioActual = New DevExpress.XtraEditors.SpinEdit()
        Me.lblPrecioPromedio = New DevExpress.XtraEditors.LabelControl()
        Me.txtPrecioPromedio = New DevExpress.XtraEditors.SpinEdit()
        Me.lklVerHistorial = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.lblUtilidad = New DevExpress.XtraEditors.LabelControl()
        Me.txtUtilidad = New DevExpress.XtraEditors.TextEdit()
        Me.txtComprobante = New DevExpress.XtraEditors.TextEdit()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtTotalIVA = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotal = New DevExpress.XtraEditors.LabelControl()
        Me.txtCantidadTotal = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtVencimiento = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cbxProveedor = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbxDeposito = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.cbxTipoComprobante = New DevExpress.XtraEditors.LookUpEdit()
        Me.cbxCondicion = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFechaDocumento = New DevExpress.XtraEditors.DateEdit()
        Me.lblFecha = New DevExpress.XtraEditors.LabelControl()
        Me.txtFecha = New DevExpress.XtraEditors.DateEdit()
        Me.lklProveedor = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.lkComprobante = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.txtPlazo = New DevExpress.XtraEditors.SpinEdit()
        Me.lblTimbrado = New DevExpress.XtraEditors.LabelControl()
        Me.txtObservacion = New DevExpress.XtraEditors.TextEdit()
        Me.lblVencimientoTimbrado = New DevExpress.XtraEditors.LabelControl()
        Me.txtTimbrado = New DevExpress.XtraEditors.TextEdit()
        Me.txtVencimientoTimbrado = New DevExpress.XtraEditors.DateEdit()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel5 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.btnProcesar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnGuardar = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnMovimientoStock = New DevExpress.XtraEditors.SimpleButton()
        Me.cbxSucursal = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtNro = New DevExpress.XtraEditors.TextEdit()
        Me.btnAnterior = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSiguiente = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUltimo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNuevo = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblAnulado = New DevExpress.XtraEditors.LabelControl()
        Me.lblRegistroAnulacion = New DevExpress.XtraEditors.LabelControl()
        Me.lblRegistro = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ImprimirCodigoBarrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.dgvProducto = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnAnular = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancelar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEditar = New DevExpress.XtraEditors.SimpleButton()
        Me.lblEstado = New DevExpress.XtraEditors.LabelControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnOpcionesDetalles = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        CType(Me.txtCosto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCantidad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUltimoCosto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.txtSubTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrecioVenta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel4.SuspendLayout()
        CType(Me.txtPrecioActual.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrecioPromedio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lklVerHistorial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUtilidad.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComprobante.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.txtVencimiento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVencimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxProveedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxDeposito.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.cbxTipoComprobante.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxCondicion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.txtFechaDocumento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaDocumento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lklProveedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lkComprobante.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPlazo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTimbrado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVencimientoTimbrado.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVencimientoTimbrado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel5.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.dgvProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtCosto
        '
        Me.txtCosto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCosto.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCosto.Location = New System.Drawing.Point(712, 31)
        Me.txtCosto.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCosto.Name = "txtCosto"
        Me.txtCosto.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.txtCosto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtCosto.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtCosto.Properties.Appearance.Options.UseBackColor = True
        Me.txtCosto.Properties.Appearance.Options.UseFont = True
        Me.txtCosto.Properties.Appearance.Options.UseForeColor = True
        Me.txtCosto.Properties.AutoHeight = False
        Me.txtCosto.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtCosto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtCosto.Size = New System.Drawing.Size(125, 34)
        Me.txtCosto.TabIndex = 5
        '
        'txtCantidad
        '
        Me.txtCantidad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCantidad.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCantidad.Location = New System.Drawing.Point(587, 31)
        Me.txtCantidad.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCantidad.Name = "txtCantidad"
        Me.txtCantidad.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.txtCantidad.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtCantidad.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtCantidad.Properties.Appearance.Options.UseBackColor = True
        Me.txtCantidad.Properties.Appearance.Options.UseFont = True
        Me.txtCantidad.Properties.Appearance.Options.UseForeColor = True
        Me.txtCantidad.Properties.AutoHeight = False
        Me.txtCantidad.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtCantidad.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtCantidad.Properties.DisplayFormat.FormatString = "#####.###"
        Me.txtCantidad.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCantidad.Properties.EditFormat.FormatString = "#####.###"
        Me.txtCantidad.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtCantidad.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.txtCantidad.Size = New System.Drawing.Size(125, 34)
        Me.txtCantidad.TabIndex = 3
        '
        'lblTotal
        '
        Me.lblTotal.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTotal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTotal.Location = New System.Drawing.Point(587, 0)
        Me.lblTotal.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(125, 31)
        Me.lblTotal.TabIndex = 2
        Me.lblTotal.Text = "Cantidad"
        '
        'lblPrecioVenta
        '
        Me.lblPrecioVenta.Appearance.BackColor = System.Drawing.Color.Gainsboro
        Me.lblPrecioVenta.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecioVenta.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblPrecioVenta.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPrecioVenta.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblPrecioVenta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPrecioVenta.Location = New System.Drawing.Point(962, 0)
        Me.lblPrecioVenta.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPrecioVenta.Name = "lblPrecioVenta"
        Me.lblPrecioVenta.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblPrecioVenta.Size = New System.Drawing.Size(125, 31)
        Me.lblPrecioVenta.TabIndex = 8
        Me.lblPrecioVenta.Text = "*Precio Venta"
        '
        'lblSubTotal
        '
        Me.lblSubTotal.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSubTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubTotal.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblSubTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSubTotal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblSubTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSubTotal.Location = New System.Drawing.Point(837, 0)
        Me.lblSubTotal.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSubTotal.Name = "lblSubTotal"
        Me.lblSubTotal.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblSubTotal.Size = New System.Drawing.Size(125, 31)
        Me.lblSubTotal.TabIndex = 6
        Me.lblSubTotal.Text = "Total"
        '
        'lblUltimoCosto
        '
        Me.lblUltimoCosto.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblUltimoCosto.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUltimoCosto.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblUltimoCosto.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblUltimoCosto.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblUltimoCosto.Location = New System.Drawing.Point(0, 4)
        Me.lblUltimoCosto.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.lblUltimoCosto.Name = "lblUltimoCosto"
        Me.lblUltimoCosto.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblUltimoCosto.Size = New System.Drawing.Size(93, 23)
        Me.lblUltimoCosto.TabIndex = 11
        Me.lblUltimoCosto.Text = "Ultimo Costo:"
        '
        'txtUltimoCosto
        '
        Me.txtUltimoCosto.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUltimoCosto.Location = New System.Drawing.Point(93, 4)
        Me.txtUltimoCosto.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.txtUltimoCosto.Name = "txtUltimoCosto"
        Me.txtUltimoCosto.Properties.Appearance.BackColor = System.Drawing.Color.LightYellow
        Me.txtUltimoCosto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUltimoCosto.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtUltimoCosto.Properties.Appearance.Options.UseBackColor = True
        Me.txtUltimoCosto.Properties.Appearance.Options.UseFont = True
        Me.txtUltimoCosto.Properties.Appearance.Options.UseForeColor = True
        Me.txtUltimoCosto.Properties.AutoHeight = False
        Me.txtUltimoCosto.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtUltimoCosto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtUltimoCosto.Size = New System.Drawing.Size(94, 23)
        Me.txtUltimoCosto.TabIndex = 10
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl8.Location = New System.Drawing.Point(712, 0)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.LabelControl8.Size = New System.Drawing.Size(125, 31)
        Me.LabelControl8.TabIndex = 4
        Me.LabelControl8.Text = "Costo Uni."
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel2, 2)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.txtCosto, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.txtCantidad, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblTotal, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblPrecioVenta, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSubTotal, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelControl8, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.OcxCodigoBarra1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.txtSubTotal, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.txtPrecioVenta, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.FlowLayoutPanel4, 0, 2)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(1, 215)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 48.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 52.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1087, 96)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(1, 8)
        Me.Label2.Margin = New System.Windows.Forms.Padding(1, 8, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(586, 23)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Producto"
        '
        'OcxCodigoBarra1
        '
        Me.OcxCodigoBarra1.ActivarCantidad = False
        Me.OcxCodigoBarra1.Administrador = False
        Me.OcxCodigoBarra1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OcxCodigoBarra1.btnAceptarVisible = False
        Me.OcxCodigoBarra1.CantidadEstablecida = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OcxCodigoBarra1.CantidadKilo = New Decimal(New Integer() {0, 0, 0, 0})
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
        Me.OcxCodigoBarra1.Location = New System.Drawing.Point(0, 31)
        Me.OcxCodigoBarra1.Margin = New System.Windows.Forms.Padding(0)
        Me.OcxCodigoBarra1.Name = "OcxCodigoBarra1"
        Me.OcxCodigoBarra1.NotaCreditoProveedor = False
        Me.OcxCodigoBarra1.PermitirInactivos = False
        Me.OcxCodigoBarra1.PermitirPrecioEspecial = False
        Me.OcxCodigoBarra1.Precio = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OcxCodigoBarra1.ProductoKilo = False
        Me.OcxCodigoBarra1.Registro = Nothing
        Me.OcxCodigoBarra1.Seleccionado = False
        Me.OcxCodigoBarra1.Size = New System.Drawing.Size(587, 34)
        Me.OcxCodigoBarra1.SoloLectura = False
        Me.OcxCodigoBarra1.SoloServicios = False
        Me.OcxCodigoBarra1.TabIndex = 1
        Me.OcxCodigoBarra1.VisualizarTitulo = False
        '
        'txtSubTotal
        '
        Me.txtSubTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSubTotal.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSubTotal.Location = New System.Drawing.Point(837, 31)
        Me.txtSubTotal.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSubTotal.Name = "txtSubTotal"
        Me.txtSubTotal.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.txtSubTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtSubTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtSubTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtSubTotal.Properties.Appearance.Options.UseFont = True
        Me.txtSubTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtSubTotal.Properties.AutoHeight = False
        Me.txtSubTotal.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtSubTotal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtSubTotal.Size = New System.Drawing.Size(125, 34)
        Me.txtSubTotal.TabIndex = 7
        '
        'txtPrecioVenta
        '
        Me.txtPrecioVenta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPrecioVenta.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPrecioVenta.Location = New System.Drawing.Point(962, 31)
        Me.txtPrecioVenta.Margin = New System.Windows.Forms.Padding(0)
        Me.txtPrecioVenta.Name = "txtPrecioVenta"
        Me.txtPrecioVenta.Properties.Appearance.BackColor = System.Drawing.Color.PaleGreen
        Me.txtPrecioVenta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtPrecioVenta.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtPrecioVenta.Properties.Appearance.Options.UseBackColor = True
        Me.txtPrecioVenta.Properties.Appearance.Options.UseFont = True
        Me.txtPrecioVenta.Properties.Appearance.Options.UseForeColor = True
        Me.txtPrecioVenta.Properties.AutoHeight = False
        Me.txtPrecioVenta.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtPrecioVenta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtPrecioVenta.Size = New System.Drawing.Size(125, 34)
        Me.txtPrecioVenta.TabIndex = 9
        Me.txtPrecioVenta.ToolTip = "Establezca el nuevo precio desde aqui."
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel2.SetColumnSpan(Me.FlowLayoutPanel4, 5)
        Me.FlowLayoutPanel4.Controls.Add(Me.lblUltimoCosto)
        Me.FlowLayoutPanel4.Controls.Add(Me.txtUltimoCosto)
        Me.FlowLayoutPanel4.Controls.Add(Me.lblPrecioActual)
        Me.FlowLayoutPanel4.Controls.Add(Me.txtPrecioActual)
        Me.FlowLayoutPanel4.Controls.Add(Me.lblPrecioPromedio)
        Me.FlowLayoutPanel4.Controls.Add(Me.txtPrecioPromedio)
        Me.FlowLayoutPanel4.Controls.Add(Me.lklVerHistorial)
        Me.FlowLayoutPanel4.Controls.Add(Me.lblUtilidad)
        Me.FlowLayoutPanel4.Controls.Add(Me.txtUtilidad)
        Me.FlowLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(0, 65)
        Me.FlowLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(1087, 31)
        Me.FlowLayoutPanel4.TabIndex = 43
        '
        'lblPrecioActual
        '
        Me.lblPrecioActual.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPrecioActual.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecioActual.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblPrecioActual.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPrecioActual.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblPrecioActual.Location = New System.Drawing.Point(187, 4)
        Me.lblPrecioActual.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.lblPrecioActual.Name = "lblPrecioActual"
        Me.lblPrecioActual.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblPrecioActual.Size = New System.Drawing.Size(64, 23)
        Me.lblPrecioActual.TabIndex = 13
        Me.lblPrecioActual.Text = "Precio:"
        '
        'txtPrecioActual
        '
        Me.txtPrecioActual.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPrecioActual.Location = New System.Drawing.Point(251, 4)
        Me.txtPrecioActual.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.txtPrecioActual.Name = "txtPrecioActual"
        Me.txtPrecioActual.Properties.Appearance.BackColor = System.Drawing.Color.PaleGreen
        Me.txtPrecioActual.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecioActual.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtPrecioActual.Properties.Appearance.Options.UseBackColor = True
        Me.txtPrecioActual.Properties.Appearance.Options.UseFont = True
        Me.txtPrecioActual.Properties.Appearance.Options.UseForeColor = True
        Me.txtPrecioActual.Properties.AutoHeight = False
        Me.txtPrecioActual.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtPrecioActual.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtPrecioActual.Size = New System.Drawing.Size(94, 23)
        Me.txtPrecioActual.TabIndex = 12
        '
        'lblPrecioPromedio
        '
        Me.lblPrecioPromedio.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblPrecioPromedio.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecioPromedio.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblPrecioPromedio.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblPrecioPromedio.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblPrecioPromedio.Location = New System.Drawing.Point(345, 4)
        Me.lblPrecioPromedio.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.lblPrecioPromedio.Name = "lblPrecioPromedio"
        Me.lblPrecioPromedio.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblPrecioPromedio.Size = New System.Drawing.Size(120, 23)
        Me.lblPrecioPromedio.TabIndex = 15
        Me.lblPrecioPromedio.Text = "Precio Promedio:"
        '
        'txtPrecioPromedio
        '
        Me.txtPrecioPromedio.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPrecioPromedio.Location = New System.Drawing.Point(465, 4)
        Me.txtPrecioPromedio.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.txtPrecioPromedio.Name = "txtPrecioPromedio"
        Me.txtPrecioPromedio.Properties.Appearance.BackColor = System.Drawing.Color.Lavender
        Me.txtPrecioPromedio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecioPromedio.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtPrecioPromedio.Properties.Appearance.Options.UseBackColor = True
        Me.txtPrecioPromedio.Properties.Appearance.Options.UseFont = True
        Me.txtPrecioPromedio.Properties.Appearance.Options.UseForeColor = True
        Me.txtPrecioPromedio.Properties.AutoHeight = False
        Me.txtPrecioPromedio.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtPrecioPromedio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtPrecioPromedio.Size = New System.Drawing.Size(94, 23)
        Me.txtPrecioPromedio.TabIndex = 14
        Me.txtPrecioPromedio.ToolTip = "Precio promedio de los ultimos 6 meses"
        '
        'lklVerHistorial
        '
        Me.lklVerHistorial.EditValue = "Ver Historial..."
        Me.lklVerHistorial.Location = New System.Drawing.Point(564, 4)
        Me.lklVerHistorial.Margin = New System.Windows.Forms.Padding(5, 4, 0, 0)
        Me.lklVerHistorial.Name = "lklVerHistorial"
        Me.lklVerHistorial.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lklVerHistorial.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lklVerHistorial.Properties.Appearance.Options.UseBackColor = True
        Me.lklVerHistorial.Properties.Appearance.Options.UseFont = True
        Me.lklVerHistorial.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lklVerHistorial.Size = New System.Drawing.Size(100, 22)
        Me.lklVerHistorial.TabIndex = 16
        Me.lklVerHistorial.TabStop = False
        '
        'lblUtilidad
        '
        Me.lblUtilidad.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblUtilidad.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUtilidad.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblUtilidad.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblUtilidad.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblUtilidad.Location = New System.Drawing.Point(664, 4)
        Me.lblUtilidad.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.lblUtilidad.Name = "lblUtilidad"
        Me.lblUtilidad.Padding = New System.Windows.Forms.Padding(0, 0, 3, 0)
        Me.lblUtilidad.Size = New System.Drawing.Size(108, 23)
        Me.lblUtilidad.TabIndex = 18
        Me.lblUtilidad.Text = "Utilidad Neta:"
        '
        'txtUtilidad
        '
        Me.txtUtilidad.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUtilidad.Location = New System.Drawing.Point(772, 4)
        Me.txtUtilidad.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.txtUtilidad.Name = "txtUtilidad"
        Me.txtUtilidad.Properties.Appearance.BackColor = System.Drawing.Color.LightYellow
        Me.txtUtilidad.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUtilidad.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtUtilidad.Properties.Appearance.Options.UseBackColor = True
        Me.txtUtilidad.Properties.Appearance.Options.UseFont = True
        Me.txtUtilidad.Properties.Appearance.Options.UseForeColor = True
        Me.txtUtilidad.Properties.Appearance.Options.UseTextOptions = True
        Me.txtUtilidad.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtUtilidad.Properties.AutoHeight = False
        Me.txtUtilidad.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtUtilidad.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.txtUtilidad.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.txtUtilidad.Size = New System.Drawing.Size(115, 23)
        Me.txtUtilidad.TabIndex = 17
        '
        'txtComprobante
        '
        Me.txtComprobante.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtComprobante.EditValue = "001-001-1234567"
        Me.txtComprobante.Location = New System.Drawing.Point(58, 3)
        Me.txtComprobante.Name = "txtComprobante"
        Me.txtComprobante.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtComprobante.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComprobante.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtComprobante.Properties.Appearance.Options.UseBackColor = True
        Me.txtComprobante.Properties.Appearance.Options.UseFont = True
        Me.txtComprobante.Properties.Appearance.Options.UseForeColor = True
        Me.txtComprobante.Properties.Appearance.Options.UseTextOptions = True
        Me.txtComprobante.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtComprobante.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtComprobante.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtComprobante.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtComprobante.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtComprobante.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtComprobante.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtComprobante.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.txtComprobante.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtComprobante.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtComprobante.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtComprobante.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtComprobante.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtComprobante.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtComprobante.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtComprobante.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtComprobante.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtComprobante.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtComprobante.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtComprobante.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtComprobante.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.txtComprobante.Size = New System.Drawing.Size(166, 24)
        Me.txtComprobante.TabIndex = 1
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel5.ColumnCount = 5
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 106.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 177.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.txtTotalIVA, 4, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelControl12, 3, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.txtTotal, 4, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.txtCantidadTotal, 1, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelControl11, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.LabelControl1, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(575, 529)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 3
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(513, 88)
        Me.TableLayoutPanel5.TabIndex = 41
        '
        'txtTotalIVA
        '
        Me.txtTotalIVA.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold)
        Me.txtTotalIVA.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtTotalIVA.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalIVA.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.txtTotalIVA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTotalIVA.Location = New System.Drawing.Point(336, 29)
        Me.txtTotalIVA.Margin = New System.Windows.Forms.Padding(0)
        Me.txtTotalIVA.Name = "txtTotalIVA"
        Me.txtTotalIVA.Size = New System.Drawing.Size(177, 29)
        Me.txtTotalIVA.TabIndex = 44
        Me.txtTotalIVA.Text = "000.000.000"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl12.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl12.Location = New System.Drawing.Point(230, 29)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.ShowLineShadow = False
        Me.LabelControl12.Size = New System.Drawing.Size(106, 29)
        Me.LabelControl12.TabIndex = 42
        Me.LabelControl12.Text = "TOTAL IVA:"
        '
        'txtTotal
        '
        Me.txtTotal.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotal.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.txtTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.txtTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTotal.Location = New System.Drawing.Point(336, 0)
        Me.txtTotal.Margin = New System.Windows.Forms.Padding(0)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(177, 29)
        Me.txtTotal.TabIndex = 41
        Me.txtTotal.Text = "000.000.000"
        '
        'txtCantidadTotal
        '
        Me.txtCantidadTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold)
        Me.txtCantidadTotal.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtCantidadTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCantidadTotal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.txtCantidadTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCantidadTotal.Location = New System.Drawing.Point(159, 0)
        Me.txtCantidadTotal.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCantidadTotal.Name = "txtCantidadTotal"
        Me.txtCantidadTotal.Size = New System.Drawing.Size(25, 29)
        Me.txtCantidadTotal.TabIndex = 40
        Me.txtCantidadTotal.Text = "0"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl11.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl11.Location = New System.Drawing.Point(230, 0)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.ShowLineShadow = False
        Me.LabelControl11.Size = New System.Drawing.Size(106, 29)
        Me.LabelControl11.TabIndex = 35
        Me.LabelControl11.Text = "TOTAL:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(159, 29)
        Me.LabelControl1.TabIndex = 37
        Me.LabelControl1.Text = "CANTIDAD:"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel3.ColumnCount = 6
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 95.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 129.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.LabelControl10, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelControl7, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelControl6, 4, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.txtVencimiento, 5, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelControl3, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.cbxProveedor, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.cbxDeposito, 3, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelControl5, 2, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel4, 5, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.cbxCondicion, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel6, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.lklProveedor, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.lkComprobante, 4, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.txtPlazo, 3, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.lblTimbrado, 2, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.txtObservacion, 1, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.lblVencimientoTimbrado, 4, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.txtTimbrado, 3, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.txtVencimientoTimbrado, 5, 4)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 5
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.00062!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.00062!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.00062!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 24.99813!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1087, 153)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl10.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl10.Location = New System.Drawing.Point(3, 122)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(104, 19)
        Me.LabelControl10.TabIndex = 15
        Me.LabelControl10.Text = "Observacion:"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl7.Location = New System.Drawing.Point(414, 88)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(89, 19)
        Me.LabelControl7.TabIndex = 11
        Me.LabelControl7.Text = "Plazo:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl6.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl6.Location = New System.Drawing.Point(734, 88)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(123, 19)
        Me.LabelControl6.TabIndex = 13
        Me.LabelControl6.Text = "Vencimiento:"
        '
        'txtVencimiento
        '
        Me.txtVencimiento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtVencimiento.EditValue = "01-01-2016"
        Me.txtVencimiento.Location = New System.Drawing.Point(863, 88)
        Me.txtVencimiento.Name = "txtVencimiento"
        Me.txtVencimiento.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtVencimiento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVencimiento.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtVencimiento.Properties.Appearance.Options.UseBackColor = True
        Me.txtVencimiento.Properties.Appearance.Options.UseFont = True
        Me.txtVencimiento.Properties.Appearance.Options.UseForeColor = True
        Me.txtVencimiento.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtVencimiento.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtVencimiento.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtVencimiento.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtVencimiento.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtVencimiento.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtVencimiento.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.txtVencimiento.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtVencimiento.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtVencimiento.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVencimiento.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtVencimiento.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtVencimiento.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtVencimiento.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtVencimiento.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtVencimiento.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtVencimiento.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtVencimiento.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtVencimiento.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtVencimiento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtVencimiento.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtVencimiento.Size = New System.Drawing.Size(221, 24)
        Me.txtVencimiento.TabIndex = 14
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl3.Location = New System.Drawing.Point(3, 88)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(104, 19)
        Me.LabelControl3.TabIndex = 9
        Me.LabelControl3.Text = "Condicion:"
        '
        'cbxProveedor
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.cbxProveedor, 3)
        Me.cbxProveedor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProveedor.Location = New System.Drawing.Point(113, 20)
        Me.cbxProveedor.Name = "cbxProveedor"
        Me.cbxProveedor.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbxProveedor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxProveedor.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxProveedor.Properties.Appearance.Options.UseBackColor = True
        Me.cbxProveedor.Properties.Appearance.Options.UseFont = True
        Me.cbxProveedor.Properties.Appearance.Options.UseForeColor = True
        Me.cbxProveedor.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.cbxProveedor.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxProveedor.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxProveedor.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cbxProveedor.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbxProveedor.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cbxProveedor.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.cbxProveedor.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxProveedor.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxProveedor.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cbxProveedor.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbxProveedor.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cbxProveedor.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.cbxProveedor.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxProveedor.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxProveedor.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cbxProveedor.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbxProveedor.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cbxProveedor.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxProveedor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxProveedor.Size = New System.Drawing.Size(615, 24)
        Me.cbxProveedor.TabIndex = 1
        '
        'cbxDeposito
        '
        Me.cbxDeposito.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxDeposito.Location = New System.Drawing.Point(509, 54)
        Me.cbxDeposito.Name = "cbxDeposito"
        Me.cbxDeposito.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbxDeposito.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxDeposito.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxDeposito.Properties.Appearance.Options.UseBackColor = True
        Me.cbxDeposito.Properties.Appearance.Options.UseFont = True
        Me.cbxDeposito.Properties.Appearance.Options.UseForeColor = True
        Me.cbxDeposito.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.cbxDeposito.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxDeposito.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxDeposito.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cbxDeposito.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbxDeposito.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cbxDeposito.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.cbxDeposito.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxDeposito.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxDeposito.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cbxDeposito.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbxDeposito.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cbxDeposito.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.cbxDeposito.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxDeposito.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxDeposito.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cbxDeposito.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbxDeposito.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cbxDeposito.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxDeposito.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxDeposito.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.cbxDeposito.Size = New System.Drawing.Size(219, 24)
        Me.cbxDeposito.TabIndex = 8
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl5.Location = New System.Drawing.Point(414, 54)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(89, 19)
        Me.LabelControl5.TabIndex = 7
        Me.LabelControl5.Text = "Deposito:"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.44444!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 75.55556!))
        Me.TableLayoutPanel4.Controls.Add(Me.cbxTipoComprobante, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.txtComprobante, 1, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(860, 17)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(227, 34)
        Me.TableLayoutPanel4.TabIndex = 3
        '
        'cbxTipoComprobante
        '
        Me.cbxTipoComprobante.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxTipoComprobante.Location = New System.Drawing.Point(3, 3)
        Me.cbxTipoComprobante.Name = "cbxTipoComprobante"
        Me.cbxTipoComprobante.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbxTipoComprobante.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxTipoComprobante.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxTipoComprobante.Properties.Appearance.Options.UseBackColor = True
        Me.cbxTipoComprobante.Properties.Appearance.Options.UseFont = True
        Me.cbxTipoComprobante.Properties.Appearance.Options.UseForeColor = True
        Me.cbxTipoComprobante.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.cbxTipoComprobante.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxTipoComprobante.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxTipoComprobante.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cbxTipoComprobante.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbxTipoComprobante.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.cbxTipoComprobante.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.cbxTipoComprobante.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxTipoComprobante.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxTipoComprobante.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cbxTipoComprobante.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbxTipoComprobante.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.cbxTipoComprobante.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.cbxTipoComprobante.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxTipoComprobante.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxTipoComprobante.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cbxTipoComprobante.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbxTipoComprobante.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.cbxTipoComprobante.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxTipoComprobante.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxTipoComprobante.Size = New System.Drawing.Size(49, 24)
        Me.cbxTipoComprobante.TabIndex = 0
        '
        'cbxCondicion
        '
        Me.cbxCondicion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxCondicion.Location = New System.Drawing.Point(113, 88)
        Me.cbxCondicion.Name = "cbxCondicion"
        Me.cbxCondicion.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbxCondicion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxCondicion.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxCondicion.Properties.Appearance.Options.UseBackColor = True
        Me.cbxCondicion.Properties.Appearance.Options.UseFont = True
        Me.cbxCondicion.Properties.Appearance.Options.UseForeColor = True
        Me.cbxCondicion.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.cbxCondicion.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxCondicion.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.cbxCondicion.Properties.AppearanceDisabled.Options.UseFont = True
        Me.cbxCondicion.Properties.AppearanceDropDown.BackColor = System.Drawing.Color.White
        Me.cbxCondicion.Properties.AppearanceDropDown.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxCondicion.Properties.AppearanceDropDown.Options.UseBackColor = True
        Me.cbxCondicion.Properties.AppearanceDropDown.Options.UseFont = True
        Me.cbxCondicion.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.cbxCondicion.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxCondicion.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cbxCondicion.Properties.AppearanceFocused.Options.UseFont = True
        Me.cbxCondicion.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.cbxCondicion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxCondicion.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.cbxCondicion.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.cbxCondicion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxCondicion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxCondicion.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.cbxCondicion.Properties.NullText = "[Vacío]"
        Me.cbxCondicion.Size = New System.Drawing.Size(295, 24)
        Me.cbxCondicion.TabIndex = 10
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 4
        Me.TableLayoutPanel3.SetColumnSpan(Me.TableLayoutPanel6, 2)
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 97.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.LabelControl14, 2, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.txtFechaDocumento, 3, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.lblFecha, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.txtFecha, 1, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 51)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 1
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(411, 34)
        Me.TableLayoutPanel6.TabIndex = 4
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl14.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl14.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl14.Location = New System.Drawing.Point(214, 3)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(91, 19)
        Me.LabelControl14.TabIndex = 2
        Me.LabelControl14.Text = "Fecha Doc:"
        '
        'txtFechaDocumento
        '
        Me.txtFechaDocumento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFechaDocumento.EditValue = "01-01-2016"
        Me.txtFechaDocumento.Location = New System.Drawing.Point(311, 3)
        Me.txtFechaDocumento.Name = "txtFechaDocumento"
        Me.txtFechaDocumento.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtFechaDocumento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaDocumento.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtFechaDocumento.Properties.Appearance.Options.UseBackColor = True
        Me.txtFechaDocumento.Properties.Appearance.Options.UseFont = True
        Me.txtFechaDocumento.Properties.Appearance.Options.UseForeColor = True
        Me.txtFechaDocumento.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtFechaDocumento.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtFechaDocumento.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtFechaDocumento.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFechaDocumento.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFechaDocumento.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFechaDocumento.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.txtFechaDocumento.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtFechaDocumento.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtFechaDocumento.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtFechaDocumento.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFechaDocumento.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFechaDocumento.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtFechaDocumento.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtFechaDocumento.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtFechaDocumento.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFechaDocumento.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFechaDocumento.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFechaDocumento.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtFechaDocumento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFechaDocumento.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFechaDocumento.Size = New System.Drawing.Size(97, 24)
        Me.txtFechaDocumento.TabIndex = 3
        '
        'lblFecha
        '
        Me.lblFecha.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFecha.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblFecha.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblFecha.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFecha.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblFecha.Location = New System.Drawing.Point(3, 3)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New System.Drawing.Size(103, 19)
        Me.lblFecha.TabIndex = 0
        Me.lblFecha.Text = "Fecha:"
        '
        'txtFecha
        '
        Me.txtFecha.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFecha.EditValue = "01-01-2016"
        Me.txtFecha.Location = New System.Drawing.Point(112, 3)
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtFecha.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFecha.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtFecha.Properties.Appearance.Options.UseBackColor = True
        Me.txtFecha.Properties.Appearance.Options.UseFont = True
        Me.txtFecha.Properties.Appearance.Options.UseForeColor = True
        Me.txtFecha.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtFecha.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtFecha.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtFecha.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtFecha.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtFecha.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtFecha.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.txtFecha.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtFecha.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtFecha.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtFecha.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtFecha.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtFecha.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtFecha.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtFecha.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtFecha.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtFecha.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtFecha.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtFecha.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtFecha.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFecha.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFecha.Size = New System.Drawing.Size(96, 24)
        Me.txtFecha.TabIndex = 1
        '
        'lklProveedor
        '
        Me.lklProveedor.Dock = System.Windows.Forms.DockStyle.Right
        Me.lklProveedor.EditValue = "Proveedor:"
        Me.lklProveedor.Location = New System.Drawing.Point(10, 20)
        Me.lklProveedor.Name = "lklProveedor"
        Me.lklProveedor.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lklProveedor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lklProveedor.Properties.Appearance.Options.UseBackColor = True
        Me.lklProveedor.Properties.Appearance.Options.UseFont = True
        Me.lklProveedor.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lklProveedor.Size = New System.Drawing.Size(97, 24)
        Me.lklProveedor.TabIndex = 0
        Me.lklProveedor.TabStop = False
        '
        'lkComprobante
        '
        Me.lkComprobante.Dock = System.Windows.Forms.DockStyle.Right
        Me.lkComprobante.EditValue = "Comprobante:"
        Me.lkComprobante.Location = New System.Drawing.Point(734, 20)
        Me.lkComprobante.Name = "lkComprobante"
        Me.lkComprobante.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lkComprobante.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkComprobante.Properties.Appearance.Options.UseBackColor = True
        Me.lkComprobante.Properties.Appearance.Options.UseFont = True
        Me.lkComprobante.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lkComprobante.Size = New System.Drawing.Size(123, 24)
        Me.lkComprobante.TabIndex = 2
        Me.lkComprobante.TabStop = False
        '
        'txtPlazo
        '
        Me.txtPlazo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPlazo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPlazo.Location = New System.Drawing.Point(509, 88)
        Me.txtPlazo.Name = "txtPlazo"
        Me.txtPlazo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtPlazo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPlazo.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtPlazo.Properties.Appearance.Options.UseBackColor = True
        Me.txtPlazo.Properties.Appearance.Options.UseFont = True
        Me.txtPlazo.Properties.Appearance.Options.UseForeColor = True
        Me.txtPlazo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPlazo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtPlazo.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtPlazo.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtPlazo.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtPlazo.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtPlazo.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtPlazo.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtPlazo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.txtPlazo.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtPlazo.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtPlazo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtPlazo.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtPlazo.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtPlazo.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtPlazo.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtPlazo.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtPlazo.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtPlazo.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtPlazo.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtPlazo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtPlazo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtPlazo.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.txtPlazo.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.txtPlazo.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtPlazo.Size = New System.Drawing.Size(219, 24)
        Me.txtPlazo.TabIndex = 12
        '
        'lblTimbrado
        '
        Me.lblTimbrado.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimbrado.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTimbrado.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTimbrado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblTimbrado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTimbrado.Location = New System.Drawing.Point(414, 122)
        Me.lblTimbrado.Name = "lblTimbrado"
        Me.lblTimbrado.Size = New System.Drawing.Size(89, 28)
        Me.lblTimbrado.TabIndex = 17
        Me.lblTimbrado.Text = "Timbrado:"
        '
        'txtObservacion
        '
        Me.txtObservacion.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtObservacion.Location = New System.Drawing.Point(113, 122)
        Me.txtObservacion.Name = "txtObservacion"
        Me.txtObservacion.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtObservacion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObservacion.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtObservacion.Properties.Appearance.Options.UseBackColor = True
        Me.txtObservacion.Properties.Appearance.Options.UseFont = True
        Me.txtObservacion.Properties.Appearance.Options.UseForeColor = True
        Me.txtObservacion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtObservacion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtObservacion.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtObservacion.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtObservacion.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtObservacion.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtObservacion.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtObservacion.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtObservacion.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.txtObservacion.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtObservacion.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtObservacion.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtObservacion.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtObservacion.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtObservacion.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtObservacion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtObservacion.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtObservacion.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtObservacion.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtObservacion.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtObservacion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtObservacion.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.txtObservacion.Size = New System.Drawing.Size(295, 24)
        Me.txtObservacion.TabIndex = 16
        '
        'lblVencimientoTimbrado
        '
        Me.lblVencimientoTimbrado.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVencimientoTimbrado.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblVencimientoTimbrado.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblVencimientoTimbrado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblVencimientoTimbrado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVencimientoTimbrado.Location = New System.Drawing.Point(734, 122)
        Me.lblVencimientoTimbrado.Name = "lblVencimientoTimbrado"
        Me.lblVencimientoTimbrado.Size = New System.Drawing.Size(123, 28)
        Me.lblVencimientoTimbrado.TabIndex = 19
        Me.lblVencimientoTimbrado.Text = "Vto. Timbrado:"
        '
        'txtTimbrado
        '
        Me.txtTimbrado.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTimbrado.Location = New System.Drawing.Point(509, 122)
        Me.txtTimbrado.Name = "txtTimbrado"
        Me.txtTimbrado.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtTimbrado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTimbrado.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtTimbrado.Properties.Appearance.Options.UseBackColor = True
        Me.txtTimbrado.Properties.Appearance.Options.UseFont = True
        Me.txtTimbrado.Properties.Appearance.Options.UseForeColor = True
        Me.txtTimbrado.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTimbrado.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtTimbrado.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtTimbrado.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtTimbrado.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtTimbrado.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtTimbrado.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtTimbrado.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtTimbrado.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.txtTimbrado.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtTimbrado.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtTimbrado.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtTimbrado.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtTimbrado.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtTimbrado.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtTimbrado.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtTimbrado.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtTimbrado.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtTimbrado.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtTimbrado.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtTimbrado.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtTimbrado.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.txtTimbrado.Size = New System.Drawing.Size(219, 24)
        Me.txtTimbrado.TabIndex = 18
        '
        'txtVencimientoTimbrado
        '
        Me.txtVencimientoTimbrado.EditValue = "01-01-2016"
        Me.txtVencimientoTimbrado.Location = New System.Drawing.Point(863, 122)
        Me.txtVencimientoTimbrado.Name = "txtVencimientoTimbrado"
        Me.txtVencimientoTimbrado.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtVencimientoTimbrado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVencimientoTimbrado.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtVencimientoTimbrado.Properties.Appearance.Options.UseBackColor = True
        Me.txtVencimientoTimbrado.Properties.Appearance.Options.UseFont = True
        Me.txtVencimientoTimbrado.Properties.Appearance.Options.UseForeColor = True
        Me.txtVencimientoTimbrado.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtVencimientoTimbrado.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtVencimientoTimbrado.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtVencimientoTimbrado.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtVencimientoTimbrado.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtVencimientoTimbrado.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtVencimientoTimbrado.Properties.AppearanceFocused.BackColor = System.Drawing.Color.White
        Me.txtVencimientoTimbrado.Properties.AppearanceFocused.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtVencimientoTimbrado.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtVencimientoTimbrado.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtVencimientoTimbrado.Properties.AppearanceFocused.Options.UseFont = True
        Me.txtVencimientoTimbrado.Properties.AppearanceFocused.Options.UseForeColor = True
        Me.txtVencimientoTimbrado.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtVencimientoTimbrado.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtVencimientoTimbrado.Properties.AppearanceReadOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtVencimientoTimbrado.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtVencimientoTimbrado.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtVencimientoTimbrado.Properties.AppearanceReadOnly.Options.UseForeColor = True
        Me.txtVencimientoTimbrado.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtVencimientoTimbrado.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtVencimientoTimbrado.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtVencimientoTimbrado.Size = New System.Drawing.Size(203, 24)
        Me.txtVencimientoTimbrado.TabIndex = 20
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel1, 2)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(1, 62)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1087, 153)
        Me.Panel1.TabIndex = 2
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.84781!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.15219!))
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel5, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel5, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel2, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.GridControl1, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel3, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 4)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 153.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 96.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 88.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 66.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1089, 684)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'FlowLayoutPanel5
        '
        Me.FlowLayoutPanel5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlowLayoutPanel5.Controls.Add(Me.btnSalir)
        Me.FlowLayoutPanel5.Controls.Add(Me.btnProcesar)
        Me.FlowLayoutPanel5.Controls.Add(Me.btnGuardar)
        Me.FlowLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel5.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel5.Location = New System.Drawing.Point(575, 617)
        Me.FlowLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel5.Name = "FlowLayoutPanel5"
        Me.FlowLayoutPanel5.Size = New System.Drawing.Size(513, 66)
        Me.FlowLayoutPanel5.TabIndex = 3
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
        Me.btnSalir.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnSalir.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.btnSalir.Location = New System.Drawing.Point(386, 0)
        Me.btnSalir.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnSalir.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSalir.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(127, 66)
        Me.btnSalir.TabIndex = 2
        Me.btnSalir.TabStop = False
        Me.btnSalir.Text = "SALIR"
        '
        'btnProcesar
        '
        Me.btnProcesar.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnProcesar.Appearance.BackColor = System.Drawing.Color.Honeydew
        Me.btnProcesar.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Bold)
        Me.btnProcesar.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnProcesar.Appearance.Options.UseBackColor = True
        Me.btnProcesar.Appearance.Options.UseFont = True
        Me.btnProcesar.Appearance.Options.UseForeColor = True
        Me.btnProcesar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnProcesar.Image = CType(resources.GetObject("btnProcesar.Image"), System.Drawing.Image)
        Me.btnProcesar.Location = New System.Drawing.Point(203, 0)
        Me.btnProcesar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnProcesar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnProcesar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnProcesar.Name = "btnProcesar"
        Me.btnProcesar.Size = New System.Drawing.Size(183, 66)
        Me.btnProcesar.TabIndex = 1
        Me.btnProcesar.TabStop = False
        Me.btnProcesar.Text = "PROCESAR"
        '
        'btnGuardar
        '
        Me.btnGuardar.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnGuardar.Appearance.BackColor = System.Drawing.Color.LightYellow
        Me.btnGuardar.Appearance.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Bold)
        Me.btnGuardar.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnGuardar.Appearance.Options.UseBackColor = True
        Me.btnGuardar.Appearance.Options.UseFont = True
        Me.btnGuardar.Appearance.Options.UseForeColor = True
        Me.btnGuardar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnGuardar.Image = CType(resources.GetObject("btnGuardar.Image"), System.Drawing.Image)
        Me.btnGuardar.Location = New System.Drawing.Point(20, 0)
        Me.btnGuardar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnGuardar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnGuardar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnGuardar.Name = "btnGuardar"
        Me.btnGuardar.Size = New System.Drawing.Size(183, 66)
        Me.btnGuardar.TabIndex = 0
        Me.btnGuardar.TabStop = False
        Me.btnGuardar.Text = "GUARDAR"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.btnMovimientoStock)
        Me.FlowLayoutPanel1.Controls.Add(Me.cbxSucursal)
        Me.FlowLayoutPanel1.Controls.Add(Me.txtNro)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnAnterior)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSiguiente)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnUltimo)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnNuevo)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(1, 1)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(574, 61)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'btnMovimientoStock
        '
        Me.btnMovimientoStock.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnMovimientoStock.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnMovimientoStock.Appearance.Font = New System.Drawing.Font("Tahoma", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMovimientoStock.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnMovimientoStock.Appearance.Options.UseBackColor = True
        Me.btnMovimientoStock.Appearance.Options.UseFont = True
        Me.btnMovimientoStock.Appearance.Options.UseForeColor = True
        Me.btnMovimientoStock.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnMovimientoStock.Image = CType(resources.GetObject("btnMovimientoStock.Image"), System.Drawing.Image)
        Me.btnMovimientoStock.Location = New System.Drawing.Point(3, 7)
        Me.btnMovimientoStock.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnMovimientoStock.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnMovimientoStock.Margin = New System.Windows.Forms.Padding(3, 7, 1, 3)
        Me.btnMovimientoStock.Name = "btnMovimientoStock"
        Me.btnMovimientoStock.Size = New System.Drawing.Size(212, 46)
        Me.btnMovimientoStock.TabIndex = 0
        Me.btnMovimientoStock.TabStop = False
        Me.btnMovimientoStock.Text = "OPERACION:"
        '
        'cbxSucursal
        '
        Me.cbxSucursal.Location = New System.Drawing.Point(219, 10)
        Me.cbxSucursal.Margin = New System.Windows.Forms.Padding(3, 10, 1, 10)
        Me.cbxSucursal.Name = "cbxSucursal"
        Me.cbxSucursal.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.cbxSucursal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.cbxSucursal.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.cbxSucursal.Properties.Appearance.Options.UseBackColor = True
        Me.cbxSucursal.Properties.Appearance.Options.UseFont = True
        Me.cbxSucursal.Properties.Appearance.Options.UseForeColor = True
        Me.cbxSucursal.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        SerializableAppearanceObject1.BackColor = System.Drawing.Color.Transparent
        SerializableAppearanceObject1.ForeColor = System.Drawing.Color.White
        SerializableAppearanceObject1.Options.UseBackColor = True
        SerializableAppearanceObject1.Options.UseForeColor = True
        Me.cbxSucursal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.cbxSucursal.Properties.EditValueChangedDelay = 1
        Me.cbxSucursal.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.cbxSucursal.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbxSucursal.Properties.NullText = "---"
        Me.cbxSucursal.Properties.ValueMember = "ASU"
        Me.cbxSucursal.Size = New System.Drawing.Size(94, 40)
        Me.cbxSucursal.TabIndex = 1
        Me.cbxSucursal.TabStop = False
        '
        'txtNro
        '
        Me.txtNro.EditValue = "99999"
        Me.txtNro.Location = New System.Drawing.Point(317, 10)
        Me.txtNro.Margin = New System.Windows.Forms.Padding(3, 10, 3, 3)
        Me.txtNro.Name = "txtNro"
        Me.txtNro.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtNro.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNro.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.txtNro.Properties.Appearance.Options.UseBackColor = True
        Me.txtNro.Properties.Appearance.Options.UseFont = True
        Me.txtNro.Properties.Appearance.Options.UseForeColor = True
        Me.txtNro.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNro.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNro.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtNro.Properties.AutoHeight = False
        Me.txtNro.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNro.Size = New System.Drawing.Size(84, 33)
        Me.txtNro.TabIndex = 2
        Me.txtNro.TabStop = False
        '
        'btnAnterior
        '
        Me.btnAnterior.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnAnterior.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnAnterior.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnAnterior.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnterior.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnAnterior.Appearance.Options.UseBackColor = True
        Me.btnAnterior.Appearance.Options.UseBorderColor = True
        Me.btnAnterior.Appearance.Options.UseFont = True
        Me.btnAnterior.Appearance.Options.UseForeColor = True
        Me.btnAnterior.Image = CType(resources.GetObject("btnAnterior.Image"), System.Drawing.Image)
        Me.btnAnterior.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnAnterior.Location = New System.Drawing.Point(407, 8)
        Me.btnAnterior.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAnterior.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAnterior.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnAnterior.Name = "btnAnterior"
        Me.btnAnterior.Size = New System.Drawing.Size(26, 46)
        Me.btnAnterior.TabIndex = 3
        Me.btnAnterior.TabStop = False
        Me.btnAnterior.Text = "<"
        '
        'btnSiguiente
        '
        Me.btnSiguiente.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnSiguiente.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnSiguiente.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnSiguiente.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSiguiente.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnSiguiente.Appearance.Options.UseBackColor = True
        Me.btnSiguiente.Appearance.Options.UseBorderColor = True
        Me.btnSiguiente.Appearance.Options.UseFont = True
        Me.btnSiguiente.Appearance.Options.UseForeColor = True
        Me.btnSiguiente.Image = CType(resources.GetObject("btnSiguiente.Image"), System.Drawing.Image)
        Me.btnSiguiente.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnSiguiente.Location = New System.Drawing.Point(439, 8)
        Me.btnSiguiente.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSiguiente.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSiguiente.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnSiguiente.Name = "btnSiguiente"
        Me.btnSiguiente.Size = New System.Drawing.Size(26, 46)
        Me.btnSiguiente.TabIndex = 4
        Me.btnSiguiente.TabStop = False
        Me.btnSiguiente.Text = ">"
        '
        'btnUltimo
        '
        Me.btnUltimo.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnUltimo.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnUltimo.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnUltimo.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUltimo.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnUltimo.Appearance.Options.UseBackColor = True
        Me.btnUltimo.Appearance.Options.UseBorderColor = True
        Me.btnUltimo.Appearance.Options.UseFont = True
        Me.btnUltimo.Appearance.Options.UseForeColor = True
        Me.btnUltimo.Image = CType(resources.GetObject("btnUltimo.Image"), System.Drawing.Image)
        Me.btnUltimo.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnUltimo.Location = New System.Drawing.Point(471, 8)
        Me.btnUltimo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUltimo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnUltimo.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnUltimo.Name = "btnUltimo"
        Me.btnUltimo.Size = New System.Drawing.Size(33, 46)
        Me.btnUltimo.TabIndex = 5
        Me.btnUltimo.TabStop = False
        Me.btnUltimo.Text = ">l"
        '
        'btnNuevo
        '
        Me.btnNuevo.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnNuevo.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnNuevo.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnNuevo.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNuevo.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnNuevo.Appearance.Options.UseBackColor = True
        Me.btnNuevo.Appearance.Options.UseBorderColor = True
        Me.btnNuevo.Appearance.Options.UseFont = True
        Me.btnNuevo.Appearance.Options.UseForeColor = True
        Me.btnNuevo.Image = CType(resources.GetObject("btnNuevo.Image"), System.Drawing.Image)
        Me.btnNuevo.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnNuevo.Location = New System.Drawing.Point(510, 8)
        Me.btnNuevo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNuevo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnNuevo.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnNuevo.Name = "btnNuevo"
        Me.btnNuevo.Size = New System.Drawing.Size(46, 46)
        Me.btnNuevo.TabIndex = 5
        Me.btnNuevo.TabStop = False
        Me.btnNuevo.Text = "+"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlowLayoutPanel2.Controls.Add(Me.lblAnulado)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblRegistroAnulacion)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblRegistro)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(1, 617)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(574, 66)
        Me.FlowLayoutPanel2.TabIndex = 2
        '
        'lblAnulado
        '
        Me.lblAnulado.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblAnulado.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnulado.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblAnulado.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblAnulado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblAnulado.Location = New System.Drawing.Point(10, 10)
        Me.lblAnulado.Margin = New System.Windows.Forms.Padding(10, 10, 0, 0)
        Me.lblAnulado.Name = "lblAnulado"
        Me.lblAnulado.Size = New System.Drawing.Size(125, 25)
        Me.lblAnulado.TabIndex = 11
        Me.lblAnulado.Text = "ANULADO"
        '
        'lblRegistroAnulacion
        '
        Me.lblRegistroAnulacion.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistroAnulacion.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblRegistroAnulacion.Location = New System.Drawing.Point(140, 15)
        Me.lblRegistroAnulacion.Margin = New System.Windows.Forms.Padding(5, 15, 0, 0)
        Me.lblRegistroAnulacion.Name = "lblRegistroAnulacion"
        Me.lblRegistroAnulacion.Size = New System.Drawing.Size(206, 13)
        Me.lblRegistroAnulacion.TabIndex = 1
        Me.lblRegistroAnulacion.Text = "Anulado: admin -27/10/2016    15:02"
        '
        'lblRegistro
        '
        Me.lblRegistro.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistro.Appearance.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.lblRegistro.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblRegistro.Location = New System.Drawing.Point(10, 50)
        Me.lblRegistro.Margin = New System.Windows.Forms.Padding(10, 15, 60, 0)
        Me.lblRegistro.Name = "lblRegistro"
        Me.lblRegistro.Size = New System.Drawing.Size(176, 13)
        Me.lblRegistro.TabIndex = 0
        Me.lblRegistro.Text = "admin - 27/10/2016   14:32"
        '
        'GridControl1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.GridControl1, 2)
        Me.GridControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(1, 311)
        Me.GridControl1.MainView = Me.dgvProducto
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1087, 218)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvProducto})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImprimirCodigoBarrasToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(198, 26)
        '
        'ImprimirCodigoBarrasToolStripMenuItem
        '
        Me.ImprimirCodigoBarrasToolStripMenuItem.Name = "ImprimirCodigoBarrasToolStripMenuItem"
        Me.ImprimirCodigoBarrasToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.ImprimirCodigoBarrasToolStripMenuItem.Text = "Imprimir Codigo Barras"
        '
        'dgvProducto
        '
        Me.dgvProducto.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.dgvProducto.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.dgvProducto.GridControl = Me.GridControl1
        Me.dgvProducto.Name = "dgvProducto"
        Me.dgvProducto.OptionsCustomization.AllowSort = False
        Me.dgvProducto.OptionsMenu.EnableColumnMenu = False
        Me.dgvProducto.OptionsMenu.EnableFooterMenu = False
        Me.dgvProducto.OptionsMenu.EnableGroupPanelMenu = False
        Me.dgvProducto.OptionsMenu.ShowAutoFilterRowItem = False
        Me.dgvProducto.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        Me.dgvProducto.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.dgvProducto.OptionsMenu.ShowSplitItem = False
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.btnAnular)
        Me.FlowLayoutPanel3.Controls.Add(Me.btnCancelar)
        Me.FlowLayoutPanel3.Controls.Add(Me.btnEditar)
        Me.FlowLayoutPanel3.Controls.Add(Me.lblEstado)
        Me.FlowLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel3.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(575, 1)
        Me.FlowLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(513, 61)
        Me.FlowLayoutPanel3.TabIndex = 1
        '
        'btnAnular
        '
        Me.btnAnular.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnAnular.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAnular.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnAnular.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnular.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.btnAnular.Appearance.Options.UseBackColor = True
        Me.btnAnular.Appearance.Options.UseBorderColor = True
        Me.btnAnular.Appearance.Options.UseFont = True
        Me.btnAnular.Appearance.Options.UseForeColor = True
        Me.btnAnular.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnAnular.Image = CType(resources.GetObject("btnAnular.Image"), System.Drawing.Image)
        Me.btnAnular.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnAnular.Location = New System.Drawing.Point(409, 8)
        Me.btnAnular.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnAnular.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAnular.Margin = New System.Windows.Forms.Padding(0, 8, 3, 3)
        Me.btnAnular.Name = "btnAnular"
        Me.btnAnular.Size = New System.Drawing.Size(101, 45)
        Me.btnAnular.TabIndex = 3
        Me.btnAnular.TabStop = False
        Me.btnAnular.Text = "ANULAR"
        '
        'btnCancelar
        '
        Me.btnCancelar.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnCancelar.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCancelar.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnCancelar.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelar.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.btnCancelar.Appearance.Options.UseBackColor = True
        Me.btnCancelar.Appearance.Options.UseBorderColor = True
        Me.btnCancelar.Appearance.Options.UseFont = True
        Me.btnCancelar.Appearance.Options.UseForeColor = True
        Me.btnCancelar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCancelar.Image = CType(resources.GetObject("btnCancelar.Image"), System.Drawing.Image)
        Me.btnCancelar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnCancelar.Location = New System.Drawing.Point(294, 8)
        Me.btnCancelar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnCancelar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCancelar.Margin = New System.Windows.Forms.Padding(0, 8, 3, 3)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(112, 45)
        Me.btnCancelar.TabIndex = 2
        Me.btnCancelar.TabStop = False
        Me.btnCancelar.Text = "CANCELAR"
        '
        'btnEditar
        '
        Me.btnEditar.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnEditar.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnEditar.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnEditar.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEditar.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.btnEditar.Appearance.Options.UseBackColor = True
        Me.btnEditar.Appearance.Options.UseBorderColor = True
        Me.btnEditar.Appearance.Options.UseFont = True
        Me.btnEditar.Appearance.Options.UseForeColor = True
        Me.btnEditar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnEditar.Image = CType(resources.GetObject("btnEditar.Image"), System.Drawing.Image)
        Me.btnEditar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnEditar.Location = New System.Drawing.Point(201, 8)
        Me.btnEditar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnEditar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEditar.Margin = New System.Windows.Forms.Padding(0, 8, 3, 3)
        Me.btnEditar.Name = "btnEditar"
        Me.btnEditar.Size = New System.Drawing.Size(90, 45)
        Me.btnEditar.TabIndex = 1
        Me.btnEditar.TabStop = False
        Me.btnEditar.Text = "EDITAR"
        '
        'lblEstado
        '
        Me.lblEstado.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblEstado.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblEstado.Appearance.ForeColor = System.Drawing.Color.Chartreuse
        Me.lblEstado.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEstado.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblEstado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblEstado.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblEstado.Location = New System.Drawing.Point(13, 8)
        Me.lblEstado.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(185, 46)
        Me.lblEstado.TabIndex = 0
        Me.lblEstado.Text = "PENDIENTE"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel2.Controls.Add(Me.btnOpcionesDetalles)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1, 529)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(574, 88)
        Me.Panel2.TabIndex = 32
        '
        'btnOpcionesDetalles
        '
        Me.btnOpcionesDetalles.AllowGlyphSkinning = True
        Me.btnOpcionesDetalles.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnOpcionesDetalles.ButtonInterval = 30
        Me.btnOpcionesDetalles.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("ELIMINAR", CType(resources.GetObject("btnOpcionesDetalles.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1), New DevExpress.XtraBars.Docking2010.WindowsUIButton("MAS", CType(resources.GetObject("btnOpcionesDetalles.Buttons1"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1), New DevExpress.XtraBars.Docking2010.WindowsUIButton("MENOS", CType(resources.GetObject("btnOpcionesDetalles.Buttons2"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1)})
        Me.btnOpcionesDetalles.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOpcionesDetalles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOpcionesDetalles.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnOpcionesDetalles.Location = New System.Drawing.Point(0, 0)
        Me.btnOpcionesDetalles.Margin = New System.Windows.Forms.Padding(1, 0, 0, 0)
        Me.btnOpcionesDetalles.Name = "btnOpcionesDetalles"
        Me.btnOpcionesDetalles.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.btnOpcionesDetalles.Size = New System.Drawing.Size(574, 88)
        Me.btnOpcionesDetalles.TabIndex = 33
        Me.btnOpcionesDetalles.TabStop = False
        Me.btnOpcionesDetalles.Text = "WindowsUIButtonPanel1"
        Me.btnOpcionesDetalles.ToolTipController = Me.ToolTipController1
        '
        'frmCompra3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1089, 684)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frmCompra3"
        Me.Text = "frmCompra3"
        CType(Me.txtCosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCantidad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUltimoCosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.txtSubTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrecioVenta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel4.ResumeLayout(False)
        CType(Me.txtPrecioActual.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrecioPromedio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lklVerHistorial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUtilidad.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComprobante.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.txtVencimiento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVencimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxProveedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxDeposito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel4.ResumeLayout(False)
        CType(Me.cbxTipoComprobante.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxCondicion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel6.ResumeLayout(False)
        CType(Me.txtFechaDocumento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaDocumento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lklProveedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lkComprobante.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPlazo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTimbrado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVencimientoTimbrado.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVencimientoTimbrado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel5.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.dgvProducto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
