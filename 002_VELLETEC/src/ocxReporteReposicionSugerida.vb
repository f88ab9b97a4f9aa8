' Designer half of a DevExpress user control: the constructor builds its controls through
' InitializeComponent, Dispose releases the component container, and WithEvents fields let Handles
' clauses attach to a check box and a print button.
Imports ClaseNegocio
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ocxReporteReposicionSugerida
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private CSistema As New CSistema

    Dim TipoReporte As ENUMTipoReporte
    Dim Listando As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on explicit disposal, not during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents chkIncluirNegativos As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnImprimir As DevExpress.XtraEditors.SimpleButton

End Class
