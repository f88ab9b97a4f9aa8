<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEstablecerDescuento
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEstablecerDescuento))
        Me.lblPrecio = New DevExpress.XtraEditors.LabelControl()
        Me.txtPrecio = New DevExpress.XtraEditors.SpinEdit()
        Me.btnOpciones = New DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel()
        Me.lblPorcentajeDescuento = New DevExpress.XtraEditors.LabelControl()
        Me.txtPorcentajeDescuento = New DevExpress.XtraEditors.SpinEdit()
        Me.lblDescuentoUnitario = New DevExpress.XtraEditors.LabelControl()
        Me.txtDescuentoUnitario = New DevExpress.XtraEditors.SpinEdit()
        Me.lblPrecioFinal = New DevExpress.XtraEditors.LabelControl()
        Me.txtPrecioFinal = New DevExpress.XtraEditors.SpinEdit()
        Me.ToggleSwitch1 = New DevExpress.XtraEditors.ToggleSwitch()
        CType(Me.txtPrecio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPorcentajeDescuento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescuentoUnitario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrecioFinal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToggleSwitch1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblPrecio
        '
        Me.lblPrecio.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecio.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.lblPrecio.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblPrecio.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.lblPrecio.Location = New System.Drawing.Point(34, 20)
        Me.lblPrecio.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPrecio.Name = "lblPrecio"
        Me.lblPrecio.Size = New System.Drawing.Size(64, 18)
        Me.lblPrecio.TabIndex = 0
        Me.lblPrecio.Text = "PRECIO:"
        '
        'txtPrecio
        '
        Me.txtPrecio.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPrecio.Location = New System.Drawing.Point(108, 12)
        Me.txtPrecio.Margin = New System.Windows.Forms.Padding(0)
        Me.txtPrecio.Name = "txtPrecio"
        Me.txtPrecio.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.txtPrecio.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecio.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.txtPrecio.Properties.Appearance.Options.UseBackColor = True
        Me.txtPrecio.Properties.Appearance.Options.UseFont = True
        Me.txtPrecio.Properties.Appearance.Options.UseForeColor = True
        Me.txtPrecio.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtPrecio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtPrecio.Size = New System.Drawing.Size(159, 30)
        Me.txtPrecio.TabIndex = 1
        Me.txtPrecio.ToolTip = "Precio unitario IVA incluido"
        '
        'btnOpciones
        '
        Me.btnOpciones.Buttons.AddRange(New DevExpress.XtraEditors.ButtonPanel.IBaseButton() {New DevExpress.XtraBars.Docking2010.WindowsUIButton("Aceptar", CType(resources.GetObject("btnOpciones.Buttons"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 1, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False), New DevExpress.XtraBars.Docking2010.WindowsUIButton("Salir", CType(resources.GetObject("btnOpciones.Buttons1"), System.Drawing.Image), -1, DevExpress.XtraBars.Docking2010.ImageLocation.[Default], DevExpress.XtraBars.Docking2010.ButtonStyle.PushButton, "", True, 2, True, Nothing, True, False, True, Nothing, Nothing, -1, False, False)})
        Me.btnOpciones.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.btnOpciones.Location = New System.Drawing.Point(21, 176)
        Me.btnOpciones.Name = "btnOpciones"
        Me.btnOpciones.Size = New System.Drawing.Size(246, 68)
        Me.btnOpciones.TabIndex = 8
        Me.btnOpciones.Text = "WindowsUIButtonPanel1"
        '
        'lblPorcentajeDescuento
        '
        Me.lblPorcentajeDescuento.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPorcentajeDescuento.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.lblPorcentajeDescuento.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblPorcentajeDescuento.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.lblPorcentajeDescuento.Location = New System.Drawing.Point(26, 80)
        Me.lblPorcentajeDescuento.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPorcentajeDescuento.Name = "lblPorcentajeDescuento"
        Me.lblPorcentajeDescuento.Size = New System.Drawing.Size(72, 18)
        Me.lblPorcentajeDescuento.TabIndex = 2
        Me.lblPorcentajeDescuento.Text = "DESC. %:"
        '
        'txtPorcentajeDescuento
        '
        Me.txtPorcentajeDescuento.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPorcentajeDescuento.Location = New System.Drawing.Point(108, 72)
        Me.txtPorcentajeDescuento.Margin = New System.Windows.Forms.Padding(0)
        Me.txtPorcentajeDescuento.Name = "txtPorcentajeDescuento"
        Me.txtPorcentajeDescuento.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtPorcentajeDescuento.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPorcentajeDescuento.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.txtPorcentajeDescuento.Properties.Appearance.Options.UseBackColor = True
        Me.txtPorcentajeDescuento.Properties.Appearance.Options.UseFont = True
        Me.txtPorcentajeDescuento.Properties.Appearance.Options.UseForeColor = True
        Me.txtPorcentajeDescuento.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtPorcentajeDescuento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtPorcentajeDescuento.Size = New System.Drawing.Size(159, 30)
        Me.txtPorcentajeDescuento.TabIndex = 3
        Me.txtPorcentajeDescuento.ToolTip = "Precio unitario IVA incluido"
        '
        'lblDescuentoUnitario
        '
        Me.lblDescuentoUnitario.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescuentoUnitario.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.lblDescuentoUnitario.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblDescuentoUnitario.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.lblDescuentoUnitario.Location = New System.Drawing.Point(9, 110)
        Me.lblDescuentoUnitario.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDescuentoUnitario.Name = "lblDescuentoUnitario"
        Me.lblDescuentoUnitario.Size = New System.Drawing.Size(89, 18)
        Me.lblDescuentoUnitario.TabIndex = 4
        Me.lblDescuentoUnitario.Text = "DESC. UNI.:"
        '
        'txtDescuentoUnitario
        '
        Me.txtDescuentoUnitario.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDescuentoUnitario.Location = New System.Drawing.Point(108, 102)
        Me.txtDescuentoUnitario.Margin = New System.Windows.Forms.Padding(0)
        Me.txtDescuentoUnitario.Name = "txtDescuentoUnitario"
        Me.txtDescuentoUnitario.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtDescuentoUnitario.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescuentoUnitario.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.txtDescuentoUnitario.Properties.Appearance.Options.UseBackColor = True
        Me.txtDescuentoUnitario.Properties.Appearance.Options.UseFont = True
        Me.txtDescuentoUnitario.Properties.Appearance.Options.UseForeColor = True
        Me.txtDescuentoUnitario.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtDescuentoUnitario.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtDescuentoUnitario.Size = New System.Drawing.Size(159, 30)
        Me.txtDescuentoUnitario.TabIndex = 5
        Me.txtDescuentoUnitario.ToolTip = "Precio unitario IVA incluido"
        '
        'lblPrecioFinal
        '
        Me.lblPrecioFinal.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrecioFinal.Appearance.ForeColor = System.Drawing.Color.DimGray
        Me.lblPrecioFinal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblPrecioFinal.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.lblPrecioFinal.Location = New System.Drawing.Point(27, 140)
        Me.lblPrecioFinal.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPrecioFinal.Name = "lblPrecioFinal"
        Me.lblPrecioFinal.Size = New System.Drawing.Size(71, 18)
        Me.lblPrecioFinal.TabIndex = 6
        Me.lblPrecioFinal.Text = "P. FINAL:"
        '
        'txtPrecioFinal
        '
        Me.txtPrecioFinal.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtPrecioFinal.Location = New System.Drawing.Point(108, 132)
        Me.txtPrecioFinal.Margin = New System.Windows.Forms.Padding(0)
        Me.txtPrecioFinal.Name = "txtPrecioFinal"
        Me.txtPrecioFinal.Properties.Appearance.BackColor = System.Drawing.Color.LemonChiffon
        Me.txtPrecioFinal.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrecioFinal.Properties.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.txtPrecioFinal.Properties.Appearance.Options.UseBackColor = True
        Me.txtPrecioFinal.Properties.Appearance.Options.UseFont = True
        Me.txtPrecioFinal.Properties.Appearance.Options.UseForeColor = True
        Me.txtPrecioFinal.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txtPrecioFinal.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtPrecioFinal.Size = New System.Drawing.Size(159, 30)
        Me.txtPrecioFinal.TabIndex = 7
        Me.txtPrecioFinal.ToolTip = "Precio unitario IVA incluido"
        '
        'ToggleSwitch1
        '
        Me.ToggleSwitch1.Location = New System.Drawing.Point(106, 45)
        Me.ToggleSwitch1.Name = "ToggleSwitch1"
        Me.ToggleSwitch1.Properties.OffText = "Porcentaje"
        Me.ToggleSwitch1.Properties.OnText = "Desc. Unitario"
        Me.ToggleSwitch1.Size = New System.Drawing.Size(161, 24)
        Me.ToggleSwitch1.TabIndex = 9
        '
        'frmEstablecerDescuento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(287, 256)
        Me.Controls.Add(Me.ToggleSwitch1)
        Me.Controls.Add(Me.lblPrecioFinal)
        Me.Controls.Add(Me.txtPrecioFinal)
        Me.Controls.Add(Me.lblDescuentoUnitario)
        Me.Controls.Add(Me.txtDescuentoUnitario)
        Me.Controls.Add(Me.lblPorcentajeDescuento)
        Me.Controls.Add(Me.txtPorcentajeDescuento)
        Me.Controls.Add(Me.lblPrecio)
        Me.Controls.Add(Me.txtPrecio)
        Me.Controls.Add(Me.btnOpciones)
        Me.Name = "frmEstablecerDescuento"
        Me.Text = "frmEstablecerDescuento"
        CType(Me.txtPrecio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPorcentajeDescuento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescuentoUnitario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrecioFinal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToggleSwitch1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPrecio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPrecio As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnOpciones As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents lblPorcentajeDescuento As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPorcentajeDescuento As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblDescuentoUnitario As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDescuentoUnitario As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblPrecioFinal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPrecioFinal As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ToggleSwitch1 As DevExpress.XtraEditors.ToggleSwitch
End Class
