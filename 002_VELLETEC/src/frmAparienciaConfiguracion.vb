''' <summary>
''' Settings form that fills a ribbon skin gallery and popup menu with DevExpress skins on load and
''' shows one option control at a time from the split container's first panel. CargarControl shows
''' the matching control, hides the rest and resizes the window to fit it. On closing, the active
''' skin name is written to the APARIENCIA section of the INI file.
''' </summary>
Public Class frmAparienciaConfiguracion

    Private WithEvents xucRedimensionarImagen As New xucRedimensionarImagen()
    Private CArchivoInicio As New CArchivoInicio()

    Public Sub Inicializar()
        CargarRibbonGalllerySkin()
    End Sub

    Public Sub CargarRibbonGalllerySkin()
        DevExpress.XtraBars.Helpers.SkinHelper.InitSkinGallery(RibbonGalleryBarItem2, True, True)
        DevExpress.XtraBars.Helpers.SkinHelper.InitSkinPopupMenu(PopupMenu1)
    End Sub

    Private Sub frmAparienciaConfiguracion_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim user As [TPVLIB].UserSettings = New [TPVLIB].UserSettings()
        user.SkinName = DevExpress.LookAndFeel.UserLookAndFeel.Default.ActiveSkinName
        ' Runs on every close, so whatever skin is active at that moment is what gets stored.
        CArchivoInicio.IniWrite(VGArchivoINI, "APARIENCIA", "SKIN", user.SkinName)
    End Sub

    Public Sub CargarControl(ByVal ocx As Control)
        For Each ctrl As Control In SplitContainerControl1.Panel1.Controls
            ' Matching is by Name only, so any child sharing ocx's name is shown.
            If ctrl.Name = ocx.Name Then
                CType(ctrl, Control).Visible = True
            Else
                CType(ctrl, Control).Visible = False
            End If
        Next
        ' Window width is the control width plus the form width outside the panel plus 20, e.g. a
        ' 400 wide control with 16 outside the panel gives 436.
        Me.Width = ocx.Width + (Me.Width - SplitContainerControl1.Panel1.Width) + 20
        ' The 45 added to the control height has a floor of 300: a 200 high control gives 300, and
        ' a 280 high control gives 325.
        Dim altura As Integer = ocx.Height + 45
        If altura > 300 Then
            Me.Height = altura
        Else
            Me.Height = 300
        End If

    End Sub

    Public Sub OcultarTodo()
        ' Unlike CargarControl, this leaves the window size unchanged.
        For Each ctrl As Control In SplitContainerControl1.Panel1.Controls
            CType(ctrl, Control).Visible = False
        Next
    End Sub

  
    Private Sub frmAparienciaConfiguracion_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicializar()

    End Sub
End Class
