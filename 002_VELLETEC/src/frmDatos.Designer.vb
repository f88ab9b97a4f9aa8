<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDatos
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
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement34 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement35 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDatos))
        Dim TileItemElement33 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement5 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement6 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement7 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement8 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement9 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement10 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement11 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement12 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement13 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement14 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement15 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement16 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement17 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement18 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement19 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement20 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement21 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement22 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement23 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement24 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement25 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement26 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement27 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement28 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement29 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement30 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement31 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement32 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement45 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement36 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement37 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement38 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement39 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement40 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement41 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement42 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Me.TileItem2 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem3 = New DevExpress.XtraEditors.TileItem()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TileControl1 = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup1 = New DevExpress.XtraEditors.TileGroup()
        Me.btnMascota = New DevExpress.XtraEditors.TileItem()
        Me.btnCliente = New DevExpress.XtraEditors.TileItem()
        Me.btnListaPrecio = New DevExpress.XtraEditors.TileItem()
        Me.btnTipoCliente = New DevExpress.XtraEditors.TileItem()
        Me.btnVendedor = New DevExpress.XtraEditors.TileItem()
        Me.TileItem10 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem11 = New DevExpress.XtraEditors.TileItem()
        Me.TileGroup2 = New DevExpress.XtraEditors.TileGroup()
        Me.btnProducto = New DevExpress.XtraEditors.TileItem()
        Me.btnClasificacion1 = New DevExpress.XtraEditors.TileItem()
        Me.btnClasificacion2 = New DevExpress.XtraEditors.TileItem()
        Me.btnClasificacion3 = New DevExpress.XtraEditors.TileItem()
        Me.btnExistenciaMinima = New DevExpress.XtraEditors.TileItem()
        Me.btnProductoListaPrecio = New DevExpress.XtraEditors.TileItem()
        Me.TileItem5 = New DevExpress.XtraEditors.TileItem()
        Me.btnComplemento = New DevExpress.XtraEditors.TileItem()
        Me.btnGuarnicion = New DevExpress.XtraEditors.TileItem()
        Me.TileItem14 = New DevExpress.XtraEditors.TileItem()
        Me.TileGroup3 = New DevExpress.XtraEditors.TileGroup()
        Me.btnSucursal = New DevExpress.XtraEditors.TileItem()
        Me.btnTerminal = New DevExpress.XtraEditors.TileItem()
        Me.btnPuntoExpedicion = New DevExpress.XtraEditors.TileItem()
        Me.btnDeposito = New DevExpress.XtraEditors.TileItem()
        Me.btnSalon = New DevExpress.XtraEditors.TileItem()
        Me.btnMesa = New DevExpress.XtraEditors.TileItem()
        Me.TileGroup5 = New DevExpress.XtraEditors.TileGroup()
        Me.btnProveedor = New DevExpress.XtraEditors.TileItem()
        Me.btnMovimientoStock = New DevExpress.XtraEditors.TileItem()
        Me.TileItem1 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem4 = New DevExpress.XtraEditors.TileItem()
        Me.btnNotaCreditoProveedor = New DevExpress.XtraEditors.TileItem()
        Me.btnPago = New DevExpress.XtraEditors.TileItem()
        Me.btnGasto = New DevExpress.XtraEditors.TileItem()
        Me.btnBanco = New DevExpress.XtraEditors.TileItem()
        Me.btnCuentaBancaria = New DevExpress.XtraEditors.TileItem()
        Me.TileGroup6 = New DevExpress.XtraEditors.TileGroup()
        Me.btnUsuario = New DevExpress.XtraEditors.TileItem()
        Me.btnAccesoPerfil = New DevExpress.XtraEditors.TileItem()
        Me.btnPerfil = New DevExpress.XtraEditors.TileItem()
        Me.TileGroup7 = New DevExpress.XtraEditors.TileGroup()
        Me.TileItem6 = New DevExpress.XtraEditors.TileItem()
        Me.btnDocumentos = New DevExpress.XtraEditors.TileItem()
        Me.btnDocumentosElectronicos = New DevExpress.XtraEditors.TileItem()
        Me.btnNotaCredito = New DevExpress.XtraEditors.TileItem()
        Me.btnTipoComprobante = New DevExpress.XtraEditors.TileItem()
        Me.TileGroup8 = New DevExpress.XtraEditors.TileGroup()
        Me.TileItem7 = New DevExpress.XtraEditors.TileItem()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TileItem2
        '
        Me.TileItem2.AppearanceItem.Normal.BackColor = System.Drawing.Color.Teal
        Me.TileItem2.AppearanceItem.Normal.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.TileItem2.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem2.AppearanceItem.Normal.Options.UseForeColor = True
        TileItemElement1.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement1.Text = "Clientes"
        TileItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem2.Elements.Add(TileItemElement1)
        Me.TileItem2.Id = 0
        Me.TileItem2.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem2.Name = "TileItem2"
        '
        'TileItem3
        '
        Me.TileItem3.AppearanceItem.Normal.BackColor = System.Drawing.Color.Teal
        Me.TileItem3.AppearanceItem.Normal.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.TileItem3.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem3.AppearanceItem.Normal.Options.UseForeColor = True
        TileItemElement35.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement35.Text = "Clientes"
        TileItemElement35.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem3.Elements.Add(TileItemElement35)
        Me.TileItem3.Id = 0
        Me.TileItem3.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem3.Name = "TileItem3"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSalir)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(463, 540)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(464, 56)
        Me.FlowLayoutPanel1.TabIndex = 3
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
        Me.btnSalir.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnSalir.Location = New System.Drawing.Point(364, 0)
        Me.btnSalir.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSalir.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSalir.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(100, 38)
        Me.btnSalir.TabIndex = 2
        Me.btnSalir.Text = "SALIR"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TileControl1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 1, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 426.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(927, 596)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'TileControl1
        '
        Me.TileControl1.AppearanceGroupText.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.TileControl1.AppearanceGroupText.Options.UseForeColor = True
        Me.TileControl1.AppearanceItem.Normal.BackColor = System.Drawing.Color.DimGray
        Me.TileControl1.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileControl1.AppearanceItem.Normal.ForeColor = System.Drawing.Color.White
        Me.TileControl1.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileControl1.AppearanceItem.Normal.Options.UseFont = True
        Me.TileControl1.AppearanceItem.Normal.Options.UseForeColor = True
        Me.TileControl1.AppearanceItem.Normal.Options.UseTextOptions = True
        Me.TileControl1.AppearanceItem.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TileControl1.AppearanceItem.Normal.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.TileControl1.AppearanceText.ForeColor = System.Drawing.Color.Silver
        Me.TileControl1.AppearanceText.Options.UseForeColor = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.TileControl1, 2)
        Me.TileControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileControl1.Groups.Add(Me.TileGroup1)
        Me.TileControl1.Groups.Add(Me.TileGroup2)
        Me.TileControl1.Groups.Add(Me.TileGroup3)
        Me.TileControl1.Groups.Add(Me.TileGroup5)
        Me.TileControl1.Groups.Add(Me.TileGroup6)
        Me.TileControl1.Groups.Add(Me.TileGroup7)
        Me.TileControl1.Groups.Add(Me.TileGroup8)
        Me.TileControl1.Location = New System.Drawing.Point(3, 60)
        Me.TileControl1.MaxId = 54
        Me.TileControl1.Name = "TileControl1"
        Me.TileControl1.Position = 1110
        Me.TileControl1.ShowGroupText = True
        Me.TileControl1.ShowText = True
        Me.TileControl1.Size = New System.Drawing.Size(921, 420)
        Me.TileControl1.TabIndex = 4
        Me.TileControl1.Text = "DATOS"
        Me.TileControl1.VerticalContentAlignment = DevExpress.Utils.VertAlignment.Center
        '
        'TileGroup1
        '
        Me.TileGroup1.Items.Add(Me.btnMascota)
        Me.TileGroup1.Items.Add(Me.btnCliente)
        Me.TileGroup1.Items.Add(Me.btnListaPrecio)
        Me.TileGroup1.Items.Add(Me.btnTipoCliente)
        Me.TileGroup1.Items.Add(Me.btnVendedor)
        Me.TileGroup1.Items.Add(Me.TileItem10)
        Me.TileGroup1.Items.Add(Me.TileItem11)
        Me.TileGroup1.Name = "TileGroup1"
        Me.TileGroup1.Text = "Cientes"
        '
        'btnMascota
        '
        Me.btnMascota.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnMascota.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnMascota.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnMascota.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement31.Text = "Mascotas"
        TileItemElement31.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnMascota.Elements.Add(TileItemElement31)
        Me.btnMascota.Id = 38
        Me.btnMascota.ItemSize = DevExpress.XtraEditors.TileItemSize.Large
        Me.btnMascota.Name = "btnMascota"
        Me.btnMascota.TextShowMode = DevExpress.XtraEditors.TileItemContentShowMode.Always
        '
        'btnCliente
        '
        Me.btnCliente.AppearanceItem.Normal.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnCliente.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.btnCliente.AppearanceItem.Normal.ForeColor = System.Drawing.Color.White
        Me.btnCliente.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnCliente.AppearanceItem.Normal.Options.UseFont = True
        Me.btnCliente.AppearanceItem.Normal.Options.UseForeColor = True
        TileItemElement22.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement22.Text = "Cliente"
        TileItemElement22.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnCliente.Elements.Add(TileItemElement22)
        Me.btnCliente.Id = 0
        Me.btnCliente.ItemSize = DevExpress.XtraEditors.TileItemSize.Large
        Me.btnCliente.Name = "btnCliente"
        Me.btnCliente.Tag = "<Null>"
        Me.btnCliente.TextShowMode = DevExpress.XtraEditors.TileItemContentShowMode.Always
        '
        'btnListaPrecio
        '
        Me.btnListaPrecio.AppearanceItem.Normal.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.btnListaPrecio.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Black
        Me.btnListaPrecio.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.btnListaPrecio.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnListaPrecio.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.btnListaPrecio.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement34.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement34.Text = "Lista de Precio"
        TileItemElement34.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnListaPrecio.Elements.Add(TileItemElement34)
        Me.btnListaPrecio.Id = 9
        Me.btnListaPrecio.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnListaPrecio.Name = "btnListaPrecio"
        '
        'btnTipoCliente
        '
        Me.btnTipoCliente.AppearanceItem.Normal.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnTipoCliente.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Black
        Me.btnTipoCliente.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.btnTipoCliente.AppearanceItem.Normal.ForeColor = System.Drawing.Color.White
        Me.btnTipoCliente.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnTipoCliente.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.btnTipoCliente.AppearanceItem.Normal.Options.UseFont = True
        Me.btnTipoCliente.AppearanceItem.Normal.Options.UseForeColor = True
        TileItemElement7.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement7.Text = "Tipo de Cliente"
        TileItemElement7.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnTipoCliente.Elements.Add(TileItemElement7)
        Me.btnTipoCliente.Id = 2
        Me.btnTipoCliente.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnTipoCliente.Name = "btnTipoCliente"
        '
        'btnVendedor
        '
        Me.btnVendedor.AppearanceItem.Normal.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVendedor.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Black
        Me.btnVendedor.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.btnVendedor.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnVendedor.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.btnVendedor.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement23.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement23.Text = "Vendedor"
        TileItemElement23.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnVendedor.Elements.Add(TileItemElement23)
        Me.btnVendedor.Id = 1
        Me.btnVendedor.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnVendedor.Name = "btnVendedor"
        '
        'TileItem10
        '
        Me.TileItem10.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TileItem10.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem10.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem10.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement24.Text = "Delivery"
        TileItemElement24.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem10.Elements.Add(TileItemElement24)
        Me.TileItem10.Id = 36
        Me.TileItem10.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.TileItem10.Name = "TileItem10"
        '
        'TileItem11
        '
        Me.TileItem11.AppearanceItem.Normal.BackColor = System.Drawing.Color.Teal
        Me.TileItem11.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement25.Text = "Personales"
        TileItemElement25.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem11.Elements.Add(TileItemElement25)
        Me.TileItem11.Id = 37
        Me.TileItem11.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.TileItem11.Name = "TileItem11"
        '
        'TileGroup2
        '
        Me.TileGroup2.Items.Add(Me.btnProducto)
        Me.TileGroup2.Items.Add(Me.btnClasificacion1)
        Me.TileGroup2.Items.Add(Me.btnClasificacion2)
        Me.TileGroup2.Items.Add(Me.btnClasificacion3)
        Me.TileGroup2.Items.Add(Me.btnExistenciaMinima)
        Me.TileGroup2.Items.Add(Me.btnProductoListaPrecio)
        Me.TileGroup2.Items.Add(Me.TileItem5)
        Me.TileGroup2.Items.Add(Me.btnComplemento)
        Me.TileGroup2.Items.Add(Me.btnGuarnicion)
        Me.TileGroup2.Items.Add(Me.TileItem14)
        Me.TileGroup2.Items.Add(Me.TileItem7)
        Me.TileGroup2.Name = "TileGroup2"
        Me.TileGroup2.Text = "Productos"
        '
        'btnProducto
        '
        Me.btnProducto.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnProducto.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Black
        Me.btnProducto.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.btnProducto.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnProducto.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.btnProducto.AppearanceItem.Normal.Options.UseFont = True
        Me.btnProducto.AppearanceItem.Normal.Options.UseTextOptions = True
        Me.btnProducto.AppearanceItem.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnProducto.AppearanceItem.Normal.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        TileItemElement45.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement45.Text = "Producto"
        TileItemElement45.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnProducto.Elements.Add(TileItemElement45)
        Me.btnProducto.Id = 3
        Me.btnProducto.ItemSize = DevExpress.XtraEditors.TileItemSize.Large
        Me.btnProducto.Name = "btnProducto"
        '
        'btnClasificacion1
        '
        Me.btnClasificacion1.AppearanceItem.Normal.BackColor = System.Drawing.Color.SeaGreen
        Me.btnClasificacion1.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Black
        Me.btnClasificacion1.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.btnClasificacion1.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnClasificacion1.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.btnClasificacion1.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement2.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement2.Text = "Clasif. 1"
        TileItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnClasificacion1.Elements.Add(TileItemElement2)
        Me.btnClasificacion1.Id = 4
        Me.btnClasificacion1.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnClasificacion1.Name = "btnClasificacion1"
        '
        'btnClasificacion2
        '
        Me.btnClasificacion2.AppearanceItem.Normal.BackColor = System.Drawing.Color.SeaGreen
        Me.btnClasificacion2.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Black
        Me.btnClasificacion2.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.btnClasificacion2.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnClasificacion2.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.btnClasificacion2.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement13.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement13.Text = "Clasif. 2"
        TileItemElement13.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnClasificacion2.Elements.Add(TileItemElement13)
        Me.btnClasificacion2.Id = 5
        Me.btnClasificacion2.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnClasificacion2.Name = "btnClasificacion2"
        '
        'btnClasificacion3
        '
        Me.btnClasificacion3.AppearanceItem.Normal.BackColor = System.Drawing.Color.SeaGreen
        Me.btnClasificacion3.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Black
        Me.btnClasificacion3.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.btnClasificacion3.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnClasificacion3.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.btnClasificacion3.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement3.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement3.Text = "Clasif. 3"
        TileItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnClasificacion3.Elements.Add(TileItemElement3)
        Me.btnClasificacion3.Id = 6
        Me.btnClasificacion3.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnClasificacion3.Name = "btnClasificacion3"
        '
        'btnExistenciaMinima
        '
        Me.btnExistenciaMinima.AppearanceItem.Normal.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.btnExistenciaMinima.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.btnExistenciaMinima.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnExistenciaMinima.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement11.Text = "Existencia Minima"
        TileItemElement11.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnExistenciaMinima.Elements.Add(TileItemElement11)
        Me.btnExistenciaMinima.Id = 21
        Me.btnExistenciaMinima.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnExistenciaMinima.Name = "btnExistenciaMinima"
        '
        'btnProductoListaPrecio
        '
        Me.btnProductoListaPrecio.AppearanceItem.Normal.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.btnProductoListaPrecio.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProductoListaPrecio.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnProductoListaPrecio.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement6.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement6.Text = "Precios"
        TileItemElement6.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnProductoListaPrecio.Elements.Add(TileItemElement6)
        Me.btnProductoListaPrecio.Id = 22
        Me.btnProductoListaPrecio.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnProductoListaPrecio.Name = "btnProductoListaPrecio"
        '
        'TileItem5
        '
        Me.TileItem5.AppearanceItem.Normal.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TileItem5.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem5.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem5.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement5.Text = "Controlar Existencia"
        TileItemElement5.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem5.Elements.Add(TileItemElement5)
        Me.TileItem5.Id = 24
        Me.TileItem5.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.TileItem5.Name = "TileItem5"
        '
        'btnComplemento
        '
        Me.btnComplemento.AppearanceItem.Normal.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.btnComplemento.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnComplemento.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnComplemento.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement4.Text = "Complementos"
        TileItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnComplemento.Elements.Add(TileItemElement4)
        Me.btnComplemento.Id = 41
        Me.btnComplemento.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnComplemento.Name = "btnComplemento"
        '
        'btnGuarnicion
        '
        Me.btnGuarnicion.AppearanceItem.Normal.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.btnGuarnicion.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGuarnicion.AppearanceItem.Normal.ForeColor = System.Drawing.Color.White
        Me.btnGuarnicion.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnGuarnicion.AppearanceItem.Normal.Options.UseFont = True
        Me.btnGuarnicion.AppearanceItem.Normal.Options.UseForeColor = True
        TileItemElement29.Text = "Guarnicion"
        TileItemElement29.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnGuarnicion.Elements.Add(TileItemElement29)
        Me.btnGuarnicion.Id = 42
        Me.btnGuarnicion.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnGuarnicion.Name = "btnGuarnicion"
        '
        'TileItem14
        '
        Me.TileItem14.AppearanceItem.Normal.BackColor = System.Drawing.Color.SeaGreen
        Me.TileItem14.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileItem14.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem14.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement30.Text = "Importar por Codigo de Barra"
        TileItemElement30.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem14.Elements.Add(TileItemElement30)
        Me.TileItem14.Id = 43
        Me.TileItem14.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.TileItem14.Name = "TileItem14"
        '
        'TileGroup3
        '
        Me.TileGroup3.Items.Add(Me.btnSucursal)
        Me.TileGroup3.Items.Add(Me.btnTerminal)
        Me.TileGroup3.Items.Add(Me.btnPuntoExpedicion)
        Me.TileGroup3.Items.Add(Me.btnDeposito)
        Me.TileGroup3.Items.Add(Me.btnSalon)
        Me.TileGroup3.Items.Add(Me.btnMesa)
        Me.TileGroup3.Name = "TileGroup3"
        Me.TileGroup3.Text = "Localidades"
        '
        'btnSucursal
        '
        Me.btnSucursal.AppearanceItem.Normal.BackColor = System.Drawing.Color.OrangeRed
        Me.btnSucursal.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Black
        Me.btnSucursal.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.btnSucursal.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnSucursal.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.btnSucursal.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement10.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemElement10.Text = "Sucursal"
        TileItemElement10.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnSucursal.Elements.Add(TileItemElement10)
        Me.btnSucursal.Id = 7
        Me.btnSucursal.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.btnSucursal.Name = "btnSucursal"
        '
        'btnTerminal
        '
        Me.btnTerminal.AppearanceItem.Normal.BackColor = System.Drawing.Color.DarkSalmon
        Me.btnTerminal.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Black
        Me.btnTerminal.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.btnTerminal.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnTerminal.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.btnTerminal.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement9.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemElement9.Text = "Terminal"
        TileItemElement9.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnTerminal.Elements.Add(TileItemElement9)
        Me.btnTerminal.Id = 8
        Me.btnTerminal.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnTerminal.Name = "btnTerminal"
        '
        'btnPuntoExpedicion
        '
        Me.btnPuntoExpedicion.AppearanceItem.Normal.BackColor = System.Drawing.Color.DarkSalmon
        Me.btnPuntoExpedicion.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.btnPuntoExpedicion.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnPuntoExpedicion.AppearanceItem.Normal.Options.UseFont = True
        Me.btnPuntoExpedicion.AppearanceItem.Normal.Options.UseTextOptions = True
        Me.btnPuntoExpedicion.AppearanceItem.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        TileItemElement12.Text = "Punto de Expedicion"
        TileItemElement12.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnPuntoExpedicion.Elements.Add(TileItemElement12)
        Me.btnPuntoExpedicion.Id = 13
        Me.btnPuntoExpedicion.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnPuntoExpedicion.Name = "btnPuntoExpedicion"
        '
        'btnDeposito
        '
        Me.btnDeposito.AppearanceItem.Normal.BackColor = System.Drawing.Color.OrangeRed
        Me.btnDeposito.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.btnDeposito.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnDeposito.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement8.Text = "Deposito"
        TileItemElement8.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnDeposito.Elements.Add(TileItemElement8)
        Me.btnDeposito.Id = 14
        Me.btnDeposito.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.btnDeposito.Name = "btnDeposito"
        '
        'btnSalon
        '
        Me.btnSalon.AppearanceItem.Normal.BackColor = System.Drawing.Color.RosyBrown
        Me.btnSalon.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement14.Text = "Salones"
        TileItemElement14.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnSalon.Elements.Add(TileItemElement14)
        Me.btnSalon.Id = 29
        Me.btnSalon.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnSalon.Name = "btnSalon"
        Me.btnSalon.Visible = False
        '
        'btnMesa
        '
        Me.btnMesa.AppearanceItem.Normal.BackColor = System.Drawing.Color.RosyBrown
        Me.btnMesa.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement15.Text = "Mesas"
        TileItemElement15.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnMesa.Elements.Add(TileItemElement15)
        Me.btnMesa.Id = 30
        Me.btnMesa.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnMesa.Name = "btnMesa"
        Me.btnMesa.Visible = False
        '
        'TileGroup5
        '
        Me.TileGroup5.Items.Add(Me.btnProveedor)
        Me.TileGroup5.Items.Add(Me.btnMovimientoStock)
        Me.TileGroup5.Items.Add(Me.TileItem1)
        Me.TileGroup5.Items.Add(Me.TileItem4)
        Me.TileGroup5.Items.Add(Me.btnNotaCreditoProveedor)
        Me.TileGroup5.Items.Add(Me.btnPago)
        Me.TileGroup5.Items.Add(Me.btnGasto)
        Me.TileGroup5.Items.Add(Me.btnBanco)
        Me.TileGroup5.Items.Add(Me.btnCuentaBancaria)
        Me.TileGroup5.Name = "TileGroup5"
        Me.TileGroup5.Text = "Stock / Proveedores"
        '
        'btnProveedor
        '
        Me.btnProveedor.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnProveedor.AppearanceItem.Normal.Options.UseBackColor = True
        TileItemElement16.Text = "Proveedor"
        Me.btnProveedor.Elements.Add(TileItemElement16)
        Me.btnProveedor.Id = 30
        Me.btnProveedor.ItemSize = DevExpress.XtraEditors.TileItemSize.Large
        Me.btnProveedor.Name = "btnProveedor"
        '
        'btnMovimientoStock
        '
        Me.btnMovimientoStock.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnMovimientoStock.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.btnMovimientoStock.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnMovimientoStock.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement17.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement17.Text = "Movimiento Stock"
        TileItemElement17.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnMovimientoStock.Elements.Add(TileItemElement17)
        Me.btnMovimientoStock.Id = 11
        Me.btnMovimientoStock.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.btnMovimientoStock.Name = "btnMovimientoStock"
        '
        'TileItem1
        '
        Me.TileItem1.AppearanceItem.Normal.BackColor = System.Drawing.Color.Olive
        Me.TileItem1.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem1.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem1.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement18.Appearance.Hovered.Font = New System.Drawing.Font("Segoe UI Light", 49.0!)
        TileItemElement18.Appearance.Hovered.Options.UseFont = True
        TileItemElement18.Appearance.Hovered.Options.UseTextOptions = True
        TileItemElement18.Appearance.Hovered.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        TileItemElement18.Appearance.Hovered.TextOptions.Trimming = DevExpress.Utils.Trimming.Character
        TileItemElement18.Appearance.Hovered.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        TileItemElement18.Appearance.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement18.Appearance.Normal.Options.UseFont = True
        TileItemElement18.Appearance.Normal.Options.UseTextOptions = True
        TileItemElement18.Appearance.Normal.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        TileItemElement18.Appearance.Normal.TextOptions.Trimming = DevExpress.Utils.Trimming.Character
        TileItemElement18.Appearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        TileItemElement18.Appearance.Selected.Font = New System.Drawing.Font("Segoe UI Light", 49.0!)
        TileItemElement18.Appearance.Selected.Options.UseFont = True
        TileItemElement18.Appearance.Selected.Options.UseTextOptions = True
        TileItemElement18.Appearance.Selected.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        TileItemElement18.Appearance.Selected.TextOptions.Trimming = DevExpress.Utils.Trimming.Character
        TileItemElement18.Appearance.Selected.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        TileItemElement18.MaxWidth = 100
        TileItemElement18.Text = "Compra"
        TileItemElement18.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemElement18.TextLocation = New System.Drawing.Point(2, -15)
        Me.TileItem1.Elements.Add(TileItemElement18)
        Me.TileItem1.Id = 19
        Me.TileItem1.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem1.Name = "TileItem1"
        '
        'TileItem4
        '
        Me.TileItem4.AppearanceItem.Normal.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.TileItem4.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileItem4.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem4.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement19.Text = "Inventario"
        TileItemElement19.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem4.Elements.Add(TileItemElement19)
        Me.TileItem4.Id = 46
        Me.TileItem4.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.TileItem4.Name = "TileItem4"
        '
        'btnNotaCreditoProveedor
        '
        Me.btnNotaCreditoProveedor.AppearanceItem.Normal.BackColor = System.Drawing.Color.Olive
        Me.btnNotaCreditoProveedor.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.btnNotaCreditoProveedor.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnNotaCreditoProveedor.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement38.Text = "Nota de Credito Proveedor"
        TileItemElement38.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnNotaCreditoProveedor.Elements.Add(TileItemElement38)
        Me.btnNotaCreditoProveedor.Id = 49
        Me.btnNotaCreditoProveedor.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnNotaCreditoProveedor.Name = "btnNotaCreditoProveedor"
        '
        'btnPago
        '
        Me.btnPago.AppearanceItem.Normal.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnPago.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.btnPago.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnPago.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement39.Text = "Pago"
        TileItemElement39.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnPago.Elements.Add(TileItemElement39)
        Me.btnPago.Id = 50
        Me.btnPago.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnPago.Name = "btnPago"
        '
        'btnGasto
        '
        Me.btnGasto.AppearanceItem.Normal.BackColor = System.Drawing.Color.Olive
        Me.btnGasto.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.btnGasto.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnGasto.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement40.Text = "Gasto"
        TileItemElement40.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnGasto.Elements.Add(TileItemElement40)
        Me.btnGasto.Id = 51
        Me.btnGasto.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnGasto.Name = "btnGasto"
        '
        'btnBanco
        '
        Me.btnBanco.AppearanceItem.Normal.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnBanco.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.btnBanco.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnBanco.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement41.Text = "Bancos"
        TileItemElement41.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnBanco.Elements.Add(TileItemElement41)
        Me.btnBanco.Id = 52
        Me.btnBanco.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnBanco.Name = "btnBanco"
        '
        'btnCuentaBancaria
        '
        Me.btnCuentaBancaria.AppearanceItem.Normal.BackColor = System.Drawing.Color.DarkGoldenrod
        Me.btnCuentaBancaria.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.btnCuentaBancaria.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnCuentaBancaria.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement42.Text = "Cuentas Bancarias"
        TileItemElement42.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnCuentaBancaria.Elements.Add(TileItemElement42)
        Me.btnCuentaBancaria.Id = 53
        Me.btnCuentaBancaria.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnCuentaBancaria.Name = "btnCuentaBancaria"
        '
        'TileGroup6
        '
        Me.TileGroup6.Items.Add(Me.btnUsuario)
        Me.TileGroup6.Items.Add(Me.btnAccesoPerfil)
        Me.TileGroup6.Items.Add(Me.btnPerfil)
        Me.TileGroup6.Name = "TileGroup6"
        Me.TileGroup6.Text = "Usuarios"
        '
        'btnUsuario
        '
        Me.btnUsuario.AppearanceItem.Normal.BackColor = System.Drawing.Color.Purple
        Me.btnUsuario.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.btnUsuario.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnUsuario.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement21.Text = "Usuario"
        TileItemElement21.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnUsuario.Elements.Add(TileItemElement21)
        Me.btnUsuario.Id = 15
        Me.btnUsuario.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.btnUsuario.Name = "btnUsuario"
        '
        'btnAccesoPerfil
        '
        Me.btnAccesoPerfil.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAccesoPerfil.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.btnAccesoPerfil.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnAccesoPerfil.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement26.Text = "Acceso Perfil"
        TileItemElement26.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnAccesoPerfil.Elements.Add(TileItemElement26)
        Me.btnAccesoPerfil.Id = 16
        Me.btnAccesoPerfil.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnAccesoPerfil.Name = "btnAccesoPerfil"
        '
        'btnPerfil
        '
        Me.btnPerfil.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnPerfil.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.btnPerfil.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnPerfil.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement28.Text = "Perfil"
        TileItemElement28.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnPerfil.Elements.Add(TileItemElement28)
        Me.btnPerfil.Id = 17
        Me.btnPerfil.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnPerfil.Name = "btnPerfil"
        '
        'TileGroup7
        '
        Me.TileGroup7.Items.Add(Me.TileItem6)
        Me.TileGroup7.Items.Add(Me.btnDocumentos)
        Me.TileGroup7.Items.Add(Me.btnDocumentosElectronicos)
        Me.TileGroup7.Items.Add(Me.btnNotaCredito)
        Me.TileGroup7.Items.Add(Me.btnTipoComprobante)
        Me.TileGroup7.Name = "TileGroup7"
        Me.TileGroup7.Text = "Documentos"
        '
        'TileItem6
        '
        Me.TileItem6.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileItem6.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem6.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem6.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement20.Text = "Administrar Cajas"
        TileItemElement20.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem6.Elements.Add(TileItemElement20)
        Me.TileItem6.Id = 28
        Me.TileItem6.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem6.Name = "TileItem6"
        '
        'btnDocumentos
        '
        Me.btnDocumentos.AppearanceItem.Normal.BackColor = System.Drawing.Color.Brown
        Me.btnDocumentos.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.btnDocumentos.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnDocumentos.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement27.Text = "Documentos"
        TileItemElement27.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnDocumentos.Elements.Add(TileItemElement27)
        Me.btnDocumentos.Id = 25
        Me.btnDocumentos.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnDocumentos.Name = "btnDocumentos"
        '
        'btnDocumentosElectronicos
        '
        Me.btnDocumentosElectronicos.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDocumentosElectronicos.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.btnDocumentosElectronicos.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDocumentosElectronicos.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnDocumentosElectronicos.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnDocumentosElectronicos.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement36.Text = "Documentos Electronicos"
        TileItemElement36.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnDocumentosElectronicos.Elements.Add(TileItemElement36)
        Me.btnDocumentosElectronicos.Id = 44
        Me.btnDocumentosElectronicos.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnDocumentosElectronicos.Name = "btnDocumentosElectronicos"
        '
        'btnNotaCredito
        '
        Me.btnNotaCredito.AppearanceItem.Normal.BackColor = System.Drawing.Color.Red
        Me.btnNotaCredito.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnNotaCredito.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnNotaCredito.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement32.Text = "Nota de Credito"
        TileItemElement32.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnNotaCredito.Elements.Add(TileItemElement32)
        Me.btnNotaCredito.Id = 45
        Me.btnNotaCredito.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnNotaCredito.Name = "btnNotaCredito"
        '
        'btnTipoComprobante
        '
        Me.btnTipoComprobante.AppearanceItem.Normal.BackColor = System.Drawing.Color.Maroon
        Me.btnTipoComprobante.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold)
        Me.btnTipoComprobante.AppearanceItem.Normal.Options.UseBackColor = True
        Me.btnTipoComprobante.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement33.Text = "Tipo Comprobante"
        TileItemElement33.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.btnTipoComprobante.Elements.Add(TileItemElement33)
        Me.btnTipoComprobante.Id = 26
        Me.btnTipoComprobante.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnTipoComprobante.Name = "btnTipoComprobante"
        '
        'TileGroup8
        '
        Me.TileGroup8.Name = "TileGroup8"
        Me.TileGroup8.Text = Nothing
        '
        'TileItem7
        '
        Me.TileItem7.AppearanceItem.Normal.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.TileItem7.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TileItem7.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem7.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement37.Text = "Asignacion de Clasif."
        TileItemElement37.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem7.Elements.Add(TileItemElement37)
        Me.TileItem7.Id = 48
        Me.TileItem7.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.TileItem7.Name = "TileItem7"
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.Black
        Me.Appearance.Options.UseBackColor = True
        '
        'frmDatos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(927, 596)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frmDatos"
        Me.Text = "frmDatos"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TileItem2 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem3 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TileControl1 As DevExpress.XtraEditors.TileControl
    Friend WithEvents TileGroup1 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents btnCliente As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnVendedor As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnTipoCliente As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileGroup2 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents btnProducto As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnClasificacion1 As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnClasificacion2 As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnClasificacion3 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileGroup3 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents btnSucursal As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnTerminal As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnListaPrecio As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileGroup5 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents btnMovimientoStock As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnPuntoExpedicion As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnDeposito As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileGroup6 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents btnUsuario As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnAccesoPerfil As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnPerfil As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem1 As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnExistenciaMinima As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnProductoListaPrecio As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem5 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileGroup7 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents btnDocumentos As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnTipoComprobante As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem6 As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnSalon As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnMesa As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnProveedor As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem10 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem11 As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnMascota As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileGroup8 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents btnComplemento As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnGuarnicion As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem14 As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnDocumentosElectronicos As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnNotaCredito As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem4 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem7 As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnNotaCreditoProveedor As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnPago As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnGasto As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnBanco As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnCuentaBancaria As DevExpress.XtraEditors.TileItem
End Class
