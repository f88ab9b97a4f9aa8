' Partial class for a DevExpress XtraUserControl that holds its child editors, radio buttons,
' labels, layout panels and gallery drop-downs as WithEvents fields, plus a few private state
' fields. The constructor runs InitializeComponent, which assigns these fields. Dispose releases
' the components container and then hands off to the base control.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ocxReporteVentaProducto
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl override Dispose to clean up component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on explicit disposal; when disposing is False the call
        ' comes from finalization, where other managed objects must not be touched. The Nothing
        ' check covers a control whose container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on every path, even when components is Nothing, so the control's own
        ' resources are still released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Fields declared WithEvents let methods with Handles clauses receive these controls' events
    ''' once the fields are assigned.
    ''' </summary>
    Friend WithEvents CommandBarGalleryDropDown21 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown22 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown23 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown24 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown25 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown26 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown27 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown28 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown29 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown30 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown31 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents FlowLayoutPanel3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents chkCosto As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkVenta As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkUtilidad As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rdbRanking5 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbRanking10 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbRanking15 As System.Windows.Forms.RadioButton
    Friend WithEvents rdbRanking20 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FlowLayoutPanel5 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents cbxOrdenadoTipo As System.Windows.Forms.ComboBox
    Friend WithEvents rdbProducto As System.Windows.Forms.RadioButton
    Friend WithEvents rdbProductoCliente As System.Windows.Forms.RadioButton
    Friend WithEvents lblClasificacion3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxClasificacion3 As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnClasificacion3Null As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' The field shares its type's name and is created per instance, after the base constructor and
    ''' before InitializeComponent.
    ''' </summary>
    Dim CSistema As New CSistema

    Private TipoReporte As ENUMTipoReporte

    ''' <summary>
    ''' Class-level Dim makes these private per-instance fields, so each copy of the control keeps
    ''' its own values.
    ''' </summary>
    Dim RowChart As Integer = 5
    Dim RowChartOption As Integer = 4

    Dim Listando As Boolean = False

    ''' <summary>
    ''' Handlers bound through Handles clauses attach only when InitializeComponent assigns the
    ''' WithEvents fields.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
