<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProductoPrecioPorcentaje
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
        Me.lblCosto = New DevExpress.XtraEditors.LabelControl()
        Me.txtCosto = New DevExpress.XtraEditors.SpinEdit()
        Me.lblPorcentaje = New DevExpress.XtraEditors.LabelControl()
        Me.txtPorcentaje = New DevExpress.XtraEditors.SpinEdit()
        Me.lblPrecio = New DevExpress.XtraEditors.LabelControl()
        Me.txtPrecio = New DevExpress.XtraEditors.SpinEdit()
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancelar = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtCosto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorcentaje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrecio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 140.0!))
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblTitulo, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTitulo, 0, 0)
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnAceptar, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCancelar, 2, 2)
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
        Me.lblTitulo.Text = "PRECIO POR PORCENTAJE"
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Controls.Add(Me.lblCosto)
        Me.Panel1.Controls.Add(Me.txtCosto)
        Me.Panel1.Controls.Add(Me.lblPorcentaje)
        Me.Panel1.Controls.Add(Me.txtPorcentaje)
        Me.Panel1.Controls.Add(Me.lblPrecio)
        Me.Panel1.Controls.Add(Me.txtPrecio)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.TabIndex = 2
        '
        'lblCosto
        '
        Me.lblCosto.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblCosto.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblCosto.Appearance.Options.UseFont = True
        Me.lblCosto.Appearance.Options.UseForeColor = True
        Me.lblCosto.Location = New System.Drawing.Point(82, 17)
        Me.lblCosto.Text = "Costo:"
        Me.lblCosto.Name = "lblCosto"
        Me.lblCosto.TabIndex = 3
        '
        'txtCosto
        '
        Me.txtCosto.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtCosto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtCosto.Properties.Appearance.Options.UseFont = True
        Me.txtCosto.Location = New System.Drawing.Point(135, 14)
        Me.txtCosto.Size = New System.Drawing.Size(160, 26)
        Me.txtCosto.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtCosto.Enabled = False
        Me.txtCosto.Name = "txtCosto"
        Me.txtCosto.TabIndex = 4
        '
        'lblPorcentaje
        '
        Me.lblPorcentaje.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblPorcentaje.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblPorcentaje.Appearance.Options.UseFont = True
        Me.lblPorcentaje.Appearance.Options.UseForeColor = True
        Me.lblPorcentaje.Location = New System.Drawing.Point(45, 53)
        Me.lblPorcentaje.Text = "Porcentaje:"
        Me.lblPorcentaje.Name = "lblPorcentaje"
        Me.lblPorcentaje.TabIndex = 5
        '
        'txtPorcentaje
        '
        Me.txtPorcentaje.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPorcentaje.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtPorcentaje.Properties.Appearance.Options.UseFont = True
        Me.txtPorcentaje.Location = New System.Drawing.Point(135, 50)
        Me.txtPorcentaje.Size = New System.Drawing.Size(100, 26)
        Me.txtPorcentaje.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtPorcentaje.Name = "txtPorcentaje"
        Me.txtPorcentaje.TabIndex = 6
        '
        'lblPrecio
        '
        Me.lblPrecio.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblPrecio.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblPrecio.Appearance.Options.UseFont = True
        Me.lblPrecio.Appearance.Options.UseForeColor = True
        Me.lblPrecio.Location = New System.Drawing.Point(78, 89)
        Me.lblPrecio.Text = "Precio:"
        Me.lblPrecio.Name = "lblPrecio"
        Me.lblPrecio.TabIndex = 7
        '
        'txtPrecio
        '
        Me.txtPrecio.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPrecio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtPrecio.Properties.Appearance.Options.UseFont = True
        Me.txtPrecio.Location = New System.Drawing.Point(135, 86)
        Me.txtPrecio.Size = New System.Drawing.Size(160, 26)
        Me.txtPrecio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtPrecio.Name = "txtPrecio"
        Me.txtPrecio.TabIndex = 8
        '
        'btnAceptar
        '
        Me.btnAceptar.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnAceptar.Appearance.Options.UseFont = True
        Me.btnAceptar.Text = "ACEPTAR"
        Me.btnAceptar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAceptar.Margin = New System.Windows.Forms.Padding(8)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.TabIndex = 9
        '
        'btnCancelar
        '
        Me.btnCancelar.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnCancelar.Appearance.Options.UseFont = True
        Me.btnCancelar.Text = "CANCELAR"
        Me.btnCancelar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancelar.Margin = New System.Windows.Forms.Padding(8)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.TabIndex = 10
        '
        'frmProductoPrecioPorcentaje
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 260)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.KeyPreview = True
        Me.Name = "frmProductoPrecioPorcentaje"
        Me.Text = "frmProductoPrecioPorcentaje"
        CType(Me.txtCosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorcentaje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrecio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblTitulo As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblCosto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCosto As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblPorcentaje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPorcentaje As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblPrecio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPrecio As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancelar As DevExpress.XtraEditors.SimpleButton
End Class
