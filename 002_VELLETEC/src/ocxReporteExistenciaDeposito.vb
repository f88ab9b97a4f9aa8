' Declares the fields and lifetime code of a DevExpress user control with a data grid, four lookup
' editors (each with a label and a button), four radio buttons, a combo box edit and a refresh
' button. Every control field is declared WithEvents, so handlers elsewhere in the partial class
' can attach to it with Handles clauses. The constructor builds the controls through
' InitializeComponent. Dispose releases the components container before the base control runs its
' own cleanup.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ocxReporteExistenciaDeposito
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets other code in the same assembly reach these controls. Assigning a new object to
    ''' a WithEvents field detaches any Handles-bound handlers from the old instance and attaches
    ''' them to the new one.
    ''' </summary>
    Friend WithEvents cbxSucursal As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnSucursalNull As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents lblSucursal As DevExpress.XtraEditors.LabelControl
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
    ''' <summary>
    ''' RadioButton controls that share a parent and keep AutoCheck on uncheck one another. Code
    ''' that reads the choice should therefore test which one is Checked, not assume a fixed
    ''' default.
    ''' </summary>
    Friend WithEvents rdbProducto As System.Windows.Forms.RadioButton
    Friend WithEvents rdbClasificacion1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbClasificacion2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbClasificacion3 As System.Windows.Forms.RadioButton
    Friend WithEvents btnActualizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dgv As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' The thirty-one gallery drop-down fields, numbered 1 to 31 in no particular order, are
    ''' WithEvents like the others. Deleting one fails to compile while any Handles clause or
    ''' designer line still names it.
    ''' </summary>
    Friend WithEvents CommandBarGalleryDropDown11 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown10 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown12 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown24 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown25 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown18 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown26 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown29 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown28 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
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
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Unlike the LookUpEdit fields, a ComboBoxEdit holds its own item list instead of reading a
    ''' bound data source.
    ''' </summary>
    Friend WithEvents cbxInventarioCada As DevExpress.XtraEditors.ComboBoxEdit

    ''' <summary>
    ''' Class-level Dim fields are Private. Their initializers run in the constructor after the base
    ''' constructor and before InitializeComponent. So each instance has its own CSistema and
    ''' CArchivoInicio objects before any control event can fire.
    ''' </summary>
    Dim CSistema As New CSistema()
    Dim CArchivoINI As New CArchivoInicio
    ''' <summary>
    ''' With no initializer, TipoReporte starts at the enum's zero value.
    ''' </summary>
    Dim TipoReporte As ENUMTipoReporte
    ''' <summary>
    ''' RowChart, RowChartOption and Listando start at 5, 4 and True for every new instance, already
    ''' set while InitializeComponent runs.
    ''' </summary>
    Dim RowChart As Integer = 5
    Dim RowChartOption As Integer = 4
    Dim Listando As Boolean = True

    ''' <summary>
    ''' InitializeComponent creates the controls and stores them in the WithEvents fields, which is
    ''' when Handles-bound handlers attach. Code that touches a control must come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose call, not during finalization. The
        ' container is Nothing when the designer added no components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs in both cases so the control and its child controls release their
        ' handles.
        MyBase.Dispose(disposing)
    End Sub

End Class
