' Partial XtraForm class that sets up the order form's designer container, its disposal, helper
' objects from CSistema, CArchivoInicio and CData, and the fields and properties for the
' transaction, operation, product, total and detail rows.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPedido
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Frees the designer container only on an explicit Dispose (disposing True) and only if it
        ' was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case so the base form still releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'CLASES
    Dim CSistema As New CSistema
    Dim CArchivoInicio As New CArchivoInicio
    Dim CData As New CData

    'EVENTOS

    'PROPIEDADES
    Public Property NuevoIDTransaccionValue As Integer
    Public Property IDTransaccion As Integer
    Public Property IDOperacion As Integer
    Public Property IDProducto As Integer
    Public Property Total As Decimal

    'VARIABLES
    Dim dtDetalle As New DataTable

    Dim vControles() As Control
    Dim vNuevo As Boolean
    Dim Descripcion, CodigoBarras As String
    Dim Precio, Cantidad As Integer

    ''' <summary>
    ''' Field initializers run before this body, so the helper objects and dtDetalle already exist
    ''' when InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
