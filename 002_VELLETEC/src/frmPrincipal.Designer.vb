<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrincipal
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrincipal))
        Me.btnCerrarSesion = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCambiarContraseña = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.PictureEdit2 = New DevExpress.XtraEditors.PictureEdit()
        Me.lblFecha = New DevExpress.XtraEditors.LabelControl()
        Me.lblHora = New DevExpress.XtraEditors.LabelControl()
        Me.lblSegundo = New DevExpress.XtraEditors.LabelControl()
        Me.lblMinutos = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit3 = New DevExpress.XtraEditors.PictureEdit()
        Me.lblSucursal = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.lblDeposito = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit4 = New DevExpress.XtraEditors.PictureEdit()
        Me.lblTerminal = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit5 = New DevExpress.XtraEditors.PictureEdit()
        Me.lblServidor = New DevExpress.XtraEditors.LabelControl()
        Me.btnReporte = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdministracion = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCaja = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnConfiguracion = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPedido = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNotificaciones = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCerrarSesion
        '
        Me.btnCerrarSesion.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnCerrarSesion.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCerrarSesion.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCerrarSesion.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnCerrarSesion.Appearance.Options.UseBackColor = True
        Me.btnCerrarSesion.Appearance.Options.UseFont = True
        Me.btnCerrarSesion.Appearance.Options.UseForeColor = True
        Me.btnCerrarSesion.Image = CType(resources.GetObject("btnCerrarSesion.Image"), System.Drawing.Image)
        Me.btnCerrarSesion.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnCerrarSesion.Location = New System.Drawing.Point(422, 3)
        Me.btnCerrarSesion.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCerrarSesion.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCerrarSesion.Margin = New System.Windows.Forms.Padding(20, 3, 3, 3)
        Me.btnCerrarSesion.Name = "btnCerrarSesion"
        Me.btnCerrarSesion.Size = New System.Drawing.Size(136, 56)
        Me.btnCerrarSesion.TabIndex = 2
        Me.btnCerrarSesion.Text = "CERRAR SESION"
        '
        'btnCambiarContraseña
        '
        Me.btnCambiarContraseña.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnCambiarContraseña.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnCambiarContraseña.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCambiarContraseña.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnCambiarContraseña.Appearance.Options.UseBackColor = True
        Me.btnCambiarContraseña.Appearance.Options.UseFont = True
        Me.btnCambiarContraseña.Appearance.Options.UseForeColor = True
        Me.btnCambiarContraseña.Image = CType(resources.GetObject("btnCambiarContraseña.Image"), System.Drawing.Image)
        Me.btnCambiarContraseña.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnCambiarContraseña.Location = New System.Drawing.Point(346, 3)
        Me.btnCambiarContraseña.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCambiarContraseña.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCambiarContraseña.Name = "btnCambiarContraseña"
        Me.btnCambiarContraseña.Size = New System.Drawing.Size(53, 55)
        Me.btnCambiarContraseña.TabIndex = 0
        Me.btnCambiarContraseña.ToolTip = "Cambiar contraseña de Usuario"
        '
        'btnSalir
        '
        Me.btnSalir.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnSalir.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalir.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnSalir.Appearance.Options.UseBackColor = True
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Appearance.Options.UseForeColor = True
        Me.btnSalir.Image = CType(resources.GetObject("btnSalir.Image"), System.Drawing.Image)
        Me.btnSalir.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnSalir.Location = New System.Drawing.Point(723, 3)
        Me.btnSalir.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSalir.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(94, 56)
        Me.btnSalir.TabIndex = 4
        Me.btnSalir.Text = "SALIR"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureEdit2)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblFecha)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblHora)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblSegundo)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblMinutos)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureEdit3)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblSucursal)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureEdit1)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblDeposito)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureEdit4)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblTerminal)
        Me.FlowLayoutPanel1.Controls.Add(Me.PictureEdit5)
        Me.FlowLayoutPanel1.Controls.Add(Me.lblServidor)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(820, 21)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'PictureEdit2
        '
        Me.PictureEdit2.EditValue = CType(resources.GetObject("PictureEdit2.EditValue"), Object)
        Me.PictureEdit2.Location = New System.Drawing.Point(3, 3)
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit2.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit2.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit2.Size = New System.Drawing.Size(27, 16)
        Me.PictureEdit2.TabIndex = 0
        '
        'lblFecha
        '
        Me.lblFecha.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFecha.Appearance.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblFecha.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblFecha.Location = New System.Drawing.Point(36, 3)
        Me.lblFecha.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.lblFecha.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New System.Drawing.Size(74, 16)
        Me.lblFecha.TabIndex = 1
        Me.lblFecha.Text = "01-ENE-2016"
        '
        'lblHora
        '
        Me.lblHora.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHora.Appearance.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblHora.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblHora.Location = New System.Drawing.Point(129, 3)
        Me.lblHora.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.lblHora.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblHora.Margin = New System.Windows.Forms.Padding(16, 3, 3, 3)
        Me.lblHora.Name = "lblHora"
        Me.lblHora.Size = New System.Drawing.Size(14, 16)
        Me.lblHora.TabIndex = 2
        Me.lblHora.Text = "00"
        '
        'lblSegundo
        '
        Me.lblSegundo.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSegundo.Appearance.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblSegundo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblSegundo.Location = New System.Drawing.Point(146, 2)
        Me.lblSegundo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.lblSegundo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblSegundo.Margin = New System.Windows.Forms.Padding(0, 2, 0, 3)
        Me.lblSegundo.Name = "lblSegundo"
        Me.lblSegundo.Size = New System.Drawing.Size(5, 16)
        Me.lblSegundo.TabIndex = 3
        Me.lblSegundo.Text = ":"
        '
        'lblMinutos
        '
        Me.lblMinutos.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMinutos.Appearance.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblMinutos.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblMinutos.Location = New System.Drawing.Point(154, 3)
        Me.lblMinutos.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.lblMinutos.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblMinutos.Name = "lblMinutos"
        Me.lblMinutos.Size = New System.Drawing.Size(14, 16)
        Me.lblMinutos.TabIndex = 4
        Me.lblMinutos.Text = "00"
        '
        'PictureEdit3
        '
        Me.PictureEdit3.EditValue = CType(resources.GetObject("PictureEdit3.EditValue"), Object)
        Me.PictureEdit3.Location = New System.Drawing.Point(187, 3)
        Me.PictureEdit3.Margin = New System.Windows.Forms.Padding(16, 3, 3, 3)
        Me.PictureEdit3.Name = "PictureEdit3"
        Me.PictureEdit3.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit3.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit3.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit3.Size = New System.Drawing.Size(25, 16)
        Me.PictureEdit3.TabIndex = 5
        '
        'lblSucursal
        '
        Me.lblSucursal.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSucursal.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblSucursal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblSucursal.Location = New System.Drawing.Point(218, 3)
        Me.lblSucursal.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.lblSucursal.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblSucursal.Name = "lblSucursal"
        Me.lblSucursal.Size = New System.Drawing.Size(49, 16)
        Me.lblSucursal.TabIndex = 6
        Me.lblSucursal.Text = "Sucursal"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = CType(resources.GetObject("PictureEdit1.EditValue"), Object)
        Me.PictureEdit1.Location = New System.Drawing.Point(273, 3)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Size = New System.Drawing.Size(19, 16)
        Me.PictureEdit1.TabIndex = 7
        '
        'lblDeposito
        '
        Me.lblDeposito.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeposito.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblDeposito.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblDeposito.Location = New System.Drawing.Point(298, 3)
        Me.lblDeposito.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.lblDeposito.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblDeposito.Name = "lblDeposito"
        Me.lblDeposito.Size = New System.Drawing.Size(49, 16)
        Me.lblDeposito.TabIndex = 8
        Me.lblDeposito.Text = "Deposito"
        '
        'PictureEdit4
        '
        Me.PictureEdit4.EditValue = CType(resources.GetObject("PictureEdit4.EditValue"), Object)
        Me.PictureEdit4.Location = New System.Drawing.Point(353, 3)
        Me.PictureEdit4.Name = "PictureEdit4"
        Me.PictureEdit4.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit4.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit4.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit4.Size = New System.Drawing.Size(25, 16)
        Me.PictureEdit4.TabIndex = 9
        '
        'lblTerminal
        '
        Me.lblTerminal.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTerminal.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblTerminal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblTerminal.Location = New System.Drawing.Point(384, 3)
        Me.lblTerminal.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.lblTerminal.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblTerminal.Name = "lblTerminal"
        Me.lblTerminal.Size = New System.Drawing.Size(51, 16)
        Me.lblTerminal.TabIndex = 10
        Me.lblTerminal.Text = "Terminal"
        '
        'PictureEdit5
        '
        Me.PictureEdit5.EditValue = CType(resources.GetObject("PictureEdit5.EditValue"), Object)
        Me.PictureEdit5.Location = New System.Drawing.Point(441, 3)
        Me.PictureEdit5.Name = "PictureEdit5"
        Me.PictureEdit5.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit5.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit5.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit5.Size = New System.Drawing.Size(32, 16)
        Me.PictureEdit5.TabIndex = 11
        '
        'lblServidor
        '
        Me.lblServidor.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblServidor.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblServidor.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblServidor.Location = New System.Drawing.Point(479, 3)
        Me.lblServidor.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.lblServidor.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lblServidor.Name = "lblServidor"
        Me.lblServidor.Size = New System.Drawing.Size(48, 16)
        Me.lblServidor.TabIndex = 12
        Me.lblServidor.Text = "Servidor"
        '
        'btnReporte
        '
        Me.btnReporte.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnReporte.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnReporte.Appearance.Options.UseBackColor = True
        Me.btnReporte.Appearance.Options.UseFont = True
        Me.btnReporte.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnReporte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnReporte.Image = CType(resources.GetObject("btnReporte.Image"), System.Drawing.Image)
        Me.btnReporte.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnReporte.Location = New System.Drawing.Point(370, 0)
        Me.btnReporte.Margin = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.btnReporte.Name = "btnReporte"
        Me.btnReporte.Size = New System.Drawing.Size(170, 139)
        Me.btnReporte.TabIndex = 3
        Me.btnReporte.Text = "Reportes"
        '
        'btnAdministracion
        '
        Me.btnAdministracion.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnAdministracion.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnAdministracion.Appearance.Options.UseBackColor = True
        Me.btnAdministracion.Appearance.Options.UseFont = True
        Me.btnAdministracion.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnAdministracion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAdministracion.Image = CType(resources.GetObject("btnAdministracion.Image"), System.Drawing.Image)
        Me.btnAdministracion.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnAdministracion.Location = New System.Drawing.Point(190, 0)
        Me.btnAdministracion.Margin = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.btnAdministracion.Name = "btnAdministracion"
        Me.btnAdministracion.Size = New System.Drawing.Size(160, 139)
        Me.btnAdministracion.TabIndex = 1
        Me.btnAdministracion.Text = "Administración"
        '
        'btnCaja
        '
        Me.btnCaja.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnCaja.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnCaja.Appearance.Options.UseBackColor = True
        Me.btnCaja.Appearance.Options.UseFont = True
        Me.btnCaja.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCaja.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCaja.Image = CType(resources.GetObject("btnCaja.Image"), System.Drawing.Image)
        Me.btnCaja.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnCaja.Location = New System.Drawing.Point(0, 0)
        Me.btnCaja.Margin = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.btnCaja.Name = "btnCaja"
        Me.btnCaja.Size = New System.Drawing.Size(170, 139)
        Me.btnCaja.TabIndex = 0
        Me.btnCaja.Text = "Caja"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.FlowLayoutPanel2, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.FlowLayoutPanel1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(820, 318)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.FlowLayoutPanel2.Controls.Add(Me.btnSalir)
        Me.FlowLayoutPanel2.Controls.Add(Me.SimpleButton1)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnCerrarSesion)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnCambiarContraseña)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnPedido)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnNotificaciones)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 260)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(820, 58)
        Me.FlowLayoutPanel2.TabIndex = 1
        '
        'SimpleButton1
        '
        Me.SimpleButton1.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.SimpleButton1.Appearance.Options.UseBackColor = True
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Image = CType(resources.GetObject("SimpleButton1.Image"), System.Drawing.Image)
        Me.SimpleButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.SimpleButton1.Location = New System.Drawing.Point(581, 3)
        Me.SimpleButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.SimpleButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(20, 3, 3, 3)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(136, 56)
        Me.SimpleButton1.TabIndex = 3
        Me.SimpleButton1.Text = "MINIMIZAR"
        '
        'btnPedido
        '
        Me.btnPedido.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnPedido.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPedido.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPedido.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnPedido.Appearance.Options.UseBackColor = True
        Me.btnPedido.Appearance.Options.UseFont = True
        Me.btnPedido.Appearance.Options.UseForeColor = True
        Me.btnPedido.Image = CType(resources.GetObject("btnPedido.Image"), System.Drawing.Image)
        Me.btnPedido.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnPedido.Location = New System.Drawing.Point(204, 3)
        Me.btnPedido.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPedido.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnPedido.Margin = New System.Windows.Forms.Padding(20, 3, 3, 3)
        Me.btnPedido.Name = "btnPedido"
        Me.btnPedido.Size = New System.Drawing.Size(136, 56)
        Me.btnPedido.TabIndex = 5
        Me.btnPedido.Text = "PEDIDO"
        '
        'btnNotificaciones
        '
        Me.btnNotificaciones.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnNotificaciones.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnNotificaciones.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNotificaciones.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnNotificaciones.Appearance.Options.UseBackColor = True
        Me.btnNotificaciones.Appearance.Options.UseFont = True
        Me.btnNotificaciones.Appearance.Options.UseForeColor = True
        Me.btnNotificaciones.Image = CType(resources.GetObject("btnNotificaciones.Image"), System.Drawing.Image)
        Me.btnNotificaciones.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.btnNotificaciones.Location = New System.Drawing.Point(45, 3)
        Me.btnNotificaciones.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNotificaciones.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnNotificaciones.Margin = New System.Windows.Forms.Padding(20, 3, 3, 3)
        Me.btnNotificaciones.Name = "btnNotificaciones"
        Me.btnNotificaciones.Size = New System.Drawing.Size(136, 56)
        Me.btnNotificaciones.TabIndex = 6
        Me.btnNotificaciones.Text = "NOTIFICACIONES"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 4
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.btnCaja, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnAdministracion, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnReporte, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.btnConfiguracion, 3, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(50, 71)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(50)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(720, 139)
        Me.TableLayoutPanel3.TabIndex = 11
        '
        'btnConfiguracion
        '
        Me.btnConfiguracion.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnConfiguracion.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnConfiguracion.Appearance.Options.UseBackColor = True
        Me.btnConfiguracion.Appearance.Options.UseFont = True
        Me.btnConfiguracion.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnConfiguracion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnConfiguracion.Image = CType(resources.GetObject("btnConfiguracion.Image"), System.Drawing.Image)
        Me.btnConfiguracion.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnConfiguracion.Location = New System.Drawing.Point(550, 0)
        Me.btnConfiguracion.Margin = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.btnConfiguracion.Name = "btnConfiguracion"
        Me.btnConfiguracion.Size = New System.Drawing.Size(170, 139)
        Me.btnConfiguracion.TabIndex = 4
        Me.btnConfiguracion.Text = "Opciones"
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Appearance.Options.UseBackColor = True
        '
        'frmPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(822, 320)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmPrincipal"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.Text = "frmPrincipal"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        CType(Me.PictureEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCambiarContraseña As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btnCerrarSesion As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents PictureEdit2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblFecha As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblHora As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSegundo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMinutos As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit3 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblSucursal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblDeposito As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit4 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblTerminal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit5 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblServidor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnReporte As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAdministracion As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCaja As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnConfiguracion As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPedido As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNotificaciones As DevExpress.XtraEditors.SimpleButton
End Class
