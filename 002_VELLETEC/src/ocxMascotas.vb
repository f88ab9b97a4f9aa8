''' <summary>
''' Shows a client's pets as tiles in a flow panel and keeps the chosen pet's id in IDMascota.
''' ListarMascota rebuilds the tiles from a query filtered by vgIDEntidad and IDCliente, so
''' IDCliente must be set first. Each tile's Seleccion event goes to Mascota_Seleccion, which
''' updates IDMascota. Editar opens frmMascota for a new pet or the selected one, and reloads the
''' list only when the form reports a change.
''' </summary>
Public Class ocxMascotas
    Private CSistema As New CSistema

    Public Property IDCliente As Integer
    Public Property IDMascota As Integer

    Public Sub ListarMascota()
        ' Disposing a control removes it from its parent's collection, so tiles are disposed from
        ' the last index down to keep the indexes valid.
        For i As Integer = flpMascotas.Controls.Count - 1 To 0 Step -1
            flpMascotas.Controls(i).Dispose()
        Next
        flpMascotas.Controls.Clear()
        IDMascota = 0
        Dim Tabla As DataTable = CSistema.ExecuteToDataTable("Select M.IDMascota, M.Nombre, M.Edad, M.Raza, MFS.Imagen From VMascota M Left Outer Join MascotaFS_SinFS MFS On M.IDEntidad=MFS.IDEntidad And M.IDMascota=MFS.IDMascota Where M.IDEntidad=" & vgIDEntidad & " And M.IDCliente=" & IDCliente & " ", "", 30, True, True, True)


        For Each oRow As DataRow In Tabla.Rows
            Dim Mascota As New ocxMascota
            Mascota.IDMascota = oRow("IDMascota")
            Mascota.IDCliente = IDCliente
            Mascota.Nombre = oRow("Nombre")
            ' The left join gives DBNull when a pet has no stored image, and the bundled picture
            ' is used instead.
            If (IsDBNull(oRow("Imagen"))) Then
                Mascota.Imagen = My.Resources.PerroGato
            Else
                Mascota.Imagen = CSistema.Bytes2Image(oRow("Imagen"))
            End If
            Mascota.Cargar()
            ' A single pet is preselected so Editar works without a click. With two or more pets
            ' none is selected and IDMascota stays 0.
            If Tabla.Rows.Count = 1 Then
                Mascota.Seleccionado = True
                IDMascota = Mascota.IDMascota
            Else
                Mascota.Seleccionado = False
            End If
            Mascota.Seleccionar()

            Mascota.Size = New System.Drawing.Size(140, 140)
            AddHandler Mascota.Seleccion, AddressOf Mascota_Seleccion
            flpMascotas.Controls.Add(Mascota)
        Next
        flpMascotas.AutoScroll = True

    End Sub

    Private Sub Mascota_Seleccion(ByVal vIDMascota As Integer)
        ' First pass clears every other tile. IDMascota is reset whenever any other tile exists.
        For Each ctr As ocxMascota In flpMascotas.Controls
            If ctr.IDMascota <> vIDMascota Then
                ctr.Seleccionado = False
                IDMascota = 0
            End If
            ctr.Seleccionar()
        Next

        ' IDMascota is set again only if the clicked tile still reports Seleccionado.
        For Each ctr As ocxMascota In flpMascotas.Controls
            If ctr.IDMascota = vIDMascota Then
                If ctr.Seleccionado = True Then
                    IDMascota = vIDMascota
                    ctr.Seleccionar()
                    Exit For
                End If
            End If
        Next
    End Sub

    Public Sub Editar(Optional ByVal Nuevo As Boolean = False)
        If Nuevo = False Then
            ' Editing an existing pet needs a selection, but a new pet does not.
            If IDMascota = 0 Then
                Exit Sub
            End If
        End If
        Dim frm As New frmMascota
        frm.Nuevo = Nuevo
        If Nuevo = False Then
            frm.IDMascota = IDMascota
        End If

        frm.IDCliente = IDCliente
        FGMostrarFormulario(ParentForm, frm, "Mascota", FormBorderStyle.None, System.Windows.Forms.FormStartPosition.CenterScreen, True, True, False, True)

        ' A reload rebuilds the tiles and resets IDMascota, so it is skipped when nothing was
        ' edited.
        If frm.Editado = False Then
            Exit Sub
        End If
        ListarMascota()
    End Sub

    Private Sub btnFavoritos_Click(sender As System.Object, e As System.EventArgs) Handles btnFavoritos.Click
        Editar(True)
    End Sub

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        Editar()
    End Sub

End Class
