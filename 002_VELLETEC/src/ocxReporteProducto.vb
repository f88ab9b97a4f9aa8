' Declares the designer-managed part of a DevExpress XtraUserControl: date editors, buttons, a
' grid, several chart controls, layout items, two ocxTarjeta controls and one ocxCodigoBarra.
' Construction runs the field initializers first and then InitializeComponent, so the CSistema
' instance and the Listando flag already exist while the child controls are being built. Every
' control field is declared Friend WithEvents, which lets handler methods with Handles clauses
' attach to it and lets other code in the same assembly reach it. Dispose releases the components
' container before handing off to the base control.
Imports DevExpress.XtraCharts
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ocxReporteProducto
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each of these is a separate drop-down field and the numeric suffixes are not in order here;
    ''' number 8 is declared further down, so find one by its full name rather than by position.
    ''' </summary>
    Friend WithEvents CommandBarGalleryDropDown28 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown20 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown17 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown21 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown2 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown22 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown24 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown25 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown30 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown19 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown31 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown26 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown18 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown3 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown16 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown4 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown23 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown10 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown13 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown11 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown12 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown9 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown14 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown7 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown5 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown15 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown6 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown1 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown27 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown29 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    ''' <summary>
    ''' Declaration order of these fields has no effect on visual or tab order; placement is set
    ''' when InitializeComponent builds the table and flow layout panels.
    ''' </summary>
    Friend WithEvents txtHasta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents txtDesde As DevExpress.XtraEditors.DateEdit
    ''' <summary>
    ''' btnHoy, btnSemana, btnMes and btnEsteAño are independent SimpleButton fields, and btnTodos
    ''' is declared further down; nothing in the declarations groups them.
    ''' </summary>
    Friend WithEvents btnHoy As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSemana As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEsteAño As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblProducto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OcxCodigoBarra1 As ocxCodigoBarra
    Friend WithEvents btnActualizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CommandBarGalleryDropDown8 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnTodos As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A DevExpress LayoutControl positions its children through LayoutControlItems, each wrapping
    ''' one control, while the EmptySpaceItems only take up space; moving a control means editing
    ''' its item, not the control's own bounds.
    ''' </summary>
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' dgvCompra is the GridView displayed inside GridControl1; the data source is set on the grid
    ''' control, and the view governs columns and how rows are shown.
    ''' </summary>
    Friend WithEvents dgvCompra As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    ''' <summary>
    ''' ccCantidad, ChartControl3 and ccCostoUnitario are separate ChartControl instances, so series
    ''' and diagram settings must be changed on each one individually.
    ''' </summary>
    Friend WithEvents ccCantidad As DevExpress.XtraCharts.ChartControl
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ChartControl3 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents cc As DevExpress.XtraCharts.ChartControl
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents tarVenta As ocxTarjeta
    Friend WithEvents tarStock As ocxTarjeta
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents ccCostoUnitario As DevExpress.XtraCharts.ChartControl
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem

    'Propiedades
    Private CSistema As New CSistema
    ''' <summary>
    ''' Because field initializers run before the constructor body, this flag is already True while
    ''' InitializeComponent is creating and configuring the controls.
    ''' </summary>
    Private Listando As Boolean = True

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, since until then every
    ''' WithEvents field above is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'XtraUserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components may be Nothing when no designer component needed a container, so the check
        ' avoids a NullReferenceException; it is skipped when called from a finalizer, where
        ' disposing is False.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always reached, whatever the value of disposing, so the base control still releases its
        ' window handle and its child controls.
        MyBase.Dispose(disposing)
    End Sub

End Class
