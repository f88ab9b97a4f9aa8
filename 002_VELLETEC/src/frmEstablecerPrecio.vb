''' <summary>
''' Dialog that sets a new price for one product row, refusing any price below that product's
''' minimum. The caller assigns Producto, and optionally Guardar, before showing the form. On load
''' it shows the current price and minimum. Accepting, by button or Enter, validates the price, sets
''' Procesado and NuevoPrecio, and saves through the stored procedure only when Guardar is True. The
''' caller reads both properties after the form closes.
''' </summary>
Public Class frmEstablecerPrecio

    'CLASES
    Private CSistema As New CSistema

    'PROPIEDADES
    Public Property Producto As DataRow
    ''' <summary>
    ''' True only after a price passes validation; Cancelar resets it to False.
    ''' </summary>
    Public Property Procesado As Boolean
    Public Property NuevoPrecio As Decimal
    ''' <summary>
    ''' When False, the new price only reaches the caller through NuevoPrecio and nothing is written
    ''' to the database.
    ''' </summary>
    Public Property Guardar As Boolean = False


    Sub Inicializar()

        txtPrecio.EditValue = Producto("Precio")
        lblPrecioMinimo.Text = "* Precio minimo: " & Me.CSistema.FormatoMoneda(Producto("PrecioMinimo"), False)

    End Sub

    Sub Aceptar()

        Dim vPrecioMinimo As Decimal = Producto("PrecioMinimo")
        Dim vPrecioNuevo As Decimal = txtPrecio.EditValue

        ' A minimum of zero means no limit. Negative minimums also skip the check, since only
        ' values above zero are compared. Example: with a minimum of 100, entering 90 shows the
        ' error and leaves the form open.
        If vPrecioMinimo = 0 Then

            'ESTABLECER
            Procesado = True
            NuevoPrecio = txtPrecio.EditValue

        Else

            If vPrecioMinimo > 0 Then

                If vPrecioNuevo < vPrecioMinimo Then
                    MessageBox.Show("No se puede establecer el precio menor al minimo!", "Precio", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Me.txtPrecio.SelectAll()
                    Threading.Thread.Sleep(1000)
                    Exit Sub
                End If

            End If

            'ESTABLECER
            Procesado = True
            NuevoPrecio = txtPrecio.EditValue

        End If

        If Guardar = True And Procesado = True Then

            'GUARDAR EN LA BASE DE DATOS
            Dim vSQL As String

            'Insertamos el Precio
            vSQL = "Exec SpProductoEstablecerPrecio"
            Me.CSistema.ConcatenarParametro(vSQL, "@IDEntidad", vgIDEntidad, False)
            Me.CSistema.ConcatenarParametro(vSQL, "@IDSucursal", vgIDSucursal, False)
            Me.CSistema.ConcatenarParametro(vSQL, "@IDProducto", Producto("ID"), False)
            Me.CSistema.ConcatenarParametro(vSQL, "@Precio", NuevoPrecio, False)

            Me.CSistema.ExecuteNonQuery(vSQL, "", 10, True)

        End If

        Me.Close()

    End Sub

    Sub Cancelar()

        'SIN PROCESAR
        Procesado = False

        Me.Close()

    End Sub

    Private Sub btnOpciones_ButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnOpciones.ButtonClick

        ' Buttons are matched by caption text, so renaming a caption disconnects its action.
        Select Case e.Button.Properties.Caption

            Case "Aceptar"

                Aceptar()

            Case "Salir"

                Cancelar()

        End Select

    End Sub

    Private Sub frmEstablecerPrecio_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

    Private Sub txtPrecio_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtPrecio.KeyUp

        ' Enter in the price box behaves like the Aceptar button.
        If e.KeyCode = Keys.Enter Then

            Aceptar()

        End If

    End Sub

End Class
