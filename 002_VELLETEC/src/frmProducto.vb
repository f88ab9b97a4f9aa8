' Declares the product form's editor controls, how it is built and disposed, and the values it
' exposes to callers. The constructor runs the designer setup that creates the controls. Dispose
' releases the components container before the base form. The four public properties are plain
' auto-properties with no logic attached.
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports ERP.Funciones
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmProducto
    Inherits DevExpress.XtraEditors.XtraForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposing is False when called from the finalizer, so the container is released only on
        ' an explicit Dispose and only if components were added to it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs in every case, even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls; assigning a new instance to a
    ''' field moves those handlers to it.
    ''' </summary>
    Friend WithEvents lklEditarConsumo As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents lblUtilidad As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkExigirObservacion As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkExigirPersonal As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCostoIVAIncluido As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnPorcentaje As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkExigirMascota As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnPreciosEspeciales As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkMandarCocina As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkVentaPorMitad As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkEnviarBar As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxComplemento As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents chkGuarnicion As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnMayorista As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtStockInicial As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblInfo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCodigoBarra As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblCantidadCodigoBarra As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCostoInsumo As DevExpress.XtraEditors.LabelControl

#Region "Constructores de la clase"
    ''' <summary>
    ''' InitializeComponent must run before any code touches the controls, since it creates them and
    ''' assigns these fields.
    ''' </summary>
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

#End Region

#Region "Atributos"
    ''' <summary>
    ''' Each form instance gets its own CSistema, created before the constructor body runs.
    ''' </summary>
    Dim CSistema As New CSistema
    ''' <summary>
    ''' Declared without bounds, so it is Nothing until code assigns an array to it.
    ''' </summary>
    Dim vControles() As Control
#End Region

#Region "Propiedades"
    ''' <summary>
    ''' Defaults are 0, False, False and Nothing, and no validation applies to them here.
    ''' </summary>
    Public Property IDProducto As Integer
    Public Property Editado As Boolean
    Public Property Nuevo As Boolean
    Public Property CodigoBarra As String
#End Region

End Class
