' Declares the controls and a few state fields of a DevExpress user control that holds date
' editors, lookup editors for sucursal and cliente, several buttons and a grid, and releases its
' component container when disposed. The class is partial and marked DesignerGenerated, so the
' Windows Forms designer rewrites this field list. The controls are declared here without
' instances, and the constructor calls InitializeComponent before anything else, so no control
' field should be touched before construction finishes.
Imports DevExpress.Utils
Imports Newtonsoft.Json
Imports DevExpress.XtraEditors.Repository
Imports System.ComponentModel
Imports DevExpress.XtraSplashScreen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ocxReporteTicketDetallado
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is True only when the object is disposed explicitly; on the finalizer
        ' path it is False, and managed objects such as the components container must not be
        ' touched there. The container can also be Nothing when the designer never created it,
        ' which is why it is checked first.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, whatever the flag or the container state, so the
        ' control's own handle and child controls are still released.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these fields WithEvents means their events can be bound with Handles clauses.
    ''' Assigning a new instance to one of them moves those handlers from the old object to the new
    ''' one.
    ''' </summary>
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CommandBarGalleryDropDown28 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents txtDesde As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtHasta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cbxSucursal As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnHoy As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSemana As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEsteAño As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSucursalNull As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CommandBarGalleryDropDown10 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown11 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents lblDeposito As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxCliente As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rdbGeneral As System.Windows.Forms.RadioButton
    Friend WithEvents btnActualizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' dgv has the GridView type, the row-and-column view type that a DevExpress GridControl
    ''' displays.
    ''' </summary>
    Friend WithEvents dgv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents FlowLayoutPanel4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents CommandBarGalleryDropDown12 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown9 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown26 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown18 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown25 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown24 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown17 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown31 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown19 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown29 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown27 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown30 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown20 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown2 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown21 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown14 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown23 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown13 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown1 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown22 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown6 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown15 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown3 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown16 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown4 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown7 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown5 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown8 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents btnClienteNull As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' The field has the same name as its type, and VB resolves the name after New as the type.
    ''' Field initializers run after the base constructor and before the rest of New, so each
    ''' instance of the control gets its own CSistema object before InitializeComponent runs.
    ''' </summary>
    Dim CSistema As New CSistema
    ''' <summary>
    ''' There is no initializer here, so the field holds the enum's zero value until something
    ''' assigns it.
    ''' </summary>
    Dim TipoReporte As ENUMTipoReporte
    ''' <summary>
    ''' The field starts as True when the object is built, at the same stage as the CSistema
    ''' initializer above and before any control exists.
    ''' </summary>
    Dim Listando As Boolean = True

    ''' <summary>
    ''' The constructor does nothing beyond InitializeComponent, so any setup added here belongs
    ''' after that call, once the controls have been built.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
