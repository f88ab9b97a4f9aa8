<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSucursalDeposito
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSucursalDeposito))
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.dgvSucursalControl = New DevExpress.XtraGrid.GridControl()
        Me.dgvSucursal = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnBotones = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.chkEstado = New DevExpress.XtraEditors.ToggleSwitch()
        Me.txtSucursalReferencia = New DevExpress.XtraEditors.TextEdit()
        Me.txtSucursalTelefono = New DevExpress.XtraEditors.TextEdit()
        Me.txtSucursalDireccion = New DevExpress.XtraEditors.TextEdit()
        Me.txtSucursalCodigo = New DevExpress.XtraEditors.TextEdit()
        Me.txtSucursalID = New DevExpress.XtraEditors.TextEdit()
        Me.txtSucursalDescripcion = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnDepositoActualizarSucursal = New DevExpress.XtraEditors.SimpleButton()
        Me.txtDepositoDescripcion = New DevExpress.XtraEditors.TextEdit()
        Me.btnDepositoBotones = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.dgvDepositoControl = New DevExpress.XtraGrid.GridControl()
        Me.dgvDeposito = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.chkDepositoEstado = New DevExpress.XtraEditors.ToggleSwitch()
        Me.cbxDepositoSucursal = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtDepositoID = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.dgvSucursalControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSucursal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSucursalReferencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSucursalTelefono.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSucursalDireccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSucursalCodigo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSucursalID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSucursalDescripcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.txtDepositoDescripcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDepositoControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDeposito, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDepositoEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxDepositoSucursal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDepositoID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(473, 482)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.LayoutControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(467, 454)
        Me.XtraTabPage1.Text = "Sucursales"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.dgvSucursalControl)
        Me.LayoutControl1.Controls.Add(Me.btnBotones)
        Me.LayoutControl1.Controls.Add(Me.chkEstado)
        Me.LayoutControl1.Controls.Add(Me.txtSucursalReferencia)
        Me.LayoutControl1.Controls.Add(Me.txtSucursalTelefono)
        Me.LayoutControl1.Controls.Add(Me.txtSucursalDireccion)
        Me.LayoutControl1.Controls.Add(Me.txtSucursalCodigo)
        Me.LayoutControl1.Controls.Add(Me.txtSucursalID)
        Me.LayoutControl1.Controls.Add(Me.txtSucursalDescripcion)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(467, 454)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'dgvSucursalControl
        '
        Me.dgvSucursalControl.Location = New System.Drawing.Point(12, 112)
        Me.dgvSucursalControl.MainView = Me.dgvSucursal
        Me.dgvSucursalControl.Name = "dgvSucursalControl"
        Me.dgvSucursalControl.Size = New System.Drawing.Size(443, 264)
        Me.dgvSucursalControl.TabIndex = 13
        Me.dgvSucursalControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvSucursal})
        '
        'dgvSucursal
        '
        Me.dgvSucursal.GridControl = Me.dgvSucursalControl
        Me.dgvSucursal.Name = "dgvSucursal"
        Me.dgvSucursal.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvSucursal.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvSucursal.OptionsBehavior.Editable = False
        Me.dgvSucursal.OptionsView.ShowGroupPanel = False
        '
        'btnBotones
        '
        Me.btnBotones.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Nuevo", CType(resources.GetObject("btnBotones.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.MiddleCenter, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 2, True, Nothing, True, False, True, Nothing, Nothing, -1, True, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Editar", CType(resources.GetObject("btnBotones.Buttons1"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.MiddleCenter, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 1, True, Nothing, True, False, True, Nothing, Nothing, -1, True, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Guardar", CType(resources.GetObject("btnBotones.Buttons2"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.MiddleCenter, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 0, True, Nothing, True, False, True, Nothing, Nothing, -1, True, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Cancelar", CType(resources.GetObject("btnBotones.Buttons3"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.MiddleCenter, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 3, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Eliminar", CType(resources.GetObject("btnBotones.Buttons4"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.MiddleCenter, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 4, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Imprimir", Nothing, -1, DevExpress.XtraBars.Docking2010.ImageLocation.MiddleCenter, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, -1, True, Nothing, True, False, False, Nothing, Nothing, -1, False, False)})
        Me.btnBotones.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBotones.Location = New System.Drawing.Point(12, 380)
        Me.btnBotones.Name = "btnBotones"
        Me.btnBotones.Size = New System.Drawing.Size(443, 62)
        Me.btnBotones.TabIndex = 12
        Me.btnBotones.Text = "WindowsUIButtonPanel1"
        '
        'chkEstado
        '
        Me.chkEstado.EditValue = True
        Me.chkEstado.Location = New System.Drawing.Point(285, 84)
        Me.chkEstado.Name = "chkEstado"
        Me.chkEstado.Properties.OffText = "Desactivado"
        Me.chkEstado.Properties.OnText = "Activado"
        Me.chkEstado.Size = New System.Drawing.Size(170, 24)
        Me.chkEstado.StyleController = Me.LayoutControl1
        Me.chkEstado.TabIndex = 10
        '
        'txtSucursalReferencia
        '
        Me.txtSucursalReferencia.Location = New System.Drawing.Point(73, 84)
        Me.txtSucursalReferencia.Name = "txtSucursalReferencia"
        Me.txtSucursalReferencia.Size = New System.Drawing.Size(147, 20)
        Me.txtSucursalReferencia.StyleController = Me.LayoutControl1
        Me.txtSucursalReferencia.TabIndex = 9
        '
        'txtSucursalTelefono
        '
        Me.txtSucursalTelefono.Location = New System.Drawing.Point(285, 60)
        Me.txtSucursalTelefono.Name = "txtSucursalTelefono"
        Me.txtSucursalTelefono.Size = New System.Drawing.Size(170, 20)
        Me.txtSucursalTelefono.StyleController = Me.LayoutControl1
        Me.txtSucursalTelefono.TabIndex = 8
        '
        'txtSucursalDireccion
        '
        Me.txtSucursalDireccion.Location = New System.Drawing.Point(73, 60)
        Me.txtSucursalDireccion.Name = "txtSucursalDireccion"
        Me.txtSucursalDireccion.Size = New System.Drawing.Size(147, 20)
        Me.txtSucursalDireccion.StyleController = Me.LayoutControl1
        Me.txtSucursalDireccion.TabIndex = 7
        '
        'txtSucursalCodigo
        '
        Me.txtSucursalCodigo.Location = New System.Drawing.Point(189, 12)
        Me.txtSucursalCodigo.Name = "txtSucursalCodigo"
        Me.txtSucursalCodigo.Size = New System.Drawing.Size(266, 20)
        Me.txtSucursalCodigo.StyleController = Me.LayoutControl1
        Me.txtSucursalCodigo.TabIndex = 6
        '
        'txtSucursalID
        '
        Me.txtSucursalID.Location = New System.Drawing.Point(73, 12)
        Me.txtSucursalID.Name = "txtSucursalID"
        Me.txtSucursalID.Properties.ReadOnly = True
        Me.txtSucursalID.Size = New System.Drawing.Size(51, 20)
        Me.txtSucursalID.StyleController = Me.LayoutControl1
        Me.txtSucursalID.TabIndex = 5
        '
        'txtSucursalDescripcion
        '
        Me.txtSucursalDescripcion.Location = New System.Drawing.Point(73, 36)
        Me.txtSucursalDescripcion.Name = "txtSucursalDescripcion"
        Me.txtSucursalDescripcion.Size = New System.Drawing.Size(382, 20)
        Me.txtSucursalDescripcion.StyleController = Me.LayoutControl1
        Me.txtSucursalDescripcion.TabIndex = 4
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem1, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem9, Me.LayoutControlItem8})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(467, 454)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.txtSucursalID
        Me.LayoutControlItem2.CustomizationFormText = "ID:"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(116, 24)
        Me.LayoutControlItem2.Text = "ID:"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(58, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.txtSucursalDescripcion
        Me.LayoutControlItem1.CustomizationFormText = "Descripcion:"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(447, 24)
        Me.LayoutControlItem1.Text = "Descripcion:"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(58, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.txtSucursalCodigo
        Me.LayoutControlItem3.CustomizationFormText = "Codigo:"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(116, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(331, 24)
        Me.LayoutControlItem3.Text = "Codigo:"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(58, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.txtSucursalDireccion
        Me.LayoutControlItem4.CustomizationFormText = "Direccion:"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(212, 24)
        Me.LayoutControlItem4.Text = "Direccion:"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(58, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.txtSucursalTelefono
        Me.LayoutControlItem5.CustomizationFormText = "Telefono:"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(212, 48)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(235, 24)
        Me.LayoutControlItem5.Text = "Telefono:"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(58, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.txtSucursalReferencia
        Me.LayoutControlItem6.CustomizationFormText = "Referencia:"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(212, 28)
        Me.LayoutControlItem6.Text = "Referencia:"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(58, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.chkEstado
        Me.LayoutControlItem7.CustomizationFormText = "Estado:"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(212, 72)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(235, 28)
        Me.LayoutControlItem7.Text = "Estado:"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(58, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.btnBotones
        Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 368)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(447, 66)
        Me.LayoutControlItem9.Text = "LayoutControlItem9"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextToControlDistance = 0
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.dgvSucursalControl
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem8"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 100)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(447, 268)
        Me.LayoutControlItem8.Text = "LayoutControlItem8"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextToControlDistance = 0
        Me.LayoutControlItem8.TextVisible = False
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.LayoutControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(467, 454)
        Me.XtraTabPage2.Text = "Depositos"
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.btnDepositoActualizarSucursal)
        Me.LayoutControl2.Controls.Add(Me.txtDepositoDescripcion)
        Me.LayoutControl2.Controls.Add(Me.btnDepositoBotones)
        Me.LayoutControl2.Controls.Add(Me.dgvDepositoControl)
        Me.LayoutControl2.Controls.Add(Me.chkDepositoEstado)
        Me.LayoutControl2.Controls.Add(Me.cbxDepositoSucursal)
        Me.LayoutControl2.Controls.Add(Me.txtDepositoID)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(799, 275, 250, 350)
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(467, 454)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'btnDepositoActualizarSucursal
        '
        Me.btnDepositoActualizarSucursal.Location = New System.Drawing.Point(432, 12)
        Me.btnDepositoActualizarSucursal.Name = "btnDepositoActualizarSucursal"
        Me.btnDepositoActualizarSucursal.Size = New System.Drawing.Size(23, 22)
        Me.btnDepositoActualizarSucursal.StyleController = Me.LayoutControl2
        Me.btnDepositoActualizarSucursal.TabIndex = 6
        Me.btnDepositoActualizarSucursal.Text = "..."
        Me.btnDepositoActualizarSucursal.ToolTip = "Volver a cargar"
        '
        'txtDepositoDescripcion
        '
        Me.txtDepositoDescripcion.Location = New System.Drawing.Point(73, 38)
        Me.txtDepositoDescripcion.Name = "txtDepositoDescripcion"
        Me.txtDepositoDescripcion.Size = New System.Drawing.Size(382, 20)
        Me.txtDepositoDescripcion.StyleController = Me.LayoutControl2
        Me.txtDepositoDescripcion.TabIndex = 2
        '
        'btnDepositoBotones
        '
        Me.btnDepositoBotones.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Nuevo", CType(resources.GetObject("btnDepositoBotones.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.MiddleCenter, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 2, True, Nothing, True, False, True, Nothing, Nothing, -1, True, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Editar", CType(resources.GetObject("btnDepositoBotones.Buttons1"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.MiddleCenter, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 1, True, Nothing, True, False, True, Nothing, Nothing, -1, True, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Guardar", CType(resources.GetObject("btnDepositoBotones.Buttons2"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.MiddleCenter, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 0, True, Nothing, True, False, True, Nothing, Nothing, -1, True, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Cancelar", CType(resources.GetObject("btnDepositoBotones.Buttons3"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.MiddleCenter, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 3, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Eliminar", CType(resources.GetObject("btnDepositoBotones.Buttons4"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.MiddleCenter, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 4, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Imprimir", Nothing, -1, DevExpress.XtraBars.Docking2010.ImageLocation.MiddleCenter, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, -1, True, Nothing, True, False, False, Nothing, Nothing, -1, False, False)})
        Me.btnDepositoBotones.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDepositoBotones.Location = New System.Drawing.Point(12, 379)
        Me.btnDepositoBotones.Name = "btnDepositoBotones"
        Me.btnDepositoBotones.Size = New System.Drawing.Size(443, 63)
        Me.btnDepositoBotones.TabIndex = 5
        Me.btnDepositoBotones.Text = "WindowsUIButtonPanel1"
        '
        'dgvDepositoControl
        '
        Me.dgvDepositoControl.Location = New System.Drawing.Point(12, 90)
        Me.dgvDepositoControl.MainView = Me.dgvDeposito
        Me.dgvDepositoControl.Name = "dgvDepositoControl"
        Me.dgvDepositoControl.Size = New System.Drawing.Size(443, 285)
        Me.dgvDepositoControl.TabIndex = 4
        Me.dgvDepositoControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvDeposito})
        '
        'dgvDeposito
        '
        Me.dgvDeposito.GridControl = Me.dgvDepositoControl
        Me.dgvDeposito.Name = "dgvDeposito"
        '
        'chkDepositoEstado
        '
        Me.chkDepositoEstado.EditValue = True
        Me.chkDepositoEstado.Location = New System.Drawing.Point(73, 62)
        Me.chkDepositoEstado.Name = "chkDepositoEstado"
        Me.chkDepositoEstado.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkDepositoEstado.Properties.OffText = "Desactivado"
        Me.chkDepositoEstado.Properties.OnText = "Activado"
        Me.chkDepositoEstado.Size = New System.Drawing.Size(382, 24)
        Me.chkDepositoEstado.StyleController = Me.LayoutControl2
        Me.chkDepositoEstado.TabIndex = 3
        '
        'cbxDepositoSucursal
        '
        Me.cbxDepositoSucursal.Location = New System.Drawing.Point(189, 12)
        Me.cbxDepositoSucursal.Name = "cbxDepositoSucursal"
        Me.cbxDepositoSucursal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.[Delete])})
        Me.cbxDepositoSucursal.Size = New System.Drawing.Size(239, 20)
        Me.cbxDepositoSucursal.StyleController = Me.LayoutControl2
        Me.cbxDepositoSucursal.TabIndex = 1
        '
        'txtDepositoID
        '
        Me.txtDepositoID.Location = New System.Drawing.Point(73, 12)
        Me.txtDepositoID.Name = "txtDepositoID"
        Me.txtDepositoID.Size = New System.Drawing.Size(51, 20)
        Me.txtDepositoID.StyleController = Me.LayoutControl2
        Me.txtDepositoID.TabIndex = 0
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "LayoutControlGroup2"
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem10, Me.LayoutControlItem13, Me.LayoutControlItem14, Me.LayoutControlItem15, Me.LayoutControlItem11, Me.LayoutControlItem12, Me.LayoutControlItem16})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(467, 454)
        Me.LayoutControlGroup2.Text = "LayoutControlGroup2"
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.txtDepositoID
        Me.LayoutControlItem10.CustomizationFormText = "ID:"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(116, 26)
        Me.LayoutControlItem10.Text = "ID:"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(58, 13)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.chkDepositoEstado
        Me.LayoutControlItem13.CustomizationFormText = "Estado:"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 50)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(447, 28)
        Me.LayoutControlItem13.Text = "Estado:"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(58, 13)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.dgvDepositoControl
        Me.LayoutControlItem14.CustomizationFormText = "LayoutControlItem14"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 78)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(447, 289)
        Me.LayoutControlItem14.Text = "LayoutControlItem14"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextToControlDistance = 0
        Me.LayoutControlItem14.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.btnDepositoBotones
        Me.LayoutControlItem15.CustomizationFormText = "LayoutControlItem15"
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 367)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(447, 67)
        Me.LayoutControlItem15.Text = "LayoutControlItem15"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextToControlDistance = 0
        Me.LayoutControlItem15.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.cbxDepositoSucursal
        Me.LayoutControlItem11.CustomizationFormText = "Sucursal:"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(116, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(304, 26)
        Me.LayoutControlItem11.Text = "Sucursal:"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(58, 13)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.txtDepositoDescripcion
        Me.LayoutControlItem12.CustomizationFormText = "Descripcion:"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(447, 24)
        Me.LayoutControlItem12.Text = "Descripcion:"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(58, 13)
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.btnDepositoActualizarSucursal
        Me.LayoutControlItem16.CustomizationFormText = "LayoutControlItem16"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(420, 0)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(27, 26)
        Me.LayoutControlItem16.Text = "LayoutControlItem16"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextToControlDistance = 0
        Me.LayoutControlItem16.TextVisible = False
        '
        'TextEdit2
        '
        Me.TextEdit2.Location = New System.Drawing.Point(73, 12)
        Me.TextEdit2.Name = "TextEdit2"
        Me.TextEdit2.Size = New System.Drawing.Size(112, 20)
        Me.TextEdit2.StyleController = Me.LayoutControl1
        Me.TextEdit2.TabIndex = 5
        '
        'frmSucursalDeposito
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(473, 482)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Name = "frmSucursalDeposito"
        Me.Text = "frmSucursalDeposito"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.dgvSucursalControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSucursal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSucursalReferencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSucursalTelefono.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSucursalDireccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSucursalCodigo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSucursalID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSucursalDescripcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.txtDepositoDescripcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDepositoControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDeposito, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDepositoEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxDepositoSucursal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDepositoID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents txtSucursalDescripcion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtSucursalCodigo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSucursalID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtSucursalTelefono As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSucursalDireccion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkEstado As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents txtSucursalReferencia As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnBotones As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents dgvSucursalControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvSucursal As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents txtDepositoID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem10 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cbxDepositoSucursal As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LayoutControlItem11 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents chkDepositoEstado As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents dgvDepositoControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvDeposito As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnDepositoBotones As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtDepositoDescripcion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem12 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnDepositoActualizarSucursal As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
End Class
