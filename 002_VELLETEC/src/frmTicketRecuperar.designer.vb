<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTicketRecuperar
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTicketRecuperar))
        Me.btnOpciones = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.WindowsUIButtonPanel2 = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.rdbAnulados = New System.Windows.Forms.RadioButton()
        Me.rdbCancelados = New System.Windows.Forms.RadioButton()
        Me.rdbPendientes = New System.Windows.Forms.RadioButton()
        Me.rdbTodos = New System.Windows.Forms.RadioButton()
        Me.rdbFacturado = New System.Windows.Forms.RadioButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lklSeleccionarTodo = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.lblRegistros = New DevExpress.XtraEditors.LabelControl()
        Me.lblRegistrosSeleccionados = New DevExpress.XtraEditors.LabelControl()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblTotales = New DevExpress.XtraEditors.LabelControl()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.lklSeleccionarTodo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOpciones
        '
        Me.btnOpciones.ButtonInterval = 50
        Me.btnOpciones.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Liberar", CType(resources.GetObject("btnOpciones.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.Default, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 1, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Anular", CType(resources.GetObject("btnOpciones.Buttons1"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.Default, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 2, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Cancelar sin movimiento", CType(resources.GetObject("btnOpciones.Buttons2"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.Default, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 3, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Cobrar", CType(resources.GetObject("btnOpciones.Buttons3"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.Default, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 4, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Facturar", CType(resources.GetObject("btnOpciones.Buttons4"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.Default, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 5, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Presupuesto", CType(resources.GetObject("btnOpciones.Buttons5"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1)})
        Me.btnOpciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOpciones.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOpciones.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnOpciones.Location = New System.Drawing.Point(1026, 61)
        Me.btnOpciones.Margin = New System.Windows.Forms.Padding(0)
        Me.btnOpciones.Name = "btnOpciones"
        Me.btnOpciones.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.btnOpciones.Size = New System.Drawing.Size(131, 615)
        Me.btnOpciones.TabIndex = 2
        Me.btnOpciones.Text = "WindowsUIButtonPanel1"
        Me.btnOpciones.ToolTipController = Me.ToolTipController1
        Me.btnOpciones.WrapButtons = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 131.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.WindowsUIButtonPanel2, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnOpciones, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1157, 745)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'WindowsUIButtonPanel2
        '
        Me.WindowsUIButtonPanel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WindowsUIButtonPanel2.ButtonInterval = 80
        Me.WindowsUIButtonPanel2.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Salir", CType(resources.GetObject("WindowsUIButtonPanel2.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.Default, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 1, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False)})
        Me.WindowsUIButtonPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WindowsUIButtonPanel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WindowsUIButtonPanel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.WindowsUIButtonPanel2.Location = New System.Drawing.Point(1026, 676)
        Me.WindowsUIButtonPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.WindowsUIButtonPanel2.Name = "WindowsUIButtonPanel2"
        Me.WindowsUIButtonPanel2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.WindowsUIButtonPanel2.Size = New System.Drawing.Size(131, 69)
        Me.WindowsUIButtonPanel2.TabIndex = 5
        Me.WindowsUIButtonPanel2.Text = "WindowsUIButtonPanel2"
        Me.WindowsUIButtonPanel2.ToolTipController = Me.ToolTipController1
        Me.WindowsUIButtonPanel2.WrapButtons = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel2, 2)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.rdbAnulados, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.rdbCancelados, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.rdbPendientes, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.rdbTodos, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.rdbFacturado, 3, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1157, 61)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'rdbAnulados
        '
        Me.rdbAnulados.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbAnulados.BackColor = System.Drawing.Color.Transparent
        Me.rdbAnulados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rdbAnulados.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rdbAnulados.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gray
        Me.rdbAnulados.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbAnulados.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbAnulados.Location = New System.Drawing.Point(927, 6)
        Me.rdbAnulados.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.rdbAnulados.Name = "rdbAnulados"
        Me.rdbAnulados.Size = New System.Drawing.Size(227, 49)
        Me.rdbAnulados.TabIndex = 3
        Me.rdbAnulados.Text = "ANULADOS"
        Me.rdbAnulados.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbAnulados.UseVisualStyleBackColor = False
        '
        'rdbCancelados
        '
        Me.rdbCancelados.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbCancelados.BackColor = System.Drawing.Color.Transparent
        Me.rdbCancelados.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rdbCancelados.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(206, Byte), Integer))
        Me.rdbCancelados.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gray
        Me.rdbCancelados.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbCancelados.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbCancelados.Location = New System.Drawing.Point(465, 6)
        Me.rdbCancelados.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.rdbCancelados.Name = "rdbCancelados"
        Me.rdbCancelados.Size = New System.Drawing.Size(225, 49)
        Me.rdbCancelados.TabIndex = 2
        Me.rdbCancelados.Text = "CANCELADOS"
        Me.rdbCancelados.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbCancelados.UseVisualStyleBackColor = False
        '
        'rdbPendientes
        '
        Me.rdbPendientes.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbPendientes.BackColor = System.Drawing.Color.Transparent
        Me.rdbPendientes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rdbPendientes.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.rdbPendientes.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gray
        Me.rdbPendientes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbPendientes.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbPendientes.Location = New System.Drawing.Point(234, 6)
        Me.rdbPendientes.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.rdbPendientes.Name = "rdbPendientes"
        Me.rdbPendientes.Size = New System.Drawing.Size(225, 49)
        Me.rdbPendientes.TabIndex = 1
        Me.rdbPendientes.Text = "PENDIENTES"
        Me.rdbPendientes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbPendientes.UseVisualStyleBackColor = False
        '
        'rdbTodos
        '
        Me.rdbTodos.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbTodos.BackColor = System.Drawing.Color.Transparent
        Me.rdbTodos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rdbTodos.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gray
        Me.rdbTodos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbTodos.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbTodos.Location = New System.Drawing.Point(3, 6)
        Me.rdbTodos.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.rdbTodos.Name = "rdbTodos"
        Me.rdbTodos.Size = New System.Drawing.Size(225, 49)
        Me.rdbTodos.TabIndex = 0
        Me.rdbTodos.Text = "TODOS"
        Me.rdbTodos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbTodos.UseVisualStyleBackColor = False
        '
        'rdbFacturado
        '
        Me.rdbFacturado.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdbFacturado.BackColor = System.Drawing.Color.Transparent
        Me.rdbFacturado.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rdbFacturado.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.rdbFacturado.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gray
        Me.rdbFacturado.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rdbFacturado.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.rdbFacturado.Location = New System.Drawing.Point(696, 6)
        Me.rdbFacturado.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.rdbFacturado.Name = "rdbFacturado"
        Me.rdbFacturado.Size = New System.Drawing.Size(225, 49)
        Me.rdbFacturado.TabIndex = 4
        Me.rdbFacturado.Text = "FACTURADOS"
        Me.rdbFacturado.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rdbFacturado.UseVisualStyleBackColor = False
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(10, 71)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(10, 10, 0, 0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Padding = New System.Windows.Forms.Padding(20)
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1016, 605)
        Me.FlowLayoutPanel1.TabIndex = 3
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 293.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.FlowLayoutPanel2, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.FlowLayoutPanel3, 1, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 676)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1026, 69)
        Me.TableLayoutPanel3.TabIndex = 6
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlowLayoutPanel2.Controls.Add(Me.lklSeleccionarTodo)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblRegistros)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblRegistrosSeleccionados)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(733, 69)
        Me.FlowLayoutPanel2.TabIndex = 5
        '
        'lklSeleccionarTodo
        '
        Me.lklSeleccionarTodo.EditValue = "Seleccionar todo"
        Me.lklSeleccionarTodo.Location = New System.Drawing.Point(3, 11)
        Me.lklSeleccionarTodo.Margin = New System.Windows.Forms.Padding(3, 11, 3, 3)
        Me.lklSeleccionarTodo.Name = "lklSeleccionarTodo"
        Me.lklSeleccionarTodo.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lklSeleccionarTodo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lklSeleccionarTodo.Properties.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lklSeleccionarTodo.Properties.Appearance.Options.UseBackColor = True
        Me.lklSeleccionarTodo.Properties.Appearance.Options.UseFont = True
        Me.lklSeleccionarTodo.Properties.Appearance.Options.UseForeColor = True
        Me.lklSeleccionarTodo.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.lklSeleccionarTodo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.lklSeleccionarTodo.Size = New System.Drawing.Size(155, 26)
        Me.lklSeleccionarTodo.TabIndex = 2
        '
        'lblRegistros
        '
        Me.lblRegistros.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRegistros.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistros.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblRegistros.Location = New System.Drawing.Point(164, 15)
        Me.lblRegistros.Margin = New System.Windows.Forms.Padding(3, 15, 3, 3)
        Me.lblRegistros.Name = "lblRegistros"
        Me.lblRegistros.Size = New System.Drawing.Size(79, 19)
        Me.lblRegistros.TabIndex = 0
        Me.lblRegistros.Text = "0 Registros"
        '
        'lblRegistrosSeleccionados
        '
        Me.lblRegistrosSeleccionados.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblRegistrosSeleccionados.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegistrosSeleccionados.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblRegistrosSeleccionados.Location = New System.Drawing.Point(266, 15)
        Me.lblRegistrosSeleccionados.Margin = New System.Windows.Forms.Padding(20, 15, 3, 3)
        Me.lblRegistrosSeleccionados.Name = "lblRegistrosSeleccionados"
        Me.lblRegistrosSeleccionados.Size = New System.Drawing.Size(176, 19)
        Me.lblRegistrosSeleccionados.TabIndex = 1
        Me.lblRegistrosSeleccionados.Text = "2 registros seleccionados"
        Me.lblRegistrosSeleccionados.Visible = False
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.FlowLayoutPanel3.Controls.Add(Me.lblTotales)
        Me.FlowLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel3.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(733, 0)
        Me.FlowLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(293, 69)
        Me.FlowLayoutPanel3.TabIndex = 6
        '
        'lblTotales
        '
        Me.lblTotales.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotales.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTotales.Location = New System.Drawing.Point(198, 15)
        Me.lblTotales.Margin = New System.Windows.Forms.Padding(3, 15, 20, 3)
        Me.lblTotales.Name = "lblTotales"
        Me.lblTotales.Size = New System.Drawing.Size(75, 25)
        Me.lblTotales.TabIndex = 1
        Me.lblTotales.Text = "33.350"
        '
        'RadioButton1
        '
        Me.RadioButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadioButton1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(252, Byte), Integer), CType(CType(187, Byte), Integer))
        Me.RadioButton1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gray
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.RadioButton1.Location = New System.Drawing.Point(588, 6)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(189, 49)
        Me.RadioButton1.TabIndex = 4
        Me.RadioButton1.Text = "FACTURADOS"
        Me.RadioButton1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadioButton1.UseVisualStyleBackColor = False
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Appearance.Options.UseBackColor = True
        '
        'frmTicketRecuperar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1157, 745)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmTicketRecuperar"
        Me.Text = "frmTicketRecuperar"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        CType(Me.lklSeleccionarTodo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOpciones As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rdbTodos As System.Windows.Forms.RadioButton
    Friend WithEvents rdbPendientes As System.Windows.Forms.RadioButton
    Friend WithEvents rdbCancelados As System.Windows.Forms.RadioButton
    Friend WithEvents rdbAnulados As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents rdbFacturado As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents WindowsUIButtonPanel2 As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lklSeleccionarTodo As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents lblRegistros As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRegistrosSeleccionados As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblTotales As DevExpress.XtraEditors.LabelControl
End Class
