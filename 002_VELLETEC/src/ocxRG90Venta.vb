' Builds a DevExpress user control holding a grid, layout panels, buttons named for the twelve
' months, a year spin editor, a toggle switch and a file-generation button, along with state
' fields for a system object, a report type, a listing flag and a month number. The constructor
' runs InitializeComponent, the designer routine that creates these controls, so every control
' field stays Nothing until it has run. Dispose frees the designer's component container before
' calling the base control's disposal.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports Newtonsoft.Json

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ocxRG90Venta
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container's components are freed only on an explicit Dispose, where disposing is
        ' True; on the finalizer path they are left alone. The Nothing check covers a container
        ' that was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs on both paths and after the container, so the components are freed
        ' while the control itself is still intact.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, handlers can attach to them with Handles clauses, and
    ''' assigning a new instance to a field moves those handlers to that instance.
    ''' </summary>
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    ''' <summary>
    ''' Declaration order has no effect on how the month buttons are laid out, so January and
    ''' February being declared apart from the other months changes nothing on screen.
    ''' </summary>
    Friend WithEvents btnEnero As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFebrero As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dgv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CommandBarGalleryDropDown16 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown4 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown7 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown5 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown15 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown3 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown21 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown2 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown18 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown25 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown24 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown17 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown20 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown6 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown14 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown8 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown11 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown10 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown12 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown23 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown13 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown1 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown22 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown9 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown26 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown31 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown28 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown29 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown27 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown30 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown19 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents btnMarzo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAbril As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMayo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnJunio As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnJulio As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAgosto As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSeptiembre As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOctubre As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNoviembre As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDiciembre As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A SpinEdit holds the year as a numeric Value, so code reads a number rather than parsing
    ''' text, even though the name has a txt prefix.
    ''' </summary>
    Friend WithEvents txtAño As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblAño As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A ToggleSwitch holds a plain on or off state, with no indeterminate third state as a check
    ''' box can have.
    ''' </summary>
    Friend WithEvents chkIRE As DevExpress.XtraEditors.ToggleSwitch
    Friend WithEvents btnGenerarArchivo As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Each instance of the control creates its own CSistema, because field initializers run as
    ''' part of New before the constructor body calls InitializeComponent.
    ''' </summary>
    Dim CSistema As New CSistema
    ''' <summary>
    ''' With no initializer, this field starts at the zero value of the nested ENUMTipoReporte type
    ''' until code assigns it.
    ''' </summary>
    Dim TipoReporte As ocxRG90Venta.ENUMTipoReporte
    ''' <summary>
    ''' Starts True at construction rather than False, which an unset Boolean would be, so any check
    ''' of it sees True from creation onward.
    ''' </summary>
    Dim Listando As Boolean = True
    ''' <summary>
    ''' Starts at 0 and stays there until code assigns a month value.
    ''' </summary>
    Dim vMes As Integer

    ''' <summary>
    ''' InitializeComponent must run before anything that touches the controls, since each control
    ''' field is Nothing until this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
