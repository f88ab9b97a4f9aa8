' Declares part of a DevExpress user control: three gallery drop-downs, two date editors with four
' buttons and two labels in a flow panel, three radio buttons in a second flow panel, and a few
' private fields. The constructor builds the controls, and Dispose releases the shared components
' container before the base control's cleanup.
Imports DevExpress.XtraCharts
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraLayout
Imports DevExpress.XtraGrid.Columns
Imports Newtonsoft.Json.Serialization
Imports DevExpress.Snap.API
Imports Newtonsoft.Json
Imports DevExpress.Snap.Extensions

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ocxReporteCompraVenta
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CommandBarGalleryDropDown4 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown8 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown7 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents FlowLayoutPanel6 As System.Windows.Forms.FlowLayoutPanel
    ''' <summary>
    ''' The two date editors are declared together so that code can read both ends of a range.
    ''' </summary>
    Friend WithEvents txtDesdeVentas As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtHastaVentas As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnHoyVentas As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSemanaVentas As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEsteMesVentas As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEsteAñoVentas As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FlowLayoutPanel7 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' A CSistema instance is created for each control, before the constructor body runs.
    ''' </summary>
    Private CSistema As New CSistema
    Private TipoReporte As ENUMTipoReporte
    ''' <summary>
    ''' Field initializers set 6 and 5 before InitializeComponent runs, so the designer setup can
    ''' already read them.
    ''' </summary>
    Private RowChart As Integer = 6
    Private RowChartOption As Integer = 5
    Private Listando As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, not from the finalizer, and
        ' only if the container exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base cleanup runs whatever the branch above decided.
        MyBase.Dispose(disposing)
    End Sub
End Class
