<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFormaPagoTipoTarjeta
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
        Me.OcxTarjeta1 = New VELLETEC.ocxTarjeta()
        Me.lblTotal = New DevExpress.XtraEditors.LabelControl()
        Me.lblImporte = New DevExpress.XtraEditors.LabelControl()
        Me.txtImporte = New DevExpress.XtraEditors.SpinEdit()
        Me.lblBoleta = New DevExpress.XtraEditors.LabelControl()
        Me.txtBoleta = New DevExpress.XtraEditors.TextEdit()
        Me.lblObservacion = New DevExpress.XtraEditors.LabelControl()
        Me.txtObservacion = New DevExpress.XtraEditors.TextEdit()
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancelar = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBoleta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 220.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OcxTarjeta1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTotal, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblImporte, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtImporte, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblBoleta, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtBoleta, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblObservacion, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtObservacion, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btnAceptar, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCancelar, 2, 5)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(620, 260)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OcxTarjeta1
        '
        Me.OcxTarjeta1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OcxTarjeta1.Name = "OcxTarjeta1"
        Me.TableLayoutPanel1.SetRowSpan(Me.OcxTarjeta1, 6)
        Me.OcxTarjeta1.TabIndex = 10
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
        Me.lblTotal.Text = "SALDO:"
        '
        'lblImporte
        '
        Me.lblImporte.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblImporte.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblImporte.Appearance.Options.UseFont = True
        Me.lblImporte.Appearance.Options.UseForeColor = True
        Me.lblImporte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblImporte.Name = "lblImporte"
        Me.lblImporte.TabIndex = 7
        Me.lblImporte.Text = "IMPORTE:"
        '
        'txtImporte
        '
        Me.txtImporte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtImporte.Name = "txtImporte"
        Me.txtImporte.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txtImporte.Properties.Appearance.Options.UseFont = True
        Me.txtImporte.TabIndex = 0
        '
        'lblBoleta
        '
        Me.lblBoleta.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblBoleta.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblBoleta.Appearance.Options.UseFont = True
        Me.lblBoleta.Appearance.Options.UseForeColor = True
        Me.lblBoleta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBoleta.Name = "lblBoleta"
        Me.lblBoleta.TabIndex = 8
        Me.lblBoleta.Text = "BOLETA N°:"
        '
        'txtBoleta
        '
        Me.txtBoleta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBoleta.Name = "txtBoleta"
        Me.txtBoleta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txtBoleta.Properties.Appearance.Options.UseFont = True
        Me.txtBoleta.TabIndex = 1
        '
        'lblObservacion
        '
        Me.lblObservacion.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblObservacion.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblObservacion.Appearance.Options.UseFont = True
        Me.lblObservacion.Appearance.Options.UseForeColor = True
        Me.lblObservacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblObservacion.Name = "lblObservacion"
        Me.lblObservacion.TabIndex = 9
        Me.lblObservacion.Text = "OBSERVACION:"
        '
        'txtObservacion
        '
        Me.txtObservacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtObservacion.Name = "txtObservacion"
        Me.txtObservacion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txtObservacion.Properties.Appearance.Options.UseFont = True
        Me.txtObservacion.TabIndex = 2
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
        'btnCancelar
        '
        Me.btnCancelar.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancelar.Appearance.Options.UseFont = True
        Me.btnCancelar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.TabIndex = 4
        Me.btnCancelar.Text = "CANCELAR"
        '
        'frmFormaPagoTipoTarjeta
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(620, 260)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.KeyPreview = True
        Me.Name = "frmFormaPagoTipoTarjeta"
        Me.Text = "frmFormaPagoTipoTarjeta"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBoleta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OcxTarjeta1 As VELLETEC.ocxTarjeta
    Friend WithEvents lblTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblImporte As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImporte As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblBoleta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBoleta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblObservacion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObservacion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancelar As DevExpress.XtraEditors.SimpleButton
End Class
