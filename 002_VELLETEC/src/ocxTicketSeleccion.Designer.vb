<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ocxTicketSeleccion
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl invalida a Dispose para limpiar la lista de componentes.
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
        Me.lblNumeroTitulo = New DevExpress.XtraEditors.LabelControl()
        Me.lblNumero = New DevExpress.XtraEditors.LabelControl()
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.lblFecha = New DevExpress.XtraEditors.LabelControl()
        Me.lblHora = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotal = New DevExpress.XtraEditors.LabelControl()
        Me.pnlNumero = New System.Windows.Forms.Panel()
        Me.lblEstado = New DevExpress.XtraEditors.LabelControl()
        Me.lblCliente = New DevExpress.XtraEditors.LabelControl()
        Me.lblBocaCobranza = New DevExpress.XtraEditors.LabelControl()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNumero.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblNumeroTitulo
        '
        Me.lblNumeroTitulo.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblNumeroTitulo.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumeroTitulo.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblNumeroTitulo.Location = New System.Drawing.Point(6, 8)
        Me.lblNumeroTitulo.Name = "lblNumeroTitulo"
        Me.lblNumeroTitulo.Size = New System.Drawing.Size(51, 23)
        Me.lblNumeroTitulo.TabIndex = 1
        Me.lblNumeroTitulo.Text = "NRO:"
        '
        'lblNumero
        '
        Me.lblNumero.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblNumero.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumero.Appearance.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblNumero.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblNumero.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblNumero.Location = New System.Drawing.Point(63, 8)
        Me.lblNumero.Name = "lblNumero"
        Me.lblNumero.Size = New System.Drawing.Size(65, 23)
        Me.lblNumero.TabIndex = 2
        Me.lblNumero.Text = "0016"
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Location = New System.Drawing.Point(120, 120)
        Me.CheckEdit1.Name = "CheckEdit1"
        Me.CheckEdit1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEdit1.Properties.Appearance.Options.UseFont = True
        Me.CheckEdit1.Properties.AutoHeight = False
        Me.CheckEdit1.Properties.Caption = ""
        Me.CheckEdit1.Size = New System.Drawing.Size(31, 31)
        Me.CheckEdit1.TabIndex = 3
        '
        'lblFecha
        '
        Me.lblFecha.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblFecha.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFecha.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblFecha.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblFecha.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblFecha.Location = New System.Drawing.Point(37, 73)
        Me.lblFecha.Name = "lblFecha"
        Me.lblFecha.Size = New System.Drawing.Size(70, 16)
        Me.lblFecha.TabIndex = 5
        Me.lblFecha.Text = "26/09/2016"
        '
        'lblHora
        '
        Me.lblHora.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblHora.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHora.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.lblHora.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblHora.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblHora.Location = New System.Drawing.Point(108, 73)
        Me.lblHora.Name = "lblHora"
        Me.lblHora.Size = New System.Drawing.Size(38, 16)
        Me.lblHora.TabIndex = 6
        Me.lblHora.Text = "09:30"
        '
        'lblTotal
        '
        Me.lblTotal.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTotal.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblTotal.Location = New System.Drawing.Point(3, 87)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(144, 27)
        Me.lblTotal.TabIndex = 7
        Me.lblTotal.Text = "12.350"
        '
        'pnlNumero
        '
        Me.pnlNumero.BackColor = System.Drawing.Color.Black
        Me.pnlNumero.Controls.Add(Me.lblNumeroTitulo)
        Me.pnlNumero.Controls.Add(Me.lblNumero)
        Me.pnlNumero.Location = New System.Drawing.Point(4, 4)
        Me.pnlNumero.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlNumero.Name = "pnlNumero"
        Me.pnlNumero.Size = New System.Drawing.Size(142, 44)
        Me.pnlNumero.TabIndex = 8
        '
        'lblEstado
        '
        Me.lblEstado.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblEstado.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstado.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblEstado.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblEstado.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblEstado.Location = New System.Drawing.Point(3, 130)
        Me.lblEstado.Name = "lblEstado"
        Me.lblEstado.Size = New System.Drawing.Size(95, 16)
        Me.lblEstado.TabIndex = 9
        Me.lblEstado.Text = "Cancelado"
        '
        'lblCliente
        '
        Me.lblCliente.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblCliente.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCliente.Appearance.ForeColor = System.Drawing.Color.Gray
        Me.lblCliente.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCliente.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblCliente.Location = New System.Drawing.Point(4, 51)
        Me.lblCliente.Name = "lblCliente"
        Me.lblCliente.Size = New System.Drawing.Size(142, 16)
        Me.lblCliente.TabIndex = 10
        Me.lblCliente.Text = "Sin Nombre"
        '
        'lblBocaCobranza
        '
        Me.lblBocaCobranza.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblBocaCobranza.Appearance.Font = New System.Drawing.Font("Tahoma", 6.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBocaCobranza.Appearance.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.lblBocaCobranza.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblBocaCobranza.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblBocaCobranza.Location = New System.Drawing.Point(1, 112)
        Me.lblBocaCobranza.Name = "lblBocaCobranza"
        Me.lblBocaCobranza.Size = New System.Drawing.Size(95, 16)
        Me.lblBocaCobranza.TabIndex = 11
        Me.lblBocaCobranza.Text = "Boca de Cobranza"
        Me.lblBocaCobranza.Visible = False
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(183, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Appearance.BorderColor = System.Drawing.Color.Lime
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseBorderColor = True
        '
        'ocxTicketSeleccion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Controls.Add(Me.lblBocaCobranza)
        Me.Controls.Add(Me.lblCliente)
        Me.Controls.Add(Me.lblEstado)
        Me.Controls.Add(Me.pnlNumero)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.lblHora)
        Me.Controls.Add(Me.lblFecha)
        Me.Controls.Add(Me.CheckEdit1)
        Me.Name = "ocxTicketSeleccion"
        Me.Size = New System.Drawing.Size(148, 148)
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNumero.ResumeLayout(False)
        Me.pnlNumero.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblNumeroTitulo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNumero As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblFecha As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblHora As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pnlNumero As System.Windows.Forms.Panel
    Friend WithEvents lblEstado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCliente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBocaCobranza As DevExpress.XtraEditors.LabelControl

End Class
