' Defines the printing form, which lets the user pick a document and printer, set paper size,
' orientation and margins, change the zoom and grid options, and see a page preview before
' printing. The preview, apply and print buttons, the paper and margin spin editors, and the
' document lookup are declared here as WithEvents fields, so any event handlers bind to them by
' name. The form also creates its own helper objects and exposes two DataTable properties that
' callers can fill.
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmImpresion
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Owned components are released only when Dispose is called explicitly and the designer
        ' created a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's disposal always runs last, whether or not components existed.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents btnImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrevisualizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkDibujarCuadricula As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblZOOM As DevExpress.XtraEditors.LabelControl
    Friend WithEvents nudZoom As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents lklSeleccionarImpresora As System.Windows.Forms.LinkLabel
    Friend WithEvents txtImpresora As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblImpresora As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A standard WinForms preview control that draws the pages of an assigned PrintDocument on
    ''' screen.
    ''' </summary>
    Friend WithEvents ppd As System.Windows.Forms.PrintPreviewControl
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents lblConfiguracionDePapel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnEstablecerPapel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtTamañoPapel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents nudTamañoPapelX As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents nudTamañoPapelY As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents rdbHorizontal As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rdbVertical As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents lblOrientacion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMargenes As DevExpress.XtraEditors.LabelControl
    Friend WithEvents nudMargenAbajo As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblAbajo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents nudMargenArriba As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblArriba As DevExpress.XtraEditors.LabelControl
    Friend WithEvents nudMargenIzquierda As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblDerecha As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblIzquierda As DevExpress.XtraEditors.LabelControl
    Friend WithEvents nudMargenDerecha As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnAplicar As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A standard dialog for editing page settings such as paper and margins.
    ''' </summary>
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents cbxDocumento As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents chkDetalle As DevExpress.XtraEditors.CheckEdit

    ''' <summary>
    ''' Field initializers run before InitializeComponent, so each form instance gets its own helper
    ''' objects from the start.
    ''' </summary>
    Dim CSistema As New CSistema
    Dim CData As New CData
    Private CImpresion As New CImpresion
    ''' <summary>
    ''' Holds the chosen printer name and stays Nothing until code assigns it.
    ''' </summary>
    Private Impresora As String

    ''' <summary>
    ''' Both tables stay Nothing until a caller sets them.
    ''' </summary>
    Public Property dtFormularioImpresion As DataTable

    Public Property dtDetalle As DataTable

    ''' <summary>
    ''' Builds every designer control, so the WithEvents fields hold no controls until this call
    ''' finishes.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
