' Declares a DevExpress user control whose visible parts are a price-list lookup editor, a check
' button, a grid control with its grid view, two simple buttons, a radio button and two ordering
' combo boxes, laid out in flow and table panels. The constructor builds the controls through
' InitializeComponent, and Dispose releases the designer's component container only on explicit
' disposal before handing off to the base control. Three private fields carry per-instance state:
' a CSistema object, a report type and a Boolean flag.
Imports System.Data.sqlclient
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports Newtonsoft.Json
Imports DevExpress.Utils.Drawing.Helpers
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.UI
Imports DevExpress.Utils
Imports DevExpress.Export
Imports DevExpress.XtraPrinting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ocxListaPrecioProducto
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' InitializeComponent has to run first, because every WithEvents control field below stays
    ''' Nothing until it is assigned, and any handler bound to it only starts receiving events from
    ''' that point.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, so managed components are left
        ' alone. The Nothing check covers a control whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs on both paths, whether or not the component container was disposed
        ' above.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field automatically binds any Handles clause for it whenever the field is
    ''' assigned. Reassigning a field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents CommandBarGalleryDropDown28 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    ''' <summary>
    ''' A LookUpEdit shows a display value while holding a separate edit value, so code reading the
    ''' selected price list should use EditValue, not Text.
    ''' </summary>
    Friend WithEvents cbxListaPrecio As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    ''' <summary>
    ''' A CheckButton keeps a Checked state that flips on every click.
    ''' </summary>
    Friend WithEvents chkGeneral As DevExpress.XtraEditors.CheckButton
    Friend WithEvents lblListaPrecio As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CommandBarGalleryDropDown11 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' The GridView is the view that draws GridControl1's rows. Column setup and row reads go
    ''' through the view, not the control.
    ''' </summary>
    Friend WithEvents dgv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnActualizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CommandBarGalleryDropDown10 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown12 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown24 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown25 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown18 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown26 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown29 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown27 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown31 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown30 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown19 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown14 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown17 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown23 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown6 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown13 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown9 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown1 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown15 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown22 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown2 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown5 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown21 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown20 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown3 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown7 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown16 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown8 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown4 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents btnListaPrecioNull As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rdbProducto As System.Windows.Forms.RadioButton
    Friend WithEvents lblOrdenado As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Two plain WinForms combo boxes sit next to the DevExpress editors, so they use SelectedIndex
    ''' and SelectedItem, not EditValue.
    ''' </summary>
    Friend WithEvents cbxOrdenado As System.Windows.Forms.ComboBox
    Friend WithEvents cbxOrdenadoTipo As System.Windows.Forms.ComboBox

    ''' <summary>
    ''' Each control instance creates its own CSistema object when it is constructed, and the field
    ''' shares its name with its type.
    ''' </summary>
    Dim CSistema As New CSistema
    ''' <summary>
    ''' This field starts at the enum's default value until it is assigned.
    ''' </summary>
    Dim TipoReporte As ENUMTipoReporte
    ''' <summary>
    ''' This flag is private and starts as False, so it reads False until the control's own code
    ''' sets it.
    ''' </summary>
    Private Listando As Boolean

End Class
