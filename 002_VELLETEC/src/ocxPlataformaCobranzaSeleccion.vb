''' <summary>
''' Builds one tile for each collection platform linked to the current entity and tracks which tile
''' is selected. Inicializar loads the platforms for vgIDEntidad, fills FlowLayoutPanel1 with tiles
''' and subscribes to their click event; a click or a call to Marcar highlights the matching tile,
''' clears the rest and stores its ID in IDPlataformaCobranza.
''' </summary>
Public Class ocxPlataformaCobranzaSeleccion

    Dim CSistema As New CSistema


    Public Property IDPlataformaCobranza As Integer
    Public Property Seleccionado As Boolean

    Public Sub Inicializar()

        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select PCE.IDPlataformaCobranza, PC.Imagen From PlataformaCobranzaEntidad PCE Join PlataformaCobranza PC On PCE.IDPlataformaCobranza=PC.IDPlataformaCobranza Where PCE.IDEntidad=" & vgIDEntidad, "", 30, True, True, True)

        For Each oRow As DataRow In dt.Rows

            Dim ocx As New ocxPlataformaCobranza

            ocx.IDPlataformaCobranza = oRow("IDPlataformaCobranza")
            ocx.Name = oRow("IDPlataformaCobranza")
            ocx.Size = New System.Drawing.Size(100, 100)
            ' Makes Cargar remove the tile's last layout row, so it is set before Cargar runs.
            ocx.Seleccion = True

            AddHandler ocx.BotonPulsado, AddressOf Btn_BotonPulsado

            ' The filter searches dt itself, so it always finds the current row and every tile
            ' ends up Activo.
            If dt.Select("IDPlataformaCobranza=" & oRow("IDPlataformaCobranza")).Count > 0 Then ocx.Activo = True

            Dim bmp As System.Drawing.Image = CSistema.Bytes2Image(oRow("Imagen"))
            ' Shrinks the image to fit the 100x100 tile, giving 90x80.
            ocx.Imagen = CSistema.RedimensionarImagen(bmp, ocx.Size.Width - 10, ocx.Size.Height - 20)

            FlowLayoutPanel1.Controls.Add(ocx)

            ' Cargar copies the ID, image and Activo into the child controls, so those properties
            ' are set first.
            ocx.Cargar()

        Next

    End Sub

    Public Sub Marcar(vIDPlataformaCobranza As Integer)

        For Each ctl As Control In FlowLayoutPanel1.Controls

            Dim c As ocxPlataformaCobranza = TryCast(ctl, ocxPlataformaCobranza)

            If c.IDPlataformaCobranza = vIDPlataformaCobranza Then
                c.Marcar()
                ' If no tile matches, the stored ID stays as it was.
                IDPlataformaCobranza = vIDPlataformaCobranza
            Else
                c.Desmarcar()
            End If

        Next

    End Sub

    Private Sub Btn_BotonPulsado(sender As Object, e As EventArgs)

        For Each ctl As Control In FlowLayoutPanel1.Controls

            Dim c As ocxPlataformaCobranza = TryCast(ctl, ocxPlataformaCobranza)
            c.Desmarcar()

        Next

        Dim btn As ocxPlataformaCobranza = TryCast(sender, ocxPlataformaCobranza)
        btn.Marcar()

        IDPlataformaCobranza = btn.IDPlataformaCobranza

    End Sub

End Class
