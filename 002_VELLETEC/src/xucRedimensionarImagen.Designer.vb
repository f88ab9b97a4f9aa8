<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xucRedimensionarImagen
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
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
        Me.lblTitulo = New System.Windows.Forms.Label()
        Me.lblAncho = New DevExpress.XtraEditors.LabelControl()
        Me.txtAncho = New DevExpress.XtraEditors.SpinEdit()
        Me.lblAlto = New DevExpress.XtraEditors.LabelControl()
        Me.txtAlto = New DevExpress.XtraEditors.SpinEdit()
        Me.chkMantenerProporcion = New DevExpress.XtraEditors.CheckEdit()
        Me.btnProcesar = New DevExpress.XtraEditors.SimpleButton()
        Me.lblEstado = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txtAncho.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlto.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkMantenerProporcion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitulo
        '
        Me.lblTitulo.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer))
        Me.lblTitulo.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitulo.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.lblTitulo.ForeColor = System.Drawing.Color.White
        Me.lblTitulo.Location = New System.Drawing.Point(0, 0)
        Me.lblTitulo.Name = "lblTitulo"
        Me.lblTitulo.Size = New System.Drawing.Size(400, 40)
        Me.lblTitulo.TabIndex = 0
        Me.lblTitulo.Text = "REDIMENSIONAR IMAGENES DE PRODUCTOS"
        Me.lblTitulo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblAncho
        '
        Me.lblAncho.Location = New System.Drawing.Point(15, 58)
        Me.lblAncho.Name = "lblAncho"
        Me.lblAncho.Size = New System.Drawing.Size(60, 13)
        Me.lblAncho.TabIndex = 1
        Me.lblAncho.Text = "Ancho (px):"
        '
        'txtAncho
        '
        Me.txtAncho.EditValue = New Decimal(New Integer() {300, 0, 0, 0})
        Me.txtAncho.Location = New System.Drawing.Point(90, 55)
        Me.txtAncho.Name = "txtAncho"
        Me.txtAncho.Properties.MaxValue = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.txtAncho.Size = New System.Drawing.Size(80, 20)
        Me.txtAncho.TabIndex = 2
        '
        'lblAlto
        '
        Me.lblAlto.Location = New System.Drawing.Point(195, 58)
        Me.lblAlto.Name = "lblAlto"
        Me.lblAlto.Size = New System.Drawing.Size(50, 13)
        Me.lblAlto.TabIndex = 3
        Me.lblAlto.Text = "Alto (px):"
        '
        'txtAlto
        '
        Me.txtAlto.EditValue = New Decimal(New Integer() {300, 0, 0, 0})
        Me.txtAlto.Location = New System.Drawing.Point(260, 55)
        Me.txtAlto.Name = "txtAlto"
        Me.txtAlto.Properties.MaxValue = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.txtAlto.Size = New System.Drawing.Size(80, 20)
        Me.txtAlto.TabIndex = 4
        '
        'chkMantenerProporcion
        '
        Me.chkMantenerProporcion.EditValue = True
        Me.chkMantenerProporcion.Location = New System.Drawing.Point(13, 88)
        Me.chkMantenerProporcion.Name = "chkMantenerProporcion"
        Me.chkMantenerProporcion.Properties.Caption = "Mantener la proporcion"
        Me.chkMantenerProporcion.Size = New System.Drawing.Size(200, 19)
        Me.chkMantenerProporcion.TabIndex = 5
        '
        'btnProcesar
        '
        Me.btnProcesar.Location = New System.Drawing.Point(260, 85)
        Me.btnProcesar.Name = "btnProcesar"
        Me.btnProcesar.Size = New System.Drawing.Size(120, 26)
        Me.btnProcesar.TabIndex = 6
        Me.btnProcesar.Text = "Procesar"
        '
        'lblEstado
        '
        Me.lblEstado.Location = New System.Drawing.Point(15, 125)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(0, 13)
        Me.lblEstado.TabIndex = 7
        '
        'xucRedimensionarImagen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblEstado)
        Me.Controls.Add(Me.btnProcesar)
        Me.Controls.Add(Me.chkMantenerProporcion)
        Me.Controls.Add(Me.txtAlto)
        Me.Controls.Add(Me.lblAlto)
        Me.Controls.Add(Me.txtAncho)
        Me.Controls.Add(Me.lblAncho)
        Me.Controls.Add(Me.lblTitulo)
        Me.Name = "xucRedimensionarImagen"
        Me.Size = New System.Drawing.Size(400, 150)
        CType(Me.txtAncho.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlto.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkMantenerProporcion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitulo As System.Windows.Forms.Label
    Friend WithEvents lblAncho As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAncho As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblAlto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAlto As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents chkMantenerProporcion As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnProcesar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblEstado As DevExpress.XtraEditors.LabelControl
End Class
