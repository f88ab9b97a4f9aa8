<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ocxMesa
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
        Me.pnlNumero = New System.Windows.Forms.Panel()
        Me.pnlEstado = New System.Windows.Forms.Panel()
        Me.lblNumeroTitulo = New DevExpress.XtraEditors.LabelControl()
        Me.lblNumero = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotal = New DevExpress.XtraEditors.LabelControl()
        Me.lblTiempo = New DevExpress.XtraEditors.LabelControl()
        Me.lblTicket = New DevExpress.XtraEditors.LabelControl()
        Me.lblSilla = New DevExpress.XtraEditors.LabelControl()
        Me.chkSeleccion = New DevExpress.XtraEditors.CheckEdit()
        Me.pnlNumero.SuspendLayout()
        CType(Me.chkSeleccion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlNumero
        '
        Me.pnlNumero.BackColor = System.Drawing.Color.Black
        Me.pnlNumero.Controls.Add(Me.pnlEstado)
        Me.pnlNumero.Controls.Add(Me.lblNumeroTitulo)
        Me.pnlNumero.Controls.Add(Me.lblNumero)
        Me.pnlNumero.Location = New System.Drawing.Point(3, 3)
        Me.pnlNumero.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlNumero.Name = "pnlNumero"
        Me.pnlNumero.Size = New System.Drawing.Size(147, 32)
        Me.pnlNumero.TabIndex = 0
        '
        'pnlEstado
        '
        Me.pnlEstado.BackColor = System.Drawing.Color.GreenYellow
        Me.pnlEstado.Location = New System.Drawing.Point(3, 3)
        Me.pnlEstado.Name = "pnlEstado"
        Me.pnlEstado.Size = New System.Drawing.Size(20, 23)
        Me.pnlEstado.TabIndex = 2
        '
        'lblNumeroTitulo
        '
        Me.lblNumeroTitulo.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblNumeroTitulo.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumeroTitulo.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblNumeroTitulo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblNumeroTitulo.Location = New System.Drawing.Point(34, 3)
        Me.lblNumeroTitulo.Name = "lblNumeroTitulo"
        Me.lblNumeroTitulo.Size = New System.Drawing.Size(46, 23)
        Me.lblNumeroTitulo.TabIndex = 0
        Me.lblNumeroTitulo.Text = "Nº:"
        '
        'lblNumero
        '
        Me.lblNumero.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblNumero.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumero.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblNumero.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblNumero.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblNumero.Location = New System.Drawing.Point(92, 3)
        Me.lblNumero.Name = "lblNumero"
        Me.lblNumero.Size = New System.Drawing.Size(52, 23)
        Me.lblNumero.TabIndex = 1
        Me.lblNumero.Text = "16"
        '
        'lblTotal
        '
        Me.lblTotal.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTotal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTotal.Location = New System.Drawing.Point(35, 85)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(112, 27)
        Me.lblTotal.TabIndex = 4
        Me.lblTotal.Text = "12.350"
        '
        'lblTiempo
        '
        Me.lblTiempo.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblTiempo.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTiempo.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTiempo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTiempo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTiempo.Location = New System.Drawing.Point(109, 63)
        Me.lblTiempo.Name = "lblTiempo"
        Me.lblTiempo.Size = New System.Drawing.Size(38, 16)
        Me.lblTiempo.TabIndex = 3
        Me.lblTiempo.Text = "09:30"
        '
        'lblTicket
        '
        Me.lblTicket.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblTicket.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTicket.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTicket.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTicket.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTicket.Location = New System.Drawing.Point(8, 40)
        Me.lblTicket.Name = "lblTicket"
        Me.lblTicket.Size = New System.Drawing.Size(142, 16)
        Me.lblTicket.TabIndex = 1
        Me.lblTicket.Text = "Ticket Nro: 0015"
        '
        'lblSilla
        '
        Me.lblSilla.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblSilla.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSilla.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblSilla.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblSilla.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblSilla.Location = New System.Drawing.Point(52, 63)
        Me.lblSilla.Name = "lblSilla"
        Me.lblSilla.Size = New System.Drawing.Size(56, 16)
        Me.lblSilla.TabIndex = 2
        Me.lblSilla.Text = "Sillas: 4"
        '
        'chkSeleccion
        '
        Me.chkSeleccion.Location = New System.Drawing.Point(1, 92)
        Me.chkSeleccion.Name = "chkSeleccion"
        Me.chkSeleccion.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSeleccion.Properties.Appearance.Options.UseFont = True
        Me.chkSeleccion.Properties.AutoHeight = False
        Me.chkSeleccion.Properties.Caption = ""
        Me.chkSeleccion.Size = New System.Drawing.Size(28, 24)
        Me.chkSeleccion.TabIndex = 5
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.Gray
        Me.Appearance.Options.UseBackColor = True
        '
        'ocxMesa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.chkSeleccion)
        Me.Controls.Add(Me.lblSilla)
        Me.Controls.Add(Me.lblTicket)
        Me.Controls.Add(Me.lblTiempo)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.pnlNumero)
        Me.Name = "ocxMesa"
        Me.Size = New System.Drawing.Size(153, 118)
        Me.pnlNumero.ResumeLayout(False)
        CType(Me.chkSeleccion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlNumero As System.Windows.Forms.Panel
    Friend WithEvents lblNumeroTitulo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNumero As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTiempo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTicket As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSilla As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pnlEstado As System.Windows.Forms.Panel
    Friend WithEvents chkSeleccion As DevExpress.XtraEditors.CheckEdit

End Class
