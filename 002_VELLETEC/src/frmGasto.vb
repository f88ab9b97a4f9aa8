' Declares the controls and per-instance state of a DevExpress XtraForm that holds buttons, text,
' date, spin, combo and lookup editors, hyperlink editors, labels and a grid with a GridView. Its
' WithEvents fields let handlers declared with Handles attach to these controls. The constructor
' must run InitializeComponent so those fields hold live controls before any handler fires. Helper
' objects and data tables are created with each form instance. Dispose releases the designer's
' component container before the base form's own cleanup.
Imports DevExpress.XtraGrid

Imports System
Imports System.Data
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Popup
Imports DevExpress.Utils

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmGasto
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets code elsewhere in the project reach these controls and lets Handles
    ''' clauses bind their events; each stays Nothing until InitializeComponent assigns it.
    ''' </summary>
    Friend WithEvents ToolTipController1 As DevExpress.Utils.ToolTipController
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ImprimirCodigoBarrasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnAnular As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancelar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnMovimientoStock As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtNro As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnAnterior As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSiguiente As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUltimo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNuevo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblRegistroAnulacion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRegistro As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAnulado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnGuardar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtVencimiento As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxCondicion As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblFecha As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lkConcepto As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents cbxConcepto As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObservacion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFecha As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtPlazo As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lkComprobante As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents cbxTipoComprobante As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents txtComprobante As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbxProveedor As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lklProveedor As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FlowLayoutPanel4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents dgvTotales As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents txtTotalIVA As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxSucursal As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents HyperLinkEdit1 As DevExpress.XtraEditors.HyperLinkEdit

    ''' <summary>
    ''' Each form instance creates its own CSistema, CArchivoInicio and CData objects at
    ''' construction, so two open instances of this form do not share them.
    ''' </summary>
    Private CSistema As New CSistema
    Private CArchivoInicio As New CArchivoInicio
    Private CData As New CData

    ''' <summary>
    ''' These auto-implemented properties are public and start at zero, so a caller can set them
    ''' after construction and before showing the form.
    ''' </summary>
    Property IDTransaccion As Integer
    Property IDOperacion As Integer
    ''' <summary>
    ''' Declared with Dim at class level, so this array and the flag below are private to the form;
    ''' the array stays Nothing until something assigns it.
    ''' </summary>
    Dim vControles() As Control
    Dim vNuevo As Boolean

    ''' <summary>
    ''' Both tables are created empty with each form rather than left as Nothing, so they already
    ''' exist with no rows or columns before anything fills them.
    ''' </summary>
    Dim dtOperaciones As New DataTable
    Dim dtDepositos As New DataTable
    ''' <summary>
    ''' The explicit False only restates the Boolean default.
    ''' </summary>
    Dim Credito As Boolean = False

    ''' <summary>
    ''' InitializeComponent must be the first step, because the control fields stay Nothing until it
    ''' runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, so the container is released only
        ' then; the Nothing check covers a form whose designer never created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both the explicit and the finalizer paths, so the XtraForm always
        ' gets to release its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
