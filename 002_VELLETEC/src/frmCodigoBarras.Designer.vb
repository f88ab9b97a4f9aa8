<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCodigoBarras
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCodigoBarras))
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tpEtiqueta1 = New DevExpress.XtraTab.XtraTabPage()
        Me.medEtiqueta1 = New DevExpress.XtraEditors.MemoEdit()
        Me.tpEtiqueta2 = New DevExpress.XtraTab.XtraTabPage()
        Me.medEtiqueta2 = New DevExpress.XtraEditors.MemoEdit()
        Me.tpEtiqueta3 = New DevExpress.XtraTab.XtraTabPage()
        Me.medEtiqueta3 = New DevExpress.XtraEditors.MemoEdit()
        Me.tpEtiqueta4 = New DevExpress.XtraTab.XtraTabPage()
        Me.medEtiqueta4 = New DevExpress.XtraEditors.MemoEdit()
        Me.WindowsUIButtonPanel1 = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.btnImprimir = New DevExpress.XtraEditors.SimpleButton()
        Me.speCantidadLetrasPorLineas = New DevExpress.XtraEditors.SpinEdit()
        Me.speCantidadColumnas = New DevExpress.XtraEditors.SpinEdit()
        Me.cbxImpresora = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblEstado = New DevExpress.XtraEditors.LabelControl()
        Me.tsActivo = New DevExpress.XtraEditors.ToggleSwitch()
        Me.lblID = New DevExpress.XtraEditors.LabelControl()
        Me.txtID = New DevExpress.XtraEditors.TextEdit()
        Me.txtDescripcion = New DevExpress.XtraEditors.TextEdit()
        Me.lblDescripcion = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tpEtiqueta1.SuspendLayout()
        CType(Me.medEtiqueta1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpEtiqueta2.SuspendLayout()
        CType(Me.medEtiqueta2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpEtiqueta3.SuspendLayout()
        CType(Me.medEtiqueta3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpEtiqueta4.SuspendLayout()
        CType(Me.medEtiqueta4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WindowsUIButtonPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.speCantidadLetrasPorLineas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.speCantidadColumnas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbxImpresora.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsActivo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(620, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 550)
        Me.barDockControlBottom.Size = New System.Drawing.Size(620, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 550)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(620, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 550)
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.XtraTabControl1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.WindowsUIButtonPanel1, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelControl5, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 67.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 220.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(620, 550)
        Me.TableLayoutPanel1.TabIndex = 23
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.XtraTabControl1.Appearance.Options.UseBackColor = True
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(1, 288)
        Me.XtraTabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tpEtiqueta1
        Me.XtraTabControl1.Size = New System.Drawing.Size(618, 189)
        Me.XtraTabControl1.TabIndex = 21
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tpEtiqueta1, Me.tpEtiqueta2, Me.tpEtiqueta3, Me.tpEtiqueta4})
        '
        'tpEtiqueta1
        '
        Me.tpEtiqueta1.Controls.Add(Me.medEtiqueta1)
        Me.tpEtiqueta1.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tpEtiqueta1.Name = "tpEtiqueta1"
        Me.tpEtiqueta1.Size = New System.Drawing.Size(612, 153)
        Me.tpEtiqueta1.Text = "Etiqueta 1"
        '
        'medEtiqueta1
        '
        Me.medEtiqueta1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.medEtiqueta1.Location = New System.Drawing.Point(0, 0)
        Me.medEtiqueta1.Name = "medEtiqueta1"
        Me.medEtiqueta1.Size = New System.Drawing.Size(612, 153)
        Me.medEtiqueta1.TabIndex = 1
        Me.medEtiqueta1.UseOptimizedRendering = True
        '
        'tpEtiqueta2
        '
        Me.tpEtiqueta2.Controls.Add(Me.medEtiqueta2)
        Me.tpEtiqueta2.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tpEtiqueta2.Name = "tpEtiqueta2"
        Me.tpEtiqueta2.Size = New System.Drawing.Size(612, 153)
        Me.tpEtiqueta2.Text = "Etiqueta 2"
        '
        'medEtiqueta2
        '
        Me.medEtiqueta2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.medEtiqueta2.Location = New System.Drawing.Point(0, 0)
        Me.medEtiqueta2.Name = "medEtiqueta2"
        Me.medEtiqueta2.Size = New System.Drawing.Size(612, 153)
        Me.medEtiqueta2.TabIndex = 0
        Me.medEtiqueta2.UseOptimizedRendering = True
        '
        'tpEtiqueta3
        '
        Me.tpEtiqueta3.Controls.Add(Me.medEtiqueta3)
        Me.tpEtiqueta3.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tpEtiqueta3.Name = "tpEtiqueta3"
        Me.tpEtiqueta3.Size = New System.Drawing.Size(612, 153)
        Me.tpEtiqueta3.Text = "Etiqueta 3"
        '
        'medEtiqueta3
        '
        Me.medEtiqueta3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.medEtiqueta3.Location = New System.Drawing.Point(0, 0)
        Me.medEtiqueta3.Name = "medEtiqueta3"
        Me.medEtiqueta3.Size = New System.Drawing.Size(612, 153)
        Me.medEtiqueta3.TabIndex = 0
        Me.medEtiqueta3.UseOptimizedRendering = True
        '
        'tpEtiqueta4
        '
        Me.tpEtiqueta4.Controls.Add(Me.medEtiqueta4)
        Me.tpEtiqueta4.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tpEtiqueta4.Name = "tpEtiqueta4"
        Me.tpEtiqueta4.Size = New System.Drawing.Size(612, 153)
        Me.tpEtiqueta4.Text = "Etiqueta 4"
        '
        'medEtiqueta4
        '
        Me.medEtiqueta4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.medEtiqueta4.Location = New System.Drawing.Point(0, 0)
        Me.medEtiqueta4.Name = "medEtiqueta4"
        Me.medEtiqueta4.Size = New System.Drawing.Size(612, 153)
        Me.medEtiqueta4.TabIndex = 0
        Me.medEtiqueta4.UseOptimizedRendering = True
        '
        'WindowsUIButtonPanel1
        '
        Me.WindowsUIButtonPanel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.WindowsUIButtonPanel1.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Guardar", CType(resources.GetObject("WindowsUIButtonPanel1.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, -1, True, Nothing, True, False, True, Nothing, "Guardar", -1, False, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Cancelar", CType(resources.GetObject("WindowsUIButtonPanel1.Buttons1"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, -1, True, Nothing, True, False, True, Nothing, "Cancelar", -1, False, False)})
        Me.WindowsUIButtonPanel1.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.WindowsUIButtonPanel1.Controls.Add(Me.LabelControl1)
        Me.WindowsUIButtonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WindowsUIButtonPanel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.WindowsUIButtonPanel1.Location = New System.Drawing.Point(1, 477)
        Me.WindowsUIButtonPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.WindowsUIButtonPanel1.Name = "WindowsUIButtonPanel1"
        Me.WindowsUIButtonPanel1.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.WindowsUIButtonPanel1.Size = New System.Drawing.Size(618, 72)
        Me.WindowsUIButtonPanel1.TabIndex = 16
        Me.WindowsUIButtonPanel1.Text = "WindowsUIButtonPanel1"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(12, 47)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(181, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "(F9)Guardar (F10)Cancelar (ESC)Salir"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.LabelControl4)
        Me.Panel1.Controls.Add(Me.LabelControl3)
        Me.Panel1.Controls.Add(Me.LabelControl2)
        Me.Panel1.Controls.Add(Me.btnImprimir)
        Me.Panel1.Controls.Add(Me.speCantidadLetrasPorLineas)
        Me.Panel1.Controls.Add(Me.speCantidadColumnas)
        Me.Panel1.Controls.Add(Me.cbxImpresora)
        Me.Panel1.Controls.Add(Me.lblEstado)
        Me.Panel1.Controls.Add(Me.tsActivo)
        Me.Panel1.Controls.Add(Me.lblID)
        Me.Panel1.Controls.Add(Me.txtID)
        Me.Panel1.Controls.Add(Me.txtDescripcion)
        Me.Panel1.Controls.Add(Me.lblDescripcion)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(1, 68)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(618, 220)
        Me.Panel1.TabIndex = 22
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl4.Location = New System.Drawing.Point(286, 135)
        Me.LabelControl4.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(177, 19)
        Me.LabelControl4.TabIndex = 34
        Me.LabelControl4.Text = "Nro. Letras por Linea:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl3.Location = New System.Drawing.Point(3, 135)
        Me.LabelControl3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(124, 19)
        Me.LabelControl3.TabIndex = 33
        Me.LabelControl3.Text = "Nro. Columnas:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.LabelControl2.Location = New System.Drawing.Point(36, 94)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(91, 19)
        Me.LabelControl2.TabIndex = 32
        Me.LabelControl2.Text = "Impresora:"
        '
        'btnImprimir
        '
        Me.btnImprimir.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnImprimir.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnImprimir.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImprimir.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.btnImprimir.Appearance.Options.UseBackColor = True
        Me.btnImprimir.Appearance.Options.UseFont = True
        Me.btnImprimir.Appearance.Options.UseForeColor = True
        Me.btnImprimir.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnImprimir.Image = CType(resources.GetObject("btnImprimir.Image"), System.Drawing.Image)
        Me.btnImprimir.Location = New System.Drawing.Point(374, 164)
        Me.btnImprimir.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(221, 42)
        Me.btnImprimir.TabIndex = 31
        Me.btnImprimir.Text = "Prueba de Impresión"
        '
        'speCantidadLetrasPorLineas
        '
        Me.speCantidadLetrasPorLineas.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.speCantidadLetrasPorLineas.Location = New System.Drawing.Point(466, 131)
        Me.speCantidadLetrasPorLineas.Name = "speCantidadLetrasPorLineas"
        Me.speCantidadLetrasPorLineas.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.speCantidadLetrasPorLineas.Properties.Appearance.Options.UseFont = True
        Me.speCantidadLetrasPorLineas.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.speCantidadLetrasPorLineas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.speCantidadLetrasPorLineas.Size = New System.Drawing.Size(129, 28)
        Me.speCantidadLetrasPorLineas.TabIndex = 30
        '
        'speCantidadColumnas
        '
        Me.speCantidadColumnas.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.speCantidadColumnas.Location = New System.Drawing.Point(130, 131)
        Me.speCantidadColumnas.Name = "speCantidadColumnas"
        Me.speCantidadColumnas.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.speCantidadColumnas.Properties.Appearance.Options.UseFont = True
        Me.speCantidadColumnas.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.speCantidadColumnas.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.speCantidadColumnas.Size = New System.Drawing.Size(129, 28)
        Me.speCantidadColumnas.TabIndex = 29
        '
        'cbxImpresora
        '
        Me.cbxImpresora.Location = New System.Drawing.Point(130, 91)
        Me.cbxImpresora.Name = "cbxImpresora"
        Me.cbxImpresora.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbxImpresora.Properties.Appearance.Options.UseFont = True
        Me.cbxImpresora.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.cbxImpresora.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbxImpresora.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cbxImpresora.Properties.NullText = "[Vacío]"
        Me.cbxImpresora.Properties.PopupSizeable = True
        Me.cbxImpresora.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cbxImpresora.Size = New System.Drawing.Size(465, 26)
        Me.cbxImpresora.TabIndex = 28
        '
        'lblEstado
        '
        Me.lblEstado.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstado.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblEstado.Location = New System.Drawing.Point(66, 176)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(61, 19)
        Me.lblEstado.TabIndex = 26
        Me.lblEstado.Text = "Estado:"
        '
        'tsActivo
        '
        Me.tsActivo.EditValue = True
        Me.tsActivo.Location = New System.Drawing.Point(128, 170)
        Me.tsActivo.Name = "tsActivo"
        Me.tsActivo.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.tsActivo.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.tsActivo.Properties.Appearance.Options.UseFont = True
        Me.tsActivo.Properties.Appearance.Options.UseForeColor = True
        Me.tsActivo.Properties.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.tsActivo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.tsActivo.Properties.OffText = "Desactivado"
        Me.tsActivo.Properties.OnText = "Activado"
        Me.tsActivo.Size = New System.Drawing.Size(179, 30)
        Me.tsActivo.TabIndex = 24
        '
        'lblID
        '
        Me.lblID.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblID.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblID.Location = New System.Drawing.Point(101, 12)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(26, 19)
        Me.lblID.TabIndex = 25
        Me.lblID.Text = "ID:"
        '
        'txtID
        '
        Me.txtID.Enabled = False
        Me.txtID.Location = New System.Drawing.Point(130, 10)
        Me.txtID.Margin = New System.Windows.Forms.Padding(0)
        Me.txtID.Name = "txtID"
        Me.txtID.Properties.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtID.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtID.Properties.Appearance.Options.UseBackColor = True
        Me.txtID.Properties.Appearance.Options.UseFont = True
        Me.txtID.Properties.Appearance.Options.UseForeColor = True
        Me.txtID.Properties.Appearance.Options.UseTextOptions = True
        Me.txtID.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtID.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtID.Size = New System.Drawing.Size(152, 24)
        Me.txtID.TabIndex = 21
        '
        'txtDescripcion
        '
        Me.txtDescripcion.Location = New System.Drawing.Point(130, 51)
        Me.txtDescripcion.Name = "txtDescripcion"
        Me.txtDescripcion.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtDescripcion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescripcion.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.txtDescripcion.Properties.Appearance.Options.UseBackColor = True
        Me.txtDescripcion.Properties.Appearance.Options.UseFont = True
        Me.txtDescripcion.Properties.Appearance.Options.UseForeColor = True
        Me.txtDescripcion.Properties.Appearance.Options.UseTextOptions = True
        Me.txtDescripcion.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.txtDescripcion.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtDescripcion.Size = New System.Drawing.Size(465, 24)
        Me.txtDescripcion.TabIndex = 23
        '
        'lblDescripcion
        '
        Me.lblDescripcion.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescripcion.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblDescripcion.Location = New System.Drawing.Point(28, 53)
        Me.lblDescripcion.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDescripcion.Name = "lblDescripcion"
        Me.lblDescripcion.Size = New System.Drawing.Size(99, 19)
        Me.lblDescripcion.TabIndex = 22
        Me.lblDescripcion.Text = "Descripcion:"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 23.25!)
        Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelControl5.Location = New System.Drawing.Point(4, 4)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(612, 61)
        Me.LabelControl5.TabIndex = 23
        Me.LabelControl5.Text = "CODIGO DE BARRAS"
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Appearance.Options.UseBackColor = True
        '
        'frmCodigoBarras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(620, 550)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "frmCodigoBarras"
        Me.Text = "frmCodigoBarras"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tpEtiqueta1.ResumeLayout(False)
        CType(Me.medEtiqueta1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpEtiqueta2.ResumeLayout(False)
        CType(Me.medEtiqueta2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpEtiqueta3.ResumeLayout(False)
        CType(Me.medEtiqueta3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpEtiqueta4.ResumeLayout(False)
        CType(Me.medEtiqueta4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WindowsUIButtonPanel1.ResumeLayout(False)
        Me.WindowsUIButtonPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.speCantidadLetrasPorLineas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.speCantidadColumnas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbxImpresora.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tsActivo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescripcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents WindowsUIButtonPanel1 As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tpEtiqueta1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents medEtiqueta1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents tpEtiqueta2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents medEtiqueta2 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents tpEtiqueta3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents medEtiqueta3 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents tpEtiqueta4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents medEtiqueta4 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblEstado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tsActivo As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents lblID As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDescripcion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblDescripcion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents speCantidadLetrasPorLineas As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents speCantidadColumnas As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cbxImpresora As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
End Class
