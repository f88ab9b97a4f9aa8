<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintPReview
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
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.DocumentViewer1 = New DevExpress.XtraPrinting.Preview.DocumentViewer()
        Me.btnBotones = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.SuspendLayout()
        '
        'lblTitulo
        '
        Me.lblTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTitulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitulo.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblTitulo.ForeColor = System.Drawing.Color.White
        Me.lblTitulo.Location = New System.Drawing.Point(0, 0)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(884, 40)
        Me.lblTitulo.TabIndex = 0
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DocumentViewer1
        '
        Me.DocumentViewer1.BackColor = System.Drawing.Color.Gray
        Me.DocumentViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DocumentViewer1.Location = New System.Drawing.Point(0, 40)
        Me.DocumentViewer1.Name = "DocumentViewer1"
        Me.DocumentViewer1.Size = New System.Drawing.Size(884, 460)
        Me.DocumentViewer1.TabIndex = 1
        '
        'btnBotones
        '
        Me.btnBotones.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnBotones.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Imprimir", Nothing, -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1), New DevExpress.XtraBars.Docking2010.WindowsUIButton("PDF", Nothing, -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Excel", Nothing, -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Cerrar", Nothing, -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1)})
        Me.btnBotones.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBotones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnBotones.Location = New System.Drawing.Point(0, 500)
        Me.btnBotones.Name = "btnBotones"
        Me.btnBotones.Size = New System.Drawing.Size(884, 60)
        Me.btnBotones.TabIndex = 2
        '
        'frmPrintPReview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 560)
        Me.Controls.Add(Me.DocumentViewer1)
        Me.Controls.Add(Me.btnBotones)
        Me.Controls.Add(Me.lblTitulo)
        Me.Name = "frmPrintPReview"
        Me.Text = "Preview"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitulo As System.Windows.Forms.Label
    Friend WithEvents DocumentViewer1 As DevExpress.XtraPrinting.Preview.DocumentViewer
    Friend WithEvents btnBotones As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
End Class
