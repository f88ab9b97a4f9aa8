<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ocxTicketFunciones
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnCobrar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFacturar = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnBocaCobranza = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReservas = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDevolucion = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDescuento = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRecibo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnImprimir = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnCobrar, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnFacturar, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 57.1875!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 42.8125!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(572, 320)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'btnCobrar
        '
        Me.btnCobrar.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCobrar.Appearance.BackColor2 = System.Drawing.Color.Honeydew
        Me.btnCobrar.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCobrar.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.btnCobrar.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnCobrar.Appearance.Options.UseBackColor = True
        Me.btnCobrar.Appearance.Options.UseFont = True
        Me.btnCobrar.Appearance.Options.UseForeColor = True
        Me.btnCobrar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.TableLayoutPanel1.SetColumnSpan(Me.btnCobrar, 2)
        Me.btnCobrar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCobrar.Location = New System.Drawing.Point(1, 1)
        Me.btnCobrar.Margin = New System.Windows.Forms.Padding(1)
        Me.btnCobrar.Name = "btnCobrar"
        Me.btnCobrar.Size = New System.Drawing.Size(378, 181)
        Me.btnCobrar.TabIndex = 0
        Me.btnCobrar.Text = "COBRAR"
        '
        'btnFacturar
        '
        Me.btnFacturar.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnFacturar.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFacturar.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.btnFacturar.Appearance.Options.UseBackColor = True
        Me.btnFacturar.Appearance.Options.UseFont = True
        Me.btnFacturar.Appearance.Options.UseForeColor = True
        Me.btnFacturar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnFacturar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnFacturar.Location = New System.Drawing.Point(381, 1)
        Me.btnFacturar.Margin = New System.Windows.Forms.Padding(1)
        Me.btnFacturar.Name = "btnFacturar"
        Me.btnFacturar.Size = New System.Drawing.Size(190, 181)
        Me.btnFacturar.TabIndex = 1
        Me.btnFacturar.Text = "FACTURAR"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 6
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel2, 3)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.Controls.Add(Me.btnBocaCobranza, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnReservas, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnDevolucion, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnDescuento, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnRecibo, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnImprimir, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.GrowStyle = System.Windows.Forms.TableLayoutPanelGrowStyle.AddColumns
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 183)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(572, 137)
        Me.TableLayoutPanel2.TabIndex = 8
        '
        'btnBocaCobranza
        '
        Me.btnBocaCobranza.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnBocaCobranza.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBocaCobranza.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.btnBocaCobranza.Appearance.Options.UseBackColor = True
        Me.btnBocaCobranza.Appearance.Options.UseFont = True
        Me.btnBocaCobranza.Appearance.Options.UseForeColor = True
        Me.btnBocaCobranza.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnBocaCobranza.Location = New System.Drawing.Point(476, 1)
        Me.btnBocaCobranza.Margin = New System.Windows.Forms.Padding(1)
        Me.btnBocaCobranza.Name = "btnBocaCobranza"
        Me.btnBocaCobranza.Size = New System.Drawing.Size(93, 135)
        Me.btnBocaCobranza.TabIndex = 5
        Me.btnBocaCobranza.Text = "BOCA DE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "COBRANZA"
        Me.btnBocaCobranza.Visible = False
        '
        'btnReservas
        '
        Me.btnReservas.Appearance.BackColor = System.Drawing.Color.Gainsboro
        Me.btnReservas.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReservas.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.btnReservas.Appearance.Options.UseBackColor = True
        Me.btnReservas.Appearance.Options.UseFont = True
        Me.btnReservas.Appearance.Options.UseForeColor = True
        Me.btnReservas.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnReservas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnReservas.Location = New System.Drawing.Point(1, 1)
        Me.btnReservas.Margin = New System.Windows.Forms.Padding(1)
        Me.btnReservas.Name = "btnReservas"
        Me.btnReservas.Size = New System.Drawing.Size(93, 135)
        Me.btnReservas.TabIndex = 1
        Me.btnReservas.Text = "RESERVA"
        Me.btnReservas.Visible = False
        '
        'btnDevolucion
        '
        Me.btnDevolucion.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnDevolucion.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDevolucion.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.btnDevolucion.Appearance.Options.UseBackColor = True
        Me.btnDevolucion.Appearance.Options.UseFont = True
        Me.btnDevolucion.Appearance.Options.UseForeColor = True
        Me.btnDevolucion.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnDevolucion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDevolucion.Location = New System.Drawing.Point(286, 1)
        Me.btnDevolucion.Margin = New System.Windows.Forms.Padding(1)
        Me.btnDevolucion.Name = "btnDevolucion"
        Me.btnDevolucion.Size = New System.Drawing.Size(93, 135)
        Me.btnDevolucion.TabIndex = 3
        Me.btnDevolucion.Text = "DEVOLUCION"
        '
        'btnDescuento
        '
        Me.btnDescuento.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnDescuento.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDescuento.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.btnDescuento.Appearance.Options.UseBackColor = True
        Me.btnDescuento.Appearance.Options.UseFont = True
        Me.btnDescuento.Appearance.Options.UseForeColor = True
        Me.btnDescuento.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnDescuento.Location = New System.Drawing.Point(381, 1)
        Me.btnDescuento.Margin = New System.Windows.Forms.Padding(1)
        Me.btnDescuento.Name = "btnDescuento"
        Me.btnDescuento.Size = New System.Drawing.Size(93, 135)
        Me.btnDescuento.TabIndex = 4
        Me.btnDescuento.Text = "DESCUENTO"
        '
        'btnRecibo
        '
        Me.btnRecibo.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnRecibo.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecibo.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.btnRecibo.Appearance.Options.UseBackColor = True
        Me.btnRecibo.Appearance.Options.UseFont = True
        Me.btnRecibo.Appearance.Options.UseForeColor = True
        Me.btnRecibo.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnRecibo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnRecibo.Location = New System.Drawing.Point(191, 1)
        Me.btnRecibo.Margin = New System.Windows.Forms.Padding(1)
        Me.btnRecibo.Name = "btnRecibo"
        Me.btnRecibo.Size = New System.Drawing.Size(93, 135)
        Me.btnRecibo.TabIndex = 2
        Me.btnRecibo.Text = "RECIBO"
        '
        'btnImprimir
        '
        Me.btnImprimir.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.btnImprimir.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImprimir.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.btnImprimir.Appearance.Options.UseBackColor = True
        Me.btnImprimir.Appearance.Options.UseFont = True
        Me.btnImprimir.Appearance.Options.UseForeColor = True
        Me.btnImprimir.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnImprimir.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnImprimir.Location = New System.Drawing.Point(96, 1)
        Me.btnImprimir.Margin = New System.Windows.Forms.Padding(1)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(93, 135)
        Me.btnImprimir.TabIndex = 0
        Me.btnImprimir.Text = "IMPRIMIR"
        '
        'ocxTicketFunciones
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ocxTicketFunciones"
        Me.Size = New System.Drawing.Size(572, 320)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnFacturar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCobrar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnDevolucion As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDescuento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRecibo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReservas As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBocaCobranza As DevExpress.XtraEditors.SimpleButton

End Class
