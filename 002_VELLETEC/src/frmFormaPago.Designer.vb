<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFormaPago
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFormaPago))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnCobrar = New DevExpress.XtraEditors.SimpleButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtVuelto = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTotalFormaPago = New DevExpress.XtraEditors.TextEdit()
        Me.txtImporte = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.flpCotizacion = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblTotalMonedaLocal = New DevExpress.XtraEditors.LabelControl()
        Me.picCotizacion = New DevExpress.XtraEditors.PictureEdit()
        Me.lblCotizacion = New DevExpress.XtraEditors.LabelControl()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.dgvFormaPago = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnTarjetaDebito = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTransferencia = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDocumento = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTarjetaCredito = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnPresupuesto = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCredito = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnCancelar = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReestablecer = New DevExpress.XtraEditors.SimpleButton()
        Me.OcxBilletes3 = New VELLETEC.ocxBilletes()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.txtTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVuelto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.txtTotalFormaPago.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.flpCotizacion.SuspendLayout()
        CType(Me.picCotizacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvFormaPago, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 52.29186!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 47.70814!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 135.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnCobrar, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel6, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel7, 2, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 76.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 48.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 170.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1179, 632)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'btnCobrar
        '
        Me.btnCobrar.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.btnCobrar.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.btnCobrar.Appearance.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Bold)
        Me.btnCobrar.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnCobrar.Appearance.Options.UseBackColor = True
        Me.btnCobrar.Appearance.Options.UseBorderColor = True
        Me.btnCobrar.Appearance.Options.UseFont = True
        Me.btnCobrar.Appearance.Options.UseForeColor = True
        Me.btnCobrar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnCobrar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCobrar.Image = CType(resources.GetObject("btnCobrar.Image"), System.Drawing.Image)
        Me.btnCobrar.Location = New System.Drawing.Point(545, 461)
        Me.btnCobrar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnCobrar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCobrar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCobrar.Name = "btnCobrar"
        Me.btnCobrar.Size = New System.Drawing.Size(497, 170)
        Me.btnCobrar.TabIndex = 58
        Me.btnCobrar.Text = "COBRAR"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.ForeColor = System.Drawing.Color.Transparent
        Me.Panel1.Location = New System.Drawing.Point(545, 77)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.TableLayoutPanel1.SetRowSpan(Me.Panel1, 2)
        Me.Panel1.Size = New System.Drawing.Size(497, 384)
        Me.Panel1.TabIndex = 45
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.LabelControl4, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.txtTotal, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.txtVuelto, 1, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelControl2, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txtTotalFormaPago, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.txtImporte, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelControl5, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelControl1, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.flpCotizacion, 1, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.ForeColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 7
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 90.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 71.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 77.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(497, 384)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl4.Location = New System.Drawing.Point(0, 244)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(125, 68)
        Me.LabelControl4.TabIndex = 26
        Me.LabelControl4.Text = "OTROS:"
        '
        'txtTotal
        '
        Me.txtTotal.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTotal.EditValue = "0"
        Me.txtTotal.Location = New System.Drawing.Point(125, 74)
        Me.txtTotal.Margin = New System.Windows.Forms.Padding(0)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtTotal.Properties.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.txtTotal.Properties.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.txtTotal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 50.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotal.Properties.Appearance.ForeColor = System.Drawing.Color.LimeGreen
        Me.txtTotal.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotal.Properties.Appearance.Options.UseBorderColor = True
        Me.txtTotal.Properties.Appearance.Options.UseFont = True
        Me.txtTotal.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotal.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtTotal.Size = New System.Drawing.Size(372, 86)
        Me.txtTotal.TabIndex = 25
        '
        'txtVuelto
        '
        Me.txtVuelto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtVuelto.EditValue = "0"
        Me.txtVuelto.Location = New System.Drawing.Point(128, 315)
        Me.txtVuelto.Name = "txtVuelto"
        Me.txtVuelto.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtVuelto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 35.0!, System.Drawing.FontStyle.Bold)
        Me.txtVuelto.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtVuelto.Properties.Appearance.Options.UseBackColor = True
        Me.txtVuelto.Properties.Appearance.Options.UseFont = True
        Me.txtVuelto.Properties.Appearance.Options.UseForeColor = True
        Me.txtVuelto.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVuelto.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtVuelto.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtVuelto.Size = New System.Drawing.Size(366, 62)
        Me.txtVuelto.TabIndex = 21
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl2.Location = New System.Drawing.Point(3, 315)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(119, 65)
        Me.LabelControl2.TabIndex = 14
        Me.LabelControl2.Text = "VUELTO:"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel2, 3)
        Me.Panel2.Controls.Add(Me.LabelControl3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 13.25!)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel2.Size = New System.Drawing.Size(497, 47)
        Me.Panel2.TabIndex = 19
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.LabelControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl3.Location = New System.Drawing.Point(10, 10)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(5)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(276, 33)
        Me.LabelControl3.TabIndex = 13
        Me.LabelControl3.Text = "RESUMEN DE PAGO:"
        '
        'txtTotalFormaPago
        '
        Me.txtTotalFormaPago.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTotalFormaPago.EditValue = "0"
        Me.txtTotalFormaPago.Location = New System.Drawing.Point(125, 244)
        Me.txtTotalFormaPago.Margin = New System.Windows.Forms.Padding(0)
        Me.txtTotalFormaPago.Name = "txtTotalFormaPago"
        Me.txtTotalFormaPago.Properties.AllowFocused = False
        Me.txtTotalFormaPago.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtTotalFormaPago.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 35.0!, System.Drawing.FontStyle.Bold)
        Me.txtTotalFormaPago.Properties.Appearance.ForeColor = System.Drawing.Color.LimeGreen
        Me.txtTotalFormaPago.Properties.Appearance.Options.UseBackColor = True
        Me.txtTotalFormaPago.Properties.Appearance.Options.UseFont = True
        Me.txtTotalFormaPago.Properties.Appearance.Options.UseForeColor = True
        Me.txtTotalFormaPago.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalFormaPago.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalFormaPago.Properties.AutoHeight = False
        Me.txtTotalFormaPago.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtTotalFormaPago.Size = New System.Drawing.Size(372, 68)
        Me.txtTotalFormaPago.TabIndex = 23
        '
        'txtImporte
        '
        Me.txtImporte.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtImporte.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtImporte.Location = New System.Drawing.Point(125, 164)
        Me.txtImporte.Margin = New System.Windows.Forms.Padding(0)
        Me.txtImporte.Name = "txtImporte"
        Me.txtImporte.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtImporte.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 35.0!, System.Drawing.FontStyle.Bold)
        Me.txtImporte.Properties.Appearance.ForeColor = System.Drawing.Color.LimeGreen
        Me.txtImporte.Properties.Appearance.Options.UseBackColor = True
        Me.txtImporte.Properties.Appearance.Options.UseFont = True
        Me.txtImporte.Properties.Appearance.Options.UseForeColor = True
        Me.txtImporte.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtImporte.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Undo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, False)})
        Me.txtImporte.Size = New System.Drawing.Size(372, 62)
        Me.txtImporte.TabIndex = 16
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl5.Location = New System.Drawing.Point(0, 164)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(125, 80)
        Me.LabelControl5.TabIndex = 12
        Me.LabelControl5.Text = "EFECTIVO:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 15.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(0, 74)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(125, 90)
        Me.LabelControl1.TabIndex = 13
        Me.LabelControl1.Text = "TOTAL:"
        '
        'flpCotizacion
        '
        Me.flpCotizacion.Controls.Add(Me.lblTotalMonedaLocal)
        Me.flpCotizacion.Controls.Add(Me.picCotizacion)
        Me.flpCotizacion.Controls.Add(Me.lblCotizacion)
        Me.flpCotizacion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flpCotizacion.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.flpCotizacion.Location = New System.Drawing.Point(125, 47)
        Me.flpCotizacion.Margin = New System.Windows.Forms.Padding(0)
        Me.flpCotizacion.Name = "flpCotizacion"
        Me.flpCotizacion.Size = New System.Drawing.Size(372, 27)
        Me.flpCotizacion.TabIndex = 27
        Me.flpCotizacion.Visible = False
        '
        'lblTotalMonedaLocal
        '
        Me.lblTotalMonedaLocal.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalMonedaLocal.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalMonedaLocal.Appearance.ForeColor = System.Drawing.Color.OrangeRed
        Me.lblTotalMonedaLocal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTotalMonedaLocal.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblTotalMonedaLocal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTotalMonedaLocal.Location = New System.Drawing.Point(333, 5)
        Me.lblTotalMonedaLocal.Margin = New System.Windows.Forms.Padding(0, 5, 3, 0)
        Me.lblTotalMonedaLocal.Name = "lblTotalMonedaLocal"
        Me.lblTotalMonedaLocal.Size = New System.Drawing.Size(36, 16)
        Me.lblTotalMonedaLocal.TabIndex = 18
        Me.lblTotalMonedaLocal.Text = "7.800"
        '
        'picCotizacion
        '
        Me.picCotizacion.Location = New System.Drawing.Point(307, 5)
        Me.picCotizacion.Margin = New System.Windows.Forms.Padding(0, 5, 10, 0)
        Me.picCotizacion.Name = "picCotizacion"
        Me.picCotizacion.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.picCotizacion.Properties.Appearance.Options.UseBackColor = True
        Me.picCotizacion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.picCotizacion.Size = New System.Drawing.Size(16, 16)
        Me.picCotizacion.TabIndex = 16
        Me.picCotizacion.ToolTip = "Doble click para Cambiar la Cotizacion"
        '
        'lblCotizacion
        '
        Me.lblCotizacion.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblCotizacion.Appearance.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCotizacion.Appearance.ForeColor = System.Drawing.Color.SeaGreen
        Me.lblCotizacion.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCotizacion.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblCotizacion.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCotizacion.Location = New System.Drawing.Point(273, 8)
        Me.lblCotizacion.Margin = New System.Windows.Forms.Padding(0, 8, 3, 0)
        Me.lblCotizacion.Name = "lblCotizacion"
        Me.lblCotizacion.Size = New System.Drawing.Size(31, 11)
        Me.lblCotizacion.TabIndex = 17
        Me.lblCotizacion.Text = "7.800"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.TableLayoutPanel3)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(1, 77)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.TableLayoutPanel1.SetRowSpan(Me.Panel3, 2)
        Me.Panel3.Size = New System.Drawing.Size(544, 384)
        Me.Panel3.TabIndex = 46
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 470.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Panel6, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel7, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Panel8, 1, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 4
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 47.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 74.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 133.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(544, 384)
        Me.TableLayoutPanel3.TabIndex = 47
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel3.SetColumnSpan(Me.Panel6, 2)
        Me.Panel6.Controls.Add(Me.LabelControl8)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Font = New System.Drawing.Font("Tahoma", 13.25!)
        Me.Panel6.ForeColor = System.Drawing.Color.Transparent
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Padding = New System.Windows.Forms.Padding(10)
        Me.Panel6.Size = New System.Drawing.Size(544, 47)
        Me.Panel6.TabIndex = 19
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.LabelControl8.Dock = System.Windows.Forms.DockStyle.Left
        Me.LabelControl8.Location = New System.Drawing.Point(10, 10)
        Me.LabelControl8.Margin = New System.Windows.Forms.Padding(5)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(381, 33)
        Me.LabelControl8.TabIndex = 13
        Me.LabelControl8.Text = "OTROS METODOS DE PAGO:"
        '
        'Panel7
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.Panel7, 2)
        Me.Panel7.Controls.Add(Me.GridControl1)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(0, 121)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(544, 130)
        Me.Panel7.TabIndex = 22
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GridControl1.EmbeddedNavigator.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.GridControl1.EmbeddedNavigator.Appearance.Options.UseBackColor = True
        Me.GridControl1.EmbeddedNavigator.Appearance.Options.UseForeColor = True
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.dgvFormaPago
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(544, 130)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvFormaPago})
        '
        'dgvFormaPago
        '
        Me.dgvFormaPago.Appearance.Empty.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgvFormaPago.Appearance.Empty.Options.UseBackColor = True
        Me.dgvFormaPago.Appearance.HeaderPanel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgvFormaPago.Appearance.HeaderPanel.Options.UseBackColor = True
        Me.dgvFormaPago.Appearance.Row.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgvFormaPago.Appearance.Row.Options.UseBackColor = True
        Me.dgvFormaPago.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.dgvFormaPago.GridControl = Me.GridControl1
        Me.dgvFormaPago.Name = "dgvFormaPago"
        Me.dgvFormaPago.OptionsView.ShowGroupPanel = False
        Me.dgvFormaPago.OptionsView.ShowIndicator = False
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel3.SetColumnSpan(Me.Panel8, 2)
        Me.Panel8.Controls.Add(Me.TableLayoutPanel4)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 47)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(544, 74)
        Me.Panel8.TabIndex = 23
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.BackColor = System.Drawing.Color.OldLace
        Me.TableLayoutPanel4.ColumnCount = 4
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.btnTarjetaDebito, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.btnTransferencia, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.btnDocumento, 3, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.btnTarjetaCredito, 1, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(544, 74)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'btnTarjetaDebito
        '
        Me.btnTarjetaDebito.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnTarjetaDebito.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.btnTarjetaDebito.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnTarjetaDebito.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnTarjetaDebito.Appearance.Options.UseBackColor = True
        Me.btnTarjetaDebito.Appearance.Options.UseBorderColor = True
        Me.btnTarjetaDebito.Appearance.Options.UseFont = True
        Me.btnTarjetaDebito.Appearance.Options.UseForeColor = True
        Me.btnTarjetaDebito.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnTarjetaDebito.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTarjetaDebito.Image = CType(resources.GetObject("btnTarjetaDebito.Image"), System.Drawing.Image)
        Me.btnTarjetaDebito.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnTarjetaDebito.Location = New System.Drawing.Point(0, 0)
        Me.btnTarjetaDebito.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnTarjetaDebito.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnTarjetaDebito.Margin = New System.Windows.Forms.Padding(0)
        Me.btnTarjetaDebito.Name = "btnTarjetaDebito"
        Me.btnTarjetaDebito.Size = New System.Drawing.Size(136, 74)
        Me.btnTarjetaDebito.TabIndex = 25
        Me.btnTarjetaDebito.Text = "TARJETA DEB"
        '
        'btnTransferencia
        '
        Me.btnTransferencia.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnTransferencia.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.btnTransferencia.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnTransferencia.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnTransferencia.Appearance.Options.UseBackColor = True
        Me.btnTransferencia.Appearance.Options.UseBorderColor = True
        Me.btnTransferencia.Appearance.Options.UseFont = True
        Me.btnTransferencia.Appearance.Options.UseForeColor = True
        Me.btnTransferencia.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnTransferencia.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTransferencia.Image = CType(resources.GetObject("btnTransferencia.Image"), System.Drawing.Image)
        Me.btnTransferencia.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnTransferencia.Location = New System.Drawing.Point(272, 0)
        Me.btnTransferencia.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnTransferencia.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnTransferencia.Margin = New System.Windows.Forms.Padding(0)
        Me.btnTransferencia.Name = "btnTransferencia"
        Me.btnTransferencia.Size = New System.Drawing.Size(136, 74)
        Me.btnTransferencia.TabIndex = 29
        Me.btnTransferencia.Text = "TRANSFERENCIA"
        '
        'btnDocumento
        '
        Me.btnDocumento.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDocumento.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.btnDocumento.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnDocumento.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnDocumento.Appearance.Options.UseBackColor = True
        Me.btnDocumento.Appearance.Options.UseBorderColor = True
        Me.btnDocumento.Appearance.Options.UseFont = True
        Me.btnDocumento.Appearance.Options.UseForeColor = True
        Me.btnDocumento.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnDocumento.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnDocumento.Image = CType(resources.GetObject("btnDocumento.Image"), System.Drawing.Image)
        Me.btnDocumento.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnDocumento.Location = New System.Drawing.Point(408, 0)
        Me.btnDocumento.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnDocumento.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDocumento.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDocumento.Name = "btnDocumento"
        Me.btnDocumento.Size = New System.Drawing.Size(136, 74)
        Me.btnDocumento.TabIndex = 27
        Me.btnDocumento.Text = "DOCUMENTOS"
        '
        'btnTarjetaCredito
        '
        Me.btnTarjetaCredito.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnTarjetaCredito.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.btnTarjetaCredito.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.btnTarjetaCredito.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnTarjetaCredito.Appearance.Options.UseBackColor = True
        Me.btnTarjetaCredito.Appearance.Options.UseBorderColor = True
        Me.btnTarjetaCredito.Appearance.Options.UseFont = True
        Me.btnTarjetaCredito.Appearance.Options.UseForeColor = True
        Me.btnTarjetaCredito.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnTarjetaCredito.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTarjetaCredito.Image = CType(resources.GetObject("btnTarjetaCredito.Image"), System.Drawing.Image)
        Me.btnTarjetaCredito.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnTarjetaCredito.Location = New System.Drawing.Point(136, 0)
        Me.btnTarjetaCredito.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnTarjetaCredito.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnTarjetaCredito.Margin = New System.Windows.Forms.Padding(0)
        Me.btnTarjetaCredito.Name = "btnTarjetaCredito"
        Me.btnTarjetaCredito.Size = New System.Drawing.Size(136, 74)
        Me.btnTarjetaCredito.TabIndex = 28
        Me.btnTarjetaCredito.Text = "TARJETA CRED"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel6.ColumnCount = 3
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 117.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 124.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.btnPresupuesto, 1, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.btnCredito, 0, 1)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(1, 461)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 47.64706!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 52.35294!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(544, 170)
        Me.TableLayoutPanel6.TabIndex = 59
        '
        'btnPresupuesto
        '
        Me.btnPresupuesto.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnPresupuesto.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.btnPresupuesto.Appearance.Font = New System.Drawing.Font("Tahoma", 11.5!, System.Drawing.FontStyle.Bold)
        Me.btnPresupuesto.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnPresupuesto.Appearance.Options.UseBackColor = True
        Me.btnPresupuesto.Appearance.Options.UseBorderColor = True
        Me.btnPresupuesto.Appearance.Options.UseFont = True
        Me.btnPresupuesto.Appearance.Options.UseForeColor = True
        Me.btnPresupuesto.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnPresupuesto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPresupuesto.Image = CType(resources.GetObject("btnPresupuesto.Image"), System.Drawing.Image)
        Me.btnPresupuesto.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnPresupuesto.Location = New System.Drawing.Point(117, 81)
        Me.btnPresupuesto.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnPresupuesto.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnPresupuesto.Margin = New System.Windows.Forms.Padding(0)
        Me.btnPresupuesto.Name = "btnPresupuesto"
        Me.btnPresupuesto.Size = New System.Drawing.Size(124, 89)
        Me.btnPresupuesto.TabIndex = 62
        Me.btnPresupuesto.Text = "PRESUPUESTO"
        '
        'btnCredito
        '
        Me.btnCredito.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCredito.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.btnCredito.Appearance.Font = New System.Drawing.Font("Tahoma", 11.5!, System.Drawing.FontStyle.Bold)
        Me.btnCredito.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnCredito.Appearance.Options.UseBackColor = True
        Me.btnCredito.Appearance.Options.UseBorderColor = True
        Me.btnCredito.Appearance.Options.UseFont = True
        Me.btnCredito.Appearance.Options.UseForeColor = True
        Me.btnCredito.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnCredito.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCredito.Image = CType(resources.GetObject("btnCredito.Image"), System.Drawing.Image)
        Me.btnCredito.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnCredito.Location = New System.Drawing.Point(0, 81)
        Me.btnCredito.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnCredito.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCredito.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCredito.Name = "btnCredito"
        Me.btnCredito.Size = New System.Drawing.Size(117, 89)
        Me.btnCredito.TabIndex = 61
        Me.btnCredito.Text = "CREDITO"
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel7.ColumnCount = 1
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.btnCancelar, 0, 2)
        Me.TableLayoutPanel7.Controls.Add(Me.btnReestablecer, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.OcxBilletes3, 0, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(1042, 125)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 3
        Me.TableLayoutPanel1.SetRowSpan(Me.TableLayoutPanel7, 2)
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 86.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(136, 506)
        Me.TableLayoutPanel7.TabIndex = 60
        '
        'btnCancelar
        '
        Me.btnCancelar.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.btnCancelar.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.btnCancelar.Appearance.Font = New System.Drawing.Font("Tahoma", 11.5!, System.Drawing.FontStyle.Bold)
        Me.btnCancelar.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnCancelar.Appearance.Options.UseBackColor = True
        Me.btnCancelar.Appearance.Options.UseBorderColor = True
        Me.btnCancelar.Appearance.Options.UseFont = True
        Me.btnCancelar.Appearance.Options.UseForeColor = True
        Me.btnCancelar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnCancelar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnCancelar.Image = CType(resources.GetObject("btnCancelar.Image"), System.Drawing.Image)
        Me.btnCancelar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnCancelar.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.btnCancelar.Location = New System.Drawing.Point(0, 425)
        Me.btnCancelar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnCancelar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCancelar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(136, 81)
        Me.btnCancelar.TabIndex = 59
        Me.btnCancelar.Text = "CANCELAR"
        '
        'btnReestablecer
        '
        Me.btnReestablecer.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.btnReestablecer.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.btnReestablecer.Appearance.Font = New System.Drawing.Font("Tahoma", 11.5!, System.Drawing.FontStyle.Bold)
        Me.btnReestablecer.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnReestablecer.Appearance.Options.UseBackColor = True
        Me.btnReestablecer.Appearance.Options.UseBorderColor = True
        Me.btnReestablecer.Appearance.Options.UseFont = True
        Me.btnReestablecer.Appearance.Options.UseForeColor = True
        Me.btnReestablecer.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnReestablecer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnReestablecer.Image = CType(resources.GetObject("btnReestablecer.Image"), System.Drawing.Image)
        Me.btnReestablecer.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnReestablecer.Location = New System.Drawing.Point(0, 339)
        Me.btnReestablecer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnReestablecer.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnReestablecer.Margin = New System.Windows.Forms.Padding(0)
        Me.btnReestablecer.Name = "btnReestablecer"
        Me.btnReestablecer.Size = New System.Drawing.Size(136, 86)
        Me.btnReestablecer.TabIndex = 55
        Me.btnReestablecer.Text = "REESTABLECER"
        '
        'OcxBilletes3
        '
        Me.OcxBilletes3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OcxBilletes3.Location = New System.Drawing.Point(3, 0)
        Me.OcxBilletes3.Margin = New System.Windows.Forms.Padding(3, 0, 3, 4)
        Me.OcxBilletes3.Name = "OcxBilletes3"
        Me.OcxBilletes3.Size = New System.Drawing.Size(130, 335)
        Me.OcxBilletes3.TabIndex = 60
        '
        'frmFormaPago
        '
        Me.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1181, 634)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmFormaPago"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmFormaPago"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.txtTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVuelto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.txtTotalFormaPago.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtImporte.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.flpCotizacion.ResumeLayout(False)
        Me.flpCotizacion.PerformLayout()
        CType(Me.picCotizacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvFormaPago, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtVuelto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImporte As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvFormaPago As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalFormaPago As DevExpress.XtraEditors.TextEdit
    Friend WithEvents OcxBilletes1 As VELLETEC.ocxBilletes
    Friend WithEvents btnCancelar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReestablecer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnDocumento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTarjetaDebito As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OcxBilletes2 As VELLETEC.ocxBilletes
    Friend WithEvents btnCobrar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnCredito As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TableLayoutPanel7 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OcxBilletes3 As VELLETEC.ocxBilletes
    Friend WithEvents btnTransferencia As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnTarjetaCredito As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents flpCotizacion As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblTotalMonedaLocal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents picCotizacion As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblCotizacion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPresupuesto As DevExpress.XtraEditors.SimpleButton

End Class
