<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ocxProductos
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxProductos))
        Me.flpProductos = New System.Windows.Forms.FlowLayoutPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnClasificacion1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClasificacion2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClasificacion3 = New DevExpress.XtraEditors.SimpleButton()
        Me.FlyoutPanel2 = New DevExpress.Utils.FlyoutPanel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnFavoritos = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMasVendidos = New DevExpress.XtraEditors.SimpleButton()
        Me.cbxOrden = New System.Windows.Forms.ComboBox()
        Me.chkOrdenTipo = New DevExpress.XtraEditors.ToggleSwitch()
        Me.btnActualizarImagenes = New DevExpress.XtraEditors.SimpleButton()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.chkOrdenTipo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'flpProductos
        '
        Me.flpProductos.AutoScroll = True
        Me.flpProductos.AutoScrollMinSize = New System.Drawing.Size(12, 12)
        Me.flpProductos.BackColor = System.Drawing.Color.Transparent
        Me.flpProductos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flpProductos.Location = New System.Drawing.Point(20, 55)
        Me.flpProductos.Margin = New System.Windows.Forms.Padding(0)
        Me.flpProductos.Name = "flpProductos"
        Me.flpProductos.Size = New System.Drawing.Size(884, 271)
        Me.flpProductos.TabIndex = 1
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.FlyoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.flpProductos, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 52.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(916, 378)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'FlowLayoutPanel2
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.FlowLayoutPanel2, 3)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnClasificacion1)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnClasificacion2)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnClasificacion3)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(916, 55)
        Me.FlowLayoutPanel2.TabIndex = 2
        '
        'btnClasificacion1
        '
        Me.btnClasificacion1.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnClasificacion1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnClasificacion1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClasificacion1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnClasificacion1.Appearance.Options.UseBackColor = True
        Me.btnClasificacion1.Appearance.Options.UseFont = True
        Me.btnClasificacion1.Appearance.Options.UseForeColor = True
        Me.btnClasificacion1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnClasificacion1.Image = CType(resources.GetObject("btnClasificacion1.Image"), System.Drawing.Image)
        Me.btnClasificacion1.Location = New System.Drawing.Point(0, 0)
        Me.btnClasificacion1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClasificacion1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnClasificacion1.Margin = New System.Windows.Forms.Padding(0)
        Me.btnClasificacion1.Name = "btnClasificacion1"
        Me.btnClasificacion1.Size = New System.Drawing.Size(231, 55)
        Me.btnClasificacion1.TabIndex = 0
        Me.btnClasificacion1.Text = "CLASIFICACION 1"
        '
        'btnClasificacion2
        '
        Me.btnClasificacion2.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnClasificacion2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnClasificacion2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClasificacion2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnClasificacion2.Appearance.Options.UseBackColor = True
        Me.btnClasificacion2.Appearance.Options.UseFont = True
        Me.btnClasificacion2.Appearance.Options.UseForeColor = True
        Me.btnClasificacion2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnClasificacion2.Image = CType(resources.GetObject("btnClasificacion2.Image"), System.Drawing.Image)
        Me.btnClasificacion2.Location = New System.Drawing.Point(231, 0)
        Me.btnClasificacion2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClasificacion2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnClasificacion2.Margin = New System.Windows.Forms.Padding(0)
        Me.btnClasificacion2.Name = "btnClasificacion2"
        Me.btnClasificacion2.Size = New System.Drawing.Size(231, 55)
        Me.btnClasificacion2.TabIndex = 1
        Me.btnClasificacion2.Text = "CLASIFICACION 2"
        Me.btnClasificacion2.Visible = False
        '
        'btnClasificacion3
        '
        Me.btnClasificacion3.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnClasificacion3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnClasificacion3.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClasificacion3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnClasificacion3.Appearance.Options.UseBackColor = True
        Me.btnClasificacion3.Appearance.Options.UseFont = True
        Me.btnClasificacion3.Appearance.Options.UseForeColor = True
        Me.btnClasificacion3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnClasificacion3.Image = CType(resources.GetObject("btnClasificacion3.Image"), System.Drawing.Image)
        Me.btnClasificacion3.Location = New System.Drawing.Point(462, 0)
        Me.btnClasificacion3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClasificacion3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnClasificacion3.Margin = New System.Windows.Forms.Padding(0)
        Me.btnClasificacion3.Name = "btnClasificacion3"
        Me.btnClasificacion3.Size = New System.Drawing.Size(231, 55)
        Me.btnClasificacion3.TabIndex = 2
        Me.btnClasificacion3.Text = "CLASIFICACION 3"
        Me.btnClasificacion3.Visible = False
        '
        'FlyoutPanel2
        '
        Me.FlyoutPanel2.Location = New System.Drawing.Point(3, 58)
        Me.FlyoutPanel2.Name = "FlyoutPanel2"
        Me.FlyoutPanel2.OwnerControl = Me.FlowLayoutPanel2
        Me.FlyoutPanel2.Size = New System.Drawing.Size(14, 117)
        Me.FlyoutPanel2.TabIndex = 0
        '
        'FlowLayoutPanel1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.FlowLayoutPanel1, 3)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnFavoritos)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnMasVendidos)
        Me.FlowLayoutPanel1.Controls.Add(Me.cbxOrden)
        Me.FlowLayoutPanel1.Controls.Add(Me.chkOrdenTipo)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnActualizarImagenes)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 326)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(916, 52)
        Me.FlowLayoutPanel1.TabIndex = 5
        '
        'btnFavoritos
        '
        Me.btnFavoritos.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnFavoritos.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFavoritos.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnFavoritos.Appearance.Options.UseBackColor = True
        Me.btnFavoritos.Appearance.Options.UseFont = True
        Me.btnFavoritos.Appearance.Options.UseForeColor = True
        Me.btnFavoritos.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnFavoritos.Image = CType(resources.GetObject("btnFavoritos.Image"), System.Drawing.Image)
        Me.btnFavoritos.Location = New System.Drawing.Point(0, 0)
        Me.btnFavoritos.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnFavoritos.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnFavoritos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnFavoritos.Name = "btnFavoritos"
        Me.btnFavoritos.Size = New System.Drawing.Size(151, 52)
        Me.btnFavoritos.TabIndex = 0
        Me.btnFavoritos.Text = "FAVORITOS"
        '
        'btnMasVendidos
        '
        Me.btnMasVendidos.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnMasVendidos.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnMasVendidos.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMasVendidos.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnMasVendidos.Appearance.Options.UseBackColor = True
        Me.btnMasVendidos.Appearance.Options.UseFont = True
        Me.btnMasVendidos.Appearance.Options.UseForeColor = True
        Me.btnMasVendidos.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnMasVendidos.Image = CType(resources.GetObject("btnMasVendidos.Image"), System.Drawing.Image)
        Me.btnMasVendidos.Location = New System.Drawing.Point(151, 0)
        Me.btnMasVendidos.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnMasVendidos.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnMasVendidos.Margin = New System.Windows.Forms.Padding(0)
        Me.btnMasVendidos.Name = "btnMasVendidos"
        Me.btnMasVendidos.Size = New System.Drawing.Size(151, 52)
        Me.btnMasVendidos.TabIndex = 1
        Me.btnMasVendidos.Text = "MAS VENDIDOS"
        '
        'cbxOrden
        '
        Me.cbxOrden.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cbxOrden.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbxOrden.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbxOrden.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxOrden.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxOrden.FormattingEnabled = True
        Me.cbxOrden.ItemHeight = 16
        Me.cbxOrden.Items.AddRange(New Object() {"Descripcion", "Clasificacion1 + Descripcion", "Stock", "Precio"})
        Me.cbxOrden.Location = New System.Drawing.Point(305, 15)
        Me.cbxOrden.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.cbxOrden.Name = "cbxOrden"
        Me.cbxOrden.Size = New System.Drawing.Size(159, 24)
        Me.cbxOrden.TabIndex = 2
        '
        'chkOrdenTipo
        '
        Me.chkOrdenTipo.Location = New System.Drawing.Point(470, 13)
        Me.chkOrdenTipo.Margin = New System.Windows.Forms.Padding(3, 13, 3, 3)
        Me.chkOrdenTipo.Name = "chkOrdenTipo"
        Me.chkOrdenTipo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.chkOrdenTipo.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkOrdenTipo.Properties.Appearance.Options.UseFont = True
        Me.chkOrdenTipo.Properties.Appearance.Options.UseForeColor = True
        Me.chkOrdenTipo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.chkOrdenTipo.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.chkOrdenTipo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.chkOrdenTipo.Properties.OffText = "ASC"
        Me.chkOrdenTipo.Properties.OnText = "DESC"
        Me.chkOrdenTipo.Size = New System.Drawing.Size(147, 27)
        Me.chkOrdenTipo.TabIndex = 5
        '
        'btnActualizarImagenes
        '
        Me.btnActualizarImagenes.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnActualizarImagenes.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnActualizarImagenes.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnActualizarImagenes.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnActualizarImagenes.Appearance.Options.UseBackColor = True
        Me.btnActualizarImagenes.Appearance.Options.UseFont = True
        Me.btnActualizarImagenes.Appearance.Options.UseForeColor = True
        Me.btnActualizarImagenes.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnActualizarImagenes.Image = CType(resources.GetObject("btnActualizarImagenes.Image"), System.Drawing.Image)
        Me.btnActualizarImagenes.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnActualizarImagenes.Location = New System.Drawing.Point(620, 0)
        Me.btnActualizarImagenes.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnActualizarImagenes.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnActualizarImagenes.Margin = New System.Windows.Forms.Padding(0)
        Me.btnActualizarImagenes.Name = "btnActualizarImagenes"
        Me.btnActualizarImagenes.Size = New System.Drawing.Size(40, 52)
        Me.btnActualizarImagenes.TabIndex = 6
        Me.btnActualizarImagenes.ToolTip = "Actualizar imagenes"
        '
        'BackgroundWorker1
        '
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.Appearance.Options.UseBackColor = True
        '
        'ocxProductos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ocxProductos"
        Me.Size = New System.Drawing.Size(916, 378)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        CType(Me.chkOrdenTipo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents flpProductos As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents btnClasificacion1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClasificacion2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClasificacion3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnFavoritos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMasVendidos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbxOrden As System.Windows.Forms.ComboBox
    Friend WithEvents FlyoutPanel2 As DevExpress.Utils.FlyoutPanel
    Friend WithEvents chkOrdenTipo As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents btnActualizarImagenes As DevExpress.XtraEditors.SimpleButton

End Class
