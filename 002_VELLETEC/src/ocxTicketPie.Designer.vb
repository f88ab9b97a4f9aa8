<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ocxTicketPie
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl reemplaza al método Dispose para limpiar la lista de componentes.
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
        Me.lblSucursal = New DevExpress.XtraEditors.LabelControl()
        Me.lblTerminal = New DevExpress.XtraEditors.LabelControl()
        Me.lblUsuario = New DevExpress.XtraEditors.LabelControl()
        Me.lblCaja = New DevExpress.XtraEditors.LabelControl()
        Me.lblItems = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotal = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblSucursal, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTerminal, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblUsuario, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblCaja, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblItems, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTotal, 5, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1200, 28)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lblSucursal
        '
        Me.lblSucursal.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblSucursal.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblSucursal.Appearance.Options.UseFont = True
        Me.lblSucursal.Appearance.Options.UseForeColor = True
        Me.lblSucursal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblSucursal.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblSucursal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSucursal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSucursal.Name = "lblSucursal"
        Me.lblSucursal.TabIndex = 1
        '
        'lblTerminal
        '
        Me.lblTerminal.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblTerminal.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblTerminal.Appearance.Options.UseFont = True
        Me.lblTerminal.Appearance.Options.UseForeColor = True
        Me.lblTerminal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblTerminal.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblTerminal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTerminal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTerminal.Name = "lblTerminal"
        Me.lblTerminal.TabIndex = 2
        '
        'lblUsuario
        '
        Me.lblUsuario.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblUsuario.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblUsuario.Appearance.Options.UseFont = True
        Me.lblUsuario.Appearance.Options.UseForeColor = True
        Me.lblUsuario.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblUsuario.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblUsuario.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblUsuario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.TabIndex = 3
        '
        'lblCaja
        '
        Me.lblCaja.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblCaja.Appearance.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblCaja.Appearance.Options.UseFont = True
        Me.lblCaja.Appearance.Options.UseForeColor = True
        Me.lblCaja.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblCaja.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCaja.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCaja.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCaja.Name = "lblCaja"
        Me.lblCaja.TabIndex = 4
        '
        'lblItems
        '
        Me.lblItems.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblItems.Appearance.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblItems.Appearance.Options.UseFont = True
        Me.lblItems.Appearance.Options.UseForeColor = True
        Me.lblItems.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblItems.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblItems.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblItems.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblItems.Name = "lblItems"
        Me.lblItems.TabIndex = 5
        '
        'lblTotal
        '
        Me.lblTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblTotal.Appearance.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblTotal.Appearance.Options.UseFont = True
        Me.lblTotal.Appearance.Options.UseForeColor = True
        Me.lblTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTotal.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblTotal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.TabIndex = 6
        '
        'ocxTicketPie
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ocxTicketPie"
        Me.Size = New System.Drawing.Size(1200, 28)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblSucursal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTerminal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblUsuario As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCaja As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblItems As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTotal As DevExpress.XtraEditors.LabelControl
End Class
