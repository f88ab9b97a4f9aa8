' Designer-generated half of a user control that declares its child controls and a few pieces of
' shared state. The constructor builds the controls through InitializeComponent, and Dispose
' releases the designer's component container before handing off to the base control. Every
' control field is declared WithEvents, so handlers in the class can bind to them with Handles
' clauses. The controls include a pair of date editors with preset buttons, lookup editors each
' paired with a button, a radio button, a refresh button and a grid. The three non-control fields
' are shared by every member of the class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ocxReporteListadoRecibo
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Definiciones"

    ''' <summary>
    ''' Created once per control instance as a field initializer, before the constructor body runs;
    ''' the field carries the same name as its type, so unqualified uses of CSistema inside the
    ''' class resolve to this field.
    ''' </summary>
    Dim CSistema As New CSistema
    ''' <summary>
    ''' Nothing here assigns this field, so it starts at 0, which matches none of the enum members.
    ''' </summary>
    Dim TipoReporte As ENUMTipoReporte
    ''' <summary>
    ''' Starts True on every new instance, because field initializers run ahead of the constructor
    ''' body.
    ''' </summary>
    Dim Listando As Boolean = True
    ''' <summary>
    ''' Members are numbered explicitly from 1 to 3, so the default value 0 is kept apart from every
    ''' real report kind.
    ''' </summary>
    Private Enum ENUMTipoReporte
        REPORTE_GRAFICO = 1
        REPORTE_DETALLE = 2
        REPORTE_PAGO_VENDEDOR = 3
    End Enum

#End Region

    ''' <summary>
    ''' InitializeComponent creates and wires the controls; until it has run, every WithEvents
    ''' control field below is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The designer creates the components container only when some component needs it, so the
        ' Nothing check avoids a NullReferenceException on controls that never created one.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs last, so the base control disposes its child controls after the container has
        ' released its own components.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' With WithEvents, assigning a new object to a field detaches Handles-clause handlers from the
    ''' old object and attaches them to the new one.
    ''' </summary>
    Friend WithEvents CommandBarGalleryDropDown28 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    ''' <summary>
    ''' txtDesde and txtHasta form the date-range pair, and the four buttons after them sit beside
    ''' the pair.
    ''' </summary>
    Friend WithEvents txtDesde As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtHasta As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnHoy As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSemana As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEsteAño As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Each lookup editor below is followed by a button named with a Null suffix, and the same
    ''' pattern repeats for the deposit and both classification lookups.
    ''' </summary>
    Friend WithEvents cbxSucursal As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnSucursalNull As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblDeposito As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxDeposito As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnDepositoNull As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblClasificacion1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxClasificacion1 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnClasificacion1Null As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblClasificacion2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxClasificacion2 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnClasificacion2Null As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FlowLayoutPanel4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rdbGeneral As System.Windows.Forms.RadioButton
    Friend WithEvents btnActualizar As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' dgv is the GridView shown inside GridControl1.
    ''' </summary>
    Friend WithEvents dgv As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' This long run of gallery drop-down fields is declared like the other controls, with
    ''' WithEvents.
    ''' </summary>
    Friend WithEvents CommandBarGalleryDropDown29 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown27 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown30 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown19 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown31 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown26 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown18 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown25 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown24 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown17 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown20 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown2 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown21 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown3 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown16 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown4 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown7 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown5 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown15 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown6 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown14 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown23 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown13 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown1 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown22 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown9 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown12 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown10 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown11 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown8 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
End Class
