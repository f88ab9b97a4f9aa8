' Declares the controls, helper objects and state fields for a DevExpress form whose other partial
' parts build and drive it. The constructor builds the controls through InitializeComponent.
' Dispose releases the designer's component container and then the base form. The DataTables,
' flags and item fields are private working state that the form's other members read and fill,
' while the public properties let the calling code pass identifiers and a total into the form.
Imports Newtonsoft.Json
Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMovimientoStock
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Cleanup runs only when disposing is True, which is an explicit Dispose call and not
        ' finalization. components stays Nothing when no designer components were created, so the
        ' check prevents a null reference.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's own window handle and child controls are
        ' released even when there is no component container.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets members of the class wire these controls with Handles clauses. Public access
    ''' also lets outside code reach each control.
    ''' </summary>
    Public WithEvents lblAnulado As DevExpress.XtraEditors.LabelControl
    Public WithEvents lblTotal As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtComprobante As DevExpress.XtraEditors.TextEdit
    Public WithEvents cbxTipoComprobante As DevExpress.XtraEditors.LookUpEdit
    Public WithEvents txtFecha As DevExpress.XtraEditors.DateEdit
    Public WithEvents lblRegistroAnulacion As DevExpress.XtraEditors.LabelControl
    Public WithEvents btnMovimientoStock As DevExpress.XtraEditors.SimpleButton
    Public WithEvents txtNro As DevExpress.XtraEditors.TextEdit
    Public WithEvents btnAnterior As DevExpress.XtraEditors.SimpleButton
    Public WithEvents btnSiguiente As DevExpress.XtraEditors.SimpleButton
    Public WithEvents btnUltimo As DevExpress.XtraEditors.SimpleButton
    Public WithEvents btnNuevo As DevExpress.XtraEditors.SimpleButton
    Public WithEvents btnCancelar As DevExpress.XtraEditors.SimpleButton
    Public WithEvents btnImprimir As DevExpress.XtraEditors.SimpleButton
    Public WithEvents btnAnular As DevExpress.XtraEditors.SimpleButton
    Public WithEvents lblRegistro As DevExpress.XtraEditors.LabelControl
    Public WithEvents cbxDepositoEntrada As DevExpress.XtraEditors.LookUpEdit
    Public WithEvents cbxDepositoSalida As DevExpress.XtraEditors.LookUpEdit
    Public WithEvents txtCosto As DevExpress.XtraEditors.SpinEdit
    Public WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Public WithEvents dgvProducto As DevExpress.XtraGrid.Views.Grid.GridView
    Public WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtCantidadTotal As DevExpress.XtraEditors.LabelControl
    Public WithEvents cbxSucursal As DevExpress.XtraEditors.LookUpEdit
    Public WithEvents OcxCodigoBarra2 As VELLETEC.ocxCodigoBarra
    Public WithEvents btnOpcionesDetalles As DevExpress.XtraBars.Docking2010.WindowsUIButtonPanel
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents btnSalir As DevExpress.XtraEditors.SimpleButton
    Public WithEvents btnGuardar As DevExpress.XtraEditors.SimpleButton
    Public WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Public WithEvents ImprimirCodigoBarrasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents txtTotal As DevExpress.XtraEditors.LabelControl
    Public WithEvents txtObservacion As DevExpress.XtraEditors.TextEdit
    Public WithEvents cbxTipoOperacion As DevExpress.XtraEditors.LookUpEdit
    Public WithEvents lkComprobante As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents FlowLayoutPanel4 As System.Windows.Forms.FlowLayoutPanel
    Public WithEvents btnAgregar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel5 As System.Windows.Forms.FlowLayoutPanel

    Private CSistema As New CSistema
    Private CArchivoInicio As New CArchivoInicio
    Private CData As New CData

    'EVENTOS 
    Public Event ProductoSeleccionado As ProductoSeleccionadoEventHandler

    'PROPIEDADES
    Public Property IDTransaccionStock As Integer
    ''' <summary>
    ''' These auto-properties start at 0, and a Decimal Total starts at 0D, until a caller assigns
    ''' them.
    ''' </summary>
    Public Property IDTransaccion As Integer
    Public Property IDOperacion As Integer
    Public Property Total As Decimal
    ''' <summary>
    ''' Each DataTable starts with no columns and no rows. Any column layout must be added before
    ''' rows are loaded.
    ''' </summary>
    Dim dtDetalle As New DataTable
    Dim vControles() As Control
    Dim vNuevo As Boolean

    Dim dtOperaciones As New DataTable
    Dim dtDepositos As New DataTable
    Dim dtDetalleMovimiento As New DataTable
    Dim Cargando As Boolean = False

    'Variables
    Dim Descripcion As String
    Dim CodigoBarras As String
    ''' <summary>
    ''' Precio and Cantidad are Integer, so a fractional value converted into them loses its
    ''' fraction. Visual Basic rounds half to even here, so 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Dim Precio As Integer
    Dim Cantidad As Integer

    ''' <summary>
    ''' InitializeComponent must run before any member touches the controls. Until it runs, every
    ''' WithEvents field above is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
