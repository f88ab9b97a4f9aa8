''' <summary>
''' Quick customer entry by RUC for the ticket (setting AgregarClientePorRuc). OcxCliente1 looks the
''' RUC up and offers to create a missing customer; the first customer it selects is returned in
''' IDCliente and Cliente with Procesado.
''' </summary>
Public Class frmBuscarClienteRapido

    Public Property IDCliente As Integer
    Public Property Cliente As DataRow
    Public Property Procesado As Boolean

    Sub Inicializar()

        Me.ActiveControl = OcxCliente1.txtRUC
        OcxCliente1.txtRUC.Focus()

    End Sub

    Sub Aceptar()

        ' A RUC typed but not yet looked up is looked up now.
        If OcxCliente1.Seleccionado = False Then
            OcxCliente1.Seleccionar()
            Exit Sub
        End If

        IDCliente = OcxCliente1.IDCliente
        Cliente = OcxCliente1.Cliente
        Procesado = True
        Me.Close()

    End Sub

    Sub Cancelar()

        Procesado = False
        Me.Close()

    End Sub

    Private Sub frmBuscarClienteRapido_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub OcxCliente1_ClienteSeleccionado(vIDCliente As Integer) Handles OcxCliente1.ClienteSeleccionado
        Aceptar()
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Aceptar()
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Cancelar()
    End Sub

    Private Sub frmBuscarClienteRapido_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.F8
                Aceptar()
            Case Keys.Escape
                Cancelar()
        End Select
    End Sub

End Class
