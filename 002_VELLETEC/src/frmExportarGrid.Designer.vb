<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExportarGrid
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExportarGrid))
        Me.btnPDF = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnExcel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnWord = New DevExpress.XtraEditors.SimpleButton()
        Me.btnHtml = New DevExpress.XtraEditors.SimpleButton()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnPDF
        '
        Me.btnPDF.Appearance.BackColor = System.Drawing.Color.LightCoral
        Me.btnPDF.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPDF.Appearance.Options.UseBackColor = True
        Me.btnPDF.Appearance.Options.UseFont = True
        Me.btnPDF.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnPDF.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnPDF.Image = CType(resources.GetObject("btnPDF.Image"), System.Drawing.Image)
        Me.btnPDF.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnPDF.Location = New System.Drawing.Point(0, 0)
        Me.btnPDF.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPDF.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnPDF.Margin = New System.Windows.Forms.Padding(0)
        Me.btnPDF.Name = "btnPDF"
        Me.btnPDF.Size = New System.Drawing.Size(107, 72)
        Me.btnPDF.TabIndex = 0
        Me.btnPDF.Text = "PDF"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnHtml, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnWord, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btnExcel, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnPDF, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(215, 144)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'btnExcel
        '
        Me.btnExcel.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnExcel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExcel.Appearance.Options.UseBackColor = True
        Me.btnExcel.Appearance.Options.UseFont = True
        Me.btnExcel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnExcel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnExcel.Image = CType(resources.GetObject("btnExcel.Image"), System.Drawing.Image)
        Me.btnExcel.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnExcel.Location = New System.Drawing.Point(107, 0)
        Me.btnExcel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnExcel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnExcel.Margin = New System.Windows.Forms.Padding(0)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(108, 72)
        Me.btnExcel.TabIndex = 1
        Me.btnExcel.Text = "EXCEL"
        '
        'btnWord
        '
        Me.btnWord.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnWord.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWord.Appearance.Options.UseBackColor = True
        Me.btnWord.Appearance.Options.UseFont = True
        Me.btnWord.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnWord.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnWord.Image = CType(resources.GetObject("btnWord.Image"), System.Drawing.Image)
        Me.btnWord.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnWord.Location = New System.Drawing.Point(0, 72)
        Me.btnWord.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnWord.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnWord.Margin = New System.Windows.Forms.Padding(0)
        Me.btnWord.Name = "btnWord"
        Me.btnWord.Size = New System.Drawing.Size(107, 72)
        Me.btnWord.TabIndex = 2
        Me.btnWord.Text = "WORD"
        '
        'btnHtml
        '
        Me.btnHtml.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnHtml.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHtml.Appearance.Options.UseBackColor = True
        Me.btnHtml.Appearance.Options.UseFont = True
        Me.btnHtml.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.btnHtml.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnHtml.Image = CType(resources.GetObject("btnHtml.Image"), System.Drawing.Image)
        Me.btnHtml.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnHtml.Location = New System.Drawing.Point(107, 72)
        Me.btnHtml.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnHtml.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnHtml.Margin = New System.Windows.Forms.Padding(0)
        Me.btnHtml.Name = "btnHtml"
        Me.btnHtml.Size = New System.Drawing.Size(108, 72)
        Me.btnHtml.TabIndex = 3
        Me.btnHtml.Text = "HTML"
        '
        'frmExportarGrid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(215, 144)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmExportarGrid"
        Me.Text = "frmExportarGrid"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnPDF As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnHtml As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnWord As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExcel As DevExpress.XtraEditors.SimpleButton
End Class
