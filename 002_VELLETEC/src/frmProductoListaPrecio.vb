' Edits product sale prices per price list, wholesale price and quantity, and average cost in one
' grid, queuing each change in memory and sending it to the database only when Guardar is pressed.
' Cell edits arrive through dgv_CellValueChanged, which routes them to Editar, EditarMayorista or
' EditarCosto. Each of these keeps at most one pending row per key in dt, dtMayorista or dtCosto.
' Guardar then runs Procesar, ProcesarMayorista and ProcesarCosto in that order and calls
' Inicializar, which rebuilds the three tables empty and reloads the grid. The Editado flag and
' the three tables are the state these steps share, and Cancelar discards both.
Imports System.Windows.Forms
Imports DevExpress.XtraBars.Docking2010
Imports DevExpress.XtraEditors.ButtonPanel
Imports DevExpress.XtraEditors
Imports DevExpress.Utils

Public Class frmProductoListaPrecio
    'CLASES
    Dim CSistema As New CSistema

    'VARIABLES
    Dim vControles() As Control
    ''' <summary>
    ''' Set by any tracked cell edit and cleared after Procesar sends every row in dt or on Cancelar. Salir
    ''' asks for confirmation only while it is True.
    ''' </summary>
    Dim Editado As Boolean
    ''' <summary>
    ''' Cached bold font shared by every custom-drawn cell. FuenteNegrita creates and replaces it,
    ''' and FormClosed disposes it.
    ''' </summary>
    Dim vFuenteNegrita As Font

    'TABLAS
    Dim dt As DataTable
    ''' <summary>
    ''' Pending wholesale edits, one row per IDProducto, sent by ProcesarMayorista.
    ''' </summary>
    Dim dtMayorista As DataTable
    ''' <summary>
    ''' Pending cost edits, one row per product keyed by ID, sent by ProcesarCosto.
    ''' </summary>
    Dim dtCosto As DataTable

    'PROPIEDADES
    Public Property IDProducto As Integer = 0

    ''' <summary>
    ''' Runs on Load and again at the end of Guardar. Because CargarInformacion recreates all three
    ''' pending tables, calling it is what empties dtMayorista and dtCosto after a save. Editado is
    ''' reset last, after the grid has been reloaded.
    ''' </summary>
    Sub Inicializar()

        'Cargamos la informacion de todos los combos
        CargarInformacion()

        'Controles
        CSistema.InicializaControles(vControles)

        Me.WindowState = FormWindowState.Maximized

        EstablecerBotones(CSistema.NUMOperacionesABM.INS)

        'Foco
        dgv.Focus()

        'Formato
        CSistema.DataGridFormatoLista(dgv, True)

        'Font
        dgv.Appearance.Row.Font = New Font(dgv.Appearance.Row.Font.Name, 12, FontStyle.Regular)
        dgv.RowHeight = 40

        'Filtro
        dgv.OptionsFind.AllowFindPanel = True

        'Bandera
        Editado = False

    End Sub

    Sub CargarInformacion()

        'Inicializamos tabla
        ReDim vControles(-1)

        ' Top(0) returns no rows but the view's full column set, so dt starts empty with the
        ' schema Editar fills. Copy gives the form a separate table of its own.
        dt = CSistema.ExecuteToDataTable("Select Top(0) * from VProductoListaPrecio Where IDEntidad=" & vgIDEntidad & " ", "", 30, True, True, True).Copy

        ' Only the four wholesale columns are needed; rows are later looked up by IDProducto.
        dtMayorista = CSistema.ExecuteToDataTable("Select Top(0) IDProducto, Precio, PrecioMayorista, CantidadMayorista from VProductoListaPrecio Where IDEntidad=" & vgIDEntidad & " ", "", 30, True, True, True).Copy

        ' Cost edits use the product view's ID and CostoPromedio columns.
        dtCosto = CSistema.ExecuteToDataTable("Select Top(0) ID, CostoPromedio from VProducto Where IDEntidad=" & vgIDEntidad & " ", "", 30, True, True, True).Copy

        'Seleccionamos registro
        If IDProducto > 0 Then
            ' When the form is opened for one product, the find filter is set to that product's
            ' description so the grid narrows to it. InicializarControles clears this filter text
            ' again.
            dgv.ApplyFindFilter(CSistema.ExecuteScalar("Select Descripcion From VProducto Where IDEntidad=" & vgIDEntidad & " And ID=" & IDProducto, "", 10, True, True))
        End If

        Listar()

    End Sub

    ''' <summary>
    ''' Rebuilds the grid from SpViewProductoListaPrecio, whose price columns are keyed by list ID.
    ''' Each such column is then captioned with the list description. Editar depends on that caption
    ''' to find the list again.
    ''' </summary>
    Sub Listar()

        'Variables
        Dim Where As String = ""
        Dim SQL As String = "Exec SpViewProductoListaPrecio @IDEntidad=" & vgIDEntidad & " "

        'Limpiamos las columnas existentes
        dgv.Columns.Clear()

        'Listamos
        CSistema.SqlToDataGrid(dgv, SQL, "", 30, True)

        ' IDProducto stays in the data so the edit handlers can read it with GetRowCellValue, but
        ' it is not shown.
        dgv.Columns("IDProducto").Visible = False
        dgv.Columns("Producto").Width = 150

        'Renombramos las cabeceras de columna del grid
        Dim dtListadoPrecio As DataTable = CSistema.ExecuteToDataTable("Select * From VListaPrecio Where IDEntidad=" & vgIDEntidad & " ", "", 30, True, True, True)
        For Each oRow As DataRow In dtListadoPrecio.Rows

            dgv.Columns(oRow("ID").ToString).Caption = oRow("Descripcion")
            dgv.Columns(oRow("ID").ToString).DisplayFormat.FormatType = FormatType.Numeric

            ' A currency flag of 0 shows whole amounts (N0); any other value shows two decimals
            ' (N2).
            If vgLicenciaMonedaSistema = 0 Then
                dgv.Columns(oRow("ID").ToString).DisplayFormat.FormatString = "N0"
            Else
                dgv.Columns(oRow("ID").ToString).DisplayFormat.FormatString = "N2"
            End If

        Next

        'Alineamos a la derecha todas las columnas
        If vgLicenciaMonedaSistema = 0 Then
            ' The Boolean argument follows the same currency flag as the price columns, while
            ' Margen below always passes True.
            CSistema.DataGridColumnasNumericas(dgv, {"Precio May.", "Cant. May.", "Costo", "Utilidad"}, False, 2)
        Else
            CSistema.DataGridColumnasNumericas(dgv, {"Precio May.", "Cant. May.", "Costo", "Utilidad"}, True, 2)
        End If

        CSistema.DataGridColumnasNumericas(dgv, {"Margen"}, True, 2)

        'Hacemos que se acomode el grid
        dgv.BestFitColumns()

    End Sub

    Sub InicializarControles()

        'Inicializamos los controles
        CSistema.InicializaControles(vControles)

        'Texto
        dgv.FindFilterText = ""

        'Listamos
        Listar()

        'Foco
        dgv.Focus()

    End Sub

    ''' <summary>
    ''' Queues one pending row per product and price-list pair in dt, then recomputes Utilidad and
    ''' Margen in the grid. A second edit of the same pair updates the queued row instead of adding
    ''' another.
    ''' </summary>
    Sub Editar(ByVal row As Integer, ByVal column As String)

        Dim IDListaPrecio As Integer = 0

        'Este if sirve para que no se carguen duplicados en la tabla que va al servidor
        If dt.Select(" IDProducto=" & dgv.GetRowCellValue(row, "IDProducto") & " And ListaPrecio= '" & Replace(column, "'", "''") & "'").Count = 0 Then

            ' The list ID is found by matching column against ListaPrecio.Descripcion, so column
            ' must be the caption Listar set. Apostrophes are doubled for the SQL literal.
            Dim newRow As DataRow = dt.NewRow()

            'Tomamos el ID de la lista del diccionario grabado en la base de datos
            IDListaPrecio = CSistema.ExecuteScalar("Select ID from ListaPrecio where IDEntidad=" & vgIDEntidad & " And Descripcion = '" & Replace(column, "'", "''") & "'", "", 10, True, True)

            newRow("IDProducto") = dgv.GetRowCellValue(row, "IDProducto")
            newRow("Referencia") = dgv.GetRowCellValue(row, "Referencia")
            newRow("CodigoBarra") = dgv.GetRowCellValue(row, "CodigoBarra")
            newRow("IDListaPrecio") = IDListaPrecio
            newRow("ListaPrecio") = column.ToString

            ' The price is read from the grid column whose field name is the list ID. A blank or
            ' non-numeric cell leaves Precio null, and Procesar later sends that as 0.
            If IsNumeric(dgv.GetRowCellValue(row, IDListaPrecio)) = True Then
                newRow("Precio") = dgv.GetRowCellValue(row, IDListaPrecio)
            End If

            If IsNumeric(dgv.GetRowCellValue(row, "Costo")) = True Then
                newRow("Costo") = dgv.GetRowCellValue(row, "Costo")
            End If

            dt.Rows.Add(newRow)

        Else

            'Del registro actual, obtenemos solo el row actual a matchear
            Dim rowActual As DataRow = dt.Select(" IDProducto=" & dgv.GetRowCellValue(row, "IDProducto") & " And ListaPrecio= '" & Replace(column, "'", "''") & "'")(0)

            ' In this branch the ID comes from the queued row, so no second database lookup is
            ' made. Precio is overwritten even when the cell is blank.
            IDListaPrecio = rowActual("IDListaPrecio")

            'Actualizamos el registro con los campos que estamos editando
            rowActual("Precio") = dgv.GetRowCellValue(row, IDListaPrecio)

            If IsNumeric(dgv.GetRowCellValue(row, "Costo")) = True Then
                rowActual("Costo") = dgv.GetRowCellValue(row, "Costo")
            End If

        End If

        '***Para calcular la utilidad***
        Dim preVenta As Decimal

        ' Utilidad and Margen are recomputed for the focused row, not the row argument. The sale
        ' price is taken from data column 6 by position. Any exception, for example a null Costo
        ' that cannot convert to Decimal, is swallowed and leaves both cells unchanged.
        Try

            'Obtenemos los dos parametros que vamos a calcular y los guardamos en variables
            preVenta = dgv.GetDataRow(dgv.FocusedRowHandle)(6) ' El (6) es el numero de columna!!! OJO si cambian la posicion hay que cambiarlo
            Dim costo As Decimal = dgv.GetDataRow(dgv.FocusedRowHandle)("Costo")

            'Calculamos la utilidad
            Dim utilidad As Decimal = preVenta - costo
            Dim margen As Decimal

            ' Example: sale 150 and cost 100 give Utilidad 50 and Margen ((150-100)/100)*100 = 50.
            ' A cost of 0 or less sets Margen to 100 instead of dividing.
            If costo > 0 Then
                margen = ((preVenta - costo) / costo) * 100
            Else
                margen = 100
            End If

            'Guardamos los calculos
            dgv.GetDataRow(dgv.FocusedRowHandle)("Utilidad") = utilidad
            dgv.GetDataRow(dgv.FocusedRowHandle)("Margen") = margen

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Keeps one pending row per product. The first edit also copies the GENERAL column as Precio.
    ''' Later edits overwrite only PrecioMayorista and CantidadMayorista, without the numeric check.
    ''' </summary>
    Sub EditarMayorista(ByVal row As Integer, ByVal column As String)

        If dtMayorista.Select(" IDProducto=" & dgv.GetRowCellValue(row, "IDProducto")).Count = 0 Then

            Dim newRow As DataRow = dtMayorista.NewRow()

            newRow("IDProducto") = dgv.GetRowCellValue(row, "IDProducto")

            If IsNumeric(dgv.GetRowCellValue(row, "GENERAL")) = True Then
                newRow("Precio") = dgv.GetRowCellValue(row, "GENERAL")
            End If

            If IsNumeric(dgv.GetRowCellValue(row, "Precio May.")) = True Then
                newRow("PrecioMayorista") = dgv.GetRowCellValue(row, "Precio May.")
            End If

            If IsNumeric(dgv.GetRowCellValue(row, "Cant. May.")) = True Then
                newRow("CantidadMayorista") = dgv.GetRowCellValue(row, "Cant. May.")
            End If

            dtMayorista.Rows.Add(newRow)

        Else

            'Del registro actual, obtenemos solo el row actual a matchear
            Dim rowActual As DataRow = dtMayorista.Select(" IDProducto=" & dgv.GetRowCellValue(row, "IDProducto"))(0)

            'Actualizamos el registro con los campos que estamos editando
            rowActual("PrecioMayorista") = dgv.GetRowCellValue(row, "Precio May.")
            rowActual("CantidadMayorista") = dgv.GetRowCellValue(row, "Cant. May.")

        End If

    End Sub

    ''' <summary>
    ''' Uses the same one-row-per-product pattern as EditarMayorista, keyed by ID, for the Costo
    ''' column.
    ''' </summary>
    Sub EditarCosto(ByVal row As Integer, ByVal column As String)

        'Para costos
        If dtCosto.Select(" ID=" & dgv.GetRowCellValue(row, "IDProducto")).Count = 0 Then

            Dim newRow As DataRow = dtCosto.NewRow()

            newRow("ID") = dgv.GetRowCellValue(row, "IDProducto")

            If IsNumeric(dgv.GetRowCellValue(row, "Costo")) = True Then
                newRow("CostoPromedio") = dgv.GetRowCellValue(row, "Costo")
            End If

            dtCosto.Rows.Add(newRow)

        Else

            'Del registro actual, obtenemos solo el row actual a matchear
            Dim rowActual As DataRow = dtCosto.Select(" ID=" & dgv.GetRowCellValue(row, "IDProducto"))(0)

            'Actualizamos el registro con los campos que estamos editando
            rowActual("CostoPromedio") = dgv.GetRowCellValue(row, "Costo")

        End If

    End Sub

    ''' <summary>
    ''' Sends every queued list-price row to SpProductoListaPrecio with the session user, branch,
    ''' deposit and terminal. The first failure shows the procedure's message and returns at once,
    ''' so later rows are not sent. In that case dt, Editado and the buttons are left as they were.
    ''' </summary>
    Sub Procesar(ByVal Operacion As CSistema.NUMOperacionesABM)

        For i = 0 To dt.Rows.Count - 1
            Dim IDPrecio As Integer = CSistema.FormatoNumeroBaseDatos(dt.Rows(i)("IDProducto"), False, 2)

            'Inicializamos los parametros
            Dim CParametros(-1) As System.Data.SqlClient.SqlParameter

            'Agregamos los parametros
            CSistema.SetSQLParameter(CParametros, "@IDProducto", CSistema.FormatoNumeroBaseDatos(dt.Rows(i)("IDProducto"), False, 2), ParameterDirection.Input, 0, SqlDbType.VarChar)
            CSistema.SetSQLParameter(CParametros, "@IDListaPrecio", dt.Rows(i)("IDListaPrecio"), ParameterDirection.Input)

            ' A null Precio turns into an empty string here and is sent as 0.
            If dt.Rows(i)("Precio").ToString = "" Then
                CSistema.SetSQLParameter(CParametros, "@Precio", 0, ParameterDirection.Input, 0, SqlDbType.VarChar)
            Else
                CSistema.SetSQLParameter(CParametros, "@Precio", CSistema.FormatoNumeroBaseDatos(dt.Rows(i)("Precio"), False, 2), ParameterDirection.Input, 0, SqlDbType.VarChar)
            End If

            CSistema.SetSQLParameter(CParametros, "@IDUsuario", vgIDUsuario, ParameterDirection.Input, 0, SqlDbType.VarChar)
            CSistema.SetSQLParameter(CParametros, "@IDSucursal", vgIDSucursal, ParameterDirection.Input, 0, SqlDbType.VarChar)
            CSistema.SetSQLParameter(CParametros, "@IDDeposito", vgIDDeposito, ParameterDirection.Input, 0, SqlDbType.VarChar)
            CSistema.SetSQLParameter(CParametros, "@IDTerminal", vgIDTerminal, ParameterDirection.Input, 0, SqlDbType.VarChar)

            ' Editar never fills PrecioMayorista, so for the rows it queues this test fails and
            ' the wholesale parameters are left out. Wholesale values travel through
            ' ProcesarMayorista instead.
            If IsNumeric(dt.Rows(i)("PrecioMayorista")) = True Then
                CSistema.SetSQLParameter(CParametros, "@PrecioMayorista", CSistema.FormatoNumeroBaseDatos((dt.Rows(i)("PrecioMayorista")), False, 2), ParameterDirection.Input, 0, SqlDbType.VarChar)
                CSistema.SetSQLParameter(CParametros, "@CantidadMayorista", CSistema.FormatoNumeroBaseDatos((dt.Rows(i)("CantidadMayorista")), False, 2), ParameterDirection.Input, 0, SqlDbType.VarChar)
            End If

            'Enviamos el parametro de salida
            CSistema.SetSQLParameter(CParametros, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
            ' @Mensaje (200 characters) and @Procesado are outputs. The Mensaje variable passed
            ' below is what is shown when the call returns False.
            CSistema.SetSQLParameter(CParametros, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

            'Procesamos
            Dim Mensaje As String = ""
            If CSistema.ExecuteStoreProcedure(CParametros, "SpProductoListaPrecio", False, False, Mensaje, "", False, "") = False Then
                MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

        Next

        Editado = False

        ' Emptying dt stops the saved rows from being sent again on the next Guardar. The reload
        ' then shows the stored prices.
        dt.Clear()
        Listar()
        EstablecerBotones(CSistema.NUMOperacionesABM.UPD)

    End Sub

    ''' <summary>
    ''' One procedure call per pending product. A failed call shows its message (ExecuteToDataTable
    ''' shows its own error) and the loop goes on, and dtMayorista is emptied only by the Inicializar that follows in Guardar.
    ''' </summary>
    Sub ProcesarMayorista()

        For Each oRow As DataRow In dtMayorista.Rows

            Dim IDProducto As Integer = oRow("IDProducto")

            'SQL
            Dim SQL As String = "Exec SpProductoPrecioMayorista"

            ' The parameters are concatenated into the SQL text. The result is read as a table
            ' whose first row carries Procesado and Mensaje.
            CSistema.ConcatenarParametro(SQL, "@IDEntidad", vgIDEntidad, False)
            CSistema.ConcatenarParametro(SQL, "@IDProducto", IDProducto, False)
            CSistema.ConcatenarParametro(SQL, "@PrecioUnitario", CSistema.FormatoNumeroBaseDatos(oRow("PrecioMayorista"), False, 2), False)
            CSistema.ConcatenarParametro(SQL, "@Cantidad", CSistema.FormatoNumeroBaseDatos(oRow("CantidadMayorista"), False, 2), False)

            'Ejecutar sp
            Dim dtTemp As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

            'Si la tabla es nulo, entonces error
            If dtTemp Is Nothing Then
                GoTo siguiente
            End If

            ' An empty result counts as a failure for this product only, and the loop continues
            ' with the next one.
            If dtTemp.Rows.Count = 0 Then
                MessageBox.Show("No se pudo guardar el precio mayorista del producto " & IDProducto, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                GoTo siguiente
            End If

            Dim Row As DataRow = dtTemp.Rows(0)

            If Row("Procesado") = False Then
                MessageBox.Show(Row("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                GoTo siguiente
            End If

' This is the label at the end of the loop body; every GoTo lands here to move on to the next
' pending row.
siguiente:

        Next

    End Sub

    ''' <summary>
    ''' Sends each pending cost to SpProductoCosto the same way ProcesarMayorista sends wholesale
    ''' prices: one call per product, a warning per failed product and no early exit. dtCosto is
    ''' emptied only when Guardar then calls Inicializar.
    ''' </summary>
    Sub ProcesarCosto()

        For Each oRow As DataRow In dtCosto.Rows

            Dim IDProducto As Integer = oRow("ID")

            'SQL
            Dim SQL As String = "Exec SpProductoCosto"

            CSistema.ConcatenarParametro(SQL, "@IDEntidad", vgIDEntidad, False)
            CSistema.ConcatenarParametro(SQL, "@IDProducto", IDProducto, False)
            CSistema.ConcatenarParametro(SQL, "@Costo", CSistema.FormatoNumeroBaseDatos(oRow("CostoPromedio"), False, 2), False)

            'Ejecutar sp
            Dim dtTemp As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

            'Si la tabla es nulo, entonces error
            If dtTemp Is Nothing Then
                GoTo siguiente
            End If

            If dtTemp.Rows.Count = 0 Then
                MessageBox.Show("No se pudo guardar el costo del producto " & IDProducto, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                GoTo siguiente
            End If

            Dim Row As DataRow = dtTemp.Rows(0)

            If Row("Procesado") = False Then
                MessageBox.Show(Row("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                GoTo siguiente
            End If

siguiente:

        Next

    End Sub

    ''' <summary>
    ''' Opens the special-price form for the product on the focused grid row.
    ''' </summary>
    Sub PrecioEspecial()

        Dim frm As New frmProductoPrecioEspecial
        frm.IDProducto = dgv.GetFocusedDataRow()("IDProducto")

        FGMostrarFormulario(Me, frm, "Precios Especiales", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

    End Sub

    ''' <summary>
    ''' Hands button enabling for the given operation to CSistema, together with the empty control
    ''' list.
    ''' </summary>
    Sub EstablecerBotones(ByVal Operacion As CSistema.NUMOperacionesABM)

        'Botones
        CSistema.ControlBotonesABM(Operacion, btnBotones, vControles)

    End Sub

    ''' <summary>
    ''' Escape closes directly, without the unsaved-changes question that Salir asks.
    ''' </summary>
    Private Sub frmProductoListaPrecio_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        Select Case e.KeyCode
            Case Keys.Enter
                CSistema.SelectNextControl(Me, e.KeyCode)
            Case Keys.Escape

                Close()

        End Select

    End Sub

    ''' <summary>
    ''' Buttons are dispatched by caption text, so a renamed caption no longer reaches its action.
    ''' </summary>
    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        Select Case e.Button.Properties.Caption

            Case "Nuevo"

                'Abrimos los formularios
                Dim frm As New frmListPrecio
                ' Listar afterwards rebuilds the columns, so a list created in that form appears
                ' as a new column.
                FGMostrarFormulario(Me, frm, "Listas de Precios", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

                'Refrescamos
                Listar()

            Case "Prec. Espe."

                PrecioEspecial()

            Case "Guardar"

                ' Commits the cell still being edited before saving. A numeric field name marks a
                ' price-list column. Because Editar updates an already queued pair instead of
                ' adding one, repeating it here adds no duplicate.
                If IsNumeric(dgv.FocusedRowHandle) = True And dgv.FocusedColumn.ToString <> "" Then
                    Editado = True
                    dgv.CloseEditor()
                    If IsNumeric(dgv.FocusedColumn.FieldName) = True Then
                        Editar(dgv.FocusedRowHandle, dgv.FocusedColumn.ToString)
                    End If
                End If

                ' The three senders run in a fixed order and each reads only its own table.
                ' Inicializar then recreates all the tables and reloads the grid, even if Procesar
                ' stopped on an error.
                Procesar(CSistema.NUMOperacionesABM.UPD)

                ProcesarMayorista()

                ProcesarCosto()

                Inicializar()

            Case "Cancelar"

                '¿Desea eliminar este comprobante?
                If MessageBox.Show("Se perderan todos los cambios. Desea continuar?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.No Then
                    Exit Sub
                End If

                ' The pending tables are emptied here, so queued rows are discarded.
                dt.Clear()
                dtMayorista.Clear()
                dtCosto.Clear()
                Editado = False
                ' Buttons are reset before InicializarControles clears the find text and lists the
                ' grid again.
                EstablecerBotones(CSistema.NUMOperacionesABM.DEL)

                'Inicializamos los controles
                InicializarControles()

                Listar()

            Case "Salir"

                ' Confirmation is asked only while there are unsaved edits.
                If Editado = True Then
                    '¿Desea eliminar este comprobante?
                    If MessageBox.Show("Si no guarda los cambios antes de salir, se perderan los cambios. Desea continuar?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = System.Windows.Forms.DialogResult.No Then
                        Exit Sub
                    End If
                End If

                Close()

        End Select

    End Sub

    Private Sub frmProductoListaPrecio_Load(sender As Object, e As EventArgs) Handles Me.Load

        Inicializar()

    End Sub

    ''' <summary>
    ''' Releases the cached bold font when the form closes.
    ''' </summary>
    Private Sub frmProductoListaPrecio_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        If vFuenteNegrita IsNot Nothing Then
            vFuenteNegrita.Dispose()
            vFuenteNegrita = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Returns the shared bold font and creates a new one only when the base font's name, size or
    ''' unit differs from the cached one, so repeated cell drawing does not allocate a Font per
    ''' cell. The previous font is disposed on replacement, so a returned font must not be kept
    ''' beyond the current draw.
    ''' </summary>
    Private Function FuenteNegrita(ByVal Base As Font) As Font

        If vFuenteNegrita Is Nothing OrElse vFuenteNegrita.Name <> Base.Name OrElse vFuenteNegrita.Size <> Base.Size OrElse vFuenteNegrita.Unit <> Base.Unit Then
            If vFuenteNegrita IsNot Nothing Then vFuenteNegrita.Dispose()
            vFuenteNegrita = New Font(Base, FontStyle.Bold)
        End If

        Return vFuenteNegrita

    End Function

    Private Sub txtBusqueda_KeyUp(sender As Object, e As KeyEventArgs)

        ' Pressing Enter relists the grid.
        If e.KeyCode = Keys.Enter Then

            'Listar
            Listar()

        End If

    End Sub

    ''' <summary>
    ''' The three checks are independent. A column at visible position 5 or later goes to Editar,
    ''' and a wholesale or Costo column also goes to its own handler, so one edit can queue rows in
    ''' more than one table. Every handler reads the focused row and column rather than e.
    ''' </summary>
    Private Sub dgv_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgv.CellValueChanged

        'Para precios Especiales
        If e.Column.VisibleIndex >= 5 Then

            'Marcamos el formulario como editado
            Editado = True

            Editar(dgv.FocusedRowHandle, dgv.FocusedColumn.ToString)

        End If

        'Para precio mayorista
        If e.Column.Name = "Precio May." Or e.Column.Name = "Cant. May." Then

            'Marcamos el formulario como editado
            Editado = True

            EditarMayorista(dgv.FocusedRowHandle, dgv.FocusedColumn.ToString)

        End If

        'Para costo
        If e.Column.Name = "Costo" Then

            'Marcamos el formulario como editado
            Editado = True

            EditarCosto(dgv.FocusedRowHandle, dgv.FocusedColumn.ToString)

        End If

    End Sub

    ''' <summary>
    ''' Runs on focus, click and any change of focused row or column, and switches grid editing on
    ''' or off for the current column.
    ''' </summary>
    Private Sub dgv_Click(sender As Object, e As EventArgs) Handles dgv.GotFocus, dgv.FocusedColumnChanged, dgv.FocusedRowChanged, dgv.Click

        If dgv.FocusedColumn Is Nothing Then
            Exit Sub
        End If

        'Si hace click sobre las primeras columnas, salimos 
        'porque esas columnas no se editan
        If dgv.FocusedColumn.AbsoluteIndex < 4 Then

            ' The first four columns by absolute index are read-only; the hidden IDProducto column
            ' still counts toward these four.
            dgv.OptionsBehavior.Editable = False

            Exit Sub

        End If

        'Si hace click sobre la columna Margen o utilidad, salimos
        If dgv.FocusedColumn.Name = "Margen" Or dgv.FocusedColumn.Name = "Utilidad" Then

            dgv.OptionsBehavior.Editable = False

            Exit Sub

        End If

        ' Every other column becomes editable, and SelectAll selects the grid rows.
        dgv.OptionsBehavior.Editable = True

        dgv.SelectAll()

    End Sub

    ''' <summary>
    ''' Columns with numeric names, the price lists, are drawn bold and blue. The named columns
    ''' below then get their own colours, and Costo, Margen and Utilidad are also drawn bold.
    ''' </summary>
    Private Sub dgv_CustomDrawCell(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles dgv.CustomDrawCell

        If IsNumeric(e.Column.Name) = True Then
            e.Appearance.Font = FuenteNegrita(e.Appearance.Font)
            e.Appearance.ForeColor = Color.Blue
        End If

        Select Case e.Column.Name

            Case "Precio May.", "Cant. May."
                e.Appearance.ForeColor = Color.DarkGreen

            Case "Costo"
                e.Appearance.ForeColor = Color.OrangeRed
                e.Appearance.Font = FuenteNegrita(e.Appearance.Font)

            Case "Margen"
                e.Appearance.ForeColor = Color.DarkMagenta
                e.Appearance.Font = FuenteNegrita(e.Appearance.Font)

            Case "Utilidad"
                e.Appearance.ForeColor = Color.Chocolate
                e.Appearance.Font = FuenteNegrita(e.Appearance.Font)

        End Select

    End Sub
End Class
