<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ocxTicketDetalle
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ocxTicketDetalle))
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EliminarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ObservacionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ComplementoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.AsignarMascotaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AsignarPersonalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.dgvDetalle = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.txtTotal = New DevExpress.XtraEditors.TextEdit
        Me.lblTotal = New DevExpress.XtraEditors.LabelControl
        Me.btnOpcionesDetalle = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.ButtonEdit1 = New DevExpress.XtraEditors.ButtonEdit
        Me.flpCotizacion = New System.Windows.Forms.FlowLayoutPanel
        Me.lblTotalMonedaLocal = New DevExpress.XtraEditors.LabelControl
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.dgvDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.txtTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ButtonEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.flpCotizacion.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.GridControl1, 3)
        Me.GridControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.dgvDetalle
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(532, 347)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvDetalle})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EliminarToolStripMenuItem, Me.ObservacionToolStripMenuItem, Me.ComplementoToolStripMenuItem, Me.ToolStripSeparator1, Me.AsignarMascotaToolStripMenuItem, Me.AsignarPersonalToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(163, 120)
        '
        'EliminarToolStripMenuItem
        '
        Me.EliminarToolStripMenuItem.Image = CType(resources.GetObject("EliminarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EliminarToolStripMenuItem.Name = "EliminarToolStripMenuItem"
        Me.EliminarToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.EliminarToolStripMenuItem.Text = "Eliminar"
        '
        'ObservacionToolStripMenuItem
        '
        Me.ObservacionToolStripMenuItem.Image = CType(resources.GetObject("ObservacionToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ObservacionToolStripMenuItem.Name = "ObservacionToolStripMenuItem"
        Me.ObservacionToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ObservacionToolStripMenuItem.Text = "Observacion"
        '
        'ComplementoToolStripMenuItem
        '
        Me.ComplementoToolStripMenuItem.Image = CType(resources.GetObject("ComplementoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ComplementoToolStripMenuItem.Name = "ComplementoToolStripMenuItem"
        Me.ComplementoToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ComplementoToolStripMenuItem.Text = "Complemento"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(159, 6)
        '
        'AsignarMascotaToolStripMenuItem
        '
        Me.AsignarMascotaToolStripMenuItem.Image = CType(resources.GetObject("AsignarMascotaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AsignarMascotaToolStripMenuItem.Name = "AsignarMascotaToolStripMenuItem"
        Me.AsignarMascotaToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.AsignarMascotaToolStripMenuItem.Text = "Asignar Mascota"
        '
        'AsignarPersonalToolStripMenuItem
        '
        Me.AsignarPersonalToolStripMenuItem.Image = CType(resources.GetObject("AsignarPersonalToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AsignarPersonalToolStripMenuItem.Name = "AsignarPersonalToolStripMenuItem"
        Me.AsignarPersonalToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.AsignarPersonalToolStripMenuItem.Text = "Asignar Personal"
        '
        'dgvDetalle
        '
        Me.dgvDetalle.Appearance.Row.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgvDetalle.Appearance.Row.Options.UseBackColor = True
        Me.dgvDetalle.GridControl = Me.GridControl1
        Me.dgvDetalle.Name = "dgvDetalle"
        Me.dgvDetalle.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.dgvDetalle.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 258.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 128.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.txtTotal, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblTotal, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.GridControl1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnOpcionesDetalle, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonEdit1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.flpCotizacion, 2, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 13.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(532, 456)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'txtTotal
        '
        Me.txtTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTotal.EditValue = "999.999.999"
        Me.txtTotal.Location = New System.Drawing.Point(404, 371)
        Me.txtTotal.Margin = New System.Windows.Forms.Padding(0)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotal.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotal.Properties.Appearance.Options.UseFont = True
        Me.txtTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotal.Properties.AutoHeight = False
        Me.txtTotal.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtTotal.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.txtTotal.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtTotal.Properties.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(128, 72)
        Me.txtTotal.TabIndex = 3
        '
        'lblTotal
        '
        Me.lblTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.lblTotal.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTotal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTotal.Location = New System.Drawing.Point(258, 371)
        Me.lblTotal.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(146, 72)
        Me.lblTotal.TabIndex = 2
        Me.lblTotal.Text = "TOTAL:"
        '
        'btnOpcionesDetalle
        '
        Me.btnOpcionesDetalle.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Eliminar", CType(resources.GetObject("btnOpcionesDetalle.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Mas", CType(resources.GetObject("btnOpcionesDetalle.Buttons1"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Menos", CType(resources.GetObject("btnOpcionesDetalle.Buttons2"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Obs.", CType(resources.GetObject("btnOpcionesDetalle.Buttons3"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Cantidad", CType(resources.GetObject("btnOpcionesDetalle.Buttons4"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1)})
        Me.btnOpcionesDetalle.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOpcionesDetalle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOpcionesDetalle.Location = New System.Drawing.Point(3, 374)
        Me.btnOpcionesDetalle.Name = "btnOpcionesDetalle"
        Me.TableLayoutPanel1.SetRowSpan(Me.btnOpcionesDetalle, 2)
        Me.btnOpcionesDetalle.Size = New System.Drawing.Size(252, 79)
        Me.btnOpcionesDetalle.TabIndex = 1
        Me.btnOpcionesDetalle.Text = "WindowsUIButtonPanel1"
        Me.btnOpcionesDetalle.ToolTipController = Me.ToolTipController1
        '
        'ButtonEdit1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.ButtonEdit1, 3)
        Me.ButtonEdit1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonEdit1.Location = New System.Drawing.Point(0, 347)
        Me.ButtonEdit1.Margin = New System.Windows.Forms.Padding(0)
        Me.ButtonEdit1.Name = "ButtonEdit1"
        Me.ButtonEdit1.Properties.Appearance.BackColor = System.Drawing.Color.PaleTurquoise
        Me.ButtonEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonEdit1.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ButtonEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.ButtonEdit1.Properties.Appearance.Options.UseFont = True
        Me.ButtonEdit1.Properties.Appearance.Options.UseForeColor = True
        Me.ButtonEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ButtonEdit1.Size = New System.Drawing.Size(532, 22)
        Me.ButtonEdit1.TabIndex = 4
        Me.ButtonEdit1.ToolTip = "Escriba cualquier comentario para  el Ticket"
        '
        'flpCotizacion
        '
        Me.flpCotizacion.Controls.Add(Me.lblTotalMonedaLocal)
        Me.flpCotizacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flpCotizacion.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.flpCotizacion.Location = New System.Drawing.Point(404, 443)
        Me.flpCotizacion.Margin = New System.Windows.Forms.Padding(0)
        Me.flpCotizacion.Name = "flpCotizacion"
        Me.flpCotizacion.Size = New System.Drawing.Size(128, 13)
        Me.flpCotizacion.TabIndex = 5
        Me.flpCotizacion.Visible = False
        '
        'lblTotalMonedaLocal
        '
        Me.lblTotalMonedaLocal.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalMonedaLocal.Appearance.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalMonedaLocal.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        Me.lblTotalMonedaLocal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTotalMonedaLocal.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblTotalMonedaLocal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblTotalMonedaLocal.Location = New System.Drawing.Point(97, 0)
        Me.lblTotalMonedaLocal.Margin = New System.Windows.Forms.Padding(0)
        Me.lblTotalMonedaLocal.Name = "lblTotalMonedaLocal"
        Me.lblTotalMonedaLocal.Size = New System.Drawing.Size(31, 13)
        Me.lblTotalMonedaLocal.TabIndex = 19
        Me.lblTotalMonedaLocal.Text = "7.800"
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Appearance.Options.UseBackColor = True
        '
        'ocxTicketDetalle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "ocxTicketDetalle"
        Me.Size = New System.Drawing.Size(532, 456)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.dgvDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.txtTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ButtonEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.flpCotizacion.ResumeLayout(False)
        Me.flpCotizacion.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvDetalle As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnOpcionesDetalle As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents EliminarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ObservacionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AsignarMascotaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AsignarPersonalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonEdit1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents ComplementoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents flpCotizacion As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblTotalMonedaLocal As DevExpress.XtraEditors.LabelControl
End Class
