<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBusquedaWeb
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblBusqueda = New DevExpress.XtraEditors.LabelControl()
        Me.txtBusqueda = New DevExpress.XtraEditors.TextEdit()
        Me.btnBotones = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        CType(Me.txtBusqueda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitulo
        '
        Me.lblTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTitulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitulo.Font = New System.Drawing.Font("Tahoma", 16.0!)
        Me.lblTitulo.ForeColor = System.Drawing.Color.White
        Me.lblTitulo.Location = New System.Drawing.Point(0, 0)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(484, 50)
        Me.lblTitulo.TabIndex = 0
        Me.lblTitulo.Text = "BUSCAR EN LA WEB"
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.lblBusqueda)
        Me.Panel1.Controls.Add(Me.txtBusqueda)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 50)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(484, 60)
        Me.Panel1.TabIndex = 1
        '
        'lblBusqueda
        '
        Me.lblBusqueda.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblBusqueda.Location = New System.Drawing.Point(15, 20)
        Me.lblBusqueda.Name = "lblBusqueda"
        Me.lblBusqueda.Size = New System.Drawing.Size(60, 19)
        Me.lblBusqueda.TabIndex = 0
        Me.lblBusqueda.Text = "Buscar:"
        '
        'txtBusqueda
        '
        Me.txtBusqueda.Location = New System.Drawing.Point(85, 15)
        Me.txtBusqueda.Name = "txtBusqueda"
        Me.txtBusqueda.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtBusqueda.Properties.Appearance.Options.UseFont = True
        Me.txtBusqueda.Size = New System.Drawing.Size(380, 26)
        Me.txtBusqueda.TabIndex = 1
        '
        'btnBotones
        '
        Me.btnBotones.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnBotones.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Buscar", Nothing, -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Cerrar", Nothing, -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1)})
        Me.btnBotones.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBotones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnBotones.Location = New System.Drawing.Point(0, 110)
        Me.btnBotones.Name = "btnBotones"
        Me.btnBotones.Size = New System.Drawing.Size(484, 60)
        Me.btnBotones.TabIndex = 2
        '
        'frmBusquedaWeb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 170)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnBotones)
        Me.Controls.Add(Me.lblTitulo)
        Me.Name = "frmBusquedaWeb"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Buscar en la web"
        CType(Me.txtBusqueda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitulo As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblBusqueda As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBusqueda As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnBotones As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
End Class
