<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuscarComprobante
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

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBuscarComprobante))
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IncluirAFavoritosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.dgv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.WindowsUIButtonPanel1 = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.txtBusqueda = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.dgvDetalle = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBusqueda.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 113.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 249.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 94.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnBuscar, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GridControl1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.WindowsUIButtonPanel1, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtBusqueda, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GridControl2, 0, 4)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 36.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 226.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1044, 636)
        Me.TableLayoutPanel1.TabIndex = 4
        '
        'btnBuscar
        '
        Me.btnBuscar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnBuscar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBuscar.Location = New System.Drawing.Point(949, 68)
        Me.btnBuscar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnBuscar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBuscar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(94, 36)
        Me.btnBuscar.TabIndex = 1
        '
        'GridControl1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.GridControl1, 3)
        Me.GridControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(1, 104)
        Me.GridControl1.MainView = Me.dgv
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl1.Name = "GridControl1"
        Me.TableLayoutPanel1.SetRowSpan(Me.GridControl1, 2)
        Me.GridControl1.Size = New System.Drawing.Size(948, 304)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ToolTipController = Me.ToolTipController1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgv})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditarToolStripMenuItem, Me.IncluirAFavoritosToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(168, 48)
        '
        'EditarToolStripMenuItem
        '
        Me.EditarToolStripMenuItem.Name = "EditarToolStripMenuItem"
        Me.EditarToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.EditarToolStripMenuItem.Text = "Editar"
        '
        'IncluirAFavoritosToolStripMenuItem
        '
        Me.IncluirAFavoritosToolStripMenuItem.Name = "IncluirAFavoritosToolStripMenuItem"
        Me.IncluirAFavoritosToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.IncluirAFavoritosToolStripMenuItem.Text = "Incluir a Favoritos"
        '
        'dgv
        '
        Me.dgv.GridControl = Me.GridControl1
        Me.dgv.Name = "dgv"
        Me.dgv.OptionsView.ShowGroupPanel = False
        '
        'WindowsUIButtonPanel1
        '
        Me.WindowsUIButtonPanel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WindowsUIButtonPanel1.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Aceptar", CType(resources.GetObject("WindowsUIButtonPanel1.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Cancelar", CType(resources.GetObject("WindowsUIButtonPanel1.Buttons1"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1)})
        Me.WindowsUIButtonPanel1.ContentAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.WindowsUIButtonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WindowsUIButtonPanel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.WindowsUIButtonPanel1.Location = New System.Drawing.Point(949, 104)
        Me.WindowsUIButtonPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.WindowsUIButtonPanel1.Name = "WindowsUIButtonPanel1"
        Me.WindowsUIButtonPanel1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.WindowsUIButtonPanel1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 20)
        Me.TableLayoutPanel1.SetRowSpan(Me.WindowsUIButtonPanel1, 3)
        Me.WindowsUIButtonPanel1.Size = New System.Drawing.Size(94, 531)
        Me.WindowsUIButtonPanel1.TabIndex = 4
        Me.WindowsUIButtonPanel1.Text = "WindowsUIButtonPanel1"
        Me.WindowsUIButtonPanel1.ToolTipController = Me.ToolTipController1
        '
        'txtBusqueda
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.txtBusqueda, 2)
        Me.txtBusqueda.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtBusqueda.EditValue = ""
        Me.txtBusqueda.Location = New System.Drawing.Point(114, 68)
        Me.txtBusqueda.Margin = New System.Windows.Forms.Padding(0)
        Me.txtBusqueda.Name = "txtBusqueda"
        Me.txtBusqueda.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtBusqueda.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBusqueda.Properties.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.txtBusqueda.Properties.Appearance.Options.UseBackColor = True
        Me.txtBusqueda.Properties.Appearance.Options.UseFont = True
        Me.txtBusqueda.Properties.Appearance.Options.UseForeColor = True
        Me.txtBusqueda.Properties.Appearance.Options.UseTextOptions = True
        Me.txtBusqueda.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtBusqueda.Properties.AutoHeight = False
        Me.txtBusqueda.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Me.txtBusqueda.Size = New System.Drawing.Size(835, 36)
        Me.txtBusqueda.TabIndex = 0
        Me.txtBusqueda.ToolTip = "Codigo de Barra"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.Gainsboro
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(1, 68)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(113, 36)
        Me.LabelControl1.TabIndex = 6
        Me.LabelControl1.Text = "BUSCAR"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 23.75!)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.TableLayoutPanel1.SetColumnSpan(Me.LabelControl2, 4)
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(6, 6)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(1032, 57)
        Me.LabelControl2.TabIndex = 7
        Me.LabelControl2.Text = "COMPROBANTES:"
        '
        'GridControl2
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.GridControl2, 3)
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(1, 408)
        Me.GridControl2.MainView = Me.dgvDetalle
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(948, 227)
        Me.GridControl2.TabIndex = 8
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvDetalle})
        '
        'dgvDetalle
        '
        Me.dgvDetalle.GridControl = Me.GridControl2
        Me.dgvDetalle.Name = "dgvDetalle"
        Me.dgvDetalle.OptionsView.ShowGroupPanel = False
        '
        'frmBuscarComprobante
        '
        Me.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1046, 638)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frmBuscarComprobante"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.Text = "frmBuscarComprobante"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBusqueda.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents EditarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IncluirAFavoritosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dgv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents WindowsUIButtonPanel1 As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents txtBusqueda As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvDetalle As DevExpress.XtraGrid.Views.Grid.GridView
End Class
