Public Class AccesoTests
    Implements IDisposable

    Public Sub New()
        Preparar()
        vgUsuario = ""
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CerrarFormularios()
    End Sub

    Private Function Entrar(Usuario As String, Contraseña As String) As frmLogin
        Dim frm As New frmLogin
        frm.Show()
        frm.txtUsuario.EditValue = Usuario
        frm.txtContraseña.EditValue = Contraseña
        frm.Login()
        Return frm
    End Function

    <Fact>
    Public Sub LoginConUsuarioDemoAbreElPrincipal()
        Dim frm = Entrar("admin", "12345")
        Assert.Equal("admin", vgUsuario)
        Assert.True(frm.IsDisposed)
        Assert.Contains(Application.OpenForms.Cast(Of Form), Function(f) TypeOf f Is frmPrincipal)
    End Sub

    <Fact>
    Public Sub LoginConContraseñaErradaMuestraElMensajeYNoEntra()
        Dim frm = Entrar("admin", "99999")
        Assert.Equal("", vgUsuario)
        Assert.False(frm.IsDisposed)
        Assert.Single(Mensajes)
    End Sub

End Class
