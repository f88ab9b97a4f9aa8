' Declares a designer-generated DevExpress user control whose fields hold gallery drop-downs, a
' label, two combo boxes, a radio button, a CSistema instance, a Listando flag and a report type;
' the constructor builds the controls through InitializeComponent, and Dispose releases the
' component container before base cleanup.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ocxReporteListadoClienteSaldo
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing, and the container is only released on explicit disposal, not
        ' during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case, so the base control's own cleanup happens even when components is
        ' Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CommandBarGalleryDropDown12 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown10 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown11 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandBarGalleryDropDown8 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents lblOrdenado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbxOrdenado As System.Windows.Forms.ComboBox
    Friend WithEvents cbxOrdenadoTipo As System.Windows.Forms.ComboBox
    Friend WithEvents rdbTipoCliente As System.Windows.Forms.RadioButton

    Dim CSistema As New CSistema
    ''' <summary>
    ''' Field initializers run before the constructor body, so Listando is already True while
    ''' InitializeComponent sets up the controls.
    ''' </summary>
    Dim Listando As Boolean = True
    Dim TipoReporte As ENUMTipoReporte

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
