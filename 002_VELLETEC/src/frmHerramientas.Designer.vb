<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHerramientas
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
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement5 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement6 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement7 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement8 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHerramientas))
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.TileItem3 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem2 = New DevExpress.XtraEditors.TileItem()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TileControl1 = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup1 = New DevExpress.XtraEditors.TileGroup()
        Me.btnConfiguraciones = New DevExpress.XtraEditors.TileItem()
        Me.btnConfigurarImpresion = New DevExpress.XtraEditors.TileItem()
        Me.btnImportarProducto = New DevExpress.XtraEditors.TileItem()
        Me.btnConfiguracionCodigoBarras = New DevExpress.XtraEditors.TileItem()
        Me.btnImprimirCodigoBarras = New DevExpress.XtraEditors.TileItem()
        Me.TileItem1 = New DevExpress.XtraEditors.TileItem()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSalir)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(564, 546)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(564, 56)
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
        Me.btnSalir.ImageLocation = CType(1, DevExpress.XtraEditors.ImageLocation)
        Me.btnSalir.Location = New System.Drawing.Point(464, 0)
        Me.btnSalir.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSalir.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSalir.Margin = New System.Windows.Forms.Padding(0)
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.Size = New System.Drawing.Size(100, 38)
        Me.btnSalir.TabIndex = 2
        Me.btnSalir.Text = "SALIR"
        '
        'TileItem3
        '
        Me.TileItem3.AppearanceItem.Normal.BackColor = System.Drawing.Color.Teal
        Me.TileItem3.AppearanceItem.Normal.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.TileItem3.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem3.AppearanceItem.Normal.Options.UseForeColor = True
        TileItemElement1.Image = CType(resources.GetObject("TileItemElement1.Image"), System.Drawing.Image)
        TileItemElement1.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement1.Text = "Clientes"
        TileItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem3.Elements.Add(TileItemElement1)
        Me.TileItem3.Id = 0
        Me.TileItem3.ItemSize = DevExpress.XtraEditors.TileItemSize.Small
        Me.TileItem3.Name = "TileItem3"
        '
        'TileItem2
        '
        Me.TileItem2.AppearanceItem.Normal.BackColor = System.Drawing.Color.Teal
        Me.TileItem2.AppearanceItem.Normal.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.TileItem2.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem2.AppearanceItem.Normal.Options.UseForeColor = True
        TileItemElement2.Image = CType(resources.GetObject("TileItemElement2.Image"), System.Drawing.Image)
        TileItemElement2.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement2.Text = "Clientes"
        TileItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem2.Elements.Add(TileItemElement2)
        Me.TileItem2.Id = 0
        Me.TileItem2.ItemSize = DevExpress.XtraEditors.TileItemSize.Small
        Me.TileItem2.Name = "TileItem2"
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1128, 602)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'TileControl1
        '
        Me.TileControl1.AppearanceGroupText.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.TileControl1.AppearanceGroupText.Options.UseForeColor = True
        Me.TileControl1.AppearanceItem.Normal.BackColor = System.Drawing.Color.DimGray
        Me.TileControl1.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TileControl1.AppearanceItem.Normal.ForeColor = System.Drawing.Color.WhiteSmoke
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
        Me.TileControl1.Location = New System.Drawing.Point(3, 63)
        Me.TileControl1.MaxId = 16
        Me.TileControl1.Name = "TileControl1"
        Me.TileControl1.ShowGroupText = True
        Me.TileControl1.ShowText = True
        Me.TileControl1.Size = New System.Drawing.Size(1122, 420)
        Me.TileControl1.TabIndex = 4
        Me.TileControl1.Text = "OPCIONES"
        '
        'TileGroup1
        '
        Me.TileGroup1.Items.Add(Me.btnConfiguraciones)
        Me.TileGroup1.Items.Add(Me.btnConfigurarImpresion)
        Me.TileGroup1.Items.Add(Me.btnImportarProducto)
        Me.TileGroup1.Items.Add(Me.btnConfiguracionCodigoBarras)
        Me.TileGroup1.Items.Add(Me.btnImprimirCodigoBarras)
        Me.TileGroup1.Name = "TileGroup1"
        Me.TileGroup1.Text = Nothing
        '
        'btnConfiguraciones
        '
        Me.btnConfiguraciones.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfiguraciones.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement3.Text = "Configuraciones"
        TileItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.btnConfiguraciones.Elements.Add(TileItemElement3)
        Me.btnConfiguraciones.Id = 15
        Me.btnConfiguraciones.ItemSize = DevExpress.XtraEditors.TileItemSize.Large
        Me.btnConfiguraciones.Name = "btnConfiguraciones"
        '
        'btnConfigurarImpresion
        '
        Me.btnConfigurarImpresion.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfigurarImpresion.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement4.Text = "ConfigurarImpresion"
        TileItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.btnConfigurarImpresion.Elements.Add(TileItemElement4)
        Me.btnConfigurarImpresion.Id = 12
        Me.btnConfigurarImpresion.ItemSize = DevExpress.XtraEditors.TileItemSize.Small
        Me.btnConfigurarImpresion.Name = "btnConfigurarImpresion"
        '
        'btnImportarProducto
        '
        Me.btnImportarProducto.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Black
        Me.btnImportarProducto.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImportarProducto.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.btnImportarProducto.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement5.Text = "Importar Productos"
        TileItemElement5.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.btnImportarProducto.Elements.Add(TileItemElement5)
        Me.btnImportarProducto.Id = 9
        Me.btnImportarProducto.ItemSize = DevExpress.XtraEditors.TileItemSize.Small
        Me.btnImportarProducto.Name = "btnImportarProducto"
        '
        'btnConfiguracionCodigoBarras
        '
        Me.btnConfiguracionCodigoBarras.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfiguracionCodigoBarras.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement6.Text = "Configurar Codigos de Barras"
        TileItemElement6.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.btnConfiguracionCodigoBarras.Elements.Add(TileItemElement6)
        Me.btnConfiguracionCodigoBarras.Id = 10
        Me.btnConfiguracionCodigoBarras.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnConfiguracionCodigoBarras.Name = "btnConfiguracionCodigoBarras"
        '
        'btnImprimirCodigoBarras
        '
        Me.btnImprimirCodigoBarras.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImprimirCodigoBarras.AppearanceItem.Normal.Options.UseFont = True
        TileItemElement7.Text = "Imprimir Codigo de Barras"
        TileItemElement7.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.btnImprimirCodigoBarras.Elements.Add(TileItemElement7)
        Me.btnImprimirCodigoBarras.Id = 11
        Me.btnImprimirCodigoBarras.ItemSize = DevExpress.XtraEditors.TileItemSize.Medium
        Me.btnImprimirCodigoBarras.Name = "btnImprimirCodigoBarras"
        '
        'TileItem1
        '
        TileItemElement8.Text = "ConfigurarImpresion"
        Me.TileItem1.Elements.Add(TileItemElement8)
        Me.TileItem1.Id = 12
        Me.TileItem1.ItemSize = DevExpress.XtraEditors.TileItemSize.Small
        Me.TileItem1.Name = "TileItem1"
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.Black
        Me.Appearance.Options.UseBackColor = True
        '
        'frmHerramientas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1128, 602)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frmHerramientas"
        Me.Text = "frmHeramientas"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TileItem3 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem2 As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileControl1 As DevExpress.XtraEditors.TileControl
    Friend WithEvents btnImportarProducto As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnConfiguracionCodigoBarras As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnImprimirCodigoBarras As DevExpress.XtraEditors.TileItem
    Protected Friend WithEvents TileGroup1 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents btnConfigurarImpresion As DevExpress.XtraEditors.TileItem
    Friend WithEvents TileItem1 As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnConfiguraciones As DevExpress.XtraEditors.TileItem
End Class
