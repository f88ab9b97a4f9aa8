<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPuntoExpedicion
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
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPuntoExpedicion))
    Me.GalleryControlGallery1 = New DevExpress.XtraBars.Ribbon.Gallery.GalleryControlGallery()
    Me.lblCodigo = New DevExpress.XtraEditors.LabelControl()
    Me.dgv = New DevExpress.XtraGrid.Views.Grid.GridView()
    Me.dgvSucursalControl = New DevExpress.XtraGrid.GridControl()
    Me.LayoutControlItem23 = New DevExpress.XtraLayout.LayoutControlItem()
    Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
    Me.chkPreimpreso = New DevExpress.XtraEditors.CheckEdit()
    Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
    Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
    Me.chkElectronico = New DevExpress.XtraEditors.CheckEdit()
    Me.HyperLinkEdit1 = New DevExpress.XtraEditors.HyperLinkEdit()
    Me.chkAutoImpresor = New DevExpress.XtraEditors.CheckEdit()
    Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
    Me.txtInicioVigencia = New DevExpress.XtraEditors.DateEdit()
    Me.txtReferencia = New DevExpress.XtraEditors.TextEdit()
    Me.chkEstado = New DevExpress.XtraEditors.ToggleSwitch()
    Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
    Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
    Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
    Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
    Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
    Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
    Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
    Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
    Me.txtVencimiento = New DevExpress.XtraEditors.DateEdit()
    Me.txtTimbrado = New DevExpress.XtraEditors.TextEdit()
    Me.txtHasta = New DevExpress.XtraEditors.SpinEdit()
    Me.txtDesde = New DevExpress.XtraEditors.SpinEdit()
    Me.cbxSucursal = New DevExpress.XtraEditors.LookUpEdit()
    Me.cbxTipoComprobante = New DevExpress.XtraEditors.LookUpEdit()
    Me.txtDescripcion = New DevExpress.XtraEditors.TextEdit()
    Me.lblID = New DevExpress.XtraEditors.LabelControl()
    Me.txtID = New DevExpress.XtraEditors.TextEdit()
    Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
    Me.lblTitulo = New System.Windows.Forms.Label()
    Me.Panel2 = New System.Windows.Forms.Panel()
    Me.btnBotones = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
    Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
    CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.dgvSucursalControl, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TableLayoutPanel1.SuspendLayout()
    Me.Panel1.SuspendLayout()
    CType(Me.chkPreimpreso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chkElectronico.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.HyperLinkEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chkAutoImpresor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtInicioVigencia.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtInicioVigencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtReferencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.chkEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtVencimiento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtVencimiento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtTimbrado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.cbxTipoComprobante.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TableLayoutPanel2.SuspendLayout()
    Me.Panel2.SuspendLayout()
    Me.SuspendLayout()
    '
    'lblCodigo
    '
    Me.lblCodigo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblCodigo.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
    Me.lblCodigo.Location = New System.Drawing.Point(106, 21)
    Me.lblCodigo.Name = "lblCodigo"
    Me.lblCodigo.Size = New System.Drawing.Size(116, 19)
    Me.lblCodigo.TabIndex = 2
    Me.lblCodigo.Text = "Comprobante:"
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
    'dgvSucursalControl
    '
    Me.TableLayoutPanel1.SetColumnSpan(Me.dgvSucursalControl, 3)
    Me.dgvSucursalControl.Dock = System.Windows.Forms.DockStyle.Fill
    Me.dgvSucursalControl.Location = New System.Drawing.Point(1, 233)
    Me.dgvSucursalControl.MainView = Me.dgv
    Me.dgvSucursalControl.Margin = New System.Windows.Forms.Padding(0)
    Me.dgvSucursalControl.Name = "dgvSucursalControl"
    Me.dgvSucursalControl.Size = New System.Drawing.Size(988, 275)
    Me.dgvSucursalControl.TabIndex = 1
    Me.dgvSucursalControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgv})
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
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 165.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
    Me.TableLayoutPanel1.Size = New System.Drawing.Size(990, 577)
    Me.TableLayoutPanel1.TabIndex = 0
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
    Me.TableLayoutPanel1.SetColumnSpan(Me.Panel1, 3)
    Me.Panel1.Controls.Add(Me.LabelControl12)
    Me.Panel1.Controls.Add(Me.chkPreimpreso)
    Me.Panel1.Controls.Add(Me.LabelControl11)
    Me.Panel1.Controls.Add(Me.LabelControl10)
    Me.Panel1.Controls.Add(Me.chkElectronico)
    Me.Panel1.Controls.Add(Me.HyperLinkEdit1)
    Me.Panel1.Controls.Add(Me.chkAutoImpresor)
    Me.Panel1.Controls.Add(Me.LabelControl9)
    Me.Panel1.Controls.Add(Me.txtInicioVigencia)
    Me.Panel1.Controls.Add(Me.txtReferencia)
    Me.Panel1.Controls.Add(Me.chkEstado)
    Me.Panel1.Controls.Add(Me.LabelControl8)
    Me.Panel1.Controls.Add(Me.LabelControl7)
    Me.Panel1.Controls.Add(Me.LabelControl6)
    Me.Panel1.Controls.Add(Me.LabelControl5)
    Me.Panel1.Controls.Add(Me.LabelControl4)
    Me.Panel1.Controls.Add(Me.LabelControl3)
    Me.Panel1.Controls.Add(Me.LabelControl2)
    Me.Panel1.Controls.Add(Me.LabelControl1)
    Me.Panel1.Controls.Add(Me.txtVencimiento)
    Me.Panel1.Controls.Add(Me.txtTimbrado)
    Me.Panel1.Controls.Add(Me.txtHasta)
    Me.Panel1.Controls.Add(Me.txtDesde)
    Me.Panel1.Controls.Add(Me.cbxSucursal)
    Me.Panel1.Controls.Add(Me.cbxTipoComprobante)
    Me.Panel1.Controls.Add(Me.txtDescripcion)
    Me.Panel1.Controls.Add(Me.lblCodigo)
    Me.Panel1.Controls.Add(Me.lblID)
    Me.Panel1.Controls.Add(Me.txtID)
    Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Panel1.Location = New System.Drawing.Point(1, 68)
    Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(988, 165)
    Me.Panel1.TabIndex = 0
    '
    'LabelControl12
    '
    Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
    Me.LabelControl12.Location = New System.Drawing.Point(258, 96)
    Me.LabelControl12.Name = "LabelControl12"
    Me.LabelControl12.Size = New System.Drawing.Size(95, 19)
    Me.LabelControl12.TabIndex = 20
    Me.LabelControl12.Text = "PreImpreso"
    '
    'chkPreimpreso
    '
    Me.chkPreimpreso.Location = New System.Drawing.Point(237, 96)
    Me.chkPreimpreso.Name = "chkPreimpreso"
    Me.chkPreimpreso.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
    Me.chkPreimpreso.Properties.Appearance.Options.UseFont = True
    Me.chkPreimpreso.Properties.Caption = ""
    Me.chkPreimpreso.Size = New System.Drawing.Size(19, 19)
    Me.chkPreimpreso.TabIndex = 19
    '
    'LabelControl11
    '
    Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl11.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
    Me.LabelControl11.Location = New System.Drawing.Point(106, 96)
    Me.LabelControl11.Name = "LabelControl11"
    Me.LabelControl11.Size = New System.Drawing.Size(125, 19)
    Me.LabelControl11.TabIndex = 18
    Me.LabelControl11.Text = "Tipo Timbrado:"
    '
    'LabelControl10
    '
    Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl10.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
    Me.LabelControl10.Location = New System.Drawing.Point(529, 96)
    Me.LabelControl10.Name = "LabelControl10"
    Me.LabelControl10.Size = New System.Drawing.Size(90, 19)
    Me.LabelControl10.TabIndex = 24
    Me.LabelControl10.Text = "Electronico"
    '
    'chkElectronico
    '
    Me.chkElectronico.Location = New System.Drawing.Point(504, 96)
    Me.chkElectronico.Name = "chkElectronico"
    Me.chkElectronico.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
    Me.chkElectronico.Properties.Appearance.Options.UseFont = True
    Me.chkElectronico.Properties.Caption = ""
    Me.chkElectronico.Size = New System.Drawing.Size(19, 19)
    Me.chkElectronico.TabIndex = 23
    '
    'HyperLinkEdit1
    '
    Me.HyperLinkEdit1.EditValue = "AutoImpresor"
    Me.HyperLinkEdit1.Enabled = False
    Me.HyperLinkEdit1.Location = New System.Drawing.Point(387, 94)
    Me.HyperLinkEdit1.Name = "HyperLinkEdit1"
    Me.HyperLinkEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
    Me.HyperLinkEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
    Me.HyperLinkEdit1.Properties.Appearance.Options.UseBackColor = True
    Me.HyperLinkEdit1.Properties.Appearance.Options.UseFont = True
    Me.HyperLinkEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.HyperLinkEdit1.Size = New System.Drawing.Size(115, 22)
    Me.HyperLinkEdit1.TabIndex = 22
    '
    'chkAutoImpresor
    '
    Me.chkAutoImpresor.Location = New System.Drawing.Point(363, 96)
    Me.chkAutoImpresor.Name = "chkAutoImpresor"
    Me.chkAutoImpresor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
    Me.chkAutoImpresor.Properties.Appearance.Options.UseFont = True
    Me.chkAutoImpresor.Properties.Caption = ""
    Me.chkAutoImpresor.Size = New System.Drawing.Size(19, 19)
    Me.chkAutoImpresor.TabIndex = 21
    '
    'LabelControl9
    '
    Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
    Me.LabelControl9.Location = New System.Drawing.Point(106, 59)
    Me.LabelControl9.Name = "LabelControl9"
    Me.LabelControl9.Size = New System.Drawing.Size(125, 19)
    Me.LabelControl9.TabIndex = 10
    Me.LabelControl9.Text = "Inicio Vigencia:"
    '
    'txtInicioVigencia
    '
    Me.txtInicioVigencia.EditValue = Nothing
    Me.txtInicioVigencia.Location = New System.Drawing.Point(237, 55)
    Me.txtInicioVigencia.Name = "txtInicioVigencia"
    Me.txtInicioVigencia.Properties.Appearance.BackColor = System.Drawing.Color.White
    Me.txtInicioVigencia.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtInicioVigencia.Properties.Appearance.Options.UseBackColor = True
    Me.txtInicioVigencia.Properties.Appearance.Options.UseFont = True
    Me.txtInicioVigencia.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
    Me.txtInicioVigencia.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
    Me.txtInicioVigencia.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.txtInicioVigencia.Properties.AppearanceDisabled.Options.UseFont = True
    Me.txtInicioVigencia.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
    Me.txtInicioVigencia.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
    Me.txtInicioVigencia.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.txtInicioVigencia.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.txtInicioVigencia.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
    Me.txtInicioVigencia.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.txtInicioVigencia.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.txtInicioVigencia.Size = New System.Drawing.Size(112, 26)
    Me.txtInicioVigencia.TabIndex = 11
    '
    'txtReferencia
    '
    Me.txtReferencia.Location = New System.Drawing.Point(885, 17)
    Me.txtReferencia.Name = "txtReferencia"
    Me.txtReferencia.Properties.Appearance.BackColor = System.Drawing.Color.White
    Me.txtReferencia.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtReferencia.Properties.Appearance.Options.UseBackColor = True
    Me.txtReferencia.Properties.Appearance.Options.UseFont = True
    Me.txtReferencia.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
    Me.txtReferencia.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
    Me.txtReferencia.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.txtReferencia.Properties.AppearanceDisabled.Options.UseFont = True
    Me.txtReferencia.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
    Me.txtReferencia.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
    Me.txtReferencia.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.txtReferencia.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.txtReferencia.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
    Me.txtReferencia.Size = New System.Drawing.Size(84, 26)
    Me.txtReferencia.TabIndex = 9
    '
    'chkEstado
    '
    Me.chkEstado.Location = New System.Drawing.Point(719, 89)
    Me.chkEstado.Name = "chkEstado"
    Me.chkEstado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
    Me.chkEstado.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
    Me.chkEstado.Properties.Appearance.Options.UseFont = True
    Me.chkEstado.Properties.Appearance.Options.UseForeColor = True
    Me.chkEstado.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
    Me.chkEstado.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
    Me.chkEstado.Properties.LookAndFeel.UseDefaultLookAndFeel = False
    Me.chkEstado.Properties.OffText = "Desactivado"
    Me.chkEstado.Properties.OnText = "Activado"
    Me.chkEstado.Size = New System.Drawing.Size(179, 32)
    Me.chkEstado.TabIndex = 26
    '
    'LabelControl8
    '
    Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
    Me.LabelControl8.Location = New System.Drawing.Point(643, 96)
    Me.LabelControl8.Name = "LabelControl8"
    Me.LabelControl8.Size = New System.Drawing.Size(61, 19)
    Me.LabelControl8.TabIndex = 25
    Me.LabelControl8.Text = "Estado:"
    '
    'LabelControl7
    '
    Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl7.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
    Me.LabelControl7.Location = New System.Drawing.Point(8, 129)
    Me.LabelControl7.Name = "LabelControl7"
    Me.LabelControl7.Size = New System.Drawing.Size(99, 19)
    Me.LabelControl7.TabIndex = 27
    Me.LabelControl7.Text = "Descripcion:"
    '
    'LabelControl6
    '
    Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
    Me.LabelControl6.Location = New System.Drawing.Point(785, 59)
    Me.LabelControl6.Name = "LabelControl6"
    Me.LabelControl6.Size = New System.Drawing.Size(53, 19)
    Me.LabelControl6.TabIndex = 16
    Me.LabelControl6.Text = "Hasta:"
    '
    'LabelControl5
    '
    Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
    Me.LabelControl5.Location = New System.Drawing.Point(604, 59)
    Me.LabelControl5.Name = "LabelControl5"
    Me.LabelControl5.Size = New System.Drawing.Size(56, 19)
    Me.LabelControl5.TabIndex = 14
    Me.LabelControl5.Text = "Desde:"
    '
    'LabelControl4
    '
    Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
    Me.LabelControl4.Location = New System.Drawing.Point(785, 21)
    Me.LabelControl4.Name = "LabelControl4"
    Me.LabelControl4.Size = New System.Drawing.Size(94, 19)
    Me.LabelControl4.TabIndex = 8
    Me.LabelControl4.Text = "Referencia:"
    '
    'LabelControl3
    '
    Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
    Me.LabelControl3.Location = New System.Drawing.Point(604, 21)
    Me.LabelControl3.Name = "LabelControl3"
    Me.LabelControl3.Size = New System.Drawing.Size(74, 19)
    Me.LabelControl3.TabIndex = 6
    Me.LabelControl3.Text = "Sucursal:"
    '
    'LabelControl2
    '
    Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
    Me.LabelControl2.Location = New System.Drawing.Point(364, 59)
    Me.LabelControl2.Name = "LabelControl2"
    Me.LabelControl2.Size = New System.Drawing.Size(104, 19)
    Me.LabelControl2.TabIndex = 12
    Me.LabelControl2.Text = "Fin Vigencia:"
    '
    'LabelControl1
    '
    Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
    Me.LabelControl1.Location = New System.Drawing.Point(364, 21)
    Me.LabelControl1.Name = "LabelControl1"
    Me.LabelControl1.Size = New System.Drawing.Size(84, 19)
    Me.LabelControl1.TabIndex = 4
    Me.LabelControl1.Text = "Timbrado:"
    '
    'txtVencimiento
    '
    Me.txtVencimiento.EditValue = Nothing
    Me.txtVencimiento.Location = New System.Drawing.Point(475, 55)
    Me.txtVencimiento.Name = "txtVencimiento"
    Me.txtVencimiento.Properties.Appearance.BackColor = System.Drawing.Color.White
    Me.txtVencimiento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtVencimiento.Properties.Appearance.Options.UseBackColor = True
    Me.txtVencimiento.Properties.Appearance.Options.UseFont = True
    Me.txtVencimiento.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
    Me.txtVencimiento.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
    Me.txtVencimiento.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.txtVencimiento.Properties.AppearanceDisabled.Options.UseFont = True
    Me.txtVencimiento.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
    Me.txtVencimiento.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
    Me.txtVencimiento.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.txtVencimiento.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.txtVencimiento.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
    Me.txtVencimiento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.txtVencimiento.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.txtVencimiento.Size = New System.Drawing.Size(112, 26)
    Me.txtVencimiento.TabIndex = 13
    '
    'txtTimbrado
    '
    Me.txtTimbrado.Location = New System.Drawing.Point(454, 17)
    Me.txtTimbrado.Name = "txtTimbrado"
    Me.txtTimbrado.Properties.Appearance.BackColor = System.Drawing.Color.White
    Me.txtTimbrado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtTimbrado.Properties.Appearance.Options.UseBackColor = True
    Me.txtTimbrado.Properties.Appearance.Options.UseFont = True
    Me.txtTimbrado.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
    Me.txtTimbrado.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
    Me.txtTimbrado.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.txtTimbrado.Properties.AppearanceDisabled.Options.UseFont = True
    Me.txtTimbrado.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
    Me.txtTimbrado.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
    Me.txtTimbrado.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.txtTimbrado.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.txtTimbrado.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
    Me.txtTimbrado.Size = New System.Drawing.Size(133, 26)
    Me.txtTimbrado.TabIndex = 5
    '
    'txtHasta
    '
    Me.txtHasta.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtHasta.Location = New System.Drawing.Point(867, 55)
    Me.txtHasta.Name = "txtHasta"
    Me.txtHasta.Properties.Appearance.BackColor = System.Drawing.Color.White
    Me.txtHasta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtHasta.Properties.Appearance.Options.UseBackColor = True
    Me.txtHasta.Properties.Appearance.Options.UseFont = True
    Me.txtHasta.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
    Me.txtHasta.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
    Me.txtHasta.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.txtHasta.Properties.AppearanceDisabled.Options.UseFont = True
    Me.txtHasta.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
    Me.txtHasta.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
    Me.txtHasta.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.txtHasta.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.txtHasta.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
    Me.txtHasta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.txtHasta.Size = New System.Drawing.Size(102, 26)
    Me.txtHasta.TabIndex = 17
    '
    'txtDesde
    '
    Me.txtDesde.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtDesde.Location = New System.Drawing.Point(666, 55)
    Me.txtDesde.Name = "txtDesde"
    Me.txtDesde.Properties.Appearance.BackColor = System.Drawing.Color.White
    Me.txtDesde.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtDesde.Properties.Appearance.Options.UseBackColor = True
    Me.txtDesde.Properties.Appearance.Options.UseFont = True
    Me.txtDesde.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
    Me.txtDesde.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
    Me.txtDesde.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.txtDesde.Properties.AppearanceDisabled.Options.UseFont = True
    Me.txtDesde.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
    Me.txtDesde.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
    Me.txtDesde.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.txtDesde.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.txtDesde.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
    Me.txtDesde.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.txtDesde.Size = New System.Drawing.Size(102, 26)
    Me.txtDesde.TabIndex = 15
    '
    'cbxSucursal
    '
    Me.cbxSucursal.Location = New System.Drawing.Point(684, 17)
    Me.cbxSucursal.Name = "cbxSucursal"
    Me.cbxSucursal.Properties.Appearance.BackColor = System.Drawing.Color.White
    Me.cbxSucursal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cbxSucursal.Properties.Appearance.Options.UseBackColor = True
    Me.cbxSucursal.Properties.Appearance.Options.UseFont = True
    Me.cbxSucursal.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
    Me.cbxSucursal.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
    Me.cbxSucursal.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.cbxSucursal.Properties.AppearanceDisabled.Options.UseFont = True
    Me.cbxSucursal.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
    Me.cbxSucursal.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
    Me.cbxSucursal.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.cbxSucursal.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.cbxSucursal.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
    Me.cbxSucursal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cbxSucursal.Size = New System.Drawing.Size(84, 26)
    Me.cbxSucursal.TabIndex = 7
    '
    'cbxTipoComprobante
    '
    Me.cbxTipoComprobante.Location = New System.Drawing.Point(237, 17)
    Me.cbxTipoComprobante.Name = "cbxTipoComprobante"
    Me.cbxTipoComprobante.Properties.Appearance.BackColor = System.Drawing.Color.White
    Me.cbxTipoComprobante.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.cbxTipoComprobante.Properties.Appearance.Options.UseBackColor = True
    Me.cbxTipoComprobante.Properties.Appearance.Options.UseFont = True
    Me.cbxTipoComprobante.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
    Me.cbxTipoComprobante.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
    Me.cbxTipoComprobante.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.cbxTipoComprobante.Properties.AppearanceDisabled.Options.UseFont = True
    Me.cbxTipoComprobante.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
    Me.cbxTipoComprobante.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
    Me.cbxTipoComprobante.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.cbxTipoComprobante.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.cbxTipoComprobante.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
    Me.cbxTipoComprobante.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
    Me.cbxTipoComprobante.Size = New System.Drawing.Size(112, 26)
    Me.cbxTipoComprobante.TabIndex = 3
    '
    'txtDescripcion
    '
    Me.txtDescripcion.Location = New System.Drawing.Point(116, 125)
    Me.txtDescripcion.Name = "txtDescripcion"
    Me.txtDescripcion.Properties.Appearance.BackColor = System.Drawing.Color.White
    Me.txtDescripcion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.txtDescripcion.Properties.Appearance.Options.UseBackColor = True
    Me.txtDescripcion.Properties.Appearance.Options.UseFont = True
    Me.txtDescripcion.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
    Me.txtDescripcion.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
    Me.txtDescripcion.Properties.AppearanceDisabled.Options.UseBackColor = True
    Me.txtDescripcion.Properties.AppearanceDisabled.Options.UseFont = True
    Me.txtDescripcion.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
    Me.txtDescripcion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
    Me.txtDescripcion.Properties.AppearanceReadOnly.Options.UseBackColor = True
    Me.txtDescripcion.Properties.AppearanceReadOnly.Options.UseFont = True
    Me.txtDescripcion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
    Me.txtDescripcion.Size = New System.Drawing.Size(853, 26)
    Me.txtDescripcion.TabIndex = 28
    '
    'lblID
    '
    Me.lblID.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblID.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
    Me.lblID.Location = New System.Drawing.Point(20, 21)
    Me.lblID.Name = "lblID"
    Me.lblID.Size = New System.Drawing.Size(25, 19)
    Me.lblID.TabIndex = 0
    Me.lblID.Text = "ID:"
    '
    'txtID
    '
    Me.txtID.EditValue = ""
    Me.txtID.Enabled = False
    Me.txtID.Location = New System.Drawing.Point(49, 18)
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
    Me.txtID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    Me.txtID.Size = New System.Drawing.Size(48, 24)
    Me.txtID.TabIndex = 1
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
    Me.TableLayoutPanel2.Size = New System.Drawing.Size(988, 67)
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
    Me.lblTitulo.Size = New System.Drawing.Size(988, 67)
    Me.lblTitulo.TabIndex = 0
    Me.lblTitulo.Text = "PUNTO DE EXPEDICION"
    Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Panel2
    '
    Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
    Me.TableLayoutPanel1.SetColumnSpan(Me.Panel2, 3)
    Me.Panel2.Controls.Add(Me.btnBotones)
    Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel2.Location = New System.Drawing.Point(1, 508)
    Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
    Me.Panel2.Name = "Panel2"
    Me.Panel2.Size = New System.Drawing.Size(988, 68)
    Me.Panel2.TabIndex = 6
    '
    'btnBotones
    '
    Me.btnBotones.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Nuevo", CType(resources.GetObject("btnBotones.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 3, True, Nothing, True, False, True, Nothing, Nothing, -1, True, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Editar", CType(resources.GetObject("btnBotones.Buttons1"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 2, True, Nothing, True, False, True, Nothing, Nothing, -1, True, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Guardar", CType(resources.GetObject("btnBotones.Buttons2"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 1, True, Nothing, True, False, True, Nothing, Nothing, -1, True, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Eliminar", CType(resources.GetObject("btnBotones.Buttons3"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 0, True, Nothing, True, False, True, Nothing, Nothing, -1, True, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Cancelar", CType(resources.GetObject("btnBotones.Buttons4"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 5, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Imprimir", Nothing, -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, -1, True, Nothing, True, False, False, Nothing, Nothing, -1, False, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Salir", CType(resources.GetObject("btnBotones.Buttons5"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 6, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False)})
    Me.btnBotones.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
    Me.btnBotones.Dock = System.Windows.Forms.DockStyle.Fill
    Me.btnBotones.Location = New System.Drawing.Point(0, 0)
    Me.btnBotones.Name = "btnBotones"
    Me.btnBotones.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
    Me.btnBotones.Size = New System.Drawing.Size(988, 68)
    Me.btnBotones.TabIndex = 0
    Me.btnBotones.Text = "WindowsUIButtonPanel1"
    '
    'Appearance
    '
    Me.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
    Me.Appearance.Options.UseForeColor = True
    '
    'frmPuntoExpedicion
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(992, 579)
    Me.Controls.Add(Me.TableLayoutPanel1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.Name = "frmPuntoExpedicion"
    Me.Padding = New System.Windows.Forms.Padding(1)
    Me.Text = "             "
    CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.dgvSucursalControl, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TableLayoutPanel1.ResumeLayout(False)
    Me.Panel1.ResumeLayout(False)
    Me.Panel1.PerformLayout()
    CType(Me.chkPreimpreso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.chkElectronico.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.HyperLinkEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.chkAutoImpresor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtInicioVigencia.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtInicioVigencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtReferencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.chkEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtVencimiento.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtVencimiento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtTimbrado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cbxSucursal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.cbxTipoComprobante.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TableLayoutPanel2.ResumeLayout(False)
    Me.TableLayoutPanel2.PerformLayout()
    Me.Panel2.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents GalleryControlGallery1 As DevExpress.XtraBars.Ribbon.Gallery.GalleryControlGallery
  Friend WithEvents lblCodigo As DevExpress.XtraEditors.LabelControl
  Friend WithEvents dgv As DevExpress.XtraGrid.Views.Grid.GridView
  Friend WithEvents dgvSucursalControl As DevExpress.XtraGrid.GridControl
  Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents lblID As DevExpress.XtraEditors.LabelControl
  Friend WithEvents txtID As DevExpress.XtraEditors.TextEdit
  Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
  Friend WithEvents lblTitulo As System.Windows.Forms.Label
  Friend WithEvents Panel2 As System.Windows.Forms.Panel
  Friend WithEvents btnBotones As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
  Friend WithEvents LayoutControlItem23 As DevExpress.XtraLayout.LayoutControlItem
  Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
  Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents txtVencimiento As DevExpress.XtraEditors.DateEdit
  Friend WithEvents txtTimbrado As DevExpress.XtraEditors.TextEdit
  Friend WithEvents txtHasta As DevExpress.XtraEditors.SpinEdit
  Friend WithEvents txtDesde As DevExpress.XtraEditors.SpinEdit
  Friend WithEvents cbxSucursal As DevExpress.XtraEditors.LookUpEdit
  Friend WithEvents cbxTipoComprobante As DevExpress.XtraEditors.LookUpEdit
  Friend WithEvents txtDescripcion As DevExpress.XtraEditors.TextEdit
  Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents chkEstado As DevExpress.XtraEditors.ToggleSwitch
  Friend WithEvents txtReferencia As DevExpress.XtraEditors.TextEdit
  Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents txtInicioVigencia As DevExpress.XtraEditors.DateEdit
  Friend WithEvents chkAutoImpresor As DevExpress.XtraEditors.CheckEdit
  Friend WithEvents HyperLinkEdit1 As DevExpress.XtraEditors.HyperLinkEdit
  Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents chkElectronico As DevExpress.XtraEditors.CheckEdit
  Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents chkPreimpreso As DevExpress.XtraEditors.CheckEdit
  Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
End Class
