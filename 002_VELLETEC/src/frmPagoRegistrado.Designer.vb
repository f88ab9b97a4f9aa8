<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPagoRegistrado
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPagoRegistrado))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtFecha = New DevExpress.XtraEditors.DateEdit()
        Me.txtHora = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.lblFecha = New DevExpress.XtraEditors.LabelControl()
        Me.txtFechaAnulado = New DevExpress.XtraEditors.DateEdit()
        Me.txtHoraAnulado = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUsuarioAnulado = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtObservacion = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEstado = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.txtVendedor = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.txtListaPrecio = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTipoCliente = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRazonSocial = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRuc = New DevExpress.XtraEditors.TextEdit()
        Me.txtDeposito = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSucursal = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUsuario = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.txtTicket = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.dgvFormaPago = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.btnOpciones = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.txtFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFecha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaAnulado.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFechaAnulado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHoraAnulado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsuarioAnulado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtObservacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstado.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVendedor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtListaPrecio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTipoCliente.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRazonSocial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRuc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDeposito.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSucursal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsuario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.txtTicket.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvFormaPago, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 129.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 283.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(919, 590)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel1, 2)
        Me.Panel1.Controls.Add(Me.txtFecha)
        Me.Panel1.Controls.Add(Me.txtHora)
        Me.Panel1.Controls.Add(Me.LabelControl13)
        Me.Panel1.Controls.Add(Me.lblFecha)
        Me.Panel1.Controls.Add(Me.txtFechaAnulado)
        Me.Panel1.Controls.Add(Me.txtHoraAnulado)
        Me.Panel1.Controls.Add(Me.LabelControl4)
        Me.Panel1.Controls.Add(Me.LabelControl5)
        Me.Panel1.Controls.Add(Me.txtUsuarioAnulado)
        Me.Panel1.Controls.Add(Me.LabelControl3)
        Me.Panel1.Controls.Add(Me.txtObservacion)
        Me.Panel1.Controls.Add(Me.LabelControl2)
        Me.Panel1.Controls.Add(Me.txtEstado)
        Me.Panel1.Controls.Add(Me.LabelControl17)
        Me.Panel1.Controls.Add(Me.LabelControl23)
        Me.Panel1.Controls.Add(Me.txtVendedor)
        Me.Panel1.Controls.Add(Me.LabelControl22)
        Me.Panel1.Controls.Add(Me.txtListaPrecio)
        Me.Panel1.Controls.Add(Me.LabelControl18)
        Me.Panel1.Controls.Add(Me.txtTipoCliente)
        Me.Panel1.Controls.Add(Me.LabelControl19)
        Me.Panel1.Controls.Add(Me.LabelControl20)
        Me.Panel1.Controls.Add(Me.txtRazonSocial)
        Me.Panel1.Controls.Add(Me.LabelControl21)
        Me.Panel1.Controls.Add(Me.txtRuc)
        Me.Panel1.Controls.Add(Me.txtDeposito)
        Me.Panel1.Controls.Add(Me.LabelControl16)
        Me.Panel1.Controls.Add(Me.txtSucursal)
        Me.Panel1.Controls.Add(Me.LabelControl15)
        Me.Panel1.Controls.Add(Me.txtUsuario)
        Me.Panel1.Controls.Add(Me.LabelControl14)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(1, 68)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(917, 283)
        Me.Panel1.TabIndex = 1
        '
        'txtFecha
        '
        Me.txtFecha.EditValue = Nothing
        Me.txtFecha.Location = New System.Drawing.Point(455, 42)
        Me.txtFecha.Name = "txtFecha"
        Me.txtFecha.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtFecha.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtFecha.Properties.Appearance.Options.UseBackColor = True
        Me.txtFecha.Properties.Appearance.Options.UseFont = True
        Me.txtFecha.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtFecha.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFecha.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFecha.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.txtFecha.Properties.ReadOnly = True
        Me.txtFecha.Size = New System.Drawing.Size(132, 24)
        Me.txtFecha.TabIndex = 109
        '
        'txtHora
        '
        Me.txtHora.EditValue = ""
        Me.txtHora.Location = New System.Drawing.Point(748, 42)
        Me.txtHora.Margin = New System.Windows.Forms.Padding(0)
        Me.txtHora.Name = "txtHora"
        Me.txtHora.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtHora.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHora.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtHora.Properties.Appearance.Options.UseBackColor = True
        Me.txtHora.Properties.Appearance.Options.UseFont = True
        Me.txtHora.Properties.Appearance.Options.UseForeColor = True
        Me.txtHora.Properties.Appearance.Options.UseTextOptions = True
        Me.txtHora.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtHora.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtHora.Properties.ReadOnly = True
        Me.txtHora.Size = New System.Drawing.Size(132, 24)
        Me.txtHora.TabIndex = 108
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl13.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl13.Location = New System.Drawing.Point(689, 43)
        Me.LabelControl13.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(53, 23)
        Me.LabelControl13.TabIndex = 107
        Me.LabelControl13.Text = "Hora:"
        '
        'lblFecha
        '
        Me.lblFecha.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblFecha.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.lblFecha.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblFecha.Location = New System.Drawing.Point(384, 43)
        Me.lblFecha.Margin = New System.Windows.Forms.Padding(0)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New System.Drawing.Size(62, 23)
        Me.lblFecha.TabIndex = 106
        Me.lblFecha.Text = "Fecha:"
        '
        'txtFechaAnulado
        '
        Me.txtFechaAnulado.EditValue = Nothing
        Me.txtFechaAnulado.Location = New System.Drawing.Point(455, 75)
        Me.txtFechaAnulado.Name = "txtFechaAnulado"
        Me.txtFechaAnulado.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtFechaAnulado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtFechaAnulado.Properties.Appearance.Options.UseBackColor = True
        Me.txtFechaAnulado.Properties.Appearance.Options.UseFont = True
        Me.txtFechaAnulado.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtFechaAnulado.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFechaAnulado.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtFechaAnulado.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.txtFechaAnulado.Properties.ReadOnly = True
        Me.txtFechaAnulado.Size = New System.Drawing.Size(132, 24)
        Me.txtFechaAnulado.TabIndex = 105
        '
        'txtHoraAnulado
        '
        Me.txtHoraAnulado.EditValue = ""
        Me.txtHoraAnulado.Location = New System.Drawing.Point(748, 77)
        Me.txtHoraAnulado.Margin = New System.Windows.Forms.Padding(0)
        Me.txtHoraAnulado.Name = "txtHoraAnulado"
        Me.txtHoraAnulado.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtHoraAnulado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHoraAnulado.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtHoraAnulado.Properties.Appearance.Options.UseBackColor = True
        Me.txtHoraAnulado.Properties.Appearance.Options.UseFont = True
        Me.txtHoraAnulado.Properties.Appearance.Options.UseForeColor = True
        Me.txtHoraAnulado.Properties.Appearance.Options.UseTextOptions = True
        Me.txtHoraAnulado.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtHoraAnulado.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtHoraAnulado.Properties.ReadOnly = True
        Me.txtHoraAnulado.Size = New System.Drawing.Size(132, 24)
        Me.txtHoraAnulado.TabIndex = 104
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl4.Location = New System.Drawing.Point(634, 76)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(108, 23)
        Me.LabelControl4.TabIndex = 103
        Me.LabelControl4.Text = "Hora Anul.:"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl5.Location = New System.Drawing.Point(329, 78)
        Me.LabelControl5.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(117, 23)
        Me.LabelControl5.TabIndex = 102
        Me.LabelControl5.Text = "Fecha Anul.:"
        '
        'txtUsuarioAnulado
        '
        Me.txtUsuarioAnulado.EditValue = ""
        Me.txtUsuarioAnulado.Location = New System.Drawing.Point(160, 79)
        Me.txtUsuarioAnulado.Margin = New System.Windows.Forms.Padding(0)
        Me.txtUsuarioAnulado.Name = "txtUsuarioAnulado"
        Me.txtUsuarioAnulado.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtUsuarioAnulado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsuarioAnulado.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtUsuarioAnulado.Properties.Appearance.Options.UseBackColor = True
        Me.txtUsuarioAnulado.Properties.Appearance.Options.UseFont = True
        Me.txtUsuarioAnulado.Properties.Appearance.Options.UseForeColor = True
        Me.txtUsuarioAnulado.Properties.Appearance.Options.UseTextOptions = True
        Me.txtUsuarioAnulado.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtUsuarioAnulado.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtUsuarioAnulado.Properties.ReadOnly = True
        Me.txtUsuarioAnulado.Size = New System.Drawing.Size(132, 24)
        Me.txtUsuarioAnulado.TabIndex = 101
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl3.Location = New System.Drawing.Point(52, 76)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(104, 23)
        Me.LabelControl3.TabIndex = 100
        Me.LabelControl3.Text = "Usu. Anul.:"
        '
        'txtObservacion
        '
        Me.txtObservacion.Location = New System.Drawing.Point(157, 112)
        Me.txtObservacion.Margin = New System.Windows.Forms.Padding(0)
        Me.txtObservacion.Name = "txtObservacion"
        Me.txtObservacion.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtObservacion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtObservacion.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtObservacion.Properties.Appearance.Options.UseBackColor = True
        Me.txtObservacion.Properties.Appearance.Options.UseFont = True
        Me.txtObservacion.Properties.Appearance.Options.UseForeColor = True
        Me.txtObservacion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtObservacion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtObservacion.Properties.AppearanceDisabled.BackColor = System.Drawing.Color.White
        Me.txtObservacion.Properties.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtObservacion.Properties.AppearanceDisabled.Options.UseBackColor = True
        Me.txtObservacion.Properties.AppearanceDisabled.Options.UseFont = True
        Me.txtObservacion.Properties.AppearanceReadOnly.BackColor = System.Drawing.Color.White
        Me.txtObservacion.Properties.AppearanceReadOnly.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtObservacion.Properties.AppearanceReadOnly.Options.UseBackColor = True
        Me.txtObservacion.Properties.AppearanceReadOnly.Options.UseFont = True
        Me.txtObservacion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtObservacion.Size = New System.Drawing.Size(724, 24)
        Me.txtObservacion.TabIndex = 99
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl2.Location = New System.Drawing.Point(31, 113)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(125, 23)
        Me.LabelControl2.TabIndex = 98
        Me.LabelControl2.Text = "Observación:"
        '
        'txtEstado
        '
        Me.txtEstado.EditValue = ""
        Me.txtEstado.Location = New System.Drawing.Point(162, 12)
        Me.txtEstado.Margin = New System.Windows.Forms.Padding(0)
        Me.txtEstado.Name = "txtEstado"
        Me.txtEstado.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtEstado.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEstado.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtEstado.Properties.Appearance.Options.UseBackColor = True
        Me.txtEstado.Properties.Appearance.Options.UseFont = True
        Me.txtEstado.Properties.Appearance.Options.UseForeColor = True
        Me.txtEstado.Properties.Appearance.Options.UseTextOptions = True
        Me.txtEstado.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtEstado.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtEstado.Properties.ReadOnly = True
        Me.txtEstado.Size = New System.Drawing.Size(132, 24)
        Me.txtEstado.TabIndex = 60
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl17.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl17.Location = New System.Drawing.Point(84, 13)
        Me.LabelControl17.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(72, 23)
        Me.LabelControl17.TabIndex = 59
        Me.LabelControl17.Text = "Estado:"
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl23.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl23.Location = New System.Drawing.Point(658, 237)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(84, 19)
        Me.LabelControl23.TabIndex = 58
        Me.LabelControl23.Text = "Vendedor:"
        '
        'txtVendedor
        '
        Me.txtVendedor.EditValue = ""
        Me.txtVendedor.Location = New System.Drawing.Point(750, 235)
        Me.txtVendedor.Margin = New System.Windows.Forms.Padding(0)
        Me.txtVendedor.Name = "txtVendedor"
        Me.txtVendedor.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtVendedor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVendedor.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtVendedor.Properties.Appearance.Options.UseBackColor = True
        Me.txtVendedor.Properties.Appearance.Options.UseFont = True
        Me.txtVendedor.Properties.Appearance.Options.UseForeColor = True
        Me.txtVendedor.Properties.Appearance.Options.UseTextOptions = True
        Me.txtVendedor.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtVendedor.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtVendedor.Properties.ReadOnly = True
        Me.txtVendedor.Size = New System.Drawing.Size(130, 24)
        Me.txtVendedor.TabIndex = 57
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl22.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl22.Location = New System.Drawing.Point(320, 239)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(126, 19)
        Me.LabelControl22.TabIndex = 56
        Me.LabelControl22.Text = "Lista de Precio:"
        '
        'txtListaPrecio
        '
        Me.txtListaPrecio.EditValue = ""
        Me.txtListaPrecio.Location = New System.Drawing.Point(455, 237)
        Me.txtListaPrecio.Margin = New System.Windows.Forms.Padding(0)
        Me.txtListaPrecio.Name = "txtListaPrecio"
        Me.txtListaPrecio.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtListaPrecio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtListaPrecio.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtListaPrecio.Properties.Appearance.Options.UseBackColor = True
        Me.txtListaPrecio.Properties.Appearance.Options.UseFont = True
        Me.txtListaPrecio.Properties.Appearance.Options.UseForeColor = True
        Me.txtListaPrecio.Properties.Appearance.Options.UseTextOptions = True
        Me.txtListaPrecio.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtListaPrecio.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtListaPrecio.Properties.ReadOnly = True
        Me.txtListaPrecio.Size = New System.Drawing.Size(132, 24)
        Me.txtListaPrecio.TabIndex = 55
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl18.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl18.Location = New System.Drawing.Point(53, 240)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(105, 19)
        Me.LabelControl18.TabIndex = 54
        Me.LabelControl18.Text = "Tipo Cliente:"
        '
        'txtTipoCliente
        '
        Me.txtTipoCliente.EditValue = ""
        Me.txtTipoCliente.Location = New System.Drawing.Point(162, 237)
        Me.txtTipoCliente.Margin = New System.Windows.Forms.Padding(0)
        Me.txtTipoCliente.Name = "txtTipoCliente"
        Me.txtTipoCliente.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtTipoCliente.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTipoCliente.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtTipoCliente.Properties.Appearance.Options.UseBackColor = True
        Me.txtTipoCliente.Properties.Appearance.Options.UseFont = True
        Me.txtTipoCliente.Properties.Appearance.Options.UseForeColor = True
        Me.txtTipoCliente.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTipoCliente.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtTipoCliente.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtTipoCliente.Properties.ReadOnly = True
        Me.txtTipoCliente.Size = New System.Drawing.Size(133, 24)
        Me.txtTipoCliente.TabIndex = 53
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl19.Location = New System.Drawing.Point(6, 172)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(91, 23)
        Me.LabelControl19.TabIndex = 52
        Me.LabelControl19.Text = "CLIENTE:"
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl20.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl20.Location = New System.Drawing.Point(48, 202)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(110, 19)
        Me.LabelControl20.TabIndex = 51
        Me.LabelControl20.Text = "Razon Social:"
        '
        'txtRazonSocial
        '
        Me.txtRazonSocial.EditValue = ""
        Me.txtRazonSocial.Location = New System.Drawing.Point(162, 199)
        Me.txtRazonSocial.Margin = New System.Windows.Forms.Padding(0)
        Me.txtRazonSocial.Name = "txtRazonSocial"
        Me.txtRazonSocial.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtRazonSocial.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRazonSocial.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtRazonSocial.Properties.Appearance.Options.UseBackColor = True
        Me.txtRazonSocial.Properties.Appearance.Options.UseFont = True
        Me.txtRazonSocial.Properties.Appearance.Options.UseForeColor = True
        Me.txtRazonSocial.Properties.Appearance.Options.UseTextOptions = True
        Me.txtRazonSocial.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtRazonSocial.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtRazonSocial.Properties.ReadOnly = True
        Me.txtRazonSocial.Size = New System.Drawing.Size(425, 24)
        Me.txtRazonSocial.TabIndex = 50
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl21.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl21.Location = New System.Drawing.Point(677, 199)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(63, 19)
        Me.LabelControl21.TabIndex = 49
        Me.LabelControl21.Text = "Ruc/CI:"
        '
        'txtRuc
        '
        Me.txtRuc.EditValue = ""
        Me.txtRuc.Location = New System.Drawing.Point(750, 197)
        Me.txtRuc.Margin = New System.Windows.Forms.Padding(0)
        Me.txtRuc.Name = "txtRuc"
        Me.txtRuc.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtRuc.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRuc.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtRuc.Properties.Appearance.Options.UseBackColor = True
        Me.txtRuc.Properties.Appearance.Options.UseFont = True
        Me.txtRuc.Properties.Appearance.Options.UseForeColor = True
        Me.txtRuc.Properties.Appearance.Options.UseTextOptions = True
        Me.txtRuc.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtRuc.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtRuc.Properties.ReadOnly = True
        Me.txtRuc.Size = New System.Drawing.Size(130, 24)
        Me.txtRuc.TabIndex = 47
        '
        'txtDeposito
        '
        Me.txtDeposito.EditValue = ""
        Me.txtDeposito.Location = New System.Drawing.Point(750, 12)
        Me.txtDeposito.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDeposito.Name = "txtDeposito"
        Me.txtDeposito.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtDeposito.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeposito.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtDeposito.Properties.Appearance.Options.UseBackColor = True
        Me.txtDeposito.Properties.Appearance.Options.UseFont = True
        Me.txtDeposito.Properties.Appearance.Options.UseForeColor = True
        Me.txtDeposito.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDeposito.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDeposito.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtDeposito.Properties.ReadOnly = True
        Me.txtDeposito.Size = New System.Drawing.Size(130, 24)
        Me.txtDeposito.TabIndex = 44
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl16.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl16.Location = New System.Drawing.Point(650, 13)
        Me.LabelControl16.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(92, 23)
        Me.LabelControl16.TabIndex = 43
        Me.LabelControl16.Text = "Deposito:"
        '
        'txtSucursal
        '
        Me.txtSucursal.EditValue = ""
        Me.txtSucursal.Location = New System.Drawing.Point(455, 12)
        Me.txtSucursal.Margin = New System.Windows.Forms.Padding(0)
        Me.txtSucursal.Name = "txtSucursal"
        Me.txtSucursal.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtSucursal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSucursal.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtSucursal.Properties.Appearance.Options.UseBackColor = True
        Me.txtSucursal.Properties.Appearance.Options.UseFont = True
        Me.txtSucursal.Properties.Appearance.Options.UseForeColor = True
        Me.txtSucursal.Properties.Appearance.Options.UseTextOptions = True
        Me.txtSucursal.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtSucursal.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtSucursal.Properties.ReadOnly = True
        Me.txtSucursal.Size = New System.Drawing.Size(132, 24)
        Me.txtSucursal.TabIndex = 42
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl15.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl15.Location = New System.Drawing.Point(358, 13)
        Me.LabelControl15.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(88, 23)
        Me.LabelControl15.TabIndex = 41
        Me.LabelControl15.Text = "Sucursal:"
        '
        'txtUsuario
        '
        Me.txtUsuario.EditValue = ""
        Me.txtUsuario.Location = New System.Drawing.Point(162, 42)
        Me.txtUsuario.Margin = New System.Windows.Forms.Padding(0)
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtUsuario.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUsuario.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtUsuario.Properties.Appearance.Options.UseBackColor = True
        Me.txtUsuario.Properties.Appearance.Options.UseFont = True
        Me.txtUsuario.Properties.Appearance.Options.UseForeColor = True
        Me.txtUsuario.Properties.Appearance.Options.UseTextOptions = True
        Me.txtUsuario.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtUsuario.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtUsuario.Properties.ReadOnly = True
        Me.txtUsuario.Size = New System.Drawing.Size(132, 24)
        Me.txtUsuario.TabIndex = 40
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl14.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl14.Location = New System.Drawing.Point(78, 43)
        Me.LabelControl14.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(80, 23)
        Me.LabelControl14.TabIndex = 39
        Me.LabelControl14.Text = "Usuario:"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel2, 2)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 323.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel3, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(1, 1)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(917, 67)
        Me.TableLayoutPanel2.TabIndex = 5
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 55.83596!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 44.16404!))
        Me.TableLayoutPanel3.Controls.Add(Me.txtTicket, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.LabelControl1, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(317, 61)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'txtTicket
        '
        Me.txtTicket.Dock = System.Windows.Forms.DockStyle.Left
        Me.txtTicket.EditValue = "99999"
        Me.txtTicket.Location = New System.Drawing.Point(181, 12)
        Me.txtTicket.Margin = New System.Windows.Forms.Padding(5, 12, 5, 12)
        Me.txtTicket.Name = "txtTicket"
        Me.txtTicket.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtTicket.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTicket.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.txtTicket.Properties.Appearance.Options.UseBackColor = True
        Me.txtTicket.Properties.Appearance.Options.UseFont = True
        Me.txtTicket.Properties.Appearance.Options.UseForeColor = True
        Me.txtTicket.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTicket.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtTicket.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtTicket.Properties.AutoHeight = False
        Me.txtTicket.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtTicket.Properties.ReadOnly = True
        Me.txtTicket.Size = New System.Drawing.Size(90, 37)
        Me.txtTicket.TabIndex = 15
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!)
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl1.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(170, 55)
        Me.LabelControl1.TabIndex = 14
        Me.LabelControl1.Text = "TICKET NRO:"
        '
        'Panel3
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel3, 2)
        Me.Panel3.Controls.Add(Me.GridControl2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(1, 351)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(917, 170)
        Me.Panel3.TabIndex = 8
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(0, 0)
        Me.GridControl2.MainView = Me.dgvFormaPago
        Me.GridControl2.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(917, 170)
        Me.GridControl2.TabIndex = 7
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgvFormaPago, Me.GridView2})
        '
        'dgvFormaPago
        '
        Me.dgvFormaPago.GridControl = Me.GridControl2
        Me.dgvFormaPago.Name = "dgvFormaPago"
        Me.dgvFormaPago.OptionsCustomization.AllowSort = False
        Me.dgvFormaPago.OptionsMenu.EnableColumnMenu = False
        Me.dgvFormaPago.OptionsMenu.EnableFooterMenu = False
        Me.dgvFormaPago.OptionsMenu.EnableGroupPanelMenu = False
        Me.dgvFormaPago.OptionsMenu.ShowAutoFilterRowItem = False
        Me.dgvFormaPago.OptionsMenu.ShowDateTimeGroupIntervalItems = False
        Me.dgvFormaPago.OptionsMenu.ShowGroupSortSummaryItems = False
        Me.dgvFormaPago.OptionsMenu.ShowSplitItem = False
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel1.SetColumnSpan(Me.Panel2, 2)
        Me.Panel2.Controls.Add(Me.btnOpciones)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(1, 521)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(917, 68)
        Me.Panel2.TabIndex = 9
        '
        'btnOpciones
        '
        Me.btnOpciones.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Anular", CType(resources.GetObject("btnOpciones.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.MiddleCenter, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, -1, True, Nothing, True, False, True, Nothing, Nothing, -1, True, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Eliminar", CType(resources.GetObject("btnOpciones.Buttons1"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.MiddleCenter, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 2, True, Nothing, True, False, False, Nothing, Nothing, -1, True, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Imprimir", CType(resources.GetObject("btnOpciones.Buttons2"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Salir", CType(resources.GetObject("btnOpciones.Buttons3"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1)})
        Me.btnOpciones.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOpciones.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnOpciones.Location = New System.Drawing.Point(0, 0)
        Me.btnOpciones.Name = "btnOpciones"
        Me.btnOpciones.Padding = New System.Windows.Forms.Padding(10, 1, 10, 1)
        Me.btnOpciones.Size = New System.Drawing.Size(917, 68)
        Me.btnOpciones.TabIndex = 71
        Me.btnOpciones.Text = "WindowsUIButtonPanel1"
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Appearance.Options.UseBackColor = True
        '
        'frmPagoRegistrado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(921, 592)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmPagoRegistrado"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.Text = "frmPagoRegistrado"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.txtFecha.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFecha.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaAnulado.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFechaAnulado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHoraAnulado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsuarioAnulado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtObservacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstado.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVendedor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtListaPrecio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTipoCliente.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRazonSocial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRuc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDeposito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSucursal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsuario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        CType(Me.txtTicket.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvFormaPago, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents txtSucursal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUsuario As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDeposito As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTipoCliente As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRazonSocial As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRuc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtEstado As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtVendedor As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtListaPrecio As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvFormaPago As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents txtTicket As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnOpciones As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents txtObservacion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFecha As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtHora As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFecha As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFechaAnulado As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtHoraAnulado As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUsuarioAnulado As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
End Class
