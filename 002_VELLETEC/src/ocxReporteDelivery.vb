' Declares part of a DevExpress user control: gallery drop-down command fields, a CSistema object
' created per instance, a report type, two chart row settings and a Listando flag that starts
' True. The constructor calls InitializeComponent, and Dispose releases the components container
' before the base control.
Imports DevExpress.XtraEditors
Imports CLibreriaCSharp

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ocxReporteDelivery
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call, not finalization, and components
        ' stays Nothing when the designer added no components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whether or not components existed, so the base control's own cleanup is never
        ' skipped.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind to these drop-downs through Handles clauses.
    ''' </summary>
    Friend WithEvents CommandBarGalleryDropDown3 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown2 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown16 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown5 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown4 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown8 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown7 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown

    Private CSistema As New CSistema

    Dim TipoReporte As ENUMTipoReporte
    Dim RowChart As Integer = 5
    Dim RowChartOption As Integer = 4

    ' ##################   ESTA VARIABLE CONTROLA QUE NO SE VUELVA A LISTAR EN LA INICIALIZACION DE LOS CONTROLES  ######################
    Dim Listando As Boolean = True

    ''' <summary>
    ''' InitializeComponent must run first so designer-created controls exist before any other code
    ''' uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
