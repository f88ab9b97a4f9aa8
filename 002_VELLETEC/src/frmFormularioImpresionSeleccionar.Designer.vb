<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFormularioImpresionSeleccionar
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
        Me.lblFormulario = New DevExpress.XtraEditors.LabelControl()
        Me.cbxFormularioImpresion = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblImpresora = New DevExpress.XtraEditors.LabelControl()
        Me.cbxImpresora = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnBotones = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        CType(Me.cbxFormularioImpresion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxImpresora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lblTitulo.Text = "FORMULARIO DE IMPRESION"
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.lblFormulario)
        Me.Panel1.Controls.Add(Me.cbxFormularioImpresion)
        Me.Panel1.Controls.Add(Me.lblImpresora)
        Me.Panel1.Controls.Add(Me.cbxImpresora)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 50)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(484, 100)
        Me.Panel1.TabIndex = 1
        '
        'lblFormulario
        '
        Me.lblFormulario.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblFormulario.Location = New System.Drawing.Point(15, 20)
        Me.lblFormulario.Name = "lblFormulario"
        Me.lblFormulario.Size = New System.Drawing.Size(90, 19)
        Me.lblFormulario.TabIndex = 0
        Me.lblFormulario.Text = "Formulario:"
        '
        'cbxFormularioImpresion
        '
        Me.cbxFormularioImpresion.Location = New System.Drawing.Point(115, 15)
        Me.cbxFormularioImpresion.Name = "cbxFormularioImpresion"
        Me.cbxFormularioImpresion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxFormularioImpresion.Properties.Appearance.Options.UseFont = True
        Me.cbxFormularioImpresion.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxFormularioImpresion.Properties.NullText = "---"
        Me.cbxFormularioImpresion.Size = New System.Drawing.Size(350, 26)
        Me.cbxFormularioImpresion.TabIndex = 1
        '
        'lblImpresora
        '
        Me.lblImpresora.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblImpresora.Location = New System.Drawing.Point(15, 60)
        Me.lblImpresora.Name = "lblImpresora"
        Me.lblImpresora.Size = New System.Drawing.Size(90, 19)
        Me.lblImpresora.TabIndex = 2
        Me.lblImpresora.Text = "Impresora:"
        '
        'cbxImpresora
        '
        Me.cbxImpresora.Location = New System.Drawing.Point(115, 55)
        Me.cbxImpresora.Name = "cbxImpresora"
        Me.cbxImpresora.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxImpresora.Properties.Appearance.Options.UseFont = True
        Me.cbxImpresora.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxImpresora.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cbxImpresora.Size = New System.Drawing.Size(350, 26)
        Me.cbxImpresora.TabIndex = 3
        '
        'btnBotones
        '
        Me.btnBotones.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnBotones.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Aceptar", Nothing, -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Cancelar", Nothing, -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1)})
        Me.btnBotones.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBotones.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnBotones.Location = New System.Drawing.Point(0, 150)
        Me.btnBotones.Name = "btnBotones"
        Me.btnBotones.Size = New System.Drawing.Size(484, 60)
        Me.btnBotones.TabIndex = 2
        '
        'frmFormularioImpresionSeleccionar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 210)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnBotones)
        Me.Controls.Add(Me.lblTitulo)
        Me.Name = "frmFormularioImpresionSeleccionar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Seleccionar formulario"
        CType(Me.cbxFormularioImpresion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxImpresora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitulo As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblFormulario As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxFormularioImpresion As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblImpresora As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxImpresora As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnBotones As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
End Class
