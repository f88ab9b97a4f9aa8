' Identifies which physical keyboard is typing: window messages go to a raw-input handler, each
' key press stores that device's id in TecladoPOS and shows it, and Procesado becomes True only
' when the user accepts.
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraEditors

Public Class frmTecladoPOS

    Private WithEvents keyboardHandler As New CRawKeyboardHandler

    Public Property TecladoPOS As Int32
    Public Property Procesado As Boolean

    Private Sub btnBotones_ButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        ' Buttons are matched by their exact caption, so renaming a caption silently disables its
        ' action, and any other button does nothing.
        Select Case e.Button.Properties.Caption
            Case "Aceptar"
                Me.Procesado = True
                Me.Close()
            Case "Cerrar"
                Me.Close()
        End Select

    End Sub

    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        ' Every message is passed to the handler before normal processing.
        keyboardHandler.ProcessRawInputMessage(m)
        MyBase.WndProc(m)

    End Sub
    Private Sub keyboardHandler_KeyPressed(sender As Object, e As CRawKeyboardHandler.RawKeyEventArgs) Handles keyboardHandler.KeyPressed
        Dim eventParams As New System.Windows.Forms.KeyEventArgs(e.Key)

        TecladoPOS = CType(e.KeyboardId, Integer)
        lblTecladoID.Text = TecladoPOS
    End Sub

    Private Sub frmTecladoPOS_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' The window handle exists by Load, so devices are registered here.
        keyboardHandler.RegisterKeyboardDevices(Me.Handle)
        keyboardHandler.Configurando = True

    End Sub
End Class
