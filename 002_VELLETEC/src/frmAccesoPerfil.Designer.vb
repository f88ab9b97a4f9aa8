<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAccesoPerfil
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblPerfil = New DevExpress.XtraEditors.LabelControl()
        Me.cbxPerfil = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblFormulario = New DevExpress.XtraEditors.LabelControl()
        Me.cbxFormulario = New DevExpress.XtraEditors.LookUpEdit()
        Me.OcxHabilitarPerfiles1 = New VELLETEC.ocxHabilitarPerfiles()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnBotones = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        CType(Me.cbxPerfil.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxFormulario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblTitulo, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.OcxHabilitarPerfiles1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lblTitulo
        '
        Me.lblTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTitulo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitulo.Font = New System.Drawing.Font("Tahoma", 20.0!)
        Me.lblTitulo.ForeColor = System.Drawing.Color.White
        Me.lblTitulo.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTitulo.Text = "ACCESO PERFILES"
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Controls.Add(Me.lblPerfil)
        Me.Panel1.Controls.Add(Me.cbxPerfil)
        Me.Panel1.Controls.Add(Me.lblFormulario)
        Me.Panel1.Controls.Add(Me.cbxFormulario)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.TabIndex = 2
        '
        'lblPerfil
        '
        Me.lblPerfil.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblPerfil.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblPerfil.Appearance.Options.UseFont = True
        Me.lblPerfil.Appearance.Options.UseForeColor = True
        Me.lblPerfil.Location = New System.Drawing.Point(44, 13)
        Me.lblPerfil.Text = "Perfil:"
        Me.lblPerfil.Name = "lblPerfil"
        Me.lblPerfil.TabIndex = 3
        '
        'cbxPerfil
        '
        Me.cbxPerfil.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxPerfil.Properties.Appearance.Options.UseFont = True
        Me.cbxPerfil.Location = New System.Drawing.Point(100, 10)
        Me.cbxPerfil.Size = New System.Drawing.Size(300, 26)
        Me.cbxPerfil.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxPerfil.Properties.NullText = ""
        Me.cbxPerfil.Name = "cbxPerfil"
        Me.cbxPerfil.TabIndex = 4
        '
        'lblFormulario
        '
        Me.lblFormulario.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblFormulario.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblFormulario.Appearance.Options.UseFont = True
        Me.lblFormulario.Appearance.Options.UseForeColor = True
        Me.lblFormulario.Location = New System.Drawing.Point(28, 53)
        Me.lblFormulario.Text = "Pantalla:"
        Me.lblFormulario.Name = "lblFormulario"
        Me.lblFormulario.TabIndex = 5
        '
        'cbxFormulario
        '
        Me.cbxFormulario.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxFormulario.Properties.Appearance.Options.UseFont = True
        Me.cbxFormulario.Location = New System.Drawing.Point(100, 50)
        Me.cbxFormulario.Size = New System.Drawing.Size(300, 26)
        Me.cbxFormulario.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxFormulario.Properties.NullText = ""
        Me.cbxFormulario.Name = "cbxFormulario"
        Me.cbxFormulario.TabIndex = 6
        '
        'OcxHabilitarPerfiles1
        '
        Me.OcxHabilitarPerfiles1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OcxHabilitarPerfiles1.Margin = New System.Windows.Forms.Padding(0)
        Me.OcxHabilitarPerfiles1.Name = "OcxHabilitarPerfiles1"
        Me.OcxHabilitarPerfiles1.TabIndex = 7
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Controls.Add(Me.btnBotones)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.TabIndex = 8
        '
        'btnBotones
        '
        Me.btnBotones.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Salir", Nothing, -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, -1, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False)})
        Me.btnBotones.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBotones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBotones.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.btnBotones.Name = "btnBotones"
        Me.btnBotones.TabIndex = 9
        '
        'frmAccesoPerfil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 600)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.KeyPreview = True
        Me.Name = "frmAccesoPerfil"
        Me.Text = "frmAccesoPerfil"
        CType(Me.cbxPerfil.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxFormulario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblTitulo As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblPerfil As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxPerfil As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblFormulario As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxFormulario As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents OcxHabilitarPerfiles1 As VELLETEC.ocxHabilitarPerfiles
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnBotones As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
End Class
