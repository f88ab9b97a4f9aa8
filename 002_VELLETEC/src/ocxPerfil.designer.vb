<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ocxPerfil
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.chkHabilitar = New DevExpress.XtraEditors.ToggleSwitch()
        Me.lblComentario = New DevExpress.XtraEditors.LabelControl()
        Me.lblNombreControl = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.chkHabilitar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 201.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 282.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.chkHabilitar, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblComentario, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblNombreControl, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1400, 42)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'chkHabilitar
        '
        Me.chkHabilitar.Location = New System.Drawing.Point(204, 3)
        Me.chkHabilitar.Name = "chkHabilitar"
        Me.chkHabilitar.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkHabilitar.Properties.Appearance.Options.UseFont = True
        Me.chkHabilitar.Properties.OffText = "Deshabilitado"
        Me.chkHabilitar.Properties.OnText = "Habilitado"
        Me.chkHabilitar.Size = New System.Drawing.Size(262, 35)
        Me.chkHabilitar.TabIndex = 2
        '
        'lblComentario
        '
        Me.lblComentario.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblComentario.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComentario.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblComentario.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblComentario.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblComentario.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.lblComentario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblComentario.Location = New System.Drawing.Point(483, 10)
        Me.lblComentario.Margin = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.lblComentario.Name = "lblComentario"
        Me.lblComentario.Size = New System.Drawing.Size(85, 24)
        Me.lblComentario.TabIndex = 4
        Me.lblComentario.Text = "Visualizar"
        '
        'lblNombreControl
        '
        Me.lblNombreControl.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNombreControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblNombreControl.Location = New System.Drawing.Point(3, 8)
        Me.lblNombreControl.Margin = New System.Windows.Forms.Padding(3, 8, 3, 3)
        Me.lblNombreControl.Name = "lblNombreControl"
        Me.lblNombreControl.Size = New System.Drawing.Size(186, 24)
        Me.lblNombreControl.TabIndex = 5
        Me.lblNombreControl.Text = "Movimiento de Stock"
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Appearance.Options.UseBackColor = True
        '
        'ocxPerfil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ocxPerfil"
        Me.Size = New System.Drawing.Size(1400, 42)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.chkHabilitar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents chkHabilitar As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents lblComentario As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNombreControl As DevExpress.XtraEditors.LabelControl

End Class
