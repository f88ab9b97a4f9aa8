<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGastos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGastos))
        Me.lblRegistroAnulacion = New DevExpress.XtraEditors.LabelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblAnulado = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnGuardar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnGasto = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNro = New DevExpress.XtraEditors.TextEdit()
        Me.btnAnterior = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSiguiente = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUltimo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNuevo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancelar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnImprimir = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAnular = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblRegistro = New DevExpress.XtraEditors.LabelControl()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.cbxProveedor = New DevExpress.XtraEditors.LookUpEdit()
        Me.lklProveedor = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.lkComprobante = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.cbxTipoComprobante = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtComprobante = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtVencimiento = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cbxCondicion = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblFecha = New DevExpress.XtraEditors.LabelControl()
        Me.lkConcepto = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.cbxConcepto = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtObservacion = New DevExpress.XtraEditors.TextEdit()
        Me.txtFecha = New DevExpress.XtraEditors.DateEdit()
        Me.txtPlazo = New DevExpress.XtraEditors.SpinEdit()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.txtNro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.cbxProveedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lklProveedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lkComprobante.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxTipoComprobante.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComprobante.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVencimiento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVencimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxCondicion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lkConcepto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxConcepto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPlazo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblRegistroAnulacion
        '
        Me.lblRegistroAnulacion.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistroAnulacion.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblRegistroAnulacion.Location = New System.Drawing.Point(20, 26)
        Me.lblRegistroAnulacion.Margin = New System.Windows.Forms.Padding(20, 0, 60, 0)
        Me.lblRegistroAnulacion.Name = "lblRegistroAnulacion"
        Me.lblRegistroAnulacion.Size = New System.Drawing.Size(228, 13)
        Me.lblRegistroAnulacion.TabIndex = 1
        Me.lblRegistroAnulacion.Text = "Anulado por: admin -27/10/2016    15:02"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.LabelControl10)
        Me.Panel1.Controls.Add(Me.LabelControl6)
        Me.Panel1.Controls.Add(Me.txtVencimiento)
        Me.Panel1.Controls.Add(Me.LabelControl3)
        Me.Panel1.Controls.Add(Me.cbxCondicion)
        Me.Panel1.Controls.Add(Me.lblFecha)
        Me.Panel1.Controls.Add(Me.lkConcepto)
        Me.Panel1.Controls.Add(Me.cbxConcepto)
        Me.Panel1.Controls.Add(Me.LabelControl7)
        Me.Panel1.Controls.Add(Me.txtObservacion)
        Me.Panel1.Controls.Add(Me.txtFecha)
        Me.Panel1.Controls.Add(Me.txtPlazo)
        Me.Panel1.Controls.Add(Me.lkComprobante)
        Me.Panel1.Controls.Add(Me.cbxTipoComprobante)
        Me.Panel1.Controls.Add(Me.txtComprobante)
        Me.Panel1.Controls.Add(Me.cbxProveedor)
        Me.Panel1.Controls.Add(Me.lklProveedor)
        Me.Panel1.Location = New System.Drawing.Point(1, 62)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(689, 244)
        Me.Panel1.TabIndex = 1
        '
        'lblAnulado
        '
        Me.lblAnulado.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblAnulado.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnulado.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblAnulado.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblAnulado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblAnulado.Location = New System.Drawing.Point(20, 3)
        Me.lblAnulado.Margin = New System.Windows.Forms.Padding(20, 3, 0, 0)
        Me.lblAnulado.Name = "lblAnulado"
        Me.lblAnulado.Size = New System.Drawing.Size(121, 23)
        Me.lblAnulado.TabIndex = 11
        Me.lblAnulado.Text = "ANULADO"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 165.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 130.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnGuardar, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnSalir, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl1, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel2, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 13.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(986, 429)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'btnGuardar
        '
        Me.btnGuardar.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnGuardar.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnGuardar.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnGuardar.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnGuardar.Appearance.Options.UseBackColor = True
        Me.btnGuardar.Appearance.Options.UseFont = True
        Me.btnGuardar.Appearance.Options.UseForeColor = True
        Me.btnGuardar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnGuardar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnGuardar.Image = CType(resources.GetObject("btnGuardar.Image"), System.Drawing.Image)
        Me.btnGuardar.Location = New System.Drawing.Point(690, 360)
        Me.btnGuardar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnGuardar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnGuardar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnGuardar.Name = "btnGuardar"
        Me.TableLayoutPanel1.SetRowSpan(Me.btnGuardar, 2)
        Me.btnGuardar.Size = New System.Drawing.Size(165, 68)
        Me.btnGuardar.TabIndex = 5
        Me.btnGuardar.Text = "GUARDAR"
        '
        'btnSalir
        '
        Me.btnSalir.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnSalir.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.btnSalir.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnSalir.Appearance.Options.UseBackColor = True
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Appearance.Options.UseForeColor = True
        Me.btnSalir.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSalir.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSalir.Image = CType(resources.GetObject("btnSalir.Image"), System.Drawing.Image)
        Me.btnSalir.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnSalir.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.btnSalir.Location = New System.Drawing.Point(855, 360)
        Me.btnSalir.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnSalir.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSalir.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSalir.Name = "btnSalir"
        Me.TableLayoutPanel1.SetRowSpan(Me.btnSalir, 2)
        Me.btnSalir.Size = New System.Drawing.Size(130, 68)
        Me.btnSalir.TabIndex = 4
        Me.btnSalir.Text = "SALIR"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(1, 415)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.LabelControl1.Size = New System.Drawing.Size(689, 13)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "(F2) Ir a Numero - (F8) Guardar - (Esc) Cancelar/Salir - (Ctrl+I) Imprimir - (Ctrl" & _
    "+A) Anular"
        '
        'FlowLayoutPanel1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.FlowLayoutPanel1, 3)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnGasto)
        Me.FlowLayoutPanel1.Controls.Add(Me.txtNro)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnAnterior)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSiguiente)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnUltimo)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnNuevo)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnCancelar)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnImprimir)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnAnular)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(1, 1)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(984, 61)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'btnGasto
        '
        Me.btnGasto.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnGasto.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnGasto.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGasto.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnGasto.Appearance.Options.UseBackColor = True
        Me.btnGasto.Appearance.Options.UseFont = True
        Me.btnGasto.Appearance.Options.UseForeColor = True
        Me.btnGasto.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnGasto.Location = New System.Drawing.Point(3, 7)
        Me.btnGasto.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnGasto.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnGasto.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.btnGasto.Name = "btnGasto"
        Me.btnGasto.Size = New System.Drawing.Size(98, 46)
        Me.btnGasto.TabIndex = 0
        Me.btnGasto.Text = "NRO:"
        '
        'txtNro
        '
        Me.txtNro.EditValue = "99999"
        Me.txtNro.Location = New System.Drawing.Point(107, 10)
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
        Me.txtNro.TabIndex = 1
        Me.txtNro.ToolTip = "(F1) Para una busqueda avanzada"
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
        Me.btnAnterior.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnAnterior.Location = New System.Drawing.Point(197, 8)
        Me.btnAnterior.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAnterior.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAnterior.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnAnterior.Name = "btnAnterior"
        Me.btnAnterior.Size = New System.Drawing.Size(26, 46)
        Me.btnAnterior.TabIndex = 2
        Me.btnAnterior.Text = "<"
        Me.btnAnterior.ToolTip = "Anterior"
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
        Me.btnSiguiente.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnSiguiente.Location = New System.Drawing.Point(229, 8)
        Me.btnSiguiente.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSiguiente.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSiguiente.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnSiguiente.Name = "btnSiguiente"
        Me.btnSiguiente.Size = New System.Drawing.Size(26, 46)
        Me.btnSiguiente.TabIndex = 3
        Me.btnSiguiente.Text = ">"
        Me.btnSiguiente.ToolTip = "Siguiente"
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
        Me.btnUltimo.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnUltimo.Location = New System.Drawing.Point(261, 8)
        Me.btnUltimo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUltimo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnUltimo.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnUltimo.Name = "btnUltimo"
        Me.btnUltimo.Size = New System.Drawing.Size(33, 46)
        Me.btnUltimo.TabIndex = 4
        Me.btnUltimo.Text = ">l"
        Me.btnUltimo.ToolTip = "Ultimo"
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
        Me.btnNuevo.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnNuevo.Location = New System.Drawing.Point(300, 8)
        Me.btnNuevo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNuevo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnNuevo.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnNuevo.Name = "btnNuevo"
        Me.btnNuevo.Size = New System.Drawing.Size(46, 46)
        Me.btnNuevo.TabIndex = 5
        Me.btnNuevo.Text = "+"
        Me.btnNuevo.ToolTip = "(+) Nuevo documento"
        '
        'btnCancelar
        '
        Me.btnCancelar.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnCancelar.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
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
        Me.btnCancelar.Location = New System.Drawing.Point(369, 8)
        Me.btnCancelar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnCancelar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCancelar.Margin = New System.Windows.Forms.Padding(20, 8, 3, 3)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(118, 45)
        Me.btnCancelar.TabIndex = 6
        Me.btnCancelar.Text = "CANCELAR"
        Me.btnCancelar.ToolTip = "(ESC) Cancela el registro"
        '
        'btnImprimir
        '
        Me.btnImprimir.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnImprimir.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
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
        Me.btnImprimir.Location = New System.Drawing.Point(493, 8)
        Me.btnImprimir.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnImprimir.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnImprimir.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(110, 45)
        Me.btnImprimir.TabIndex = 7
        Me.btnImprimir.Text = "IMPRIMIR"
        Me.btnImprimir.ToolTip = "(Ctrl + I) Imprimir el documento actual"
        '
        'btnAnular
        '
        Me.btnAnular.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnAnular.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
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
        Me.btnAnular.Location = New System.Drawing.Point(609, 8)
        Me.btnAnular.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnAnular.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAnular.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.btnAnular.Name = "btnAnular"
        Me.btnAnular.Size = New System.Drawing.Size(101, 45)
        Me.btnAnular.TabIndex = 8
        Me.btnAnular.Text = "ANULAR"
        Me.btnAnular.ToolTip = "(Ctrl + A) Anula el documento actual"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlowLayoutPanel2.Controls.Add(Me.lblAnulado)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblRegistroAnulacion)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblRegistro)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(1, 360)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(689, 55)
        Me.FlowLayoutPanel2.TabIndex = 2
        '
        'lblRegistro
        '
        Me.lblRegistro.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistro.Appearance.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.lblRegistro.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblRegistro.Location = New System.Drawing.Point(20, 39)
        Me.lblRegistro.Margin = New System.Windows.Forms.Padding(20, 0, 0, 0)
        Me.lblRegistro.Name = "lblRegistro"
        Me.lblRegistro.Size = New System.Drawing.Size(244, 14)
        Me.lblRegistro.TabIndex = 0
        Me.lblRegistro.Text = "Registrado por: admin - 27/10/2016   14:32"
        '
        'cbxProveedor
        '
        Me.cbxProveedor.Location = New System.Drawing.Point(134, 30)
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
        Me.cbxProveedor.Size = New System.Drawing.Size(398, 24)
        Me.cbxProveedor.TabIndex = 3
        '
        'lklProveedor
        '
        Me.lklProveedor.EditValue = "Proveedor:"
        Me.lklProveedor.Location = New System.Drawing.Point(20, 30)
        Me.lklProveedor.Name = "lklProveedor"
        Me.lklProveedor.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lklProveedor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lklProveedor.Properties.Appearance.Options.UseBackColor = True
        Me.lklProveedor.Properties.Appearance.Options.UseFont = True
        Me.lklProveedor.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lklProveedor.Size = New System.Drawing.Size(97, 24)
        Me.lklProveedor.TabIndex = 2
        Me.lklProveedor.TabStop = False
        '
        'lkComprobante
        '
        Me.lkComprobante.EditValue = "Comprobante:"
        Me.lkComprobante.Location = New System.Drawing.Point(538, 30)
        Me.lkComprobante.Name = "lkComprobante"
        Me.lkComprobante.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lkComprobante.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkComprobante.Properties.Appearance.Options.UseBackColor = True
        Me.lkComprobante.Properties.Appearance.Options.UseFont = True
        Me.lkComprobante.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lkComprobante.Size = New System.Drawing.Size(123, 24)
        Me.lkComprobante.TabIndex = 6
        Me.lkComprobante.TabStop = False
        '
        'cbxTipoComprobante
        '
        Me.cbxTipoComprobante.Location = New System.Drawing.Point(661, 30)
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
        Me.cbxTipoComprobante.Size = New System.Drawing.Size(79, 24)
        Me.cbxTipoComprobante.TabIndex = 4
        '
        'txtComprobante
        '
        Me.txtComprobante.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtComprobante.EditValue = "001-001-1234567"
        Me.txtComprobante.Location = New System.Drawing.Point(746, 30)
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
        Me.txtComprobante.Size = New System.Drawing.Size(0, 24)
        Me.txtComprobante.TabIndex = 5
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl10.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl10.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl10.Location = New System.Drawing.Point(20, 162)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(97, 19)
        Me.LabelControl10.TabIndex = 30
        Me.LabelControl10.Text = "Obs.:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl6.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl6.Location = New System.Drawing.Point(538, 77)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(123, 19)
        Me.LabelControl6.TabIndex = 28
        Me.LabelControl6.Text = "Vencimiento:"
        '
        'txtVencimiento
        '
        Me.txtVencimiento.EditValue = "01-01-2016"
        Me.txtVencimiento.Location = New System.Drawing.Point(661, 74)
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
        Me.txtVencimiento.Size = New System.Drawing.Size(114, 24)
        Me.txtVencimiento.TabIndex = 29
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl3.Location = New System.Drawing.Point(296, 77)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(104, 19)
        Me.LabelControl3.TabIndex = 26
        Me.LabelControl3.Text = "Condicion:"
        '
        'cbxCondicion
        '
        Me.cbxCondicion.Location = New System.Drawing.Point(406, 74)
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
        Me.cbxCondicion.Size = New System.Drawing.Size(126, 24)
        Me.cbxCondicion.TabIndex = 27
        '
        'lblFecha
        '
        Me.lblFecha.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFecha.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblFecha.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblFecha.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFecha.Location = New System.Drawing.Point(20, 77)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New System.Drawing.Size(97, 19)
        Me.lblFecha.TabIndex = 24
        Me.lblFecha.Text = "Fecha:"
        '
        'lkConcepto
        '
        Me.lkConcepto.EditValue = "Concepto:"
        Me.lkConcepto.Location = New System.Drawing.Point(20, 119)
        Me.lkConcepto.Name = "lkConcepto"
        Me.lkConcepto.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lkConcepto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkConcepto.Properties.Appearance.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.lkConcepto.Properties.Appearance.Options.UseBackColor = True
        Me.lkConcepto.Properties.Appearance.Options.UseFont = True
        Me.lkConcepto.Properties.Appearance.Options.UseForeColor = True
        Me.lkConcepto.Properties.Appearance.Options.UseTextOptions = True
        Me.lkConcepto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lkConcepto.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lkConcepto.Properties.StartLinkOnClickingEmptySpace = False
        Me.lkConcepto.Size = New System.Drawing.Size(97, 24)
        Me.lkConcepto.TabIndex = 32
        Me.lkConcepto.TabStop = False
        '
        'cbxConcepto
        '
        Me.cbxConcepto.EditValue = ""
        Me.cbxConcepto.Location = New System.Drawing.Point(134, 116)
        Me.cbxConcepto.Margin = New System.Windows.Forms.Padding(0)
        Me.cbxConcepto.Name = "cbxConcepto"
        Me.cbxConcepto.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbxConcepto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxConcepto.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.cbxConcepto.Properties.Appearance.Options.UseBackColor = True
        Me.cbxConcepto.Properties.Appearance.Options.UseFont = True
        Me.cbxConcepto.Properties.Appearance.Options.UseForeColor = True
        Me.cbxConcepto.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxConcepto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxConcepto.Size = New System.Drawing.Size(398, 24)
        Me.cbxConcepto.TabIndex = 33
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl7.Location = New System.Drawing.Point(781, 77)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(54, 19)
        Me.LabelControl7.TabIndex = 34
        Me.LabelControl7.Text = "Plazo:"
        '
        'txtObservacion
        '
        Me.txtObservacion.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtObservacion.Location = New System.Drawing.Point(134, 159)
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
        Me.txtObservacion.Size = New System.Drawing.Size(487, 24)
        Me.txtObservacion.TabIndex = 31
        '
        'txtFecha
        '
        Me.txtFecha.EditValue = "01-01-2016"
        Me.txtFecha.Location = New System.Drawing.Point(134, 74)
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
        Me.txtFecha.Size = New System.Drawing.Size(156, 24)
        Me.txtFecha.TabIndex = 25
        '
        'txtPlazo
        '
        Me.txtPlazo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPlazo.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPlazo.Location = New System.Drawing.Point(839, 74)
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
        Me.txtPlazo.Size = New System.Drawing.Size(0, 24)
        Me.txtPlazo.TabIndex = 35
        '
        'frmGastos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(986, 429)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frmGastos"
        Me.Text = "frmGasto"
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.txtNro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        CType(Me.cbxProveedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lklProveedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lkComprobante.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxTipoComprobante.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComprobante.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVencimiento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVencimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxCondicion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lkConcepto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxConcepto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPlazo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OcxCodigoBarra2 As VELLETEC.ocxCodigoBarra
    Friend WithEvents lblRegistroAnulacion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnGuardar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnGasto As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtNro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnAnterior As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSiguiente As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUltimo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNuevo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancelar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAnular As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblAnulado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRegistro As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents cbxProveedor As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lklProveedor As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents lkComprobante As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents cbxTipoComprobante As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtComprobante As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtVencimiento As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxCondicion As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblFecha As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lkConcepto As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents cbxConcepto As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObservacion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFecha As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtPlazo As DevExpress.XtraEditors.SpinEdit
End Class
