<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLicencia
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLicencia))
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.txtEmpresa = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtRUC = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.txtDireccion = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtTelefono = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtWeb = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtFechaDesde = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtFechaHasta = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.txtDias = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtSucursales = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtTerminales = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.picActivado = New DevExpress.XtraEditors.PictureEdit()
        Me.lcActivado = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.picNoActivado = New DevExpress.XtraEditors.PictureEdit()
        Me.lcPendienteActivacion = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.HyperLinkEdit1 = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmpresa.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRUC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTelefono.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWeb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDias.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSucursales.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTerminales.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picActivado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcActivado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNoActivado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lcPendienteActivacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HyperLinkEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.HyperLinkEdit1)
        Me.LayoutControl1.Controls.Add(Me.picNoActivado)
        Me.LayoutControl1.Controls.Add(Me.picActivado)
        Me.LayoutControl1.Controls.Add(Me.txtTerminales)
        Me.LayoutControl1.Controls.Add(Me.txtSucursales)
        Me.LayoutControl1.Controls.Add(Me.btnAceptar)
        Me.LayoutControl1.Controls.Add(Me.txtDias)
        Me.LayoutControl1.Controls.Add(Me.txtFechaHasta)
        Me.LayoutControl1.Controls.Add(Me.txtFechaDesde)
        Me.LayoutControl1.Controls.Add(Me.txtWeb)
        Me.LayoutControl1.Controls.Add(Me.txtEmail)
        Me.LayoutControl1.Controls.Add(Me.txtTelefono)
        Me.LayoutControl1.Controls.Add(Me.txtDireccion)
        Me.LayoutControl1.Controls.Add(Me.txtRUC)
        Me.LayoutControl1.Controls.Add(Me.txtEmpresa)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(540, 376)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem1, Me.LayoutControlGroup2, Me.LayoutControlGroup3, Me.LayoutControlItem10, Me.EmptySpaceItem4, Me.LayoutControlItem16})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(540, 376)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'txtEmpresa
        '
        Me.txtEmpresa.EditValue = "Ejemplo Sistemas S.R.L."
        Me.txtEmpresa.Location = New System.Drawing.Point(143, 43)
        Me.txtEmpresa.Name = "txtEmpresa"
        Me.txtEmpresa.Properties.ReadOnly = True
        Me.txtEmpresa.Size = New System.Drawing.Size(373, 20)
        Me.txtEmpresa.StyleController = Me.LayoutControl1
        Me.txtEmpresa.TabIndex = 4
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.txtEmpresa
        Me.LayoutControlItem1.CustomizationFormText = "Empresa"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(496, 24)
        Me.LayoutControlItem1.Text = "Empresa"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(115, 13)
        '
        'txtRUC
        '
        Me.txtRUC.EditValue = "1234567-0"
        Me.txtRUC.Location = New System.Drawing.Point(143, 67)
        Me.txtRUC.Name = "txtRUC"
        Me.txtRUC.Properties.ReadOnly = True
        Me.txtRUC.Size = New System.Drawing.Size(373, 20)
        Me.txtRUC.StyleController = Me.LayoutControl1
        Me.txtRUC.TabIndex = 5
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.txtRUC
        Me.LayoutControlItem2.CustomizationFormText = "Identificacion Tributaria"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(496, 24)
        Me.LayoutControlItem2.Text = "Identificacion Tributaria"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(115, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(209, 330)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(187, 26)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'txtDireccion
        '
        Me.txtDireccion.EditValue = "Calle Ejemplo 123"
        Me.txtDireccion.Location = New System.Drawing.Point(143, 91)
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Properties.ReadOnly = True
        Me.txtDireccion.Size = New System.Drawing.Size(373, 20)
        Me.txtDireccion.StyleController = Me.LayoutControl1
        Me.txtDireccion.TabIndex = 6
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.txtDireccion
        Me.LayoutControlItem3.CustomizationFormText = "Direccion"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(496, 24)
        Me.LayoutControlItem3.Text = "Direccion"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(115, 13)
        '
        'txtTelefono
        '
        Me.txtTelefono.EditValue = "000000 000-000"
        Me.txtTelefono.Location = New System.Drawing.Point(143, 115)
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Properties.ReadOnly = True
        Me.txtTelefono.Size = New System.Drawing.Size(373, 20)
        Me.txtTelefono.StyleController = Me.LayoutControl1
        Me.txtTelefono.TabIndex = 7
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.txtTelefono
        Me.LayoutControlItem4.CustomizationFormText = "Telefono"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(496, 24)
        Me.LayoutControlItem4.Text = "Telefono"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(115, 13)
        '
        'txtEmail
        '
        Me.txtEmail.EditValue = "contacto@sistemas.example"
        Me.txtEmail.Location = New System.Drawing.Point(143, 139)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Properties.ReadOnly = True
        Me.txtEmail.Size = New System.Drawing.Size(167, 20)
        Me.txtEmail.StyleController = Me.LayoutControl1
        Me.txtEmail.TabIndex = 8
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.txtEmail
        Me.LayoutControlItem5.CustomizationFormText = "Email"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 96)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(290, 24)
        Me.LayoutControlItem5.Text = "Email"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(115, 13)
        '
        'txtWeb
        '
        Me.txtWeb.EditValue = "www.sistemas.example"
        Me.txtWeb.Location = New System.Drawing.Point(341, 139)
        Me.txtWeb.Name = "txtWeb"
        Me.txtWeb.Properties.ReadOnly = True
        Me.txtWeb.Size = New System.Drawing.Size(175, 20)
        Me.txtWeb.StyleController = Me.LayoutControl1
        Me.txtWeb.TabIndex = 9
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.txtWeb
        Me.LayoutControlItem6.CustomizationFormText = "WEB"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(290, 96)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(206, 24)
        Me.LayoutControlItem6.Text = "WEB"
        Me.LayoutControlItem6.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(22, 13)
        Me.LayoutControlItem6.TextToControlDistance = 5
        '
        'txtFechaDesde
        '
        Me.txtFechaDesde.EditValue = "01/09/2017"
        Me.txtFechaDesde.Location = New System.Drawing.Point(143, 206)
        Me.txtFechaDesde.Name = "txtFechaDesde"
        Me.txtFechaDesde.Properties.ReadOnly = True
        Me.txtFechaDesde.Size = New System.Drawing.Size(87, 20)
        Me.txtFechaDesde.StyleController = Me.LayoutControl1
        Me.txtFechaDesde.TabIndex = 10
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.txtFechaDesde
        Me.LayoutControlItem7.CustomizationFormText = "Habilitado desde"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(210, 24)
        Me.LayoutControlItem7.Text = "Habilitado desde"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(115, 13)
        '
        'txtFechaHasta
        '
        Me.txtFechaHasta.EditValue = "30/09/2017"
        Me.txtFechaHasta.Location = New System.Drawing.Point(286, 206)
        Me.txtFechaHasta.Name = "txtFechaHasta"
        Me.txtFechaHasta.Properties.ReadOnly = True
        Me.txtFechaHasta.Size = New System.Drawing.Size(81, 20)
        Me.txtFechaHasta.StyleController = Me.LayoutControl1
        Me.txtFechaHasta.TabIndex = 11
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.txtFechaHasta
        Me.LayoutControlItem8.CustomizationFormText = "Caduca el"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(210, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(137, 24)
        Me.LayoutControlItem8.Text = "Caduca el"
        Me.LayoutControlItem8.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(47, 13)
        Me.LayoutControlItem8.TextToControlDistance = 5
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(303, 24)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(193, 24)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'txtDias
        '
        Me.txtDias.EditValue = "3"
        Me.txtDias.Location = New System.Drawing.Point(451, 206)
        Me.txtDias.Name = "txtDias"
        Me.txtDias.Properties.ReadOnly = True
        Me.txtDias.Size = New System.Drawing.Size(65, 20)
        Me.txtDias.StyleController = Me.LayoutControl1
        Me.txtDias.TabIndex = 12
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.txtDias
        Me.LayoutControlItem9.CustomizationFormText = "Dias Habilitados"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(347, 0)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(149, 24)
        Me.LayoutControlItem9.Text = "Dias Habilitados"
        Me.LayoutControlItem9.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(75, 13)
        Me.LayoutControlItem9.TextToControlDistance = 5
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "Licencia Otorgada A:"
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem5, Me.LayoutControlItem4, Me.LayoutControlItem3, Me.LayoutControlItem2, Me.LayoutControlItem1, Me.LayoutControlItem6})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(520, 163)
        Me.LayoutControlGroup2.Text = "Licencia Otorgada A:"
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "Datos de la Licencia"
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LayoutControlItem11, Me.LayoutControlItem12, Me.lcActivado, Me.EmptySpaceItem3, Me.lcPendienteActivacion, Me.EmptySpaceItem2})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 163)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(520, 131)
        Me.LayoutControlGroup3.Text = "Datos de la Licencia"
        '
        'btnAceptar
        '
        Me.btnAceptar.Image = CType(resources.GetObject("btnAceptar.Image"), System.Drawing.Image)
        Me.btnAceptar.Location = New System.Drawing.Point(408, 342)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(120, 22)
        Me.btnAceptar.StyleController = Me.LayoutControl1
        Me.btnAceptar.TabIndex = 13
        Me.btnAceptar.Text = "Aceptar"
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.btnAceptar
        Me.LayoutControlItem10.CustomizationFormText = "LayoutControlItem10"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(396, 330)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(124, 26)
        Me.LayoutControlItem10.Text = "LayoutControlItem10"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextToControlDistance = 0
        Me.LayoutControlItem10.TextVisible = False
        '
        'txtSucursales
        '
        Me.txtSucursales.EditValue = "1"
        Me.txtSucursales.Location = New System.Drawing.Point(143, 230)
        Me.txtSucursales.Name = "txtSucursales"
        Me.txtSucursales.Properties.ReadOnly = True
        Me.txtSucursales.Size = New System.Drawing.Size(69, 20)
        Me.txtSucursales.StyleController = Me.LayoutControl1
        Me.txtSucursales.TabIndex = 14
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.txtSucursales
        Me.LayoutControlItem11.CustomizationFormText = "Sucursales"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(192, 24)
        Me.LayoutControlItem11.Text = "Sucursales"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(115, 13)
        '
        'txtTerminales
        '
        Me.txtTerminales.EditValue = "2"
        Me.txtTerminales.Location = New System.Drawing.Point(262, 230)
        Me.txtTerminales.Name = "txtTerminales"
        Me.txtTerminales.Properties.ReadOnly = True
        Me.txtTerminales.Size = New System.Drawing.Size(61, 20)
        Me.txtTerminales.StyleController = Me.LayoutControl1
        Me.txtTerminales.TabIndex = 15
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.txtTerminales
        Me.LayoutControlItem12.CustomizationFormText = "Usuarios"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(192, 24)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(111, 24)
        Me.LayoutControlItem12.Text = "Usuarios"
        Me.LayoutControlItem12.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(41, 13)
        Me.LayoutControlItem12.TextToControlDistance = 5
        '
        'picActivado
        '
        Me.picActivado.EditValue = CType(resources.GetObject("picActivado.EditValue"), Object)
        Me.picActivado.Location = New System.Drawing.Point(143, 254)
        Me.picActivado.Name = "picActivado"
        Me.picActivado.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.picActivado.Properties.Appearance.Options.UseBackColor = True
        Me.picActivado.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.picActivado.Size = New System.Drawing.Size(34, 36)
        Me.picActivado.StyleController = Me.LayoutControl1
        Me.picActivado.TabIndex = 16
        '
        'lcActivado
        '
        Me.lcActivado.Control = Me.picActivado
        Me.lcActivado.CustomizationFormText = "Activado"
        Me.lcActivado.Location = New System.Drawing.Point(0, 48)
        Me.lcActivado.MaxSize = New System.Drawing.Size(157, 40)
        Me.lcActivado.MinSize = New System.Drawing.Size(157, 40)
        Me.lcActivado.Name = "lcActivado"
        Me.lcActivado.Size = New System.Drawing.Size(157, 40)
        Me.lcActivado.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcActivado.Text = "Activado"
        Me.lcActivado.TextSize = New System.Drawing.Size(115, 13)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(318, 48)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(178, 40)
        Me.EmptySpaceItem3.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem3.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.picActivado
        Me.LayoutControlItem14.CustomizationFormText = "Activado"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem14.MaxSize = New System.Drawing.Size(107, 24)
        Me.LayoutControlItem14.MinSize = New System.Drawing.Size(107, 24)
        Me.LayoutControlItem14.Name = "LayoutControlItem13"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(107, 24)
        Me.LayoutControlItem14.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem14.Text = "Activado"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(79, 13)
        Me.LayoutControlItem14.TextToControlDistance = 5
        '
        'picNoActivado
        '
        Me.picNoActivado.EditValue = CType(resources.GetObject("picNoActivado.EditValue"), Object)
        Me.picNoActivado.Location = New System.Drawing.Point(300, 254)
        Me.picNoActivado.Name = "picNoActivado"
        Me.picNoActivado.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.picNoActivado.Properties.Appearance.Options.UseBackColor = True
        Me.picNoActivado.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.picNoActivado.Size = New System.Drawing.Size(38, 36)
        Me.picNoActivado.StyleController = Me.LayoutControl1
        Me.picNoActivado.TabIndex = 17
        '
        'lcPendienteActivacion
        '
        Me.lcPendienteActivacion.Control = Me.picNoActivado
        Me.lcPendienteActivacion.CustomizationFormText = "Pendiente de Activacion"
        Me.lcPendienteActivacion.Location = New System.Drawing.Point(157, 48)
        Me.lcPendienteActivacion.MaxSize = New System.Drawing.Size(161, 40)
        Me.lcPendienteActivacion.MinSize = New System.Drawing.Size(161, 40)
        Me.lcPendienteActivacion.Name = "lcPendienteActivacion"
        Me.lcPendienteActivacion.Size = New System.Drawing.Size(161, 40)
        Me.lcPendienteActivacion.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lcPendienteActivacion.Text = "Pendiente de Activacion"
        Me.lcPendienteActivacion.TextSize = New System.Drawing.Size(115, 13)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 294)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(520, 36)
        Me.EmptySpaceItem4.Text = "EmptySpaceItem4"
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'HyperLinkEdit1
        '
        Me.HyperLinkEdit1.EditValue = "http://www.sistemas.example"
        Me.HyperLinkEdit1.Location = New System.Drawing.Point(12, 342)
        Me.HyperLinkEdit1.Name = "HyperLinkEdit1"
        Me.HyperLinkEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.HyperLinkEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.HyperLinkEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HyperLinkEdit1.Size = New System.Drawing.Size(205, 18)
        Me.HyperLinkEdit1.StyleController = Me.LayoutControl1
        Me.HyperLinkEdit1.TabIndex = 15
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.HyperLinkEdit1
        Me.LayoutControlItem16.CustomizationFormText = "LayoutControlItem16"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 330)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(209, 26)
        Me.LayoutControlItem16.Text = "LayoutControlItem16"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextToControlDistance = 0
        Me.LayoutControlItem16.TextVisible = False
        '
        'frmLicencia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(540, 376)
        Me.Controls.Add(Me.LayoutControl1)
        Me.Name = "frmLicencia"
        Me.Text = "frmLicencia"
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmpresa.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRUC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDireccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTelefono.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWeb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDias.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSucursales.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTerminales.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picActivado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcActivado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNoActivado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lcPendienteActivacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HyperLinkEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents txtEmpresa As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtRUC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtTelefono As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDireccion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtWeb As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtFechaHasta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFechaDesde As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtDias As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtTerminales As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSucursales As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents picNoActivado As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents picActivado As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lcActivado As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents lcPendienteActivacion As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents HyperLinkEdit1 As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
End Class
