''' <summary>
''' Form that maintains the list of input items ("insumos") linked to one product, identified by
''' IDProducto, which must be set before the form loads. Loading fills the item picker with the
''' current entity's products flagged Insumo=1 and lists the existing links. Adding and deleting
''' both build an Exec SpProductoInsumo call with an operation code (INS or DEL) and read the first
''' returned row. When its Procesado is false, the row's Mensaje is shown; otherwise the inputs are
''' reset, the grid is reloaded and focus returns to the picker. Pressing Enter in the picker moves
''' to the quantity, and Enter in the quantity adds the item.
''' </summary>
Public Class frmProductoInsumo

    'CLASES
    Dim CSistema As New CSistema

    'PROPIEDADES
    Public Property IDProducto As Integer

    ''' <summary>
    ''' The grid is formatted before ListarInsumos fills it, and the picker is loaded independently
    ''' of the current product.
    ''' </summary>
    Sub Inicializar()

        'Funciones
        CSistema.SqlToComboBox(cbxInsumo, "Select ID, 'Descripcion'=ProductoReferencia, CodigoBarra, Referencia From VProducto Where IDEntidad=" & vgIDEntidad & " And Insumo=1", "")
        CSistema.DataGridFormat(dgv, VELLETEC.CSistema.NUMFormatoGrilla.ABM)

        'Listar
        ListarInsumos()

    End Sub

    Public Sub ListarInsumos()

        ' Filters by both the entity and IDProducto; every successful add or delete calls this
        ' again to show the new state.
        CSistema.SqlToDataGrid(dgv, "Select * From VProductoInsumo Where IDEntidad=" & vgIDEntidad & " And IDProducto=" & IDProducto & " ", "", 30, True)
        ' IDProductoInsumo is hidden rather than dropped, because EliminarInsumo reads it from the
        ' selected row.
        CSistema.DataGridColumnasOculas(dgv, {"IDEntidad", "IDProducto", "Producto", "IDProductoInsumo"})
        CSistema.DataGridColumnasNumericas(dgv, {"Costo", "Total"}, False, 2)
        ' Cantidad uses 3 decimals, the same precision AgregarInsumo uses when it sends the
        ' quantity.
        CSistema.DataGridColumnasNumericas(dgv, {"Cantidad"}, True, 3)
        dgv.BestFitColumns()

    End Sub

    Public Sub AgregarInsumo()

        'Si es letra, no continuar
        If IsNumeric(cbxInsumo.EditValue) = False Then
            ' Leaving here when the picker holds typed text that is not numeric keeps the Integer
            ' assignment below from receiving letters.
            Exit Sub
        End If

        'Variables
        Dim vIDProductoInsumo As Integer = cbxInsumo.EditValue
        Dim Sql As String

        'Insertar registro
        Sql = "Exec SpProductoInsumo"
        CSistema.ConcatenarParametro(Sql, "@IDEntidad", vgIDEntidad, False)
        CSistema.ConcatenarParametro(Sql, "@IDProducto", IDProducto, False)
        CSistema.ConcatenarParametro(Sql, "@IDProductoInsumo", vIDProductoInsumo, False)
        CSistema.ConcatenarParametro(Sql, "@Cantidad", CSistema.FormatoNumeroBaseDatos(txtCantidad.EditValue, True, 3), False)
        CSistema.ConcatenarParametro(Sql, "@Operacion", "INS", False)

        ' A Nothing table or a table with no rows ends the method and leaves the entered values in
        ' place.
        Dim dt As DataTable = CSistema.ExecuteToDataTable(Sql, "", 30, True, True, True)

        'Validar
        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim oRow As DataRow = dt.Rows(0)

        ' A false Procesado keeps the picker and quantity unchanged, so the user can correct them
        ' and retry.
        If oRow("Procesado") = False Then
            DevExpress.XtraEditors.XtraMessageBox.Show(oRow("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        Else
            ' Clearing the inputs and focusing the picker readies the Enter-key chain for the next
            ' entry.
            cbxInsumo.EditValue = Nothing
            txtCantidad.EditValue = 0
            ListarInsumos()
            cbxInsumo.Focus()
        End If

    End Sub

    Public Sub EliminarInsumo()

        'Si no hay ninguna fila seleccionada
        If dgv.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        If DevExpress.XtraEditors.XtraMessageBox.Show("Desea eliminar el insumo?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            Exit Sub
        End If

        'Variables
        Dim vIDProductoInsumo As Integer = CSistema.DataGridGetCellValue(dgv, "IDProductoInsumo")
        Dim Sql As String

        'Eliminar registro
        Sql = "Exec SpProductoInsumo"
        CSistema.ConcatenarParametro(Sql, "@IDEntidad", vgIDEntidad, False)
        CSistema.ConcatenarParametro(Sql, "@IDProducto", IDProducto, False)
        CSistema.ConcatenarParametro(Sql, "@IDProductoInsumo", vIDProductoInsumo, False)
        ' Deletion sends no @Cantidad; the procedure identifies the link by entity, product and
        ' item.
        CSistema.ConcatenarParametro(Sql, "@Operacion", "DEL", False)

        Dim dt As DataTable = CSistema.ExecuteToDataTable(Sql, "", 30, True, True, True)

        'Validar
        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim oRow As DataRow = dt.Rows(0)

        If oRow("Procesado") = False Then
            DevExpress.XtraEditors.XtraMessageBox.Show(oRow("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        Else
            ' The same reset as after an insert, so any half-typed entry is discarded after a
            ' successful delete.
            cbxInsumo.EditValue = Nothing
            txtCantidad.EditValue = 0
            ListarInsumos()
            cbxInsumo.Focus()
        End If

    End Sub

    Public Sub ActualizarInsumo()

    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        ' Branches on the button caption text, so renaming a caption changes which branch runs.
        Select Case e.Button.Properties.Caption

            'Editar
            Case "Editar"

            Case "Eliminar"

                EliminarInsumo()

                'Salir
            Case "Salir"
                Me.Close()

        End Select

    End Sub

    Private Sub btnAgregar_Click(sender As System.Object, e As System.EventArgs) Handles btnAgregar.Click

        AgregarInsumo()

    End Sub

    Private Sub frmProductoInsumo_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

    Private Sub cbxInsumo_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles cbxInsumo.KeyUp

        ' Enter in the picker moves to the quantity field.
        If e.KeyCode = Windows.Forms.Keys.Return Then
            txtCantidad.Focus()
        End If

    End Sub

    Private Sub txtCantidad_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtCantidad.KeyUp

        ' Enter in the quantity field adds the item without clicking btnAgregar.
        If e.KeyCode = Windows.Forms.Keys.Return Then
            AgregarInsumo()
        End If

    End Sub

End Class
