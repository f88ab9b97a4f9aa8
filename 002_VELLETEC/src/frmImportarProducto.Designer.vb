<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImportarProducto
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImportarProducto))
        Me.btnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.ToolTipController1 = New DevExpress.Utils.ToolTipController(Me.components)
        Me.WindowsUIButtonPanel2 = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.WindowsUIButtonPanel1 = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.txtArchivo = New DevExpress.XtraEditors.TextEdit()
        Me.lblArchivo = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.chkActualizar = New DevExpress.XtraEditors.CheckEdit()
        Me.chkBaseGenerica = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.chkIdentificadores = New DevExpress.XtraEditors.CheckEdit()
        Me.chkClasificaciones = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPrecios = New DevExpress.XtraEditors.CheckEdit()
        Me.lblListaPrecio = New DevExpress.XtraEditors.LabelControl()
        Me.cbxListaPrecio = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnListaPrecioNull = New DevExpress.XtraEditors.SimpleButton()
        Me.chkCosto = New DevExpress.XtraEditors.CheckEdit()
        Me.chkCostoConIVA = New DevExpress.XtraEditors.CheckEdit()
        Me.chkStock = New DevExpress.XtraEditors.CheckEdit()
        Me.lblDeposito = New DevExpress.XtraEditors.LabelControl()
        Me.cbxDeposito = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnDepositoNull = New DevExpress.XtraEditors.SimpleButton()
        Me.FlowLayoutPanel3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.pbImportacion = New DevExpress.XtraEditors.ProgressBarControl()
        Me.lblProcesoImportacion = New DevExpress.XtraEditors.LabelControl()
        Me.dgv = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.txtArchivo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.chkActualizar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBaseGenerica.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIdentificadores.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkClasificaciones.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPrecios.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxListaPrecio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCosto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkCostoConIVA.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkStock.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxDeposito.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel3.SuspendLayout()
        CType(Me.pbImportacion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnBuscar
        '
        Me.btnBuscar.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        Me.btnBuscar.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnBuscar.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnBuscar.Appearance.Options.UseBackColor = True
        Me.btnBuscar.Appearance.Options.UseForeColor = True
        Me.btnBuscar.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnBuscar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnBuscar.Image = CType(resources.GetObject("btnBuscar.Image"), System.Drawing.Image)
        Me.btnBuscar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnBuscar.Location = New System.Drawing.Point(1202, 67)
        Me.btnBuscar.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnBuscar.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnBuscar.Margin = New System.Windows.Forms.Padding(0)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(98, 46)
        Me.btnBuscar.TabIndex = 3
        '
        'WindowsUIButtonPanel2
        '
        Me.WindowsUIButtonPanel2.AllowGlyphSkinning = True
        Me.WindowsUIButtonPanel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WindowsUIButtonPanel2.ButtonInterval = 60
        Me.WindowsUIButtonPanel2.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Importar", CType(resources.GetObject("WindowsUIButtonPanel2.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.Default, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 2, True, Nothing, True, False, True, Nothing, Nothing, -1, True, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Cancelar", CType(resources.GetObject("WindowsUIButtonPanel2.Buttons1"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Generar Archivo", CType(resources.GetObject("WindowsUIButtonPanel2.Buttons2"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.Default, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, -1, True, Nothing, True, False, True, Nothing, Nothing, -1, True, False)})
        Me.WindowsUIButtonPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WindowsUIButtonPanel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.WindowsUIButtonPanel2.Location = New System.Drawing.Point(1202, 145)
        Me.WindowsUIButtonPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.WindowsUIButtonPanel2.Name = "WindowsUIButtonPanel2"
        Me.WindowsUIButtonPanel2.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TableLayoutPanel1.SetRowSpan(Me.WindowsUIButtonPanel2, 2)
        Me.WindowsUIButtonPanel2.Size = New System.Drawing.Size(98, 325)
        Me.WindowsUIButtonPanel2.TabIndex = 6
        Me.WindowsUIButtonPanel2.Text = "WindowsUIButtonPanel2"
        Me.WindowsUIButtonPanel2.ToolTipController = Me.ToolTipController1
        '
        'WindowsUIButtonPanel1
        '
        Me.WindowsUIButtonPanel1.AllowGlyphSkinning = True
        Me.WindowsUIButtonPanel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WindowsUIButtonPanel1.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Cerrar", CType(resources.GetObject("WindowsUIButtonPanel1.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, -1)})
        Me.WindowsUIButtonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WindowsUIButtonPanel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.WindowsUIButtonPanel1.Location = New System.Drawing.Point(1202, 470)
        Me.WindowsUIButtonPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.WindowsUIButtonPanel1.Name = "WindowsUIButtonPanel1"
        Me.WindowsUIButtonPanel1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TableLayoutPanel1.SetRowSpan(Me.WindowsUIButtonPanel1, 2)
        Me.WindowsUIButtonPanel1.Size = New System.Drawing.Size(98, 87)
        Me.WindowsUIButtonPanel1.TabIndex = 8
        Me.WindowsUIButtonPanel1.Text = "WindowsUIButtonPanel1"
        Me.WindowsUIButtonPanel1.ToolTipController = Me.ToolTipController1
        '
        'txtArchivo
        '
        Me.txtArchivo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtArchivo.EditValue = "c:/"
        Me.txtArchivo.Location = New System.Drawing.Point(217, 67)
        Me.txtArchivo.Margin = New System.Windows.Forms.Padding(0)
        Me.txtArchivo.Name = "txtArchivo"
        Me.txtArchivo.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtArchivo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtArchivo.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtArchivo.Properties.Appearance.Options.UseBackColor = True
        Me.txtArchivo.Properties.Appearance.Options.UseFont = True
        Me.txtArchivo.Properties.Appearance.Options.UseForeColor = True
        Me.txtArchivo.Properties.Appearance.Options.UseTextOptions = True
        Me.txtArchivo.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtArchivo.Properties.AutoHeight = False
        Me.txtArchivo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtArchivo.Properties.ReadOnly = True
        Me.txtArchivo.Size = New System.Drawing.Size(985, 46)
        Me.txtArchivo.TabIndex = 2
        Me.txtArchivo.ToolTip = "Codigo de Barra"
        '
        'lblArchivo
        '
        Me.lblArchivo.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblArchivo.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArchivo.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblArchivo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblArchivo.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblArchivo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblArchivo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblArchivo.Location = New System.Drawing.Point(0, 67)
        Me.lblArchivo.Margin = New System.Windows.Forms.Padding(0)
        Me.lblArchivo.Name = "lblArchivo"
        Me.lblArchivo.Size = New System.Drawing.Size(217, 46)
        Me.lblArchivo.TabIndex = 1
        Me.lblArchivo.Text = "BUSCAR ARCHIVO (F2)"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 217.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 98.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.txtArchivo, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblArchivo, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.WindowsUIButtonPanel1, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btnBuscar, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.WindowsUIButtonPanel2, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel3, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.dgv, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 102.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1300, 557)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel1.SetColumnSpan(Me.FlowLayoutPanel2, 3)
        Me.FlowLayoutPanel2.Controls.Add(Me.chkActualizar)
        Me.FlowLayoutPanel2.Controls.Add(Me.chkBaseGenerica)
        Me.FlowLayoutPanel2.Controls.Add(Me.LabelControl4)
        Me.FlowLayoutPanel2.Controls.Add(Me.chkIdentificadores)
        Me.FlowLayoutPanel2.Controls.Add(Me.chkClasificaciones)
        Me.FlowLayoutPanel2.Controls.Add(Me.chkPrecios)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblListaPrecio)
        Me.FlowLayoutPanel2.Controls.Add(Me.cbxListaPrecio)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnListaPrecioNull)
        Me.FlowLayoutPanel2.Controls.Add(Me.chkCosto)
        Me.FlowLayoutPanel2.Controls.Add(Me.chkCostoConIVA)
        Me.FlowLayoutPanel2.Controls.Add(Me.chkStock)
        Me.FlowLayoutPanel2.Controls.Add(Me.lblDeposito)
        Me.FlowLayoutPanel2.Controls.Add(Me.cbxDeposito)
        Me.FlowLayoutPanel2.Controls.Add(Me.btnDepositoNull)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(0, 113)
        Me.FlowLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(1300, 32)
        Me.FlowLayoutPanel2.TabIndex = 4
        '
        'chkActualizar
        '
        Me.chkActualizar.EditValue = True
        Me.chkActualizar.Location = New System.Drawing.Point(3, 6)
        Me.chkActualizar.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.chkActualizar.Name = "chkActualizar"
        Me.chkActualizar.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkActualizar.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkActualizar.Properties.Appearance.Options.UseFont = True
        Me.chkActualizar.Properties.Appearance.Options.UseForeColor = True
        Me.chkActualizar.Properties.Caption = "Actualizar"
        Me.chkActualizar.Size = New System.Drawing.Size(85, 20)
        Me.chkActualizar.TabIndex = 0
        Me.chkActualizar.ToolTip = "Si el sistema encuentra el mismo codigo de barras en el sistema, esta opcion perm" & _
    "ite modificar si los datos son diferentes"
        '
        'chkBaseGenerica
        '
        Me.chkBaseGenerica.EditValue = True
        Me.chkBaseGenerica.Location = New System.Drawing.Point(94, 6)
        Me.chkBaseGenerica.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.chkBaseGenerica.Name = "chkBaseGenerica"
        Me.chkBaseGenerica.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkBaseGenerica.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkBaseGenerica.Properties.Appearance.Options.UseFont = True
        Me.chkBaseGenerica.Properties.Appearance.Options.UseForeColor = True
        Me.chkBaseGenerica.Properties.Caption = "Base Generica"
        Me.chkBaseGenerica.Size = New System.Drawing.Size(106, 20)
        Me.chkBaseGenerica.TabIndex = 1
        Me.chkBaseGenerica.ToolTip = resources.GetString("chkBaseGenerica.ToolTip")
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl4.Location = New System.Drawing.Point(206, 7)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(66, 16)
        Me.LabelControl4.TabIndex = 2
        Me.LabelControl4.Text = "Registrar:"
        '
        'chkIdentificadores
        '
        Me.chkIdentificadores.EditValue = True
        Me.chkIdentificadores.Location = New System.Drawing.Point(278, 6)
        Me.chkIdentificadores.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.chkIdentificadores.Name = "chkIdentificadores"
        Me.chkIdentificadores.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkIdentificadores.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkIdentificadores.Properties.Appearance.Options.UseFont = True
        Me.chkIdentificadores.Properties.Appearance.Options.UseForeColor = True
        Me.chkIdentificadores.Properties.Caption = "Identificadores"
        Me.chkIdentificadores.Size = New System.Drawing.Size(107, 20)
        Me.chkIdentificadores.TabIndex = 3
        Me.chkIdentificadores.ToolTip = "Codigos - Descripcion - Codigo de Barras"
        '
        'chkClasificaciones
        '
        Me.chkClasificaciones.Location = New System.Drawing.Point(391, 6)
        Me.chkClasificaciones.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.chkClasificaciones.Name = "chkClasificaciones"
        Me.chkClasificaciones.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkClasificaciones.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkClasificaciones.Properties.Appearance.Options.UseFont = True
        Me.chkClasificaciones.Properties.Appearance.Options.UseForeColor = True
        Me.chkClasificaciones.Properties.Caption = "Clasificaciones"
        Me.chkClasificaciones.Size = New System.Drawing.Size(105, 20)
        Me.chkClasificaciones.TabIndex = 4
        Me.chkClasificaciones.ToolTip = "Clasificaciones 1-2-3"
        '
        'chkPrecios
        '
        Me.chkPrecios.Location = New System.Drawing.Point(502, 6)
        Me.chkPrecios.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.chkPrecios.Name = "chkPrecios"
        Me.chkPrecios.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPrecios.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkPrecios.Properties.Appearance.Options.UseFont = True
        Me.chkPrecios.Properties.Appearance.Options.UseForeColor = True
        Me.chkPrecios.Properties.Caption = "Precios"
        Me.chkPrecios.Size = New System.Drawing.Size(72, 20)
        Me.chkPrecios.TabIndex = 5
        Me.chkPrecios.ToolTip = "El precio debe incluir IVA"
        '
        'lblListaPrecio
        '
        Me.lblListaPrecio.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblListaPrecio.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblListaPrecio.Location = New System.Drawing.Point(580, 7)
        Me.lblListaPrecio.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.lblListaPrecio.Name = "lblListaPrecio"
        Me.lblListaPrecio.Size = New System.Drawing.Size(54, 16)
        Me.lblListaPrecio.TabIndex = 6
        Me.lblListaPrecio.Text = "L. Precio:"
        '
        'cbxListaPrecio
        '
        Me.cbxListaPrecio.Enabled = False
        Me.cbxListaPrecio.Location = New System.Drawing.Point(640, 5)
        Me.cbxListaPrecio.Margin = New System.Windows.Forms.Padding(3, 5, 1, 3)
        Me.cbxListaPrecio.Name = "cbxListaPrecio"
        Me.cbxListaPrecio.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbxListaPrecio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxListaPrecio.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxListaPrecio.Properties.Appearance.Options.UseBackColor = True
        Me.cbxListaPrecio.Properties.Appearance.Options.UseFont = True
        Me.cbxListaPrecio.Properties.Appearance.Options.UseForeColor = True
        Me.cbxListaPrecio.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxListaPrecio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxListaPrecio.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.cbxListaPrecio.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbxListaPrecio.Properties.NullText = "---"
        Me.cbxListaPrecio.Size = New System.Drawing.Size(137, 20)
        Me.cbxListaPrecio.TabIndex = 7
        Me.cbxListaPrecio.ToolTip = "Se activa si se selecciona la opcion de Precios"
        '
        'btnListaPrecioNull
        '
        Me.btnListaPrecioNull.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        Me.btnListaPrecioNull.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnListaPrecioNull.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnListaPrecioNull.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnListaPrecioNull.Appearance.Options.UseBackColor = True
        Me.btnListaPrecioNull.Appearance.Options.UseFont = True
        Me.btnListaPrecioNull.Appearance.Options.UseForeColor = True
        Me.btnListaPrecioNull.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnListaPrecioNull.Image = CType(resources.GetObject("btnListaPrecioNull.Image"), System.Drawing.Image)
        Me.btnListaPrecioNull.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnListaPrecioNull.Location = New System.Drawing.Point(778, 6)
        Me.btnListaPrecioNull.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnListaPrecioNull.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnListaPrecioNull.Margin = New System.Windows.Forms.Padding(0, 6, 3, 3)
        Me.btnListaPrecioNull.Name = "btnListaPrecioNull"
        Me.btnListaPrecioNull.Size = New System.Drawing.Size(23, 19)
        Me.btnListaPrecioNull.TabIndex = 8
        '
        'chkCosto
        '
        Me.chkCosto.Location = New System.Drawing.Point(807, 6)
        Me.chkCosto.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.chkCosto.Name = "chkCosto"
        Me.chkCosto.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCosto.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkCosto.Properties.Appearance.Options.UseFont = True
        Me.chkCosto.Properties.Appearance.Options.UseForeColor = True
        Me.chkCosto.Properties.Caption = "Costo"
        Me.chkCosto.Size = New System.Drawing.Size(55, 20)
        Me.chkCosto.TabIndex = 9
        Me.chkCosto.ToolTip = "El costo del producto"
        '
        'chkCostoConIVA
        '
        Me.chkCostoConIVA.Enabled = False
        Me.chkCostoConIVA.Location = New System.Drawing.Point(868, 6)
        Me.chkCostoConIVA.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.chkCostoConIVA.Name = "chkCostoConIVA"
        Me.chkCostoConIVA.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCostoConIVA.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkCostoConIVA.Properties.Appearance.Options.UseFont = True
        Me.chkCostoConIVA.Properties.Appearance.Options.UseForeColor = True
        Me.chkCostoConIVA.Properties.Caption = "Con IVA"
        Me.chkCostoConIVA.Size = New System.Drawing.Size(75, 20)
        Me.chkCostoConIVA.TabIndex = 14
        Me.chkCostoConIVA.ToolTip = "Marcar si el costo tiene el IVA incluido"
        '
        'chkStock
        '
        Me.chkStock.Location = New System.Drawing.Point(949, 6)
        Me.chkStock.Margin = New System.Windows.Forms.Padding(3, 6, 3, 3)
        Me.chkStock.Name = "chkStock"
        Me.chkStock.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStock.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.chkStock.Properties.Appearance.Options.UseFont = True
        Me.chkStock.Properties.Appearance.Options.UseForeColor = True
        Me.chkStock.Properties.Caption = "Stock"
        Me.chkStock.Size = New System.Drawing.Size(58, 20)
        Me.chkStock.TabIndex = 10
        Me.chkStock.ToolTip = "Cantidad en Deposito seleccionado"
        '
        'lblDeposito
        '
        Me.lblDeposito.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeposito.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblDeposito.Location = New System.Drawing.Point(1013, 7)
        Me.lblDeposito.Margin = New System.Windows.Forms.Padding(3, 7, 3, 3)
        Me.lblDeposito.Name = "lblDeposito"
        Me.lblDeposito.Size = New System.Drawing.Size(31, 16)
        Me.lblDeposito.TabIndex = 11
        Me.lblDeposito.Text = "Dep.:"
        '
        'cbxDeposito
        '
        Me.cbxDeposito.Enabled = False
        Me.cbxDeposito.Location = New System.Drawing.Point(1050, 5)
        Me.cbxDeposito.Margin = New System.Windows.Forms.Padding(3, 5, 1, 3)
        Me.cbxDeposito.Name = "cbxDeposito"
        Me.cbxDeposito.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.cbxDeposito.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxDeposito.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.cbxDeposito.Properties.Appearance.Options.UseBackColor = True
        Me.cbxDeposito.Properties.Appearance.Options.UseFont = True
        Me.cbxDeposito.Properties.Appearance.Options.UseForeColor = True
        Me.cbxDeposito.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.cbxDeposito.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxDeposito.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.cbxDeposito.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbxDeposito.Properties.NullText = "---"
        Me.cbxDeposito.Size = New System.Drawing.Size(127, 20)
        Me.cbxDeposito.TabIndex = 12
        Me.cbxDeposito.ToolTip = "Se activa si se selecciona la opcion de Stock"
        '
        'btnDepositoNull
        '
        Me.btnDepositoNull.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        Me.btnDepositoNull.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnDepositoNull.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDepositoNull.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnDepositoNull.Appearance.Options.UseBackColor = True
        Me.btnDepositoNull.Appearance.Options.UseFont = True
        Me.btnDepositoNull.Appearance.Options.UseForeColor = True
        Me.btnDepositoNull.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnDepositoNull.Image = CType(resources.GetObject("btnDepositoNull.Image"), System.Drawing.Image)
        Me.btnDepositoNull.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnDepositoNull.Location = New System.Drawing.Point(1178, 6)
        Me.btnDepositoNull.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Skin
        Me.btnDepositoNull.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDepositoNull.Margin = New System.Windows.Forms.Padding(0, 6, 3, 3)
        Me.btnDepositoNull.Name = "btnDepositoNull"
        Me.btnDepositoNull.Size = New System.Drawing.Size(23, 18)
        Me.btnDepositoNull.TabIndex = 13
        '
        'FlowLayoutPanel3
        '
        Me.FlowLayoutPanel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TableLayoutPanel1.SetColumnSpan(Me.FlowLayoutPanel3, 2)
        Me.FlowLayoutPanel3.Controls.Add(Me.pbImportacion)
        Me.FlowLayoutPanel3.Controls.Add(Me.lblProcesoImportacion)
        Me.FlowLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.FlowLayoutPanel3.Location = New System.Drawing.Point(0, 519)
        Me.FlowLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel3.Name = "FlowLayoutPanel3"
        Me.FlowLayoutPanel3.Size = New System.Drawing.Size(1202, 38)
        Me.FlowLayoutPanel3.TabIndex = 7
        '
        'pbImportacion
        '
        Me.pbImportacion.Location = New System.Drawing.Point(3, 5)
        Me.pbImportacion.Margin = New System.Windows.Forms.Padding(3, 5, 10, 3)
        Me.pbImportacion.Name = "pbImportacion"
        Me.pbImportacion.Size = New System.Drawing.Size(861, 25)
        Me.pbImportacion.TabIndex = 0
        '
        'lblProcesoImportacion
        '
        Me.lblProcesoImportacion.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcesoImportacion.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblProcesoImportacion.Location = New System.Drawing.Point(877, 8)
        Me.lblProcesoImportacion.Margin = New System.Windows.Forms.Padding(3, 8, 20, 3)
        Me.lblProcesoImportacion.Name = "lblProcesoImportacion"
        Me.lblProcesoImportacion.Size = New System.Drawing.Size(187, 19)
        Me.lblProcesoImportacion.TabIndex = 1
        Me.lblProcesoImportacion.Text = "Importando 0 de 1.000 %"
        '
        'dgv
        '
        Me.dgv.AllowUserToAddRows = False
        Me.dgv.AllowUserToDeleteRows = False
        Me.dgv.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel1.SetColumnSpan(Me.dgv, 2)
        Me.dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv.Location = New System.Drawing.Point(0, 145)
        Me.dgv.Margin = New System.Windows.Forms.Padding(0)
        Me.dgv.MultiSelect = False
        Me.dgv.Name = "dgv"
        Me.dgv.ReadOnly = True
        Me.dgv.RowHeadersVisible = False
        Me.TableLayoutPanel1.SetRowSpan(Me.dgv, 3)
        Me.dgv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv.Size = New System.Drawing.Size(1202, 374)
        Me.dgv.StandardTab = True
        Me.dgv.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 3)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 23.75!)
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(1294, 67)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "IMPORTACION DE PRODUCTO"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmImportarProducto
        '
        Me.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1300, 557)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmImportarProducto"
        Me.Text = "frmImportarProducto"
        CType(Me.txtArchivo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        CType(Me.chkActualizar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBaseGenerica.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIdentificadores.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkClasificaciones.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPrecios.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxListaPrecio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCosto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkCostoConIVA.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkStock.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxDeposito.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel3.PerformLayout()
        CType(Me.pbImportacion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents WindowsUIButtonPanel2 As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents WindowsUIButtonPanel1 As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents txtArchivo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblArchivo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pbImportacion As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents lblProcesoImportacion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblDeposito As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnDepositoNull As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbxDeposito As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblListaPrecio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxListaPrecio As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnListaPrecioNull As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkCosto As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPrecios As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkStock As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkClasificaciones As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkIdentificadores As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkActualizar As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dgv As System.Windows.Forms.DataGridView
    Friend WithEvents chkBaseGenerica As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkCostoConIVA As DevExpress.XtraEditors.CheckEdit
End Class
