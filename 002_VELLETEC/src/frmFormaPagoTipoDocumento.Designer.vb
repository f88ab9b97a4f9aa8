<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFormaPagoTipoDocumento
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
        Me.lblTitulo = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotal = New DevExpress.XtraEditors.LabelControl()
        Me.lblTipoComprobante = New DevExpress.XtraEditors.LabelControl()
        Me.cbxTipoComprobante = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblImporte = New DevExpress.XtraEditors.LabelControl()
        Me.txtImporte = New DevExpress.XtraEditors.SpinEdit()
        Me.lblBoleta = New DevExpress.XtraEditors.LabelControl()
        Me.txtBoleta = New DevExpress.XtraEditors.TextEdit()
        Me.lblObservacion = New DevExpress.XtraEditors.LabelControl()
        Me.txtObservacion = New DevExpress.XtraEditors.TextEdit()
        Me.btnAceptar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancelar = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.cbxTipoComprobante.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBoleta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblTitulo, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTotal, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTipoComprobante, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.cbxTipoComprobante, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblImporte, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtImporte, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblBoleta, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtBoleta, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblObservacion, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txtObservacion, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnAceptar, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.btnCancelar, 1, 7)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 8
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(480, 340)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lblTitulo
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblTitulo, 2)
        Me.lblTitulo.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblTitulo.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTitulo.Appearance.Options.UseFont = True
        Me.lblTitulo.Appearance.Options.UseForeColor = True
        Me.lblTitulo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.TabIndex = 6
        Me.lblTitulo.Text = "DOCUMENTO"
        '
        'lblTotal
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.lblTotal, 2)
        Me.lblTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblTotal.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTotal.Appearance.Options.UseFont = True
        Me.lblTotal.Appearance.Options.UseForeColor = True
        Me.lblTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.TabIndex = 7
        Me.lblTotal.Text = "SALDO:"
        '
        'lblTipoComprobante
        '
        Me.lblTipoComprobante.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblTipoComprobante.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTipoComprobante.Appearance.Options.UseFont = True
        Me.lblTipoComprobante.Appearance.Options.UseForeColor = True
        Me.lblTipoComprobante.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTipoComprobante.Name = "lblTipoComprobante"
        Me.lblTipoComprobante.TabIndex = 8
        Me.lblTipoComprobante.Text = "TIPO:"
        '
        'cbxTipoComprobante
        '
        Me.cbxTipoComprobante.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbxTipoComprobante.Name = "cbxTipoComprobante"
        Me.cbxTipoComprobante.Properties.NullText = ""
        Me.cbxTipoComprobante.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.cbxTipoComprobante.Properties.Appearance.Options.UseFont = True
        Me.cbxTipoComprobante.TabIndex = 0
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
        Me.txtImporte.TabIndex = 1
        '
        'lblBoleta
        '
        Me.lblBoleta.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblBoleta.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblBoleta.Appearance.Options.UseFont = True
        Me.lblBoleta.Appearance.Options.UseForeColor = True
        Me.lblBoleta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblBoleta.Name = "lblBoleta"
        Me.lblBoleta.TabIndex = 10
        Me.lblBoleta.Text = "DOCUMENTO N°:"
        '
        'txtBoleta
        '
        Me.txtBoleta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBoleta.Name = "txtBoleta"
        Me.txtBoleta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txtBoleta.Properties.Appearance.Options.UseFont = True
        Me.txtBoleta.TabIndex = 2
        '
        'lblObservacion
        '
        Me.lblObservacion.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblObservacion.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblObservacion.Appearance.Options.UseFont = True
        Me.lblObservacion.Appearance.Options.UseForeColor = True
        Me.lblObservacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblObservacion.Name = "lblObservacion"
        Me.lblObservacion.TabIndex = 11
        Me.lblObservacion.Text = "OBSERVACION:"
        '
        'txtObservacion
        '
        Me.txtObservacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtObservacion.Name = "txtObservacion"
        Me.txtObservacion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txtObservacion.Properties.Appearance.Options.UseFont = True
        Me.txtObservacion.TabIndex = 3
        '
        'btnAceptar
        '
        Me.btnAceptar.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.btnAceptar.Appearance.Options.UseFont = True
        Me.btnAceptar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.TabIndex = 4
        Me.btnAceptar.Text = "ACEPTAR"
        '
        'btnCancelar
        '
        Me.btnCancelar.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancelar.Appearance.Options.UseFont = True
        Me.btnCancelar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.TabIndex = 5
        Me.btnCancelar.Text = "CANCELAR"
        '
        'frmFormaPagoTipoDocumento
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(480, 340)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.KeyPreview = True
        Me.Name = "frmFormaPagoTipoDocumento"
        Me.Text = "frmFormaPagoTipoDocumento"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.cbxTipoComprobante.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBoleta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblTitulo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTipoComprobante As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxTipoComprobante As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblImporte As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImporte As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblBoleta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBoleta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblObservacion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObservacion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnAceptar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancelar As DevExpress.XtraEditors.SimpleButton
End Class
