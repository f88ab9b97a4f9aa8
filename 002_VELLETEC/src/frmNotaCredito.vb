' Partial declaration of a DevExpress form that holds its editors, labels, two timers, a check box
' and three buttons, plus helper objects created together with each form instance. The constructor
' builds the controls through InitializeComponent before any other use of the form. Dispose
' releases the designer's component container before handing off to the base form's cleanup.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmNotaCredito
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtHasta As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtDesde As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblVencimiento As System.Windows.Forms.Label
    Friend WithEvents lblNumeracion As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkParaAnulacion As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents FlowLayoutPanel4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnAgregarDetalle As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnBorrarDetalle As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAgregarDescuento As DevExpress.XtraEditors.SimpleButton

    'CLASES
    Dim CSistema As New CSistema
    Dim CArchivoInicio As New CArchivoInicio

    ''' <summary>
    ''' Declared WithEvents so methods in this class can handle the executor's events with Handles
    ''' clauses.
    ''' </summary>
    Dim WithEvents asyncExecutor As New CAsync

    Public Event TimbradoSeleccionado As TimbradoSeleccionadoEventHandler

    'PROPIEDADES
    Public Property AbrirDesdeCaja As Boolean = False

    'INICIALIZAR FORMULARIO
    Dim vControles() As Control
    Dim vNuevo As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is released only on an explicit Dispose call, and only when it
        ' exists, since the designer creates it only for non-control components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in both the disposing and finalizer paths, so the base form's own cleanup always
        ' happens.
        MyBase.Dispose(disposing)
    End Sub

End Class
