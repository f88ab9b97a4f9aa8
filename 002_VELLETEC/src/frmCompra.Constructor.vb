<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCompra
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are disposed only on an explicit Dispose. When called from the finalizer,
        ' disposing is False and managed objects may already be gone. The Nothing check covers a
        ' form with no designer components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, so the form's own handle and child controls are
        ' released even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'CLASES
    Dim CSistema As New CSistema
    Dim CArchivoInicio As New CArchivoInicio
    Dim CData As New CData

    'VARIABLES

    ''' <summary>
    ''' These tables exist from construction, so they are never Nothing, but they start with no
    ''' columns or rows.
    ''' </summary>
    Dim dtDetalle As New DataTable
    ''' <summary>
    ''' Declared without bounds, so the array is Nothing until one is assigned. Indexing or looping
    ''' over it before then throws.
    ''' </summary>
    Dim vControles() As Control
    Dim dtOperaciones As New DataTable
    Dim dtDepositos As New DataTable
    ''' <summary>
    ''' Starts False, and stays False until code sets it.
    ''' </summary>
    Dim Credito As Boolean = False

    'PROPIEDADES

    ''' <summary>
    ''' Field initializers such as the DataTables run before this body, so they already exist when
    ''' InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
