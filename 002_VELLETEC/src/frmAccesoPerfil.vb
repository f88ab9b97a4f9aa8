''' <summary>
''' The rights of a profile on a screen: pick the profile (VPerfil) and the screen (FormularioTPV);
''' ocxHabilitarPerfiles lists that screen's controls and saves each switch through SpAccesoPerfilTPV.
''' </summary>
Public Class frmAccesoPerfil

    Dim CSistema As New CSistema

    Sub Inicializar()

        ' KeyPreview lets the form's KeyUp handler see Enter and Escape before the focused control
        ' does.
        Me.KeyPreview = True
        OcxHabilitarPerfiles1.FlowLayoutPanel1.AutoScroll = True

        ' The profiles are limited to the current entity, vgIDEntidad, which is passed as a
        ' parameter.
        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)
        CSistema.SqlToComboBox(cbxPerfil, CSistema.ExecuteToDataTable("Select ID, Descripcion From VPerfil Where IDEntidad=@IDEntidad Order By Descripcion", param), "ID", "Descripcion")

        ' The screens and their controls are shared by every entity (IDEntidad 0).
        Dim paramFormulario(-1) As SqlClient.SqlParameter
        ' This query takes no parameters, so it gets an empty parameter array.
        CSistema.SqlToComboBox(cbxFormulario, CSistema.ExecuteToDataTable("Select ID, Descripcion From FormularioTPV Where IDEntidad=0 Order By Descripcion", paramFormulario), "ID", "Descripcion")

        Me.ActiveControl = cbxPerfil
        cbxPerfil.Focus()

    End Sub

    Sub Listar()

        ' Because this uses Or, both combos are checked. If either is unset, the panel is cleared
        ' so that switches from the previous pair do not stay on screen.
        If cbxPerfil.EditValue Is Nothing Or cbxFormulario.EditValue Is Nothing Then
            OcxHabilitarPerfiles1.FlowLayoutPanel1.Controls.Clear()
            Exit Sub
        End If

        ' Both IDs are assigned before Inicializar rebuilds the panel. This runs again on every
        ' change of either combo.
        OcxHabilitarPerfiles1.IDPerfil = cbxPerfil.EditValue
        OcxHabilitarPerfiles1.IDFormulario = cbxFormulario.EditValue
        OcxHabilitarPerfiles1.Inicializar()

    End Sub

    Private Sub frmAccesoPerfil_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    ''' <summary>
    ''' One handler serves both combos, so changing the profile or the screen reloads the switches.
    ''' </summary>
    Private Sub cbx_EditValueChanged(sender As Object, e As EventArgs) Handles cbxPerfil.EditValueChanged, cbxFormulario.EditValueChanged
        Listar()
    End Sub

    Private Sub frmAccesoPerfil_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                CSistema.SelectNextControl(Me, e.KeyCode)
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick
        Select Case e.Button.Properties.Caption
            Case "Salir"
                Me.Close()
        End Select
    End Sub

End Class
