' Shows, adds and removes the barcodes of one product, chosen by IDProducto and the global
' vgIDEntidad. Both values are read each time the form queries or calls the database. Loading runs
' Inicializar, which formats the grid, fills it from VProductoCodigoBarra and sets the quantity to
' 1. Adding and deleting each build one SpProductoCodigoBarra call, marked by @Operacion INS or
' DEL, and read its first returned row. They show its Mensaje when Procesado is false; otherwise
' they reset the inputs, reload the grid and refocus the barcode box.
Imports DevExpress.XtraEditors

Public Class frmProductoCodigoBarra

    'CLASES
    Dim CSistema As New CSistema

    'PROPIEDADES
    Dim cbxProductoCodigoBarra As Object
    ''' <summary>
    ''' Left unset it stays 0, and that 0 goes into both the list query and the procedure calls.
    ''' </summary>
    Public Property IDProducto As Integer

    'FUNCIONES
    Sub Inicializar()

        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

        ListarProductoCodigoBarras()

        txtCantidad.EditValue = 1

    End Sub

    ''' <summary>
    ''' Runs after load and after every successful add or delete. Only the CodigoBarra and Cantidad
    ''' columns stay visible.
    ''' </summary>
    Sub ListarProductoCodigoBarras()

        'Listar Productos
        CSistema.SqlToDataGrid(dgv, "Select * From VProductoCodigoBarra Where IDEntidad=" & vgIDEntidad & " And IDProducto=" & IDProducto & " ", "", 30, True)

        CSistema.DataGridColumnasVisibles(dgv, {"CodigoBarra", "Cantidad"})
        CSistema.DataGridColumnasNumericas(dgv, {"Cantidad"}, False, 2)

        dgv.BestFitColumns()

    End Sub

    Sub AgregarProductoCodigoBarra()

        'Cargamos cabecera
        Dim SQL As String = "Exec SpProductoCodigoBarra"

        CSistema.ConcatenarParametro(SQL, "@IDEntidad", vgIDEntidad, False)
        CSistema.ConcatenarParametro(SQL, "@IDProducto", IDProducto, False)
        CSistema.ConcatenarParametro(SQL, "@CodigoBarra", txtCodigoBarra.EditValue, False)
        ' Quantity goes through FormatoNumeroBaseDatos before concatenation rather than being
        ' passed raw like the other values.
        CSistema.ConcatenarParametro(SQL, "@Cantidad", CSistema.FormatoNumeroBaseDatos(txtCantidad.EditValue, True, 3), False)
        CSistema.ConcatenarParametro(SQL, "@Operacion", "INS", False)

        Dim dt As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

        'Validaciones
        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        ' Only the first returned row is checked. A Nothing result or an empty table has already
        ' ended the method with no message.
        Dim oRow As DataRow = dt.Rows(0)

        'Devolvio mensaje?
        If oRow("Procesado") = False Then
            ' On rejection the typed barcode and quantity are kept, so the user can correct them.
            XtraMessageBox.Show(oRow("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Inicializamos los controles
        txtCodigoBarra.EditValue = ""
        ' Resets to the same default of 1 that Inicializar sets.
        txtCantidad.EditValue = 1

        ListarProductoCodigoBarras()

        txtCodigoBarra.Focus()

    End Sub

    Sub EliminarProductoCodigoBarra()

        ' Nothing happens without a selected row. The barcode to delete is read from the grid
        ' selection, not from the text box.
        If dgv.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        'Preguntamos
        If XtraMessageBox.Show("Desea eliminar el ProductoCodigoBarra?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Dim CodigoBarra As String = CSistema.DataGridGetCellValue(dgv, "CodigoBarra")


        'Cargamos cabecera
        Dim SQL As String = "Exec SpProductoCodigoBarra"

        CSistema.ConcatenarParametro(SQL, "@IDEntidad", vgIDEntidad, False)
        CSistema.ConcatenarParametro(SQL, "@IDProducto", IDProducto, False)
        CSistema.ConcatenarParametro(SQL, "@CodigoBarra", CodigoBarra, False)

        ' DEL sends no @Cantidad, unlike INS.
        CSistema.ConcatenarParametro(SQL, "@Operacion", "DEL", False)

        'La operacion de eliminar siempre trae un registro
        Dim dt As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

        'Validaciones
        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim oRow As DataRow = dt.Rows(0)

        'Devolvio mensaje?
        If oRow("Procesado") = False Then
            XtraMessageBox.Show(oRow("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Inicializamos los controles
        txtCodigoBarra.EditValue = Nothing
        txtCantidad.EditValue = 1

        ListarProductoCodigoBarras()

        txtCodigoBarra.Focus()

    End Sub

    'EVENTOS

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick
        ' Buttons are matched by caption text, so a renamed caption stops working. Captions other
        ' than Eliminar and Salir do nothing.
        Dim Tag As String = e.Button.Properties.Caption

        If Tag = "Eliminar" Then
            EliminarProductoCodigoBarra()
            Exit Sub
        End If

        If Tag = "Salir" Then
            Me.Close()
            Exit Sub
        End If

    End Sub

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click

        AgregarProductoCodigoBarra()

    End Sub

    Private Sub frmProductoCodigoBarra_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

    Private Sub txtCantidad_KeyUp(sender As Object, e As KeyEventArgs) Handles txtCantidad.KeyUp
        ' Pressing Enter in the quantity box adds the barcode, the same as clicking btnAgregar.
        If e.KeyCode = Keys.Enter Then
            AgregarProductoCodigoBarra()
        End If
    End Sub
End Class
