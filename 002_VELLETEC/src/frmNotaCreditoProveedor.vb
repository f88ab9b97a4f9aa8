' Declares part of a DevExpress form class with a quantity spin editor, a type toggle and its
' label, per-instance helper objects, empty DataTables and public properties that callers can set
' or read. The constructor builds the designer controls, and Dispose releases the component
' container before the base form cleans up.
Imports DevExpress.XtraReports.UI
Imports System.Math
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmNotaCreditoProveedor
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtCantidad As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblTipo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkTipo As DevExpress.XtraEditors.ToggleSwitch

#Region "vARIALBES DEL SISTEMA"
    Dim CSistema As New CSistema
    Dim CDetalleImpuesto As New CDetalleImpuesto
    Dim CArchivoInicio As New CArchivoInicio

    Dim CData As New CData

    Public Property IDTransaccionStock As Integer
    Public Property IDTransaccionCompra As Integer
    Public Property IDTransaccion As Integer
    Public Property IDOperacion As Integer
    Public Property Total As Decimal

    ''' <summary>
    ''' Field initializers run before the constructor body, so these empty tables already exist when
    ''' InitializeComponent runs.
    ''' </summary>
    Dim dtDetalle As DataTable = New DataTable
    Dim vControles() As Control
    Dim vNuevo As Boolean
    Dim dtOperaciones As DataTable = New DataTable
    Dim dtDepositos As DataTable = New DataTable

    'DT DETALLES DE NOTA DE CREDITO
    Dim dtDetalleNotaCreditoProveedor As DataTable = New DataTable

    'ATRIBUTOS
    Dim Descripcion, CodigoBarras As String
    ''' <summary>
    ''' Integer fields, so any fractional value assigned here is rounded.
    ''' </summary>
    Dim Precio, Cantidad As Integer


#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, and only if a
        ' container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always reached, so the base form's own cleanup runs in both cases.
        MyBase.Dispose(disposing)
    End Sub

End Class
