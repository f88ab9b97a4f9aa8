<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ocxReporteExtractoProducto
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when called from the finalizer, and then other managed objects must
        ' not be touched. components stays Nothing when the designer adds nothing that needs the
        ' container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths so that the control's window handle and child controls
        ' are released even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'PROPIEDADES
    Dim CSistema As New CSistema
    ''' <summary>
    ''' Holds the enum's zero value until it is assigned.
    ''' </summary>
    Dim TipoReporte As ENUMTipoReporte
    Dim RowChart As Integer = 5

    ''' <summary>
    ''' Field initializers run before the constructor body, so this is already True while
    ''' InitializeComponent sets control values and raises their change events.
    ''' </summary>
    Dim Listando As Boolean = True

    ''' <summary>
    ''' Every designer field is Nothing until InitializeComponent returns. Code that uses the
    ''' controls must run after this call, not before it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
