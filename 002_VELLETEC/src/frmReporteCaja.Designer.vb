<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReporteCaja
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
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblTitulo = New DevExpress.XtraEditors.LabelControl()
        Me.lblApertura = New DevExpress.XtraEditors.LabelControl()
        Me.lblUsuario = New DevExpress.XtraEditors.LabelControl()
        Me.lblCierre = New DevExpress.XtraEditors.LabelControl()
        Me.lblImporteApertura = New DevExpress.XtraEditors.LabelControl()
        Me.lblEntradaSalida = New DevExpress.XtraEditors.LabelControl()
        Me.lblSaldo = New DevExpress.XtraEditors.LabelControl()
        Me.lblFormaPago = New DevExpress.XtraEditors.LabelControl()
        Me.lblMovimiento = New DevExpress.XtraEditors.LabelControl()
        Me.lblProducto = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.dgvFormaPago = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.dgvMovimiento = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.dgvProducto = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnActualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMovimiento = New DevExpress.XtraEditors.SimpleButton()
        Me.btnImprimir = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCierre = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSalir = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvFormaPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvMovimiento, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvProducto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblTitulo, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel4, 0, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 70.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel1.TabIndex = 0
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1000, 650)
        '
        'lblTitulo
        '
        Me.lblTitulo.Appearance.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitulo.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTitulo.Appearance.Options.UseFont = True
        Me.lblTitulo.Appearance.Options.UseForeColor = True
        Me.lblTitulo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.TabIndex = 1
        Me.lblTitulo.Text = "CAJA"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblApertura, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblUsuario, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblCierre, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblImporteApertura, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblEntradaSalida, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblSaldo, 2, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'lblApertura
        '
        Me.lblApertura.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblApertura.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblApertura.Appearance.Options.UseFont = True
        Me.lblApertura.Appearance.Options.UseForeColor = True
        Me.lblApertura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblApertura.Name = "lblApertura"
        Me.lblApertura.TabIndex = 3
        Me.lblApertura.Text = "APERTURA:"
        '
        'lblUsuario
        '
        Me.lblUsuario.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblUsuario.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblUsuario.Appearance.Options.UseFont = True
        Me.lblUsuario.Appearance.Options.UseForeColor = True
        Me.lblUsuario.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUsuario.Name = "lblUsuario"
        Me.lblUsuario.TabIndex = 4
        Me.lblUsuario.Text = "USUARIO:"
        '
        'lblCierre
        '
        Me.lblCierre.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblCierre.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblCierre.Appearance.Options.UseFont = True
        Me.lblCierre.Appearance.Options.UseForeColor = True
        Me.lblCierre.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblCierre.Name = "lblCierre"
        Me.lblCierre.TabIndex = 5
        Me.lblCierre.Text = "CIERRE:"
        '
        'lblImporteApertura
        '
        Me.lblImporteApertura.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblImporteApertura.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblImporteApertura.Appearance.Options.UseFont = True
        Me.lblImporteApertura.Appearance.Options.UseForeColor = True
        Me.lblImporteApertura.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblImporteApertura.Name = "lblImporteApertura"
        Me.lblImporteApertura.TabIndex = 6
        Me.lblImporteApertura.Text = "IMPORTE INICIAL:"
        '
        'lblEntradaSalida
        '
        Me.lblEntradaSalida.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblEntradaSalida.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblEntradaSalida.Appearance.Options.UseFont = True
        Me.lblEntradaSalida.Appearance.Options.UseForeColor = True
        Me.lblEntradaSalida.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblEntradaSalida.Name = "lblEntradaSalida"
        Me.lblEntradaSalida.TabIndex = 7
        Me.lblEntradaSalida.Text = "ENTRADAS:"
        '
        'lblSaldo
        '
        Me.lblSaldo.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblSaldo.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblSaldo.Appearance.Options.UseFont = True
        Me.lblSaldo.Appearance.Options.UseForeColor = True
        Me.lblSaldo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSaldo.Name = "lblSaldo"
        Me.lblSaldo.TabIndex = 8
        Me.lblSaldo.Text = "SALDO EN CAJA:"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel3.Controls.Add(Me.lblFormaPago, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblMovimiento, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lblProducto, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.GridControl1, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.GridControl2, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.GridControl3, 2, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.TabIndex = 9
        '
        'lblFormaPago
        '
        Me.lblFormaPago.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblFormaPago.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblFormaPago.Appearance.Options.UseFont = True
        Me.lblFormaPago.Appearance.Options.UseForeColor = True
        Me.lblFormaPago.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblFormaPago.Name = "lblFormaPago"
        Me.lblFormaPago.TabIndex = 10
        Me.lblFormaPago.Text = "FORMAS DE PAGO"
        '
        'lblMovimiento
        '
        Me.lblMovimiento.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblMovimiento.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblMovimiento.Appearance.Options.UseFont = True
        Me.lblMovimiento.Appearance.Options.UseForeColor = True
        Me.lblMovimiento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblMovimiento.Name = "lblMovimiento"
        Me.lblMovimiento.TabIndex = 11
        Me.lblMovimiento.Text = "MOVIMIENTOS DE CAJA"
        '
        'lblProducto
        '
        Me.lblProducto.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblProducto.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblProducto.Appearance.Options.UseFont = True
        Me.lblProducto.Appearance.Options.UseForeColor = True
        Me.lblProducto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProducto.Name = "lblProducto"
        Me.lblProducto.TabIndex = 12
        Me.lblProducto.Text = "PRODUCTOS VENDIDOS"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.dgvFormaPago
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.TabIndex = 13
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvFormaPago})
        '
        'dgvFormaPago
        '
        Me.dgvFormaPago.GridControl = Me.GridControl1
        Me.dgvFormaPago.Name = "dgvFormaPago"
        Me.dgvFormaPago.OptionsBehavior.Editable = False
        Me.dgvFormaPago.OptionsView.ShowGroupPanel = False
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.MainView = Me.dgvMovimiento
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.TabIndex = 14
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvMovimiento})
        '
        'dgvMovimiento
        '
        Me.dgvMovimiento.GridControl = Me.GridControl2
        Me.dgvMovimiento.Name = "dgvMovimiento"
        Me.dgvMovimiento.OptionsBehavior.Editable = False
        Me.dgvMovimiento.OptionsView.ShowGroupPanel = False
        '
        'GridControl3
        '
        Me.GridControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl3.MainView = Me.dgvProducto
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.TabIndex = 15
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvProducto})
        '
        'dgvProducto
        '
        Me.dgvProducto.GridControl = Me.GridControl3
        Me.dgvProducto.Name = "dgvProducto"
        Me.dgvProducto.OptionsBehavior.Editable = False
        Me.dgvProducto.OptionsView.ShowGroupPanel = False
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 5
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.btnActualizar, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.btnMovimiento, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.btnImprimir, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.btnCierre, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.btnSalir, 4, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.TabIndex = 16
        '
        'btnActualizar
        '
        Me.btnActualizar.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.btnActualizar.Appearance.Options.UseFont = True
        Me.btnActualizar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnActualizar.Name = "btnActualizar"
        Me.btnActualizar.TabIndex = 17
        Me.btnActualizar.Text = "ACTUALIZAR"
        '
        'btnMovimiento
        '
        Me.btnMovimiento.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.btnMovimiento.Appearance.Options.UseFont = True
        Me.btnMovimiento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnMovimiento.Name = "btnMovimiento"
        Me.btnMovimiento.TabIndex = 18
        Me.btnMovimiento.Text = "MOVIMIENTOS"
        '
        'btnImprimir
        '
        Me.btnImprimir.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.btnImprimir.Appearance.Options.UseFont = True
        Me.btnImprimir.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.TabIndex = 19
        Me.btnImprimir.Text = "IMPRIMIR"
        '
        'btnCierre
        '
        Me.btnCierre.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.btnCierre.Appearance.Options.UseFont = True
        Me.btnCierre.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCierre.Name = "btnCierre"
        Me.btnCierre.TabIndex = 20
        Me.btnCierre.Text = "CERRAR CAJA"
        '
        'btnSalir
        '
        Me.btnSalir.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.btnSalir.Appearance.Options.UseFont = True
        Me.btnSalir.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnSalir.Name = "btnSalir"
        Me.btnSalir.TabIndex = 21
        Me.btnSalir.Text = "SALIR"
        '
        'frmReporteCaja
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 650)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.KeyPreview = True
        Me.Name = "frmReporteCaja"
        Me.Text = "frmReporteCaja"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvFormaPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvMovimiento, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvProducto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblTitulo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblApertura As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblUsuario As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCierre As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblImporteApertura As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblEntradaSalida As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSaldo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFormaPago As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMovimiento As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProducto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvFormaPago As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvMovimiento As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvProducto As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnActualizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMovimiento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCierre As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraEditors.SimpleButton
End Class
