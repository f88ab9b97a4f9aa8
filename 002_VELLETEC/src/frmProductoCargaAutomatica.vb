''' <summary>
''' Builds an in-memory list of products and quantities, then sends each one to the database.
''' Inicializar runs on load and creates the empty dtDetalle table from the product view's columns.
''' Agregar and Eliminar change its rows, and Listar redraws the grid from it after each change.
''' Guardar runs SpImportarCodigoBarra once per row with the global entity and deposit, and writes
''' the first returned Mensaje into that row's Estado column. The button panels dispatch on the
''' button caption text, so the captions must match the Case strings exactly.
''' </summary>
Public Class frmProductoCargaAutomatica

    'CLASE
    Dim CSistema As New CSistema

    'Propiedades
    Public Property dtDetalle As DataTable

    'Funciones

    Sub Inicializar()

        'Producto
        txtProducto.Inicializar()

        'Cantidad
        txtCantidad.EditValue = 0

        'Cargamos el detalle vacio
        Dim SQL As String = "Select Top(0) ID, 'Producto'=Descripcion, CodigoBarra, 'CostoUnitario'=0, 'Precio'=0, 'Cantidad'=0, 'Estado'='' From VProducto Where IDEntidad=" & vgIDEntidad
        ' Top(0) returns no rows, only the columns, so the table starts empty with the shape the
        ' grid and Guardar rely on.
        dtDetalle = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)
        ' Column types can only be changed while the table holds no data, which is why this
        ' follows the empty query; the literal 0 columns are made Decimal so they hold prices,
        ' costs and fractional quantities.
        dtDetalle.Columns("CostoUnitario").DataType = GetType(Decimal)
        dtDetalle.Columns("Precio").DataType = GetType(Decimal)
        dtDetalle.Columns("Cantidad").DataType = GetType(Decimal)
        Listar()

        'Formato
        CSistema.DataGridFormatoLista(dgv, True)

    End Sub

    Sub Agregar()

        'Buscamos si ya existe
        Dim ID As Integer = txtProducto.IDProducto
        ' A product may appear only once; on a duplicate ID the inputs are reset and nothing is
        ' added.
        For Each row As DataRow In dtDetalle.Rows
            If row("ID") = ID Then
                MessageBox.Show("El producto ya se encuentra en la lista!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtProducto.Nuevo()
                txtProducto.Focus()
                txtCantidad.EditValue = 0
                Exit Sub
            End If
        Next

        'Agregamos
        Dim NewRow As DataRow = dtDetalle.NewRow()

        NewRow("ID") = txtProducto.IDProducto
        NewRow("Producto") = txtProducto.Registro("Descripcion").ToString
        NewRow("CodigoBarra") = txtProducto.Registro("CodigoBarra").ToString
        ' Precio and UltimoCosto are read from the selected product's record through their text
        ' form; a blank or non-numeric value makes CDec throw here, before the row is added to the
        ' table.
        NewRow("Precio") = CDec(txtProducto.Registro("Precio").ToString)
        NewRow("CostoUnitario") = CDec(txtProducto.Registro("UltimoCosto").ToString)
        ' The quantity is stored as entered, including the 0 it is reset to after every add.
        NewRow("Cantidad") = txtCantidad.EditValue

        dtDetalle.Rows.Add(NewRow)

        Listar()

        'Nuevo Item
        txtProducto.Nuevo()
        txtProducto.Focus()
        txtCantidad.EditValue = 0

    End Sub

    Sub Eliminar()

        'Recuperamos la informacion del detalle seleccionado
        Dim ID As Integer = CInt(CSistema.DataGridGetCellValue(dgv, "ID"))

        ' Removes the first row whose ID matches the selected grid row. Every row here was added
        ' rather than loaded, so Delete takes it out of the collection being iterated, and the
        ' loop exits immediately afterwards.
        For Each row As DataRow In dtDetalle.Rows
            If row("ID") = ID Then
                row.Delete()
                Exit For
            End If
        Next

        Listar()

    End Sub

    Sub Listar()

        'Actualizamos el listado
        CSistema.dtToGrid(dgv, dtDetalle)

        'Formato
        CSistema.DataGridColumnasNumericas(dgv, {"Precio", "CostoUnitario", "Cantidad"}, False, 2)

        'Ocultamos las columnas
        CSistema.DataGridColumnasOculas(dgv, {"ID"})

        dgv.BestFitColumns()
    End Sub

    Sub Guardar()

        ' Each row is sent separately. A failure shows a message naming the product and moves on
        ' to the next row, and rows already executed are not undone.
        For Each oRow As DataRow In dtDetalle.Rows

            Try
                Dim SQL As String = "Exec SpImportarCodigoBarra"
                CSistema.ConcatenarParametro(SQL, "@IDEntidad", CStr(vgIDEntidad), False)
                CSistema.ConcatenarParametro(SQL, "@IDProducto", CStr(oRow("ID")), False)
                CSistema.ConcatenarParametro(SQL, "@IDDeposito", CStr(vgIDDeposito), False)
                CSistema.ConcatenarParametro(SQL, "@Cantidad", CSistema.FormatoNumeroBaseDatos(CStr(oRow("Cantidad")), True, 2), False)

                'Ejecutamos y obtenemos el resultado
                Dim dtResultado As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)
                ' A null or empty result leaves that row's Estado unchanged.
                If dtResultado Is Nothing Then
                    Exit Try
                End If
                If dtResultado.Rows.Count = 0 Then
                    Exit Try
                End If

                Dim oRowResultado As DataRow = dtResultado.Rows(0)

                oRow("Estado") = oRowResultado("Mensaje")

            Catch ex As Exception
                MessageBox.Show(oRow("Producto").ToString & ": " & ex.Message, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        Next


    End Sub

    'Eventos

    Private Sub frmProductoCargaAutomatica_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Inicializamos
        Inicializar()

    End Sub

    Private Sub WindowsUIButtonPanel2_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel2.ButtonClick
        Dim Tag As String = e.Button.Properties.Caption

        Select Case Tag
            Case "Eliminar Item"
                Eliminar()
            Case "Guardar"
                Guardar()
        End Select

    End Sub

    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick

        Dim Tag As String = e.Button.Properties.Caption

        Select Case Tag
            Case "Salir"
                Me.Close()
        End Select

    End Sub

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        Agregar()
    End Sub
End Class
