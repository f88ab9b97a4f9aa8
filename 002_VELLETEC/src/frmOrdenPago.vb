' Partial WinForms form for a payment order, built on a DevExpress XtraForm, holding the
' constructor, disposal and shared field declarations. The constructor runs InitializeComponent,
' and Dispose releases the designer's component container before the base form cleans up. Fields
' include spin editors for the cash and document amounts, helper class instances, a detail table,
' and properties for transaction and operation IDs and for purchase and payment-order tables.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmOrdenPago
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only during explicit disposal and only if one was created; the
        ' base call below runs in every case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnMovimientoStock As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tpEfectivo As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblImporteEfectivo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImporteEfectivo As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblImporteDocumento As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtImporteDocumento As DevExpress.XtraEditors.SpinEdit

    'CLASES
    Dim CSistema As New CSistema
    Dim CDetalleImpuesto As New CDetalleImpuesto
    Dim CArchivoInicio As New CArchivoInicio
    Dim CData As New CData

    'FUNCIONES
    Public Event ProductoSeleccionado As ProductoSeleccionadoEventHandler
    ''' <summary>
    ''' Each form instance gets its own empty table with no columns defined yet.
    ''' </summary>
    Dim dtDetalle As New DataTable
    Property IDTransaccion As Integer
    Property IDOperacion As Integer
    Property dtCompras As DataTable
    Property dtOrdenPago As DataTable


    ''' <summary>
    ''' vControles stays Nothing until an array is assigned, and vNuevo starts as False.
    ''' </summary>
    Dim vControles() As Control
    Dim vNuevo As Boolean


End Class
