Imports System.Data.SqlClient
Imports System.Math
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ocxReporteProductosMasMenosVendidos
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each instance of this control creates its own CSistema when it is constructed.
    ''' </summary>
    Dim CSistema As New CSistema
    ''' <summary>
    ''' No value is assigned here, so this starts at 0. ENUMTipoReporte has no member for 0, so it
    ''' holds no named report type until it is set.
    ''' </summary>
    Dim TipoReporte As ENUMTipoReporte
    ''' <summary>
    ''' This starts True when the control is constructed.
    ''' </summary>
    Dim Listando As Boolean = True
    ''' <summary>
    ''' The starting row limit is 10 for the top-N list.
    ''' </summary>
    Dim vTop As Integer = 10

    ''' <summary>
    ''' InitializeComponent creates every WithEvents field and wires its handlers. Any code placed
    ''' before this call would find the controls still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The finalizer path passes disposing as False, and then other managed objects must not be
        ' touched. components is Nothing when no designer component needed a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on both paths, so the base control always releases its handle and child
        ' controls, even when components was never created.
        MyBase.Dispose(disposing)
    End Sub

End Class
