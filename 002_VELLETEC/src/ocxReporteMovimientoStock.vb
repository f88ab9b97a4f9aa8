' Holds the designer-declared half of a DevExpress XtraUserControl for a stock movement report,
' along with three fields shared with the class's other partial part. Field initializers create
' the CSistema instance and set Listando before the constructor body calls InitializeComponent.
' Every control field is declared WithEvents, so any handler that uses a Handles clause on one of
' them attaches when that field is assigned. Dispose tears down the components container and then
' the base control.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ocxReporteMovimientoStock
    Inherits DevExpress.XtraEditors.XtraUserControl

    'CLASES
    Dim CSistema As New CSistema
    ''' <summary>
    ''' No initializer is given, so this holds the zero value of ENUMTipoReporte until some code
    ''' assigns it.
    ''' </summary>
    Dim TipoReporte As ENUMTipoReporte
    ''' <summary>
    ''' Initialized to True before the constructor body runs, so any code reading it during
    ''' InitializeComponent, such as a change handler fired while the controls are set up, sees
    ''' True.
    ''' </summary>
    Dim Listando As Boolean = True

    ''' <summary>
    ''' The only step is InitializeComponent, and the field initializers above have already run by
    ''' then, so CSistema and Listando are ready before any control exists.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed children are released only when disposing is True, because on the finalizer path
        ' (False) other managed objects may already be gone; the Nothing check covers a control
        ' whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            ' Disposing the container also disposes every component that was added to it.
            components.Dispose()
        End If
        ' Runs on both paths, so the base control always releases its own resources even when the
        ' container step is skipped.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' This and the other CommandBarGalleryDropDown fields are declared WithEvents like the rest,
    ''' so they take part in Handles-clause wiring only once assigned.
    ''' </summary>
    Friend WithEvents CommandBarGalleryDropDown27 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown30 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown20 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown2 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown29 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown19 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown31 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown18 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown25 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown24 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown17 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown21 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown14 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown16 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown4 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown7 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown5 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown3 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown15 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown6 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown23 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown13 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown1 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown22 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown26 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents btnSucursalNull As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' txtDesde and txtHasta are the two DateEdit fields; the report range is read from this pair.
    ''' </summary>
    Friend WithEvents txtDesde As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtHasta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents CommandBarGalleryDropDown9 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown10 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    ''' <summary>
    ''' btnHoy, btnSemana, btnMes and btnEsteAño sit beside the date fields as four separate
    ''' SimpleButton fields.
    ''' </summary>
    Friend WithEvents btnHoy As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnSemana As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEsteAño As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CommandBarGalleryDropDown28 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    ''' <summary>
    ''' cbxSucursal is a LookUpEdit paired with the SimpleButton btnSucursalNull; cbxDeposito and
    ''' btnDepositoNull form the same pairing below.
    ''' </summary>
    Friend WithEvents cbxSucursal As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents CommandBarGalleryDropDown11 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' dgv is typed as a GridView, the view class a DevExpress GridControl such as GridControl1
    ''' uses to show rows and columns.
    ''' </summary>
    Friend WithEvents dgv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FlowLayoutPanel4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rdbGeneral As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' btnActualizar is a plain SimpleButton; what it does comes only from a handler attached
    ''' through WithEvents.
    ''' </summary>
    Friend WithEvents btnActualizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblDeposito As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxDeposito As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnDepositoNull As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CommandBarGalleryDropDown12 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown8 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown

End Class
