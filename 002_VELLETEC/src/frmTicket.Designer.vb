<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTicket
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
        Me.OcxTicket1 = New VELLETEC.ocxTicket()
        Me.OcxTicketDetalle1 = New VELLETEC.ocxTicketDetalle()
        Me.OcxTicketProducto1 = New VELLETEC.ocxTicketProducto()
        Me.OcxTicketFunciones1 = New VELLETEC.ocxTicketFunciones()
        Me.OcxTicketPie1 = New VELLETEC.ocxTicketPie()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OcxTicket1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.OcxTicketDetalle1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.OcxTicketProducto1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.OcxTicketFunciones1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.OcxTicketPie1, 0, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 28.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1366, 768)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OcxTicket1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.OcxTicket1, 2)
        Me.OcxTicket1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OcxTicket1.Margin = New System.Windows.Forms.Padding(0)
        Me.OcxTicket1.Name = "OcxTicket1"
        Me.OcxTicket1.TabIndex = 3
        '
        'OcxTicketDetalle1
        '
        Me.OcxTicketDetalle1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OcxTicketDetalle1.Margin = New System.Windows.Forms.Padding(4, 2, 2, 2)
        Me.OcxTicketDetalle1.Name = "OcxTicketDetalle1"
        Me.OcxTicketDetalle1.TabIndex = 1
        '
        'OcxTicketProducto1
        '
        Me.OcxTicketProducto1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OcxTicketProducto1.Margin = New System.Windows.Forms.Padding(2)
        Me.OcxTicketProducto1.Name = "OcxTicketProducto1"
        Me.TableLayoutPanel1.SetRowSpan(Me.OcxTicketProducto1, 2)
        Me.OcxTicketProducto1.TabIndex = 0
        '
        'OcxTicketFunciones1
        '
        Me.OcxTicketFunciones1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OcxTicketFunciones1.Margin = New System.Windows.Forms.Padding(4, 2, 2, 2)
        Me.OcxTicketFunciones1.Name = "OcxTicketFunciones1"
        Me.OcxTicketFunciones1.TabIndex = 2
        '
        'OcxTicketPie1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.OcxTicketPie1, 2)
        Me.OcxTicketPie1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OcxTicketPie1.Margin = New System.Windows.Forms.Padding(0)
        Me.OcxTicketPie1.Name = "OcxTicketPie1"
        Me.OcxTicketPie1.TabIndex = 4
        '
        'frmTicket
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1366, 768)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.KeyPreview = True
        Me.Name = "frmTicket"
        Me.Text = "frmTicket"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OcxTicket1 As VELLETEC.ocxTicket
    Friend WithEvents OcxTicketDetalle1 As VELLETEC.ocxTicketDetalle
    Friend WithEvents OcxTicketProducto1 As VELLETEC.ocxTicketProducto
    Friend WithEvents OcxTicketFunciones1 As VELLETEC.ocxTicketFunciones
    Friend WithEvents OcxTicketPie1 As VELLETEC.ocxTicketPie
End Class
