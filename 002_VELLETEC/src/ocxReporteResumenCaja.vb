' Declares the designer-side fields of a DevExpress user control that lays out a year spinner, one
' button per month, a refresh button, a data grid and a chart inside table and flow layout panels.
' The constructor builds the controls through InitializeComponent, and the Dispose override
' releases the shared components container before handing off to the base control. The
' System.Data.SqlClient, System.Management and DevExpress imports apply to every part of this
' partial class, so code in other parts can name those types without qualification.
Imports System.Data.SqlClient
Imports System.Management
Imports DevExpress.Utils
Imports DevExpress.XtraCharts

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ocxReporteResumenCaja
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Created as a field initializer, so each new control gets its own instance before the
    ''' constructor body runs.
    ''' </summary>
    Private CSistema As New CSistema
    ''' <summary>
    ''' A class-level Dim is Private, so only this class sees it; every new instance starts with it
    ''' set to True.
    ''' </summary>
    Dim Listando As Boolean = True

    ''' <summary>
    ''' The control fields below have no initializers and stay Nothing until assigned, so
    ''' InitializeComponent must stay first in the constructor, ahead of any code that touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Contained components are released only on an explicit Dispose call (disposing True), and
        ' only when a container was created; otherwise this step is skipped.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both paths, so the base control always gets its own cleanup, even
        ' when disposing is False.
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events with Handles clauses, and assigning
    ''' a new object to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents lblAño As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' SpinEdit holds a numeric value, so the year is read as a number rather than parsed from
    ''' text.
    ''' </summary>
    Friend WithEvents txtAño As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnEnero As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFebrero As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' GridControl1 is declared together with two GridView fields, dgv and GridView1, which it can
    ''' use as views.
    ''' </summary>
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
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
    Friend WithEvents btnActualizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dgv As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' These gallery drop-downs have no member in this part that refers to them.
    ''' </summary>
    Friend WithEvents CommandBarGalleryDropDown31 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown26 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown29 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown27 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown30 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown19 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown28 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown9 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown22 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown1 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown15 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown3 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown21 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown2 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown5 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown7 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown16 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown4 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown18 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown25 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown24 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown10 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown12 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown23 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown13 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown11 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown8 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown17 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown20 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown6 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown14 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    ''' <summary>
    ''' The DevExpress.XtraCharts import lets chart types such as series and diagrams be named
    ''' without a namespace prefix.
    ''' </summary>
    Friend WithEvents ChartControl1 As DevExpress.XtraCharts.ChartControl
End Class
