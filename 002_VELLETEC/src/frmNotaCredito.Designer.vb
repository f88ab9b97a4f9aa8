Partial Class frmNotaCredito
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNotaCredito))
        Me.txtTimbrado = New DevExpress.XtraEditors.ButtonEdit()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtTotalDiscriminado = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalIVA = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtPorcentaje = New DevExpress.XtraEditors.TextEdit()
        Me.txtResta = New DevExpress.XtraEditors.TextEdit()
        Me.txtHasta = New DevExpress.XtraEditors.TextEdit()
        Me.txtDesde = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.lblVencimiento = New System.Windows.Forms.Label()
        Me.txtTotal = New DevExpress.XtraEditors.LabelControl()
        Me.lblNumeracion = New System.Windows.Forms.Label()
        Me.txtCantidadTotal = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.FlowLayoutPanel4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnAgregarDetalle = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBorrarDetalle = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgregarDescuento = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblAnulado = New DevExpress.XtraEditors.LabelControl()
        Me.lblRegistroAnulacion = New DevExpress.XtraEditors.LabelControl()
        Me.lblRegistro = New DevExpress.XtraEditors.LabelControl()
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.dgvProducto = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDeposito = New DevExpress.XtraEditors.TextEdit()
        Me.lblDeposito = New DevExpress.XtraEditors.LabelControl()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.lblEmail = New DevExpress.XtraEditors.LabelControl()
        Me.txtTelefono = New DevExpress.XtraEditors.TextEdit()
        Me.lblCelular = New DevExpress.XtraEditors.LabelControl()
        Me.txtDireccion = New DevExpress.XtraEditors.TextEdit()
        Me.lblDireccion = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.btnConsultarTimbrado = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNroComprobante = New DevExpress.XtraEditors.TextEdit()
        Me.txtReferenciaSucursal = New DevExpress.XtraEditors.TextEdit()
        Me.txtReferenciaTerminal = New DevExpress.XtraEditors.TextEdit()
        Me.txtTipoComprobante = New DevExpress.XtraEditors.TextEdit()
        Me.lblTipoTimbrado = New DevExpress.XtraEditors.LabelControl()
        Me.OcxCliente1 = New VELLETEC.ocxCliente()
        Me.lblFecha = New DevExpress.XtraEditors.LabelControl()
        Me.txtSucursal = New DevExpress.XtraEditors.TextEdit()
        Me.lblSucursal = New DevExpress.XtraEditors.LabelControl()
        Me.txtFecha = New DevExpress.XtraEditors.DateEdit()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnMovimientoStock = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNro = New DevExpress.XtraEditors.TextEdit()
        Me.btnAnterior = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSiguiente = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUltimo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNuevo = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnAnular = New DevExpress.XtraEditors.SimpleButton()
        Me.btnImprimir = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancelar = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.chkParaAnulacion = New DevExpress.XtraEditors.CheckEdit()
        Me.txtTotalFactura = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFechaFactura = New DevExpress.XtraEditors.TextEdit()
        Me.btnSeleccionarFactura = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtComprobanteFactura = New DevExpress.XtraEditors.TextEdit()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.txtTimbrado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.txtPorcentaje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtResta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel4.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.txtDeposito.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefono.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNroComprobante.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReferenciaSucursal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReferenciaTerminal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipoComprobante.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSucursal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.txtNro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.chkParaAnulacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalFactura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaFactura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComprobanteFactura.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtTimbrado
        '
        Me.txtTimbrado.Location = New System.Drawing.Point(155, 16)
        Me.txtTimbrado.Name = "txtTimbrado"
        Me.txtTimbrado.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtTimbrado.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.txtTimbrado.Properties.Appearance.Options.UseBackColor = True
        Me.txtTimbrado.Properties.Appearance.Options.UseFont = True
        Me.txtTimbrado.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtTimbrado.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtTimbrado.Properties.ReadOnly = True
        Me.txtTimbrado.Size = New System.Drawing.Size(229, 24)
        Me.txtTimbrado.TabIndex = 1
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 102.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 134.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel5, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.GridControl1, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 189.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 147.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1044, 599)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel5, 3)
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 673.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.TableLayoutPanel4, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.FlowLayoutPanel2, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.btnAceptar, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.btnSalir, 2, 1)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(1, 451)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 54.42177!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 45.57823!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 16.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(1042, 147)
        Me.TableLayoutPanel5.TabIndex = 71
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel4.ColumnCount = 6
        Me.TableLayoutPanel5.SetColumnSpan(Me.TableLayoutPanel4, 3)
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 232.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 7.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 254.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 121.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.txtTotalDiscriminado, 5, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.txtTotalIVA, 5, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelControl13, 4, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel3, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelControl12, 4, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.lblVencimiento, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.txtTotal, 5, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lblNumeracion, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.txtCantidadTotal, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelControl11, 4, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.LabelControl2, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.FlowLayoutPanel4, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.Padding = New System.Windows.Forms.Padding(0, 2, 9, 0)
        Me.TableLayoutPanel4.RowCount = 3
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(1042, 79)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'txtTotalDiscriminado
        '
        Me.txtTotalDiscriminado.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalDiscriminado.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtTotalDiscriminado.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalDiscriminado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.txtTotalDiscriminado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTotalDiscriminado.Location = New System.Drawing.Point(912, 52)
        Me.txtTotalDiscriminado.Margin = New System.Windows.Forms.Padding(0)
        Me.txtTotalDiscriminado.Name = "txtTotalDiscriminado"
        Me.txtTotalDiscriminado.Size = New System.Drawing.Size(121, 27)
        Me.txtTotalDiscriminado.TabIndex = 45
        Me.txtTotalDiscriminado.Text = "0"
        '
        'txtTotalIVA
        '
        Me.txtTotalIVA.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalIVA.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtTotalIVA.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalIVA.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.txtTotalIVA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTotalIVA.Location = New System.Drawing.Point(912, 27)
        Me.txtTotalIVA.Margin = New System.Windows.Forms.Padding(0)
        Me.txtTotalIVA.Name = "txtTotalIVA"
        Me.txtTotalIVA.Size = New System.Drawing.Size(121, 25)
        Me.txtTotalIVA.TabIndex = 44
        Me.txtTotalIVA.Text = "0"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl13.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelControl13.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl13.Location = New System.Drawing.Point(658, 52)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.ShowLineShadow = False
        Me.LabelControl13.Size = New System.Drawing.Size(254, 27)
        Me.LabelControl13.TabIndex = 43
        Me.LabelControl13.Text = "TOTAL DISCRIMINADO:"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.txtPorcentaje)
        Me.Panel3.Controls.Add(Me.txtResta)
        Me.Panel3.Controls.Add(Me.txtHasta)
        Me.Panel3.Controls.Add(Me.txtDesde)
        Me.Panel3.Location = New System.Drawing.Point(0, 27)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(227, 25)
        Me.Panel3.TabIndex = 22
        '
        'txtPorcentaje
        '
        Me.txtPorcentaje.Location = New System.Drawing.Point(208, 53)
        Me.txtPorcentaje.Margin = New System.Windows.Forms.Padding(0)
        Me.txtPorcentaje.Name = "txtPorcentaje"
        Me.txtPorcentaje.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtPorcentaje.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPorcentaje.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtPorcentaje.Properties.Appearance.Options.UseBackColor = True
        Me.txtPorcentaje.Properties.Appearance.Options.UseFont = True
        Me.txtPorcentaje.Properties.Appearance.Options.UseForeColor = True
        Me.txtPorcentaje.Properties.Appearance.Options.UseTextOptions = True
        Me.txtPorcentaje.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtPorcentaje.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtPorcentaje.Properties.ReadOnly = True
        Me.txtPorcentaje.Size = New System.Drawing.Size(38, 24)
        Me.txtPorcentaje.TabIndex = 25
        Me.txtPorcentaje.Visible = False
        '
        'txtResta
        '
        Me.txtResta.Location = New System.Drawing.Point(155, 53)
        Me.txtResta.Margin = New System.Windows.Forms.Padding(0)
        Me.txtResta.Name = "txtResta"
        Me.txtResta.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtResta.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResta.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtResta.Properties.Appearance.Options.UseBackColor = True
        Me.txtResta.Properties.Appearance.Options.UseFont = True
        Me.txtResta.Properties.Appearance.Options.UseForeColor = True
        Me.txtResta.Properties.Appearance.Options.UseTextOptions = True
        Me.txtResta.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtResta.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtResta.Properties.ReadOnly = True
        Me.txtResta.Size = New System.Drawing.Size(44, 24)
        Me.txtResta.TabIndex = 24
        Me.txtResta.Visible = False
        '
        'txtHasta
        '
        Me.txtHasta.Location = New System.Drawing.Point(86, 53)
        Me.txtHasta.Margin = New System.Windows.Forms.Padding(0)
        Me.txtHasta.Name = "txtHasta"
        Me.txtHasta.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtHasta.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHasta.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtHasta.Properties.Appearance.Options.UseBackColor = True
        Me.txtHasta.Properties.Appearance.Options.UseFont = True
        Me.txtHasta.Properties.Appearance.Options.UseForeColor = True
        Me.txtHasta.Properties.Appearance.Options.UseTextOptions = True
        Me.txtHasta.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtHasta.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtHasta.Properties.ReadOnly = True
        Me.txtHasta.Size = New System.Drawing.Size(44, 24)
        Me.txtHasta.TabIndex = 23
        Me.txtHasta.Visible = False
        '
        'txtDesde
        '
        Me.txtDesde.Location = New System.Drawing.Point(38, 53)
        Me.txtDesde.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDesde.Name = "txtDesde"
        Me.txtDesde.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtDesde.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesde.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtDesde.Properties.Appearance.Options.UseBackColor = True
        Me.txtDesde.Properties.Appearance.Options.UseFont = True
        Me.txtDesde.Properties.Appearance.Options.UseForeColor = True
        Me.txtDesde.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDesde.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDesde.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtDesde.Properties.ReadOnly = True
        Me.txtDesde.Size = New System.Drawing.Size(44, 24)
        Me.txtDesde.TabIndex = 22
        Me.txtDesde.Visible = False
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl12.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelControl12.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl12.Location = New System.Drawing.Point(658, 27)
        Me.LabelControl12.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.ShowLineShadow = False
        Me.LabelControl12.Size = New System.Drawing.Size(254, 25)
        Me.LabelControl12.TabIndex = 42
        Me.LabelControl12.Text = "TOTAL IVA:"
        '
        'lblVencimiento
        '
        Me.lblVencimiento.BackColor = System.Drawing.Color.Transparent
        Me.lblVencimiento.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVencimiento.ForeColor = System.Drawing.Color.Red
        Me.lblVencimiento.Location = New System.Drawing.Point(235, 52)
        Me.lblVencimiento.Name = "lblVencimiento"
        Me.lblVencimiento.Size = New System.Drawing.Size(224, 23)
        Me.lblVencimiento.TabIndex = 1
        Me.lblVencimiento.Text = "TIMBRADO A PUNTO DE VENCER"
        Me.lblVencimiento.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVencimiento.Visible = False
        '
        'txtTotal
        '
        Me.txtTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold)
        Me.txtTotal.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.txtTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTotal.Location = New System.Drawing.Point(912, 2)
        Me.txtTotal.Margin = New System.Windows.Forms.Padding(0)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(121, 25)
        Me.txtTotal.TabIndex = 41
        Me.txtTotal.Text = "0"
        '
        'lblNumeracion
        '
        Me.lblNumeracion.BackColor = System.Drawing.Color.SpringGreen
        Me.lblNumeracion.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumeracion.ForeColor = System.Drawing.Color.Red
        Me.lblNumeracion.Location = New System.Drawing.Point(235, 27)
        Me.lblNumeracion.Name = "lblNumeracion"
        Me.lblNumeracion.Size = New System.Drawing.Size(224, 23)
        Me.lblNumeracion.TabIndex = 0
        Me.lblNumeracion.Text = "NUMERACION A PUNTO DE TERMINAR"
        Me.lblNumeracion.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblNumeracion.Visible = False
        '
        'txtCantidadTotal
        '
        Me.txtCantidadTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold)
        Me.txtCantidadTotal.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtCantidadTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtCantidadTotal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.txtCantidadTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtCantidadTotal.Location = New System.Drawing.Point(621, 2)
        Me.txtCantidadTotal.Margin = New System.Windows.Forms.Padding(0)
        Me.txtCantidadTotal.Name = "txtCantidadTotal"
        Me.txtCantidadTotal.Size = New System.Drawing.Size(30, 25)
        Me.txtCantidadTotal.TabIndex = 40
        Me.txtCantidadTotal.Text = "0"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl11.Appearance.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl11.Location = New System.Drawing.Point(658, 2)
        Me.LabelControl11.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.ShowLineShadow = False
        Me.LabelControl11.Size = New System.Drawing.Size(254, 25)
        Me.LabelControl11.TabIndex = 35
        Me.LabelControl11.Text = "TOTAL:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.LineLocation = DevExpress.XtraEditors.LineLocation.Center
        Me.LabelControl2.Location = New System.Drawing.Point(232, 2)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(389, 25)
        Me.LabelControl2.TabIndex = 0
        Me.LabelControl2.Text = "CANTIDAD:"
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.Controls.Add(Me.btnAgregarDetalle)
        Me.FlowLayoutPanel4.Controls.Add(Me.btnBorrarDetalle)
        Me.FlowLayoutPanel4.Controls.Add(Me.btnAgregarDescuento)
        Me.FlowLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(0, 2)
        Me.FlowLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(232, 25)
        Me.FlowLayoutPanel4.TabIndex = 46
        '
        'btnAgregarDetalle
        '
        Me.btnAgregarDetalle.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAgregarDetalle.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnAgregarDetalle.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnAgregarDetalle.Appearance.Options.UseBackColor = True
        Me.btnAgregarDetalle.Appearance.Options.UseFont = True
        Me.btnAgregarDetalle.Appearance.Options.UseForeColor = True
        Me.btnAgregarDetalle.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnAgregarDetalle.Enabled = False
        Me.btnAgregarDetalle.Image = CType(resources.GetObject("btnAgregarDetalle.Image"), System.Drawing.Image)
        Me.btnAgregarDetalle.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnAgregarDetalle.Location = New System.Drawing.Point(0, 0)
        Me.btnAgregarDetalle.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAgregarDetalle.Name = "btnAgregarDetalle"
        Me.btnAgregarDetalle.Size = New System.Drawing.Size(30, 25)
        Me.btnAgregarDetalle.TabIndex = 13
        Me.btnAgregarDetalle.TabStop = False
        '
        'btnBorrarDetalle
        '
        Me.btnBorrarDetalle.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnBorrarDetalle.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnBorrarDetalle.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnBorrarDetalle.Appearance.Options.UseBackColor = True
        Me.btnBorrarDetalle.Appearance.Options.UseFont = True
        Me.btnBorrarDetalle.Appearance.Options.UseForeColor = True
        Me.btnBorrarDetalle.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnBorrarDetalle.Enabled = False
        Me.btnBorrarDetalle.Image = CType(resources.GetObject("btnBorrarDetalle.Image"), System.Drawing.Image)
        Me.btnBorrarDetalle.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBorrarDetalle.Location = New System.Drawing.Point(30, 0)
        Me.btnBorrarDetalle.Margin = New System.Windows.Forms.Padding(0)
        Me.btnBorrarDetalle.Name = "btnBorrarDetalle"
        Me.btnBorrarDetalle.Size = New System.Drawing.Size(30, 25)
        Me.btnBorrarDetalle.TabIndex = 14
        Me.btnBorrarDetalle.TabStop = False
        '
        'btnAgregarDescuento
        '
        Me.btnAgregarDescuento.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAgregarDescuento.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnAgregarDescuento.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnAgregarDescuento.Appearance.Options.UseBackColor = True
        Me.btnAgregarDescuento.Appearance.Options.UseFont = True
        Me.btnAgregarDescuento.Appearance.Options.UseForeColor = True
        Me.btnAgregarDescuento.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnAgregarDescuento.Enabled = False
        Me.btnAgregarDescuento.Image = CType(resources.GetObject("btnAgregarDescuento.Image"), System.Drawing.Image)
        Me.btnAgregarDescuento.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnAgregarDescuento.Location = New System.Drawing.Point(60, 0)
        Me.btnAgregarDescuento.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAgregarDescuento.Name = "btnAgregarDescuento"
        Me.btnAgregarDescuento.Size = New System.Drawing.Size(30, 25)
        Me.btnAgregarDescuento.TabIndex = 15
        Me.btnAgregarDescuento.TabStop = False
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlowLayoutPanel2.Controls.Add(Me.lblAnulado)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblRegistroAnulacion)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblRegistro)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 79)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(673, 68)
        Me.FlowLayoutPanel2.TabIndex = 70
        '
        'lblAnulado
        '
        Me.lblAnulado.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblAnulado.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnulado.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblAnulado.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblAnulado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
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
        Me.lblRegistro.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRegistro.Location = New System.Drawing.Point(356, 15)
        Me.lblRegistro.Margin = New System.Windows.Forms.Padding(10, 15, 60, 0)
        Me.lblRegistro.Name = "lblRegistro"
        Me.lblRegistro.Size = New System.Drawing.Size(176, 13)
        Me.lblRegistro.TabIndex = 0
        Me.lblRegistro.Text = "admin - 27/10/2016   14:32"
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
        Me.btnAceptar.Location = New System.Drawing.Point(673, 79)
        Me.btnAceptar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(184, 68)
        Me.btnAceptar.TabIndex = 12
        Me.btnAceptar.TabStop = False
        Me.btnAceptar.Text = "GUARDAR"
        '
        'btnSalir
        '
        Me.btnSalir.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnSalir.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnSalir.Appearance.Options.UseBackColor = True
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Appearance.Options.UseForeColor = True
        Me.btnSalir.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSalir.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSalir.Image = CType(resources.GetObject("btnSalir.Image"), System.Drawing.Image)
        Me.btnSalir.Location = New System.Drawing.Point(857, 79)
        Me.btnSalir.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(185, 68)
        Me.btnSalir.TabIndex = 12
        Me.btnSalir.TabStop = False
        Me.btnSalir.Text = "SALIR"
        '
        'GridControl1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.GridControl1, 3)
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(1, 315)
        Me.GridControl1.MainView = Me.dgvProducto
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1042, 136)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvProducto})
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
        Me.dgvProducto.OptionsView.ShowGroupPanel = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel1, 3)
        Me.Panel1.Controls.Add(Me.LabelControl3)
        Me.Panel1.Controls.Add(Me.LabelControl1)
        Me.Panel1.Controls.Add(Me.txtDeposito)
        Me.Panel1.Controls.Add(Me.lblDeposito)
        Me.Panel1.Controls.Add(Me.txtEmail)
        Me.Panel1.Controls.Add(Me.lblEmail)
        Me.Panel1.Controls.Add(Me.txtTelefono)
        Me.Panel1.Controls.Add(Me.lblCelular)
        Me.Panel1.Controls.Add(Me.txtDireccion)
        Me.Panel1.Controls.Add(Me.lblDireccion)
        Me.Panel1.Controls.Add(Me.LabelControl17)
        Me.Panel1.Controls.Add(Me.btnConsultarTimbrado)
        Me.Panel1.Controls.Add(Me.txtNroComprobante)
        Me.Panel1.Controls.Add(Me.txtReferenciaSucursal)
        Me.Panel1.Controls.Add(Me.txtReferenciaTerminal)
        Me.Panel1.Controls.Add(Me.txtTipoComprobante)
        Me.Panel1.Controls.Add(Me.lblTipoTimbrado)
        Me.Panel1.Controls.Add(Me.txtTimbrado)
        Me.Panel1.Controls.Add(Me.OcxCliente1)
        Me.Panel1.Controls.Add(Me.lblFecha)
        Me.Panel1.Controls.Add(Me.txtSucursal)
        Me.Panel1.Controls.Add(Me.lblSucursal)
        Me.Panel1.Controls.Add(Me.txtFecha)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(1, 68)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1042, 189)
        Me.Panel1.TabIndex = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl3.Location = New System.Drawing.Point(690, 17)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(8, 23)
        Me.LabelControl3.TabIndex = 23
        Me.LabelControl3.Text = "-"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl1.Location = New System.Drawing.Point(628, 17)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(8, 23)
        Me.LabelControl1.TabIndex = 22
        Me.LabelControl1.Text = "-"
        '
        'txtDeposito
        '
        Me.txtDeposito.Location = New System.Drawing.Point(671, 60)
        Me.txtDeposito.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDeposito.Name = "txtDeposito"
        Me.txtDeposito.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtDeposito.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeposito.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtDeposito.Properties.Appearance.Options.UseBackColor = True
        Me.txtDeposito.Properties.Appearance.Options.UseFont = True
        Me.txtDeposito.Properties.Appearance.Options.UseForeColor = True
        Me.txtDeposito.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDeposito.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDeposito.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtDeposito.Properties.ReadOnly = True
        Me.txtDeposito.Size = New System.Drawing.Size(209, 24)
        Me.txtDeposito.TabIndex = 14
        '
        'lblDeposito
        '
        Me.lblDeposito.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblDeposito.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeposito.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblDeposito.Location = New System.Drawing.Point(586, 63)
        Me.lblDeposito.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDeposito.Name = "lblDeposito"
        Me.lblDeposito.Size = New System.Drawing.Size(78, 19)
        Me.lblDeposito.TabIndex = 13
        Me.lblDeposito.Text = "Deposito:"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(653, 146)
        Me.txtEmail.Margin = New System.Windows.Forms.Padding(0)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtEmail.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmail.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtEmail.Properties.Appearance.Options.UseBackColor = True
        Me.txtEmail.Properties.Appearance.Options.UseFont = True
        Me.txtEmail.Properties.Appearance.Options.UseForeColor = True
        Me.txtEmail.Properties.Appearance.Options.UseTextOptions = True
        Me.txtEmail.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtEmail.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtEmail.Size = New System.Drawing.Size(227, 24)
        Me.txtEmail.TabIndex = 21
        '
        'lblEmail
        '
        Me.lblEmail.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblEmail.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblEmail.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblEmail.Location = New System.Drawing.Point(602, 149)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(51, 19)
        Me.lblEmail.TabIndex = 20
        Me.lblEmail.Text = "Email:"
        '
        'txtTelefono
        '
        Me.txtTelefono.EditValue = ""
        Me.txtTelefono.Location = New System.Drawing.Point(477, 146)
        Me.txtTelefono.Margin = New System.Windows.Forms.Padding(0)
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtTelefono.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTelefono.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtTelefono.Properties.Appearance.Options.UseBackColor = True
        Me.txtTelefono.Properties.Appearance.Options.UseFont = True
        Me.txtTelefono.Properties.Appearance.Options.UseForeColor = True
        Me.txtTelefono.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTelefono.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtTelefono.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtTelefono.Size = New System.Drawing.Size(125, 24)
        Me.txtTelefono.TabIndex = 19
        '
        'lblCelular
        '
        Me.lblCelular.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblCelular.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblCelular.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblCelular.Location = New System.Drawing.Point(413, 149)
        Me.lblCelular.Name = "lblCelular"
        Me.lblCelular.Size = New System.Drawing.Size(64, 19)
        Me.lblCelular.TabIndex = 18
        Me.lblCelular.Text = "Celular:"
        '
        'txtDireccion
        '
        Me.txtDireccion.Location = New System.Drawing.Point(154, 146)
        Me.txtDireccion.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtDireccion.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDireccion.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtDireccion.Properties.Appearance.Options.UseBackColor = True
        Me.txtDireccion.Properties.Appearance.Options.UseFont = True
        Me.txtDireccion.Properties.Appearance.Options.UseForeColor = True
        Me.txtDireccion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDireccion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDireccion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtDireccion.Size = New System.Drawing.Size(259, 24)
        Me.txtDireccion.TabIndex = 17
        '
        'lblDireccion
        '
        Me.lblDireccion.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblDireccion.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblDireccion.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblDireccion.Location = New System.Drawing.Point(70, 148)
        Me.lblDireccion.Name = "lblDireccion"
        Me.lblDireccion.Size = New System.Drawing.Size(81, 19)
        Me.lblDireccion.TabIndex = 16
        Me.lblDireccion.Text = "Dirección:"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl17.Location = New System.Drawing.Point(43, 17)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(98, 23)
        Me.LabelControl17.TabIndex = 0
        Me.LabelControl17.Text = "Timbrado:"
        '
        'btnConsultarTimbrado
        '
        Me.btnConsultarTimbrado.Image = CType(resources.GetObject("btnConsultarTimbrado.Image"), System.Drawing.Image)
        Me.btnConsultarTimbrado.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnConsultarTimbrado.Location = New System.Drawing.Point(849, 9)
        Me.btnConsultarTimbrado.Name = "btnConsultarTimbrado"
        Me.btnConsultarTimbrado.Size = New System.Drawing.Size(31, 38)
        Me.btnConsultarTimbrado.TabIndex = 8
        Me.btnConsultarTimbrado.ToolTip = "Consultar informacion del Timbrado seleccionado"
        '
        'txtNroComprobante
        '
        Me.txtNroComprobante.EditValue = "0"
        Me.txtNroComprobante.Location = New System.Drawing.Point(698, 9)
        Me.txtNroComprobante.Margin = New System.Windows.Forms.Padding(0)
        Me.txtNroComprobante.Name = "txtNroComprobante"
        Me.txtNroComprobante.Properties.Appearance.BackColor = System.Drawing.SystemColors.Window
        Me.txtNroComprobante.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Bold)
        Me.txtNroComprobante.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtNroComprobante.Properties.Appearance.Options.UseBackColor = True
        Me.txtNroComprobante.Properties.Appearance.Options.UseFont = True
        Me.txtNroComprobante.Properties.Appearance.Options.UseForeColor = True
        Me.txtNroComprobante.Properties.Appearance.Options.UseTextOptions = True
        Me.txtNroComprobante.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtNroComprobante.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtNroComprobante.Size = New System.Drawing.Size(151, 38)
        Me.txtNroComprobante.TabIndex = 7
        '
        'txtReferenciaSucursal
        '
        Me.txtReferenciaSucursal.EditValue = "000"
        Me.txtReferenciaSucursal.Location = New System.Drawing.Point(574, 9)
        Me.txtReferenciaSucursal.Margin = New System.Windows.Forms.Padding(0)
        Me.txtReferenciaSucursal.Name = "txtReferenciaSucursal"
        Me.txtReferenciaSucursal.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtReferenciaSucursal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.txtReferenciaSucursal.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtReferenciaSucursal.Properties.Appearance.Options.UseBackColor = True
        Me.txtReferenciaSucursal.Properties.Appearance.Options.UseFont = True
        Me.txtReferenciaSucursal.Properties.Appearance.Options.UseForeColor = True
        Me.txtReferenciaSucursal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtReferenciaSucursal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtReferenciaSucursal.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtReferenciaSucursal.Properties.ReadOnly = True
        Me.txtReferenciaSucursal.Size = New System.Drawing.Size(54, 38)
        Me.txtReferenciaSucursal.TabIndex = 5
        '
        'txtReferenciaTerminal
        '
        Me.txtReferenciaTerminal.EditValue = "000"
        Me.txtReferenciaTerminal.Location = New System.Drawing.Point(636, 9)
        Me.txtReferenciaTerminal.Margin = New System.Windows.Forms.Padding(0)
        Me.txtReferenciaTerminal.Name = "txtReferenciaTerminal"
        Me.txtReferenciaTerminal.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtReferenciaTerminal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.txtReferenciaTerminal.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtReferenciaTerminal.Properties.Appearance.Options.UseBackColor = True
        Me.txtReferenciaTerminal.Properties.Appearance.Options.UseFont = True
        Me.txtReferenciaTerminal.Properties.Appearance.Options.UseForeColor = True
        Me.txtReferenciaTerminal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtReferenciaTerminal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtReferenciaTerminal.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtReferenciaTerminal.Properties.ReadOnly = True
        Me.txtReferenciaTerminal.Size = New System.Drawing.Size(54, 38)
        Me.txtReferenciaTerminal.TabIndex = 6
        '
        'txtTipoComprobante
        '
        Me.txtTipoComprobante.EditValue = "FAT"
        Me.txtTipoComprobante.Location = New System.Drawing.Point(520, 9)
        Me.txtTipoComprobante.Margin = New System.Windows.Forms.Padding(0)
        Me.txtTipoComprobante.Name = "txtTipoComprobante"
        Me.txtTipoComprobante.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtTipoComprobante.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.txtTipoComprobante.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtTipoComprobante.Properties.Appearance.Options.UseBackColor = True
        Me.txtTipoComprobante.Properties.Appearance.Options.UseFont = True
        Me.txtTipoComprobante.Properties.Appearance.Options.UseForeColor = True
        Me.txtTipoComprobante.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTipoComprobante.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtTipoComprobante.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtTipoComprobante.Properties.ReadOnly = True
        Me.txtTipoComprobante.Size = New System.Drawing.Size(54, 38)
        Me.txtTipoComprobante.TabIndex = 4
        '
        'lblTipoTimbrado
        '
        Me.lblTipoTimbrado.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblTipoTimbrado.Appearance.Font = New System.Drawing.Font("Tahoma", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTipoTimbrado.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTipoTimbrado.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTipoTimbrado.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblTipoTimbrado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTipoTimbrado.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblTipoTimbrado.Location = New System.Drawing.Point(390, 19)
        Me.lblTipoTimbrado.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTipoTimbrado.Name = "lblTipoTimbrado"
        Me.lblTipoTimbrado.Size = New System.Drawing.Size(103, 19)
        Me.lblTipoTimbrado.TabIndex = 2
        Me.lblTipoTimbrado.Text = "---"
        '
        'OcxCliente1
        '
        Me.OcxCliente1.AutoHeight = False
        Me.OcxCliente1.Cliente = Nothing
        Me.OcxCliente1.IDCliente = 0
        Me.OcxCliente1.Location = New System.Drawing.Point(83, 98)
        Me.OcxCliente1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.OcxCliente1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OcxCliente1.Name = "OcxCliente1"
        Me.OcxCliente1.Seleccionado = False
        Me.OcxCliente1.Size = New System.Drawing.Size(797, 29)
        Me.OcxCliente1.SoloLectura = True
        Me.OcxCliente1.TabIndex = 15
        Me.OcxCliente1.VisualizarBotones = True
        Me.OcxCliente1.VisualizarRuc = True
        Me.OcxCliente1.VisualizarTitulo = True
        '
        'lblFecha
        '
        Me.lblFecha.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblFecha.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFecha.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblFecha.Location = New System.Drawing.Point(92, 63)
        Me.lblFecha.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New System.Drawing.Size(53, 19)
        Me.lblFecha.TabIndex = 9
        Me.lblFecha.Text = "Fecha:"
        '
        'txtSucursal
        '
        Me.txtSucursal.Location = New System.Drawing.Point(401, 60)
        Me.txtSucursal.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSucursal.Name = "txtSucursal"
        Me.txtSucursal.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtSucursal.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSucursal.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtSucursal.Properties.Appearance.Options.UseBackColor = True
        Me.txtSucursal.Properties.Appearance.Options.UseFont = True
        Me.txtSucursal.Properties.Appearance.Options.UseForeColor = True
        Me.txtSucursal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtSucursal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtSucursal.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtSucursal.Properties.ReadOnly = True
        Me.txtSucursal.Size = New System.Drawing.Size(180, 24)
        Me.txtSucursal.TabIndex = 12
        '
        'lblSucursal
        '
        Me.lblSucursal.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblSucursal.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSucursal.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblSucursal.Location = New System.Drawing.Point(324, 63)
        Me.lblSucursal.Margin = New System.Windows.Forms.Padding(0)
        Me.lblSucursal.Name = "lblSucursal"
        Me.lblSucursal.Size = New System.Drawing.Size(74, 19)
        Me.lblSucursal.TabIndex = 11
        Me.lblSucursal.Text = "Sucursal:"
        '
        'txtFecha
        '
        Me.txtFecha.EditValue = Nothing
        Me.txtFecha.Location = New System.Drawing.Point(155, 60)
        Me.txtFecha.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtFecha.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFecha.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtFecha.Properties.Appearance.Options.UseBackColor = True
        Me.txtFecha.Properties.Appearance.Options.UseFont = True
        Me.txtFecha.Properties.Appearance.Options.UseForeColor = True
        Me.txtFecha.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFecha.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtFecha.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtFecha.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFecha.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFecha.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtFecha.Properties.ReadOnly = True
        Me.txtFecha.Size = New System.Drawing.Size(165, 24)
        Me.txtFecha.TabIndex = 10
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel2, 3)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 506.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.FlowLayoutPanel1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.FlowLayoutPanel3, 1, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1042, 67)
        Me.TableLayoutPanel2.TabIndex = 5
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.btnMovimientoStock)
        Me.FlowLayoutPanel1.Controls.Add(Me.txtNro)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnAnterior)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSiguiente)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnUltimo)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnNuevo)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(506, 67)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'btnMovimientoStock
        '
        Me.btnMovimientoStock.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnMovimientoStock.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnMovimientoStock.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.btnMovimientoStock.Size = New System.Drawing.Size(220, 46)
        Me.btnMovimientoStock.TabIndex = 0
        Me.btnMovimientoStock.TabStop = False
        Me.btnMovimientoStock.Text = "OPERACION:"
        '
        'txtNro
        '
        Me.txtNro.EditValue = "99999"
        Me.txtNro.Location = New System.Drawing.Point(227, 10)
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
        Me.txtNro.Size = New System.Drawing.Size(93, 53)
        Me.txtNro.TabIndex = 1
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
        Me.btnAnterior.Location = New System.Drawing.Point(326, 8)
        Me.btnAnterior.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAnterior.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAnterior.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnAnterior.Name = "btnAnterior"
        Me.btnAnterior.Size = New System.Drawing.Size(26, 46)
        Me.btnAnterior.TabIndex = 2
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
        Me.btnSiguiente.Location = New System.Drawing.Point(358, 8)
        Me.btnSiguiente.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSiguiente.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSiguiente.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnSiguiente.Name = "btnSiguiente"
        Me.btnSiguiente.Size = New System.Drawing.Size(26, 46)
        Me.btnSiguiente.TabIndex = 3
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
        Me.btnUltimo.Location = New System.Drawing.Point(390, 8)
        Me.btnUltimo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUltimo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnUltimo.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnUltimo.Name = "btnUltimo"
        Me.btnUltimo.Size = New System.Drawing.Size(33, 46)
        Me.btnUltimo.TabIndex = 4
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
        Me.btnNuevo.Location = New System.Drawing.Point(429, 8)
        Me.btnNuevo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNuevo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnNuevo.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnNuevo.Name = "btnNuevo"
        Me.btnNuevo.Size = New System.Drawing.Size(46, 46)
        Me.btnNuevo.TabIndex = 5
        Me.btnNuevo.TabStop = False
        Me.btnNuevo.Text = "+"
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.Controls.Add(Me.btnAnular)
        Me.FlowLayoutPanel3.Controls.Add(Me.btnImprimir)
        Me.FlowLayoutPanel3.Controls.Add(Me.btnCancelar)
        Me.FlowLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel3.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(506, 0)
        Me.FlowLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(536, 67)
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
        Me.btnAnular.Location = New System.Drawing.Point(432, 8)
        Me.btnAnular.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnAnular.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAnular.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnAnular.Name = "btnAnular"
        Me.btnAnular.Size = New System.Drawing.Size(101, 45)
        Me.btnAnular.TabIndex = 2
        Me.btnAnular.TabStop = False
        Me.btnAnular.Text = "ANULAR"
        '
        'btnImprimir
        '
        Me.btnImprimir.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnImprimir.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnImprimir.Appearance.BorderColor = System.Drawing.Color.WhiteSmoke
        Me.btnImprimir.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImprimir.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.btnImprimir.Appearance.Options.UseBackColor = True
        Me.btnImprimir.Appearance.Options.UseBorderColor = True
        Me.btnImprimir.Appearance.Options.UseFont = True
        Me.btnImprimir.Appearance.Options.UseForeColor = True
        Me.btnImprimir.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnImprimir.Image = CType(resources.GetObject("btnImprimir.Image"), System.Drawing.Image)
        Me.btnImprimir.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnImprimir.Location = New System.Drawing.Point(316, 8)
        Me.btnImprimir.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnImprimir.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnImprimir.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(110, 45)
        Me.btnImprimir.TabIndex = 1
        Me.btnImprimir.TabStop = False
        Me.btnImprimir.Text = "IMPRIMIR"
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
        Me.btnCancelar.Location = New System.Drawing.Point(192, 8)
        Me.btnCancelar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnCancelar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCancelar.Margin = New System.Windows.Forms.Padding(20, 8, 3, 3)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(118, 45)
        Me.btnCancelar.TabIndex = 0
        Me.btnCancelar.TabStop = False
        Me.btnCancelar.Text = "CANCELAR"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel2, 3)
        Me.Panel2.Controls.Add(Me.chkParaAnulacion)
        Me.Panel2.Controls.Add(Me.txtTotalFactura)
        Me.Panel2.Controls.Add(Me.LabelControl9)
        Me.Panel2.Controls.Add(Me.txtFechaFactura)
        Me.Panel2.Controls.Add(Me.btnSeleccionarFactura)
        Me.Panel2.Controls.Add(Me.LabelControl8)
        Me.Panel2.Controls.Add(Me.LabelControl7)
        Me.Panel2.Controls.Add(Me.txtComprobanteFactura)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1, 257)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1042, 58)
        Me.Panel2.TabIndex = 1
        '
        'chkParaAnulacion
        '
        Me.chkParaAnulacion.Enabled = False
        Me.chkParaAnulacion.Location = New System.Drawing.Point(883, 17)
        Me.chkParaAnulacion.Name = "chkParaAnulacion"
        Me.chkParaAnulacion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkParaAnulacion.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkParaAnulacion.Properties.Appearance.Options.UseFont = True
        Me.chkParaAnulacion.Properties.Appearance.Options.UseForeColor = True
        Me.chkParaAnulacion.Properties.Caption = "Para Anulacion"
        Me.chkParaAnulacion.Size = New System.Drawing.Size(149, 23)
        Me.chkParaAnulacion.TabIndex = 32
        '
        'txtTotalFactura
        '
        Me.txtTotalFactura.Location = New System.Drawing.Point(713, 16)
        Me.txtTotalFactura.Margin = New System.Windows.Forms.Padding(0)
        Me.txtTotalFactura.Name = "txtTotalFactura"
        Me.txtTotalFactura.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtTotalFactura.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalFactura.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtTotalFactura.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalFactura.Properties.Appearance.Options.UseFont = True
        Me.txtTotalFactura.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalFactura.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalFactura.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtTotalFactura.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtTotalFactura.Properties.ReadOnly = True
        Me.txtTotalFactura.Size = New System.Drawing.Size(170, 24)
        Me.txtTotalFactura.TabIndex = 6
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl9.Location = New System.Drawing.Point(664, 19)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(49, 19)
        Me.LabelControl9.TabIndex = 5
        Me.LabelControl9.Text = "Total:"
        '
        'txtFechaFactura
        '
        Me.txtFechaFactura.Location = New System.Drawing.Point(522, 16)
        Me.txtFechaFactura.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFechaFactura.Name = "txtFechaFactura"
        Me.txtFechaFactura.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtFechaFactura.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFechaFactura.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtFechaFactura.Properties.Appearance.Options.UseBackColor = True
        Me.txtFechaFactura.Properties.Appearance.Options.UseFont = True
        Me.txtFechaFactura.Properties.Appearance.Options.UseForeColor = True
        Me.txtFechaFactura.Properties.Appearance.Options.UseTextOptions = True
        Me.txtFechaFactura.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtFechaFactura.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtFechaFactura.Properties.ReadOnly = True
        Me.txtFechaFactura.Size = New System.Drawing.Size(142, 24)
        Me.txtFechaFactura.TabIndex = 4
        '
        'btnSeleccionarFactura
        '
        Me.btnSeleccionarFactura.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSeleccionarFactura.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnSeleccionarFactura.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnSeleccionarFactura.Appearance.Options.UseBackColor = True
        Me.btnSeleccionarFactura.Appearance.Options.UseFont = True
        Me.btnSeleccionarFactura.Appearance.Options.UseForeColor = True
        Me.btnSeleccionarFactura.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSeleccionarFactura.Image = CType(resources.GetObject("btnSeleccionarFactura.Image"), System.Drawing.Image)
        Me.btnSeleccionarFactura.Location = New System.Drawing.Point(10, 8)
        Me.btnSeleccionarFactura.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSeleccionarFactura.Name = "btnSeleccionarFactura"
        Me.btnSeleccionarFactura.Size = New System.Drawing.Size(189, 40)
        Me.btnSeleccionarFactura.TabIndex = 0
        Me.btnSeleccionarFactura.TabStop = False
        Me.btnSeleccionarFactura.Text = "SEL. FACTURA"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl8.Location = New System.Drawing.Point(469, 19)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(53, 19)
        Me.LabelControl8.TabIndex = 3
        Me.LabelControl8.Text = "Fecha:"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl7.Location = New System.Drawing.Point(199, 19)
        Me.LabelControl7.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(116, 19)
        Me.LabelControl7.TabIndex = 1
        Me.LabelControl7.Text = "Comprobante:"
        '
        'txtComprobanteFactura
        '
        Me.txtComprobanteFactura.Location = New System.Drawing.Point(315, 16)
        Me.txtComprobanteFactura.Margin = New System.Windows.Forms.Padding(0)
        Me.txtComprobanteFactura.Name = "txtComprobanteFactura"
        Me.txtComprobanteFactura.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtComprobanteFactura.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComprobanteFactura.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtComprobanteFactura.Properties.Appearance.Options.UseBackColor = True
        Me.txtComprobanteFactura.Properties.Appearance.Options.UseFont = True
        Me.txtComprobanteFactura.Properties.Appearance.Options.UseForeColor = True
        Me.txtComprobanteFactura.Properties.Appearance.Options.UseTextOptions = True
        Me.txtComprobanteFactura.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtComprobanteFactura.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtComprobanteFactura.Properties.ReadOnly = True
        Me.txtComprobanteFactura.Size = New System.Drawing.Size(154, 24)
        Me.txtComprobanteFactura.TabIndex = 2
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'frmNotaCredito
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1044, 599)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frmNotaCredito"
        Me.Text = "frmNotaCredito"
        CType(Me.txtTimbrado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        CType(Me.txtPorcentaje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtResta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel4.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvProducto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.txtDeposito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefono.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNroComprobante.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReferenciaSucursal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReferenciaTerminal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipoComprobante.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSucursal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.txtNro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.chkParaAnulacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalFactura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaFactura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComprobanteFactura.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
