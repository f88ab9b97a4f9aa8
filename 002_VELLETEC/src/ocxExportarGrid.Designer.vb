<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ocxExportarGrid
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxExportarGrid))
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ExportarAPDFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportarAXLSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ExportarAHTMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportarATextoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExportarAPDFToolStripMenuItem, Me.ExportarAXLSToolStripMenuItem, Me.ExportarAHTMLToolStripMenuItem, Me.ExportarATextoToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(163, 114)
        '
        'ExportarAPDFToolStripMenuItem
        '
        Me.ExportarAPDFToolStripMenuItem.Image = CType(resources.GetObject("ExportarAPDFToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExportarAPDFToolStripMenuItem.Name = "ExportarAPDFToolStripMenuItem"
        Me.ExportarAPDFToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ExportarAPDFToolStripMenuItem.Text = "Exportar a PDF"
        '
        'ExportarAXLSToolStripMenuItem
        '
        Me.ExportarAXLSToolStripMenuItem.Image = CType(resources.GetObject("ExportarAXLSToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExportarAXLSToolStripMenuItem.Name = "ExportarAXLSToolStripMenuItem"
        Me.ExportarAXLSToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExportarAXLSToolStripMenuItem.Text = "Exportar a XLS"
        '
        'ExportarAHTMLToolStripMenuItem
        '
        Me.ExportarAHTMLToolStripMenuItem.Image = CType(resources.GetObject("ExportarAHTMLToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExportarAHTMLToolStripMenuItem.Name = "ExportarAHTMLToolStripMenuItem"
        Me.ExportarAHTMLToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ExportarAHTMLToolStripMenuItem.Text = "Exportar a HTML"
        '
        'ExportarATextoToolStripMenuItem
        '
        Me.ExportarATextoToolStripMenuItem.Image = CType(resources.GetObject("ExportarATextoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExportarATextoToolStripMenuItem.Name = "ExportarATextoToolStripMenuItem"
        Me.ExportarATextoToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ExportarATextoToolStripMenuItem.Text = "Exportar a Texto"
        '
        'ocxExportarGrid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Name = "ocxExportarGrid"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ExportarAPDFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportarAXLSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ExportarAHTMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportarATextoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
