' Designer half of the main form: the constructor builds the DevExpress buttons, text editors,
' layout items and context menu through InitializeComponent. Dispose frees the designer container
' before the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPrincipal
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The WithEvents controls below stay Nothing until InitializeComponent runs, so any code
    ''' touching them must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on explicit disposal; with disposing False, the
            ' finalizer path skips them.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Kept in Finally so the base form is still disposed if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnMinimizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtProductoSeleccionado As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem24 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnConfiguracionImpresion As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAnular As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem26 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnLiberar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem27 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CantidadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CambiarPrecioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Dim CSistema As New CSistema
    Dim CArchivoInicio As New CArchivoInicio 'CLASE QUE LEE EL ARCHIVO INICIO.ini "Configuración del POS"

    ''' <summary>
    ''' Starts as an empty DataSet, so readers see Nothing only if a caller assigns it.
    ''' </summary>
    Public Property DS As New DataSet

End Class
