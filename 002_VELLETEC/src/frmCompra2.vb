' Declares the controls, state fields, properties and an event of a DevExpress XtraForm partial
' class, together with its disposal and constructor. Cost, quantity, price and utility editors are
' WithEvents fields, so handlers in the class can attach to them with Handles clauses. The
' constructor runs InitializeComponent, which builds the control fields before other members use
' them.
Imports ERP.Reportes
Imports ERP.Reporte
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils.Menu

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCompra2
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Nothing check covers a form with no registered components, and a finalizer call
        ' (disposing False) skips the container entirely.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs in every case, so the form's own window resources are released even
        ' when the container was never created.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because the field is WithEvents, assigning a new editor instance detaches Handles-bound
    ''' methods from the old one and attaches them to the new one.
    ''' </summary>
    Friend WithEvents txtCosto As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtCantidad As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OcxCodigoBarra1 As VELLETEC.ocxCodigoBarra
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblAnulado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRegistroAnulacion As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRegistro As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ImprimirCodigoBarrasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblPrecioVenta As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSubTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSubTotal As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtPrecioVenta As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents FlowLayoutPanel4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents txtUltimoCosto As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblUltimoCosto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPrecioActual As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPrecioActual As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblPrecioPromedio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPrecioPromedio As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lklVerHistorial As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents lblUtilidad As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUtilidad As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cbxSucursal As DevExpress.XtraEditors.LookUpEdit

    'CLASES
    Dim CSistema As New CSistema
    Dim CArchivoInicio As New CArchivoInicio
    Dim CData As New CData
    ''' <summary>
    ''' The event is Public, so outside code subscribes with a handler matching
    ''' ProductoSeleccionadoEventHandler.
    ''' </summary>
    Public Event ProductoSeleccionado As ProductoSeleccionadoEventHandler
    Public Property IDTransaccionStock As Integer
    Public Property IDTransaccion As Integer
    Public Property IDOperacion As Integer
    Public Property Total As Decimal
    ''' <summary>
    ''' Field initialisers run before the constructor body, so these tables are never Nothing,
    ''' though they start with no columns or rows.
    ''' </summary>
    Dim dtDetalle As New DataTable
    Dim vControles() As Control
    Dim vNuevo As Boolean
    Dim dtOperaciones As New DataTable
    Dim dtDepositos As New DataTable
    ''' <summary>
    ''' Stays False until other code sets it.
    ''' </summary>
    Dim Credito As Boolean = False
    'ESTRUCTURA PARA ITEMS SELECCIONADOS
    Dim Descripcion As String
    Dim CodigoBarras As String
    ''' <summary>
    ''' These two are Integer while Total is Decimal, so a fractional value assigned here is rounded
    ''' to a whole number.
    ''' </summary>
    Dim Precio As Integer
    Dim Cantidad As Integer

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
