''' <summary>
''' Pet tile that ocxMascotas creates for each pet of the ticket's customer. The host sets the data,
''' calls Cargar, and sets Seleccionado and calls Seleccionar to show the state; a click toggles
''' the selection and raises Seleccion with the pet's ID.
''' </summary>
Public Class ocxMascota

    Public Event Seleccion(ByVal vIDMascota As Integer)

    Public Property IDCliente As Integer
    Public Property IDMascota As Integer
    Public Property Nombre As String
    Public Property Imagen As Image
    Public Property Seleccionado As Boolean

    Sub Cargar()

        lblNombre.Text = Nombre
        pbxImagen.Image = Imagen

    End Sub

    ''' <summary>
    ''' Shows Seleccionado: a selected pet gets a green frame and name.
    ''' </summary>
    Sub Seleccionar()

        If Seleccionado = True Then
            Me.BackColor = Color.YellowGreen
            lblNombre.ForeColor = Color.YellowGreen
        Else
            Me.BackColor = Color.FromArgb(60, 60, 60)
            lblNombre.ForeColor = Color.WhiteSmoke
        End If

    End Sub

    Private Sub ocxMascota_Click(sender As Object, e As EventArgs) Handles Me.Click, pbxImagen.Click, lblNombre.Click
        Seleccionado = Not Seleccionado
        RaiseEvent Seleccion(IDMascota)
    End Sub

End Class
