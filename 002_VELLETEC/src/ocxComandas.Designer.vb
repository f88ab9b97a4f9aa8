<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ocxComandas
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.flpComandas = New System.Windows.Forms.FlowLayoutPanel()
        Me.SuspendLayout()
        '
        'flpComandas
        '
        Me.flpComandas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flpComandas.Location = New System.Drawing.Point(0, 0)
        Me.flpComandas.Name = "flpComandas"
        Me.flpComandas.Size = New System.Drawing.Size(692, 421)
        Me.flpComandas.TabIndex = 0
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        '
        'ocxComandas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.flpComandas)
        Me.Name = "ocxComandas"
        Me.Size = New System.Drawing.Size(692, 421)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents flpComandas As System.Windows.Forms.FlowLayoutPanel

End Class
