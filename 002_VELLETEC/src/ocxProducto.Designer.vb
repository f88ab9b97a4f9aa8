<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ocxProducto
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl reemplaza al método Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pbxImagen = New DevExpress.XtraEditors.PictureEdit()
        Me.lblDescripcion = New DevExpress.XtraEditors.LabelControl()
        Me.lblPrecio = New DevExpress.XtraEditors.LabelControl()
        CType(Me.pbxImagen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbxImagen
        '
        Me.pbxImagen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pbxImagen.Name = "pbxImagen"
        Me.pbxImagen.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.pbxImagen.TabIndex = 0
        '
        'lblDescripcion
        '
        Me.lblDescripcion.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDescripcion.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblDescripcion.Appearance.Options.UseFont = True
        Me.lblDescripcion.Appearance.Options.UseForeColor = True
        Me.lblDescripcion.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblDescripcion.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblDescripcion.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblDescripcion.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Size = New System.Drawing.Size(105, 34)
        Me.lblDescripcion.TabIndex = 1
        '
        'lblPrecio
        '
        Me.lblPrecio.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblPrecio.Appearance.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblPrecio.Appearance.Options.UseFont = True
        Me.lblPrecio.Appearance.Options.UseForeColor = True
        Me.lblPrecio.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblPrecio.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblPrecio.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblPrecio.Name = "lblPrecio"
        Me.lblPrecio.Size = New System.Drawing.Size(105, 20)
        Me.lblPrecio.TabIndex = 2
        '
        'ocxProducto
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.pbxImagen)
        Me.Controls.Add(Me.lblDescripcion)
        Me.Controls.Add(Me.lblPrecio)
        Me.Name = "ocxProducto"
        Me.Size = New System.Drawing.Size(105, 120)
        CType(Me.pbxImagen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pbxImagen As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblDescripcion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPrecio As DevExpress.XtraEditors.LabelControl
End Class
