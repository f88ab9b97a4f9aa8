''' <summary>
''' Lets the user set a wholesale price and quantity for one product and compares that price against
''' the product's list price. Loading the form runs Inicializar. It reads the stored row for the
''' current entity and product, puts the list price into PrecioUnitario and fills the two boxes only
''' when the row is active. Editing the price box reruns CalcularDecuento, which shows the discount
''' in a label. Guardar sends the values to a stored procedure. On success it copies them into
''' PrecioMayorista and Cantidad, sets Procesado and closes. Eliminar deletes the stored row and
''' also sets Procesado.
''' </summary>
Public Class frmProductoMayorista

    'CLASES
    Dim CSistema As New CSistema

    Property IDProducto As Integer
    ''' <summary>
    ''' Holds the list price, not the wholesale one, and every discount calculation divides by it.
    ''' </summary>
    Property PrecioUnitario As Decimal
    Property Cantidad As Integer
    Property PrecioMayorista As Decimal
    ''' <summary>
    ''' Set true after a successful save or delete and false by Cancelar. Closing through Salir
    ''' leaves it unchanged.
    ''' </summary>
    Property Procesado As Boolean

    'FUNCIONES
    Sub Inicializar()

        ' Runs first with the list price the caller set, and again once PrecioLista is loaded below.
        Call CalcularDecuento()

        Dim SQL As String = "Select * From VProductoPrecioMayorista Where IDEntidad=" & vgIDEntidad & " And IDProducto=" & IDProducto

        Dim dt As DataTable
        dt = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

        If dt Is Nothing Then
            Exit Sub
        End If

        ' With no stored row, the boxes keep their current values and PrecioUnitario stays as the
        ' caller set it.
        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim oRow As DataRow
        oRow = dt.Rows(0)

        PrecioUnitario = oRow("PrecioLista")

        ' An inactive row still supplies the list price but leaves both boxes as they were.
        If oRow("Activado") = True Then
            CSistema.CargarRowEnControl(oRow, "Cantidad", txtCantidad, False)
            CSistema.CargarRowEnControl(oRow, "PrecioUnitario", txtPrecioUnitario, False)
        End If

        Call CalcularDecuento()

    End Sub

    Sub Guardar()

        'VALIDAR
        If PrecioUnitario = 0 Then
            Exit Sub
        End If

        ' For example, a list price of 200 and an entered price of 90 give (1 - 0.45) * 100 =
        ' 55.0, which triggers the confirmation below.
        Dim Decuento As Decimal = System.Math.Round((1 - (txtPrecioUnitario.EditValue / PrecioUnitario)) * 100, 1)

        'VALIDAR
        If txtPrecioUnitario.EditValue = 0 Then
            Exit Sub
        End If

        If Decuento > 50 Then
            If MessageBox.Show("El descuento seleccionado es considerable. Esta seguro/a que el importe es correcto?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        Dim SQL As String
        SQL = "Exec SpProductoPrecioMayorista"

        'Campos
        CSistema.ConcatenarParametro(SQL, "@IDProducto", IDProducto, False)
        CSistema.ConcatenarParametro(SQL, "@PrecioUnitario", CSistema.ObtenerValorControl(txtPrecioUnitario, True), False)
        CSistema.ConcatenarParametro(SQL, "@Cantidad", CSistema.ObtenerValorControl(txtCantidad, True), False)
        ' The list price goes along with the entered values and is formatted to two decimals.
        CSistema.ConcatenarParametro(SQL, "@PrecioLista", CSistema.FormatoNumeroBaseDatos(PrecioUnitario, False, 2), False)

        Dim dt As DataTable
        dt = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

        'Verificamos
        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim oRow As DataRow = dt.Rows(0)

        ' On a rejection, the procedure's Mensaje is shown and the form stays open for correction.
        If oRow("Procesado") = False Then
            MessageBox.Show(oRow("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Else
            PrecioMayorista = CSistema.ObtenerValorControl(txtPrecioUnitario, True)
            Cantidad = CSistema.ObtenerValorControl(txtCantidad, True)
            Procesado = True
        End If

        Call Me.Close()

    End Sub

    Sub Cancelar()

        Procesado = False
        Call Me.Close()

    End Sub

    Sub CalcularDecuento()

        Dim txt As String = ""
        Dim Precio As Decimal = 0
        Dim Procentaje As Decimal = 0

        ' The label doubles as the validation message area, and the calculation is skipped until
        ' the price is below the list price.
        If txtPrecioUnitario.EditValue >= Me.PrecioUnitario Then
            lblCostoInsumo.Text = "El precio mayorista no puede ser Mayor o Igual al precio de lista!"
            Exit Sub
        End If

        ' A quantity of 1 or less is rejected.
        If txtCantidad.EditValue <= 1 Then
            lblCostoInsumo.Text = "La cantidad debe ser mayor a 1!"
            Exit Sub
        End If

        'Calculamos
        Precio = Me.PrecioUnitario - txtPrecioUnitario.EditValue
        Procentaje = System.Math.Round((1 - (txtPrecioUnitario.EditValue / PrecioUnitario)) * 100, 1)

        txt = "Precio Lista: " & CSistema.FormatoMoneda(Me.PrecioUnitario, False) & " - Desc. Unit: " & CSistema.FormatoMoneda(Precio, False) & " - " & Procentaje & "%"
        lblCostoInsumo.Text = txt

    End Sub

    Sub Eliminar()

        If MessageBox.Show("Desea eliminar la configuracion?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Dim SQL As String
        SQL = "Delete From ProductoPrecioMayorista Where IDEntidad=" & vgIDEntidad & " And IDProducto=" & IDProducto

        Dim RegistrosAfectados As Integer
        RegistrosAfectados = CSistema.ExecuteNonQuery(SQL, "", 10, True)

        ' When no row was deleted, nothing is shown and the form stays open.
        If RegistrosAfectados = 0 Then
            Exit Sub
        End If

        MessageBox.Show("Configuracion eliminada con exito!", "Eliminar", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Procesado = True
        Call Me.Close()

    End Sub

    'EVENTOS
    Private Sub frmProductoMayorista_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Call Inicializar()

    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        ' Dispatch matches the caption text, so renaming a button's caption stops its action.
        Select Case e.Button.Properties.Caption

            Case "Guardar"
                Call Guardar()

            Case "Eliminar"
                Call Eliminar()

            Case "Salir"
                Me.Close()

        End Select

    End Sub

    ''' <summary>
    ''' Only price edits refresh the label; a change of quantity alone does not.
    ''' </summary>
    Private Sub txtPrecioUnitario_EditValueChanged(sender As Object, e As EventArgs) Handles txtPrecioUnitario.EditValueChanged

        Call CalcularDecuento()

    End Sub

End Class
