''' <summary>
''' Product tile that ocxProductos creates for each product of a list: picture, name and price.
''' Clicking it raises Seleccionado with the product row and one unit, or, for a product sold by
''' weight, asks the weight and raises ProductoSeleccionado with it.
''' </summary>
Public Class ocxProducto

    Dim CSistema As New CSistema

    Public Event Seleccionado(ByVal vProducto As DataRow, ByVal vCantidad As Decimal)
    Public Event ProductoSeleccionado(ByVal vIDProducto As Integer, ByVal vCantidad As Decimal, ByVal vPrecio As Decimal)

    ''' <summary>
    ''' Position of the tile in its list.
    ''' </summary>
    Public Property Index As Integer

    Dim ProductoValue As DataRow
    ''' <summary>
    ''' Setting the row fills the tile. ocxProductos sets it from its loading thread, so the picture
    ''' is read there and the controls are written on the tile's own thread.
    ''' </summary>
    Public Property Producto As DataRow
        Get
            Return ProductoValue
        End Get
        Set(value As DataRow)
            ProductoValue = value
            Dim Imagen As Image = CargarImagen()
            If Me.InvokeRequired Then
                Me.Invoke(New Action(Of Image)(AddressOf Mostrar), Imagen)
            Else
                Mostrar(Imagen)
            End If
        End Set
    End Property

    Sub Mostrar(ByVal Imagen As Image)

        If IsDBNull(Producto("DescripcionTPV")) = False AndAlso Producto("DescripcionTPV").ToString.Trim <> "" Then
            lblDescripcion.Text = Producto("DescripcionTPV").ToString
        Else
            lblDescripcion.Text = Producto("Descripcion").ToString
        End If

        lblPrecio.Text = CSistema.FormatoMoneda(Producto("Precio").ToString, vgLicenciaMonedaSistema > 0)
        pbxImagen.Image = Imagen

    End Sub

    ''' <summary>
    ''' The picture is kept in VGCarpetaImagen as the product's ID; the first time it is read from
    ''' ProductoImagen. A product without picture leaves an empty file, so it is not asked again
    ''' until the folder is emptied ("actualizar imagenes").
    ''' </summary>
    Function CargarImagen() As Image

        Dim Archivo As String = VGCarpetaImagen & Producto("ID").ToString & ".img"
        Dim Bytes() As Byte = New Byte() {}

        If System.IO.File.Exists(Archivo) = True Then
            Bytes = System.IO.File.ReadAllBytes(Archivo)
        Else
            Dim param(-1) As SqlClient.SqlParameter
            CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)
            CSistema.SetSQLParameter(param, "@IDProducto", Producto("ID").ToString)
            Dim dt As DataTable = CSistema.ExecuteToDataTable("Select Imagen From ProductoImagen Where IDEntidad=@IDEntidad And IDProducto=@IDProducto", param)

            If dt Is Nothing Then
                Return Nothing
            End If

            If dt.Rows.Count > 0 AndAlso IsDBNull(dt.Rows(0)("Imagen")) = False Then
                Bytes = dt.Rows(0)("Imagen")
            End If

            Try
                System.IO.Directory.CreateDirectory(VGCarpetaImagen)
                System.IO.File.WriteAllBytes(Archivo, Bytes)
            Catch ex As Exception

            End Try
        End If

        If Bytes.Length = 0 Then
            Return Nothing
        End If

        Return CSistema.Bytes2Image(Bytes)

    End Function

    Sub Seleccionar()

        If Producto Is Nothing Then
            Exit Sub
        End If

        ' A product sold by weight asks the weight first.
        If IsDBNull(Producto("Kilo")) = False AndAlso CBool(Producto("Kilo")) = True Then

            Dim frm As New frmTicketProductoCantidad
            frm.Kilo = True
            frm.Cantidad = 1
            FGMostrarFormulario(Me.ParentForm, frm, "Cantidad", FormBorderStyle.FixedToolWindow, FormStartPosition.CenterScreen, True, False, False, False)

            If frm.Procesado = False Then
                Exit Sub
            End If

            RaiseEvent ProductoSeleccionado(Producto("ID"), frm.Cantidad, Producto("Precio"))
            Exit Sub

        End If

        RaiseEvent Seleccionado(Producto, 1)

    End Sub

    Private Sub ocxProducto_Click(sender As Object, e As EventArgs) Handles Me.Click, pbxImagen.Click, lblDescripcion.Click, lblPrecio.Click
        Seleccionar()
    End Sub

End Class
