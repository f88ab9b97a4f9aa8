''' <summary>
''' Chooses the staff member who performs a product that requires one (ExigirPersonal). The caller
''' sets Producto (and optionally Cantidad and Precio) and reads Seleccionado, IDPersonal, Cantidad
''' and Precio.
''' </summary>
Public Class frmSeleccionarPersonal

    Dim CSistema As New CSistema

    Public Property Producto As DataRow
    Public Property Cantidad As Decimal
    Public Property Precio As Decimal
    Public Property IDPersonal As Integer
    Public Property Seleccionado As Boolean

    Sub Inicializar()

        ' Without a quantity or price from the caller, one unit at the product's price.
        If Cantidad = 0 Then
            Cantidad = 1
        End If

        If Precio = 0 Then
            ' Producto must therefore be set before the form loads. For example, Cantidad 0 and
            ' Precio 0 with a product Precio of 1500 start as 1 x 1500. A caller's price of 0
            ' always becomes the product's price.
            Precio = Producto("Precio")
        End If

        lblProducto.Text = Producto("Descripcion").ToString
        txtCantidad.Value = Cantidad
        txtPrecio.Value = Precio
        ' The price is shown but not edited here, so Seleccionar returns the caller's or the
        ' product's price unchanged.
        txtPrecio.Properties.ReadOnly = True

        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)
        ' Only staff with Estado=1 are listed, ordered by name; only Nombres is shown, and ID is
        ' read on selection.
        CSistema.dtToGrid(dgv, CSistema.ExecuteToDataTable("Select ID, Nombres From VPersonal Where IDEntidad=@IDEntidad And Estado=1 Order By 2", param))
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.TPV)
        CSistema.DataGridColumnasVisibles(dgv, {"Nombres"})

        ' Focus starts on the grid so that Enter or F8 picks the focused row at once.
        Me.ActiveControl = GridControl1

    End Sub

    Sub Seleccionar()

        ' Both checks leave the form open with Seleccionado unchanged.
        If dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un personal para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If txtCantidad.Value <= 0 Then
            MessageBox.Show("Ingrese una cantidad valida!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Values are copied back only after both checks pass, so a cancelled form returns only the
        ' defaults set in Inicializar.
        IDPersonal = CSistema.DataGridGetCellValue(dgv, "ID")
        Cantidad = txtCantidad.Value
        Precio = txtPrecio.Value
        Seleccionado = True

        Me.Close()

    End Sub

    Sub Cancelar()

        ' Cleared explicitly, so a form that was picked from earlier still reports a cancel.
        Seleccionado = False
        Me.Close()

    End Sub

    Private Sub frmSeleccionarPersonal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Seleccionar()
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Cancelar()
    End Sub

    Private Sub dgv_DoubleClick(sender As Object, e As EventArgs) Handles dgv.DoubleClick
        Seleccionar()
    End Sub

    Private Sub frmSeleccionarPersonal_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter, Keys.F8
                Seleccionar()
            Case Keys.Escape
                Cancelar()
        End Select
    End Sub

End Class
