' Partial DevExpress user control that keeps a CSistema instance, a report type and a listing
' flag; construction builds the designer layout, and disposal frees designer components before the
' base control.
Imports System.Data.SqlClient
Imports DevExpress
Imports DevExpress.XtraCharts.Design
Imports DevExpress.XtraPrinting
Imports System.Drawing.Printing
Imports DevExpress.XtraCharts

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ocxReporteListadoVenta
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Private CSistema As New CSistema
    Private TipoReporte As ENUMTipoReporte
    Dim Listando As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Skips the container during finalization or when the designer created none.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
