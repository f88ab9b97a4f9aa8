' Declares the designer half of a DevExpress XtraForm: a product grid view, action buttons, a
' barcode control and spin editors for prices and subtotal, plus per-form state such as
' transaction IDs, a total, a status string and in-memory DataTables. The constructor builds the
' controls through InitializeComponent before any other code can touch them, and Dispose releases
' the designer's component container before handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCompra3
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents dgvProducto As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnAnular As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancelar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnOpcionesDetalles As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Friend WithEvents btnGuardar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSalir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OcxCodigoBarra1 As VELLETEC.ocxCodigoBarra
    Friend WithEvents txtSubTotal As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtPrecioVenta As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents FlowLayoutPanel4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblPrecioActual As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPrecioActual As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblPrecioPromedio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPrecioPromedio As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lklVerHistorial As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents lblUtilidad As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUtilidad As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FlowLayoutPanel5 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnProcesar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblEstado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnEditar As DevExpress.XtraEditors.SimpleButton

    'CLASES
    Dim CSistema As New CSistema
    Dim CArchivoInicio As New CArchivoInicio
    Dim CData As New CData

    ''' <summary>
    ''' Subscribers attach with AddHandler or a WithEvents field; the handler signature comes from
    ''' ProductoSeleccionadoEventHandler.
    ''' </summary>
    Public Event ProductoSeleccionado As ProductoSeleccionadoEventHandler

    ''' <summary>
    ''' Properties without an access modifier default to Public in Visual Basic, so these two are as
    ''' visible as IDOperacion below.
    ''' </summary>
    Property IDTransaccionStock As Integer
    Property IDTransaccion As Integer
    Public Property IDOperacion As Integer
    Public Property Total As Decimal
    Public Property EstadoCompra As String

    ''' <summary>
    ''' Created with New at construction, so these tables are never Nothing but start with no
    ''' columns or rows until filled.
    ''' </summary>
    Dim dtDetalle As New DataTable
    ''' <summary>
    ''' Declared without a size, so the array is Nothing until assigned.
    ''' </summary>
    Dim vControles() As Control
    Dim vNuevo As Boolean
    Dim dtOperaciones As New DataTable
    Dim dtDepositos As New DataTable
    Dim Credito As Boolean = False
    Dim Descripcion As String
    Dim CodigoBarras As String
    Dim Precio As Integer
    Dim Cantidad As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, not from the finalizer, so only then
        ' are managed components freed; components stays Nothing when the form holds no container
        ' components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path, so the base form releases its own resources even when components is
        ' Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
