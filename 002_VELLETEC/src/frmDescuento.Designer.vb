<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDescuento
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblTotal = New DevExpress.XtraEditors.LabelControl()
        Me.lblProducto = New DevExpress.XtraEditors.LabelControl()
        Me.cbxProducto = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblPorcentaje = New DevExpress.XtraEditors.LabelControl()
        Me.txtPorcentaje = New DevExpress.XtraEditors.SpinEdit()
        Me.lblImporte = New DevExpress.XtraEditors.LabelControl()
        Me.txtImporte = New DevExpress.XtraEditors.SpinEdit()
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.cbxProducto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorcentaje.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblTotal, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblProducto, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.cbxProducto, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPorcentaje, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtPorcentaje, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblImporte, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtImporte, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btnAceptar, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.btnSalir, 1, 4)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(440, 240)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lblTotal
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblTotal, 2)
        Me.lblTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblTotal.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTotal.Appearance.Options.UseFont = True
        Me.lblTotal.Appearance.Options.UseForeColor = True
        Me.lblTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.TabIndex = 6
        Me.lblTotal.Text = "TOTAL:"
        '
        'lblProducto
        '
        Me.lblProducto.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblProducto.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblProducto.Appearance.Options.UseFont = True
        Me.lblProducto.Appearance.Options.UseForeColor = True
        Me.lblProducto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProducto.Name = "lblProducto"
        Me.lblProducto.TabIndex = 7
        Me.lblProducto.Text = "PRODUCTO:"
        '
        'cbxProducto
        '
        Me.cbxProducto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxProducto.Name = "cbxProducto"
        Me.cbxProducto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.cbxProducto.Properties.Appearance.Options.UseFont = True
        Me.cbxProducto.Properties.NullText = ""
        Me.cbxProducto.TabIndex = 0
        '
        'lblPorcentaje
        '
        Me.lblPorcentaje.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblPorcentaje.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblPorcentaje.Appearance.Options.UseFont = True
        Me.lblPorcentaje.Appearance.Options.UseForeColor = True
        Me.lblPorcentaje.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPorcentaje.Name = "lblPorcentaje"
        Me.lblPorcentaje.TabIndex = 8
        Me.lblPorcentaje.Text = "PORCENTAJE %:"
        '
        'txtPorcentaje
        '
        Me.txtPorcentaje.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtPorcentaje.Name = "txtPorcentaje"
        Me.txtPorcentaje.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txtPorcentaje.Properties.Appearance.Options.UseFont = True
        Me.txtPorcentaje.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.txtPorcentaje.TabIndex = 1
        '
        'lblImporte
        '
        Me.lblImporte.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblImporte.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblImporte.Appearance.Options.UseFont = True
        Me.lblImporte.Appearance.Options.UseForeColor = True
        Me.lblImporte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblImporte.Name = "lblImporte"
        Me.lblImporte.TabIndex = 9
        Me.lblImporte.Text = "IMPORTE:"
        '
        'txtImporte
        '
        Me.txtImporte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtImporte.Name = "txtImporte"
        Me.txtImporte.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txtImporte.Properties.Appearance.Options.UseFont = True
        Me.txtImporte.TabIndex = 2
        '
        'btnAceptar
        '
        Me.btnAceptar.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.btnAceptar.Appearance.Options.UseFont = True
        Me.btnAceptar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.TabIndex = 3
        Me.btnAceptar.Text = "ACEPTAR"
        '
        'btnSalir
        '
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.TabIndex = 4
        Me.btnSalir.Text = "SALIR"
        '
        'frmDescuento
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 240)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frmDescuento"
        Me.Text = "frmDescuento"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.cbxProducto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorcentaje.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProducto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxProducto As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblPorcentaje As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPorcentaje As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblImporte As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImporte As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraEditors.SimpleButton
End Class
