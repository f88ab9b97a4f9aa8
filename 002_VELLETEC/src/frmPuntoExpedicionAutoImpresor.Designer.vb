<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPuntoExpedicionAutoImpresor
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
        Me.lblPuntoExpedicion = New DevExpress.XtraEditors.LabelControl()
        Me.chkTicket = New DevExpress.XtraEditors.CheckEdit()
        Me.chkA4 = New DevExpress.XtraEditors.CheckEdit()
        Me.lblFormato = New DevExpress.XtraEditors.LabelControl()
        Me.cbxFormato = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnBotones = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        CType(Me.chkTicket.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkA4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxFormato.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblTitulo, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 2)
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
        Me.lblTitulo.Text = "AUTOIMPRESOR"
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Controls.Add(Me.lblPuntoExpedicion)
        Me.Panel1.Controls.Add(Me.chkTicket)
        Me.Panel1.Controls.Add(Me.chkA4)
        Me.Panel1.Controls.Add(Me.lblFormato)
        Me.Panel1.Controls.Add(Me.cbxFormato)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.TabIndex = 2
        '
        'lblPuntoExpedicion
        '
        Me.lblPuntoExpedicion.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblPuntoExpedicion.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblPuntoExpedicion.Appearance.Options.UseFont = True
        Me.lblPuntoExpedicion.Appearance.Options.UseForeColor = True
        Me.lblPuntoExpedicion.Location = New System.Drawing.Point(10, 12)
        Me.lblPuntoExpedicion.Text = "Punto de Expedicion"
        Me.lblPuntoExpedicion.Name = "lblPuntoExpedicion"
        Me.lblPuntoExpedicion.TabIndex = 3
        '
        'chkTicket
        '
        Me.chkTicket.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkTicket.Properties.Appearance.Options.UseFont = True
        Me.chkTicket.Properties.Caption = "Ticket"
        Me.chkTicket.Location = New System.Drawing.Point(100, 45)
        Me.chkTicket.Size = New System.Drawing.Size(150, 24)
        Me.chkTicket.Name = "chkTicket"
        Me.chkTicket.TabIndex = 4
        '
        'chkA4
        '
        Me.chkA4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkA4.Properties.Appearance.Options.UseFont = True
        Me.chkA4.Properties.Caption = "A4 (formato)"
        Me.chkA4.Location = New System.Drawing.Point(100, 75)
        Me.chkA4.Size = New System.Drawing.Size(150, 24)
        Me.chkA4.Name = "chkA4"
        Me.chkA4.TabIndex = 5
        '
        'lblFormato
        '
        Me.lblFormato.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblFormato.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblFormato.Appearance.Options.UseFont = True
        Me.lblFormato.Appearance.Options.UseForeColor = True
        Me.lblFormato.Location = New System.Drawing.Point(28, 113)
        Me.lblFormato.Text = "Formato:"
        Me.lblFormato.Name = "lblFormato"
        Me.lblFormato.TabIndex = 6
        '
        'cbxFormato
        '
        Me.cbxFormato.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.cbxFormato.Properties.Appearance.Options.UseFont = True
        Me.cbxFormato.Location = New System.Drawing.Point(100, 110)
        Me.cbxFormato.Size = New System.Drawing.Size(300, 26)
        Me.cbxFormato.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxFormato.Name = "cbxFormato"
        Me.cbxFormato.TabIndex = 7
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
        Me.btnBotones.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Guardar", Nothing, -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, -1, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Salir", Nothing, -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, -1, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False)})
        Me.btnBotones.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBotones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBotones.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.btnBotones.Name = "btnBotones"
        Me.btnBotones.TabIndex = 9
        '
        'frmPuntoExpedicionAutoImpresor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 280)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.KeyPreview = True
        Me.Name = "frmPuntoExpedicionAutoImpresor"
        Me.Text = "frmPuntoExpedicionAutoImpresor"
        CType(Me.chkTicket.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkA4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxFormato.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblTitulo As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblPuntoExpedicion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkTicket As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkA4 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblFormato As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxFormato As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnBotones As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
End Class
