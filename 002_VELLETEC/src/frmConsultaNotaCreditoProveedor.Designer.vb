<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConsultaNotaCreditoProveedor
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
        Me.lblDesde = New DevExpress.XtraEditors.LabelControl()
        Me.dtpDesde = New DevExpress.XtraEditors.DateEdit()
        Me.lblHasta = New DevExpress.XtraEditors.LabelControl()
        Me.dtpHasta = New DevExpress.XtraEditors.DateEdit()
        Me.btnRegistrosPorFecha = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRegistrosDelDia = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRegistrosDelMes = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRegistrosAnuales = New DevExpress.XtraEditors.SimpleButton()
        Me.lblNumero = New DevExpress.XtraEditors.LabelControl()
        Me.txtNumero = New DevExpress.XtraEditors.TextEdit()
        Me.chkIncluirAnulados = New DevExpress.XtraEditors.CheckEdit()
        Me.GridOperacion = New DevExpress.XtraGrid.GridControl()
        Me.dgvOperacion = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridDetalle = New DevExpress.XtraGrid.GridControl()
        Me.dgvDetalle = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnOpciones = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        CType(Me.dtpDesde.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpHasta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIncluirAnulados.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridOperacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvOperacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDetalle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblTitulo, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GridOperacion, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.GridDetalle, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 4)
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
        Me.lblTitulo.Text = "CONSULTA DE NOTAS DE CREDITO DE PROVEEDORES"
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Controls.Add(Me.lblDesde)
        Me.Panel1.Controls.Add(Me.dtpDesde)
        Me.Panel1.Controls.Add(Me.lblHasta)
        Me.Panel1.Controls.Add(Me.dtpHasta)
        Me.Panel1.Controls.Add(Me.btnRegistrosPorFecha)
        Me.Panel1.Controls.Add(Me.btnRegistrosDelDia)
        Me.Panel1.Controls.Add(Me.btnRegistrosDelMes)
        Me.Panel1.Controls.Add(Me.btnRegistrosAnuales)
        Me.Panel1.Controls.Add(Me.lblNumero)
        Me.Panel1.Controls.Add(Me.txtNumero)
        Me.Panel1.Controls.Add(Me.chkIncluirAnulados)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.TabIndex = 2
        '
        'lblDesde
        '
        Me.lblDesde.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblDesde.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblDesde.Appearance.Options.UseFont = True
        Me.lblDesde.Appearance.Options.UseForeColor = True
        Me.lblDesde.Location = New System.Drawing.Point(10, 13)
        Me.lblDesde.Text = "Desde:"
        Me.lblDesde.Name = "lblDesde"
        Me.lblDesde.TabIndex = 3
        '
        'dtpDesde
        '
        Me.dtpDesde.EditValue = Nothing
        Me.dtpDesde.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.dtpDesde.Properties.Appearance.Options.UseFont = True
        Me.dtpDesde.Location = New System.Drawing.Point(65, 10)
        Me.dtpDesde.Size = New System.Drawing.Size(130, 26)
        Me.dtpDesde.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpDesde.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpDesde.Name = "dtpDesde"
        Me.dtpDesde.TabIndex = 4
        '
        'lblHasta
        '
        Me.lblHasta.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblHasta.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblHasta.Appearance.Options.UseFont = True
        Me.lblHasta.Appearance.Options.UseForeColor = True
        Me.lblHasta.Location = New System.Drawing.Point(210, 13)
        Me.lblHasta.Text = "Hasta:"
        Me.lblHasta.Name = "lblHasta"
        Me.lblHasta.TabIndex = 5
        '
        'dtpHasta
        '
        Me.dtpHasta.EditValue = Nothing
        Me.dtpHasta.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.dtpHasta.Properties.Appearance.Options.UseFont = True
        Me.dtpHasta.Location = New System.Drawing.Point(260, 10)
        Me.dtpHasta.Size = New System.Drawing.Size(130, 26)
        Me.dtpHasta.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpHasta.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dtpHasta.Name = "dtpHasta"
        Me.dtpHasta.TabIndex = 6
        '
        'btnRegistrosPorFecha
        '
        Me.btnRegistrosPorFecha.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnRegistrosPorFecha.Appearance.Options.UseFont = True
        Me.btnRegistrosPorFecha.Text = "FECHAS"
        Me.btnRegistrosPorFecha.Location = New System.Drawing.Point(400, 8)
        Me.btnRegistrosPorFecha.Size = New System.Drawing.Size(90, 30)
        Me.btnRegistrosPorFecha.Name = "btnRegistrosPorFecha"
        Me.btnRegistrosPorFecha.TabIndex = 7
        '
        'btnRegistrosDelDia
        '
        Me.btnRegistrosDelDia.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnRegistrosDelDia.Appearance.Options.UseFont = True
        Me.btnRegistrosDelDia.Text = "HOY"
        Me.btnRegistrosDelDia.Location = New System.Drawing.Point(500, 8)
        Me.btnRegistrosDelDia.Size = New System.Drawing.Size(80, 30)
        Me.btnRegistrosDelDia.Name = "btnRegistrosDelDia"
        Me.btnRegistrosDelDia.TabIndex = 8
        '
        'btnRegistrosDelMes
        '
        Me.btnRegistrosDelMes.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnRegistrosDelMes.Appearance.Options.UseFont = True
        Me.btnRegistrosDelMes.Text = "MES"
        Me.btnRegistrosDelMes.Location = New System.Drawing.Point(590, 8)
        Me.btnRegistrosDelMes.Size = New System.Drawing.Size(80, 30)
        Me.btnRegistrosDelMes.Name = "btnRegistrosDelMes"
        Me.btnRegistrosDelMes.TabIndex = 9
        '
        'btnRegistrosAnuales
        '
        Me.btnRegistrosAnuales.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnRegistrosAnuales.Appearance.Options.UseFont = True
        Me.btnRegistrosAnuales.Text = "AÑO"
        Me.btnRegistrosAnuales.Location = New System.Drawing.Point(680, 8)
        Me.btnRegistrosAnuales.Size = New System.Drawing.Size(80, 30)
        Me.btnRegistrosAnuales.Name = "btnRegistrosAnuales"
        Me.btnRegistrosAnuales.TabIndex = 10
        '
        'lblNumero
        '
        Me.lblNumero.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lblNumero.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblNumero.Appearance.Options.UseFont = True
        Me.lblNumero.Appearance.Options.UseForeColor = True
        Me.lblNumero.Location = New System.Drawing.Point(10, 53)
        Me.lblNumero.Text = "Numero:"
        Me.lblNumero.Name = "lblNumero"
        Me.lblNumero.TabIndex = 11
        '
        'txtNumero
        '
        Me.txtNumero.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtNumero.Properties.Appearance.Options.UseFont = True
        Me.txtNumero.Location = New System.Drawing.Point(75, 50)
        Me.txtNumero.Size = New System.Drawing.Size(120, 26)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.TabIndex = 12
        '
        'chkIncluirAnulados
        '
        Me.chkIncluirAnulados.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.chkIncluirAnulados.Properties.Appearance.Options.UseFont = True
        Me.chkIncluirAnulados.Properties.Caption = "Incluir anulados"
        Me.chkIncluirAnulados.Location = New System.Drawing.Point(210, 51)
        Me.chkIncluirAnulados.Size = New System.Drawing.Size(200, 24)
        Me.chkIncluirAnulados.Name = "chkIncluirAnulados"
        Me.chkIncluirAnulados.TabIndex = 13
        '
        'GridOperacion
        '
        Me.GridOperacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridOperacion.MainView = Me.dgvOperacion
        Me.GridOperacion.Margin = New System.Windows.Forms.Padding(0)
        Me.GridOperacion.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvOperacion})
        Me.GridOperacion.Name = "GridOperacion"
        Me.GridOperacion.TabIndex = 14
        '
        'dgvOperacion
        '
        Me.dgvOperacion.GridControl = Me.GridOperacion
        Me.dgvOperacion.OptionsBehavior.Editable = False
        Me.dgvOperacion.OptionsView.ShowGroupPanel = False
        Me.dgvOperacion.Name = "dgvOperacion"
        '
        'GridDetalle
        '
        Me.GridDetalle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridDetalle.MainView = Me.dgvDetalle
        Me.GridDetalle.Margin = New System.Windows.Forms.Padding(0)
        Me.GridDetalle.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvDetalle})
        Me.GridDetalle.Name = "GridDetalle"
        Me.GridDetalle.TabIndex = 16
        '
        'dgvDetalle
        '
        Me.dgvDetalle.GridControl = Me.GridDetalle
        Me.dgvDetalle.OptionsBehavior.Editable = False
        Me.dgvDetalle.OptionsView.ShowGroupPanel = False
        Me.dgvDetalle.Name = "dgvDetalle"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Controls.Add(Me.btnOpciones)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.TabIndex = 18
        '
        'btnOpciones
        '
        Me.btnOpciones.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Seleccionar", Nothing, -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, -1, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Salir", Nothing, -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, -1, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False)})
        Me.btnOpciones.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOpciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOpciones.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.btnOpciones.Name = "btnOpciones"
        Me.btnOpciones.TabIndex = 19
        '
        'frmConsultaNotaCreditoProveedor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.KeyPreview = True
        Me.Name = "frmConsultaNotaCreditoProveedor"
        Me.Text = "frmConsultaNotaCreditoProveedor"
        CType(Me.dtpDesde.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDesde.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpHasta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpHasta.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNumero.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIncluirAnulados.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridOperacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvOperacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDetalle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblTitulo As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblDesde As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpDesde As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblHasta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dtpHasta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnRegistrosPorFecha As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRegistrosDelDia As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRegistrosDelMes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRegistrosAnuales As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblNumero As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNumero As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkIncluirAnulados As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridOperacion As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvOperacion As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridDetalle As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvDetalle As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnOpciones As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
End Class
