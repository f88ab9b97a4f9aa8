Partial Class ocxRG90Venta
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.CommandBarGalleryDropDown16 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown4 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown7 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown5 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown15 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown3 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown21 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown2 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown18 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown25 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown24 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown17 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown20 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown6 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown14 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown8 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown11 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown10 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown12 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown23 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown13 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown1 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown22 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown9 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown26 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown31 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown28 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown29 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown27 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown30 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.CommandBarGalleryDropDown19 = New DevExpress.XtraBars.Commands.CommandBarGalleryDropDown(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblAño = New DevExpress.XtraEditors.LabelControl()
        Me.txtAño = New DevExpress.XtraEditors.SpinEdit()
        Me.btnEnero = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFebrero = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMarzo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAbril = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMayo = New DevExpress.XtraEditors.SimpleButton()
        Me.btnJunio = New DevExpress.XtraEditors.SimpleButton()
        Me.btnJulio = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAgosto = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSeptiembre = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOctubre = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNoviembre = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDiciembre = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.chkIRE = New DevExpress.XtraEditors.ToggleSwitch()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnGenerarArchivo = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.dgv = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.txtAño.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIRE.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnGenerarArchivo, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GridControl1, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 33.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lblAño
        '
        Me.lblAño.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAño.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblAño.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblAño.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblAño.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
        Me.lblAño.Name = "lblAño"
        Me.lblAño.Size = New System.Drawing.Size(35, 27)
        Me.lblAño.TabIndex = 0
        Me.lblAño.Text = "Año:"
        '
        'txtAño
        '
        Me.txtAño.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.txtAño.Name = "txtAño"
        Me.txtAño.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtAño.Properties.IsFloatValue = False
        Me.txtAño.Properties.MaxValue = New Decimal(New Integer() {2100, 0, 0, 0})
        Me.txtAño.Properties.MinValue = New Decimal(New Integer() {2000, 0, 0, 0})
        Me.txtAño.Size = New System.Drawing.Size(70, 20)
        Me.txtAño.TabIndex = 1
        '
        'btnEnero
        '
        Me.btnEnero.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnEnero.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnero.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnEnero.Appearance.Options.UseBackColor = True
        Me.btnEnero.Appearance.Options.UseFont = True
        Me.btnEnero.Appearance.Options.UseForeColor = True
        Me.btnEnero.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnEnero.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnEnero.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnEnero.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnEnero.Name = "btnEnero"
        Me.btnEnero.Size = New System.Drawing.Size(50, 22)
        Me.btnEnero.TabIndex = 2
        Me.btnEnero.Text = "ENE"
        '
        'btnFebrero
        '
        Me.btnFebrero.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnFebrero.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFebrero.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnFebrero.Appearance.Options.UseBackColor = True
        Me.btnFebrero.Appearance.Options.UseFont = True
        Me.btnFebrero.Appearance.Options.UseForeColor = True
        Me.btnFebrero.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnFebrero.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnFebrero.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnFebrero.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnFebrero.Name = "btnFebrero"
        Me.btnFebrero.Size = New System.Drawing.Size(50, 22)
        Me.btnFebrero.TabIndex = 3
        Me.btnFebrero.Text = "FEB"
        '
        'btnMarzo
        '
        Me.btnMarzo.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnMarzo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMarzo.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnMarzo.Appearance.Options.UseBackColor = True
        Me.btnMarzo.Appearance.Options.UseFont = True
        Me.btnMarzo.Appearance.Options.UseForeColor = True
        Me.btnMarzo.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnMarzo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnMarzo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnMarzo.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnMarzo.Name = "btnMarzo"
        Me.btnMarzo.Size = New System.Drawing.Size(50, 22)
        Me.btnMarzo.TabIndex = 4
        Me.btnMarzo.Text = "MAR"
        '
        'btnAbril
        '
        Me.btnAbril.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnAbril.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAbril.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnAbril.Appearance.Options.UseBackColor = True
        Me.btnAbril.Appearance.Options.UseFont = True
        Me.btnAbril.Appearance.Options.UseForeColor = True
        Me.btnAbril.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnAbril.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAbril.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAbril.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnAbril.Name = "btnAbril"
        Me.btnAbril.Size = New System.Drawing.Size(50, 22)
        Me.btnAbril.TabIndex = 5
        Me.btnAbril.Text = "ABR"
        '
        'btnMayo
        '
        Me.btnMayo.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnMayo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMayo.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnMayo.Appearance.Options.UseBackColor = True
        Me.btnMayo.Appearance.Options.UseFont = True
        Me.btnMayo.Appearance.Options.UseForeColor = True
        Me.btnMayo.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnMayo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnMayo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnMayo.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnMayo.Name = "btnMayo"
        Me.btnMayo.Size = New System.Drawing.Size(50, 22)
        Me.btnMayo.TabIndex = 6
        Me.btnMayo.Text = "MAY"
        '
        'btnJunio
        '
        Me.btnJunio.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnJunio.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnJunio.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnJunio.Appearance.Options.UseBackColor = True
        Me.btnJunio.Appearance.Options.UseFont = True
        Me.btnJunio.Appearance.Options.UseForeColor = True
        Me.btnJunio.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnJunio.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnJunio.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnJunio.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnJunio.Name = "btnJunio"
        Me.btnJunio.Size = New System.Drawing.Size(50, 22)
        Me.btnJunio.TabIndex = 7
        Me.btnJunio.Text = "JUN"
        '
        'btnJulio
        '
        Me.btnJulio.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnJulio.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnJulio.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnJulio.Appearance.Options.UseBackColor = True
        Me.btnJulio.Appearance.Options.UseFont = True
        Me.btnJulio.Appearance.Options.UseForeColor = True
        Me.btnJulio.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnJulio.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnJulio.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnJulio.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnJulio.Name = "btnJulio"
        Me.btnJulio.Size = New System.Drawing.Size(50, 22)
        Me.btnJulio.TabIndex = 8
        Me.btnJulio.Text = "JUL"
        '
        'btnAgosto
        '
        Me.btnAgosto.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnAgosto.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAgosto.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnAgosto.Appearance.Options.UseBackColor = True
        Me.btnAgosto.Appearance.Options.UseFont = True
        Me.btnAgosto.Appearance.Options.UseForeColor = True
        Me.btnAgosto.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnAgosto.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAgosto.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnAgosto.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnAgosto.Name = "btnAgosto"
        Me.btnAgosto.Size = New System.Drawing.Size(50, 22)
        Me.btnAgosto.TabIndex = 9
        Me.btnAgosto.Text = "AGO"
        '
        'btnSeptiembre
        '
        Me.btnSeptiembre.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnSeptiembre.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSeptiembre.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnSeptiembre.Appearance.Options.UseBackColor = True
        Me.btnSeptiembre.Appearance.Options.UseFont = True
        Me.btnSeptiembre.Appearance.Options.UseForeColor = True
        Me.btnSeptiembre.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnSeptiembre.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSeptiembre.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSeptiembre.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnSeptiembre.Name = "btnSeptiembre"
        Me.btnSeptiembre.Size = New System.Drawing.Size(50, 22)
        Me.btnSeptiembre.TabIndex = 10
        Me.btnSeptiembre.Text = "SEP"
        '
        'btnOctubre
        '
        Me.btnOctubre.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnOctubre.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOctubre.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnOctubre.Appearance.Options.UseBackColor = True
        Me.btnOctubre.Appearance.Options.UseFont = True
        Me.btnOctubre.Appearance.Options.UseForeColor = True
        Me.btnOctubre.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnOctubre.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnOctubre.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnOctubre.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnOctubre.Name = "btnOctubre"
        Me.btnOctubre.Size = New System.Drawing.Size(50, 22)
        Me.btnOctubre.TabIndex = 11
        Me.btnOctubre.Text = "OCT"
        '
        'btnNoviembre
        '
        Me.btnNoviembre.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnNoviembre.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNoviembre.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnNoviembre.Appearance.Options.UseBackColor = True
        Me.btnNoviembre.Appearance.Options.UseFont = True
        Me.btnNoviembre.Appearance.Options.UseForeColor = True
        Me.btnNoviembre.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnNoviembre.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnNoviembre.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnNoviembre.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnNoviembre.Name = "btnNoviembre"
        Me.btnNoviembre.Size = New System.Drawing.Size(50, 22)
        Me.btnNoviembre.TabIndex = 12
        Me.btnNoviembre.Text = "NOV"
        '
        'btnDiciembre
        '
        Me.btnDiciembre.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnDiciembre.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDiciembre.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnDiciembre.Appearance.Options.UseBackColor = True
        Me.btnDiciembre.Appearance.Options.UseFont = True
        Me.btnDiciembre.Appearance.Options.UseForeColor = True
        Me.btnDiciembre.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnDiciembre.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDiciembre.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDiciembre.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnDiciembre.Name = "btnDiciembre"
        Me.btnDiciembre.Size = New System.Drawing.Size(50, 22)
        Me.btnDiciembre.TabIndex = 13
        Me.btnDiciembre.Text = "DIC"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(70, 27)
        Me.LabelControl1.TabIndex = 14
        Me.LabelControl1.Text = "Imputa IRE:"
        '
        'chkIRE
        '
        Me.chkIRE.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.chkIRE.Name = "chkIRE"
        Me.chkIRE.Properties.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.chkIRE.Properties.Appearance.Options.UseForeColor = True
        Me.chkIRE.Properties.OffText = "No"
        Me.chkIRE.Properties.OnText = "Si"
        Me.chkIRE.Size = New System.Drawing.Size(95, 24)
        Me.chkIRE.TabIndex = 15
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.DimGray
        Me.FlowLayoutPanel1.Controls.Add(Me.lblAño)
        Me.FlowLayoutPanel1.Controls.Add(Me.txtAño)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnEnero)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnFebrero)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnMarzo)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnAbril)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnMayo)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnJunio)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnJulio)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnAgosto)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnSeptiembre)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnOctubre)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnNoviembre)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnDiciembre)
        Me.FlowLayoutPanel1.Controls.Add(Me.LabelControl1)
        Me.FlowLayoutPanel1.Controls.Add(Me.chkIRE)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'btnGenerarArchivo
        '
        Me.btnGenerarArchivo.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnGenerarArchivo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGenerarArchivo.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnGenerarArchivo.Appearance.Options.UseBackColor = True
        Me.btnGenerarArchivo.Appearance.Options.UseFont = True
        Me.btnGenerarArchivo.Appearance.Options.UseForeColor = True
        Me.btnGenerarArchivo.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnGenerarArchivo.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnGenerarArchivo.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnGenerarArchivo.Margin = New System.Windows.Forms.Padding(0, 4, 0, 0)
        Me.btnGenerarArchivo.Name = "btnGenerarArchivo"
        Me.btnGenerarArchivo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnGenerarArchivo.Size = New System.Drawing.Size(120, 33)
        Me.btnGenerarArchivo.TabIndex = 1
        Me.btnGenerarArchivo.Text = "Generar Archivo"
        '
        'GridControl1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.GridControl1, 2)
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.MainView = Me.dgv
        Me.GridControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.dgv, Me.GridView1})
        '
        'dgv
        '
        Me.dgv.GridControl = Me.GridControl1
        Me.dgv.Name = "dgv"
        Me.dgv.OptionsView.ShowFooter = True
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowFooter = True
        '
        'ocxRG90Venta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ocxRG90Venta"
        Me.Size = New System.Drawing.Size(1070, 463)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.txtAño.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIRE.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
