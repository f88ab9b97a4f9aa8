' Lets the user search products in a grid and pick one, handing the choice back to the caller
' through IDProducto, Producto and Procesado. The caller sets the public properties before showing
' the form. Load runs Inicializar, which shows or hides buttons and restores the saved sort.
' Busqueda then fills the grid from SpProductoListar in one of four modes, chosen by the deposit,
' credit-note and service properties. Accept, Enter or double-click lead to Seleccionar, while the
' edit, delete, stock and price-list actions open other forms and then re-run Inicializar and
' Busqueda to refresh the grid.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views
Imports DevExpress.Utils
Public Class frmProductoSeleccionar

    'CLASES
    Dim CSistema As New CSistema
    Dim CArchivoInicio As New CArchivoInicio

    'PROPIEDADES
    Public Property IDProducto As Integer
    Public Property IDListaPrecio As Integer
    Public Property Producto As DataRow
    Public Property Procesado As Boolean
    Public Property Administrador As Boolean

    ''' <summary>
    ''' A value above zero in either deposit switches Busqueda to stock-movement mode, which is
    ''' checked before NotaCreditoProveedor and SoloServicio.
    ''' </summary>
    Public Property IDDepositoSalida As Integer = 0
    Public Property IDDepositoEntrada As Integer = 0
    Public Property Comprobante As String = ""
    Public Property NotaCreditoProveedor As Boolean = False
    Public Property SoloServicio As Boolean = False

    ''' <summary>
    ''' Inicializar applies this after the Administrador check, so True shows Aceptar even for an
    ''' administrator.
    ''' </summary>
    Public Property btnAceptarVisible() As Boolean = False

    ''' <summary>
    ''' Read only by the grid's double-click and Enter handlers: for an administrator, True selects
    ''' the row instead of opening the editor.
    ''' </summary>
    Public Property Compra As Boolean = False
    Public Property OcultarInsumos As Boolean = False

    'VARIABLES
    Dim Descripcion As String
    Dim CodigoBarras As String
    ''' <summary>
    ''' Integer, so RowClick rounds the price before storing it.
    ''' </summary>
    Dim Precio As Integer
    Dim Cantidad As Integer
    Sub Inicializar()

        Me.KeyPreview = True

        ' Administrators lose the Aceptar button, while other users lose the maintenance and
        ' option buttons.
        If Administrador = True Then
            Me.WindowsUIButtonPanel1.Buttons("Aceptar").Properties.Visible = False
        Else
            Me.btnBotones.Buttons("Nuevo").Properties.Visible = False
            Me.btnBotones.Buttons("Editar").Properties.Visible = False
            Me.btnBotones.Buttons("Eliminar").Properties.Visible = False

            Me.btnOpciones.Buttons("Lista Precio").Properties.Visible = False
            Me.btnOpciones.Buttons("Existencia").Properties.Visible = False
        End If

        ' Runs after the block above, so it can re-show Aceptar that was just hidden for an
        ' administrator.
        If btnAceptarVisible = True Then
            Me.WindowsUIButtonPanel1.Buttons("Aceptar").Properties.Visible = True

        End If

        'Estilo Grilla Producto
        dgv.Appearance.HeaderPanel.Font = New System.Drawing.Font(dgv.Appearance.Row.Font.Name, 11, FontStyle.Bold)
        dgv.Appearance.Row.Font = New System.Drawing.Font(dgv.Appearance.Row.Font.Name, 10, FontStyle.Regular)
        dgv.Appearance.Row.ForeColor = System.Drawing.Color.Black
        dgv.Appearance.Row.BackColor = System.Drawing.Color.White
        dgv.Appearance.Row.BackColor2 = System.Drawing.Color.White
        dgv.RowHeight = 40


        'Apariencia Grilla
        dgv.OptionsSelection.MultiSelect = False
        dgv.OptionsSelection.EnableAppearanceFocusedRow = True
        dgv.OptionsSelection.EnableAppearanceHideSelection = False
        dgv.OptionsView.ShowIndicator = False
        dgv.OptionsView.ShowVerticalLines = DefaultBoolean.False

        'Foco
        Me.ActiveControl = txtBusqueda
        txtBusqueda.Focus()

        ' Inicializar runs again after every child form closes, so each run resets the combos to
        ' the last values saved on FormClosing, and the defaults apply when the INI file has no
        ' entry.
        cbxOrdenadoPor.Text = CArchivoInicio.IniGet(VGArchivoINI, Me.Name, "ORDENADO", "Descripcion")
        cbxEnForma.Text = CArchivoInicio.IniGet(VGArchivoINI, Me.Name, "ENFORMA", "ASC")

    End Sub

    Sub Seleccionar()

        'Obtenemos el codigo del producto seleccionado
        IDProducto = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")
        ' With no focused row the cell value converts to 0, so the form closes without setting
        ' Procesado to True.
        If IDProducto = 0 Then
            Me.Close()
            Exit Sub
        End If

        'Cargamos el producto seleccionado en la variable Producto
        Producto = CSistema.ExecuteToDataTable("Select * From VProducto Where IDEntidad=" & vgIDEntidad & " And ID=" & IDProducto, "", 30, True, True, True)(0)
        Procesado = True


        Me.Close()

    End Sub

    ''' <summary>
    ''' Doubles each single quote so the text can sit inside a quoted SQL literal; for example
    ''' O'Hara becomes O''Hara, and Nothing becomes an empty string.
    ''' </summary>
    Private Function TextoSQL(ByVal Valor As Object) As String
        Return Replace(Convert.ToString(Valor), "'", "''")
    End Function

    Sub Busqueda()
        Dim SQL As String

        ' Stock-movement mode lists stock for both deposits, and here the list price comes from
        ' IDListaPrecio rather than from the global deposit.
        If IDDepositoSalida > 0 Or IDDepositoEntrada > 0 Then

            SQL = "Exec SpProductoListar @IDEntidad=" & vgIDEntidad & ", @IDDepositoEntrada=" & IDDepositoEntrada & ", @IDDepositoSalida=" & IDDepositoSalida & ", @Busqueda='" & TextoSQL(txtBusqueda.EditValue) & "', @IDListaPrecio=" & IDListaPrecio & ", @Tipo='MOVIMIENTOSTOCK' "
            CSistema.SqlToDataGrid(dgv, SQL, "", 30, True)

            ' Hides the stock column of a deposit that was not given; for example, with Salida 3
            ' and Entrada 0 only "Stock Dep Salida" stays visible.
            If IDDepositoEntrada <= 0 Then
                dgv.Columns("StockDepositoEntrada").Visible = False
            End If

            If IDDepositoSalida <= 0 Then
                dgv.Columns("StockDepositoSalida").Visible = False
            End If

            dgv.Columns("StockDepositoEntrada").Caption = "Stock Dep Entrada"
            dgv.Columns("StockDepositoSalida").Caption = "Stock Dep Salida"

            'cambiar titulo
            CSistema.DataGridColumnasNumericas(dgv, {"Costo", "Precio", "StockDepositoEntrada", "StockDepositoSalida"}, False, 2)

            'Cantidades
            If CBool(vgConfiguracionesTPV("CantidadesconDecimales")) = True Then
                ' A second formatting pass with three decimals, applied only when the
                ' configuration allows decimal quantities.
                CSistema.DataGridColumnasNumericas(dgv, {"StockDepositoEntrada", "StockDepositoSalida"}, True, 3)
            End If
            CSistema.DataGridColumnasBestFill(dgv, {"Descripcion"})

        Else
            'Compra especial
            If NotaCreditoProveedor = True Then


                ' The non-service credit-note listing passes the comprobante and the global
                ' deposit, while the service listing sends only entity and search text.
                If SoloServicio = False Then
                    SQL = "Exec SpProductoListar @IDEntidad=" & vgIDEntidad & ", @IDDeposito=" & vgIDDeposito & ", @Busqueda='" & TextoSQL(txtBusqueda.EditValue) & "', @IDListaPrecio=" & IDListaPrecio & ", @Tipo='NOTACREDITOPROVEEDOR', @Comprobante= '" & TextoSQL(Comprobante) & "' "
                    CSistema.SqlToDataGrid(dgv, SQL, "", 30, True)

                    CSistema.DataGridColumnasNumericas(dgv, {"Costo", "Cantidad"}, False, 2)
                    CSistema.DataGridColumnasBestFill(dgv, {"Descripcion"})

                    If CBool(vgConfiguracionesTPV("CantidadesconDecimales")) = True Then
                        CSistema.DataGridColumnasNumericas(dgv, {"Cantidad"}, True, 3)
                    End If
                Else
                    SQL = "Exec SpProductoListar @IDEntidad=" & vgIDEntidad & ", @Busqueda='" & TextoSQL(txtBusqueda.EditValue) & "', @Tipo='NOTACREDITOPROVEEDORSERVICIO'"
                    CSistema.SqlToDataGrid(dgv, SQL, "", 30, True)
                    CSistema.DataGridColumnasBestFill(dgv, {"Descripcion"})
                End If

            Else
                ' Default listing, used when no deposits are set and the form is not in
                ' credit-note mode.
                SQL = "Exec SpProductoListar @IDEntidad=" & vgIDEntidad & ", @IDDeposito=" & vgIDDeposito & ", @Busqueda='" & TextoSQL(txtBusqueda.EditValue) & "', @IDListaPrecio=" & IDListaPrecio & ", @Tipo='ADMINISTRAR' "
                CSistema.SqlToDataGrid(dgv, SQL, "", 30, True)

                ' Costo is hidden but is still formatted on the next line, together with the
                ' visible price columns.
                CSistema.DataGridColumnasOculas(dgv, {"Costo"})
                CSistema.DataGridColumnasNumericas(dgv, {"Costo", "Costo IVA Inc", "Precio", "Stock"}, False, 2)
                CSistema.DataGridColumnasBestFill(dgv, {"Descripcion"})

                If vgLicenciaMonedaSistema > 0 Then
                    ' With a system currency license, the price columns are reformatted with the
                    ' flag set to True.
                    CSistema.DataGridColumnasNumericas(dgv, {"Costo", "Costo IVA Inc", "Precio"}, True, 2)
                End If

            End If
        End If


        ' Sizes the columns to their content after the mode-specific formatting above.
        dgv.BestFitColumns()

        'Ordenar los datos
        Dim OrdenadoPor As String = cbxOrdenadoPor.Text

        ' Any text other than "ASC" sorts descending.
        Dim Enforma As DevExpress.Data.ColumnSortOrder
        If cbxEnForma.Text = "ASC" Then
            Enforma = DevExpress.Data.ColumnSortOrder.Ascending
        Else
            Enforma = DevExpress.Data.ColumnSortOrder.Descending
        End If

        ' Clearing first leaves only the chosen column as the sort key, whatever sorting was in
        ' place before.
        dgv.SortInfo.Clear()
        dgv.SortInfo.Add(dgv.Columns(OrdenadoPor), Enforma)

    End Sub

    Sub Cancelar()

        Procesado = False

        Me.Close()
    End Sub

    ''' <summary>
    ''' With Nuevo False a row must be selected, and its ID is passed to frmProducto; with Nuevo
    ''' True the editor opens without an ID.
    ''' </summary>
    Sub Editar(Optional ByVal Nuevo As Boolean = False)

        If Nuevo = False Then
            If dgv.SelectedRowsCount = 0 Then
                Exit Sub
            End If
        End If

        Dim frm As New frmProducto
        frm.Nuevo = Nuevo

        If Nuevo = False Then
            frm.IDProducto = dgv.GetDataRow(dgv.FocusedRowHandle)("ID")
        End If


        FGMostrarFormulario(Me, frm, "Producto", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

        ' After the editor closes, the buttons, the saved sort and the grid data are reloaded so
        ' the changes show up.
        Inicializar()
        Busqueda()
        dgv.Focus()

    End Sub

    Sub Eliminar()

        'Verificar si selecciono un registro
        If dgv.SelectedRowsCount < 1 Then
            MessageBox.Show("Seleccione el producto que desea eliminar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If dgv.SelectedRowsCount > 1 Then
            MessageBox.Show("Seleccione un solo producto para eliminar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'Preguntar si elimina
        If MessageBox.Show("Esta por eliminar permanentemente este producto, desea continuar?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        'Armamos el SQL y lo ejecutamos
        Dim IDProducto As Integer = dgv.GetFocusedRowCellValue("ID")

        'Parametros
        Dim param(-1) As SqlClient.SqlParameter

        ' Calls SpProducto with Operacion "DEL"; Mensaje and Procesado are declared as output
        ' parameters.
        CSistema.SetSQLParameter(param, "@ID", IDProducto, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Descripcion", dgv.GetFocusedRowCellValue("Descripcion"), ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Operacion", "DEL", ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        Dim Mensaje As String = ""

        ' On a False result the user sees whatever Mensaje holds after the call, and the grid is
        ' not refreshed.
        If CSistema.ExecuteStoreProcedure(param, "SpProducto", False, False, Mensaje, "", True, "") = False Then
            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Busqueda()

    End Sub

    ''' <summary>
    ''' Sends the stored values of the last focused or clicked row to the label form, with Cantidad
    ''' taken from the Stock column.
    ''' </summary>
    Sub ImprimirCodigoBarras()

        Dim frm As New frmCodigoBarrasImprimir

        frm.Descripcion = Me.Descripcion
        frm.CodigoBarras = Me.CodigoBarras
        frm.Precio = Me.Precio
        frm.Cantidad = Me.Cantidad

        frm.ShowDialog()

    End Sub

    Sub Existencia()

        Dim frm As New frmExistenciaMinima
        frm.IDProducto = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")

        FGMostrarFormulario(Me, frm, "Producto", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        Inicializar()
        ' Copies the child form's search text so the grid reloads filtered by it.
        txtBusqueda.EditValue = frm.txtBusqueda.EditValue
        Busqueda()
        dgv.Focus()

    End Sub

    Sub ListaPrecio()

        Dim frm As New frmProductoListaPrecio
        frm.IDProducto = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")

        FGMostrarFormulario(Me, frm, "Producto", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        Inicializar()
        ' Uses the Producto cell of the child grid's focused row as the new search text.
        txtBusqueda.EditValue = frm.dgv.GetRowCellValue(frm.dgv.FocusedRowHandle, "Producto")
        Busqueda()
        dgv.Focus()

    End Sub

    ''' <summary>
    ''' Saves the sort choice so that the next Inicializar can restore it.
    ''' </summary>
    Private Sub frmProductoSeleccionar_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        'Grabamos la configuracion
        CArchivoInicio.IniWrite(VGArchivoINI, Me.Name, "ORDENADO", cbxOrdenadoPor.Text)
        CArchivoInicio.IniWrite(VGArchivoINI, Me.Name, "ENFORMA", cbxEnForma.Text)

    End Sub

    Private Sub frmProductoSeleccionar_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        ' KeyPreview is turned on in Inicializar, so F2 reaches this handler from any control and
        ' sends focus back to the search box.
        If e.KeyCode = Keys.F2 Then
            Me.ActiveControl = txtBusqueda
            txtBusqueda.Focus()
        End If

    End Sub

    Private Sub frmProductoSeleccionar_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Inicializar()
    End Sub

    Private Sub txtBusqueda_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtBusqueda.KeyUp

        'Buscar
        If e.KeyCode = Keys.Enter Then
            Busqueda()
        End If

        'Abajo
        If e.KeyCode = Keys.Down Then
            ' Focus moves to the grid only when there are rows to land on.
            If dgv.RowCount > 0 Then
                Me.ActiveControl = GridControl1
                dgv.Focus()
            End If
        End If


    End Sub

    Private Sub btnBuscar_Click(sender As System.Object, e As System.EventArgs) Handles btnBuscar.Click
        Busqueda()
    End Sub

    Private Sub IncluirAFavoritosToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles IncluirAFavoritosToolStripMenuItem.Click
        Dim Fila As DataRow = dgv.GetDataRow(dgv.FocusedRowHandle)
        If Fila Is Nothing Then Exit Sub
        ' Marks the focused product as a favorite straight in the table, and the grid is not
        ' reloaded afterward.
        Dim SQL As String = "Update Producto Set IncluirFavorito=1 Where ID=" & Fila("ID")
        CSistema.ExecuteNonQuery(SQL, "", 10, True)
    End Sub

    Private Sub EditarToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles EditarToolStripMenuItem.Click
        Editar()
    End Sub

    Private Sub WindowsUIButtonPanel1_ButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick

        ' Buttons are matched by caption, so renaming a caption in the designer breaks the match.
        Select Case e.Button.Properties.Caption

            Case "Aceptar"
                Seleccionar()

            Case "Cancelar"
                Cancelar()

        End Select

    End Sub

    Private Sub btnBotones_ButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        Select Case e.Button.Properties.Caption

            Case "Nuevo"
                Editar(True)

            Case "Editar"
                Editar()

            Case "Eliminar"
                Eliminar()

        End Select


    End Sub

    Private Sub btnOpciones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnOpciones.ButtonClick

        Select Case e.Button.Properties.Caption

            Case "Existencia"
                Existencia()

            Case "Lista Precio"
                ListaPrecio()

        End Select

    End Sub

    Private Sub txtBusqueda_GotFocus(sender As Object, e As System.EventArgs) Handles txtBusqueda.GotFocus
        txtBusqueda.BackColor = Color.GreenYellow
        txtBusqueda.SelectAll()
    End Sub

    Private Sub txtBusqueda_Leave(sender As Object, e As EventArgs) Handles txtBusqueda.Leave
        txtBusqueda.BackColor = Color.WhiteSmoke
    End Sub

    Private Sub GridControl1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles GridControl1.DoubleClick

        ' An administrator without Compra edits the row, while an administrator with Compra and
        ' every other user select it.
        If Administrador Then
            If Compra = True Then
                Seleccionar()
            Else
                Editar()
            End If
        Else
            Seleccionar()
        End If

    End Sub

    Private Sub GridControl1_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles GridControl1.KeyUp

        ' Enter on the grid follows the same rules as a double-click.
        If e.KeyCode = Keys.Enter Then

            If Administrador Then
                If Compra = True Then
                    Seleccionar()
                Else
                    Editar()
                End If
            Else
                Seleccionar()
            End If
        End If

    End Sub

    Private Sub dgv_DoubleClick(sender As Object, e As EventArgs) Handles dgv.DoubleClick

    End Sub

    ''' <summary>
    ''' Keyboard navigation updates description, barcode and stock, but Precio changes only on a row
    ''' click.
    ''' </summary>
    Private Sub dgv_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgv.FocusedRowChanged
        Descripcion = dgv.GetRowCellValue(e.FocusedRowHandle, "Descripcion")
        CodigoBarras = dgv.GetRowCellValue(e.FocusedRowHandle, "CodigoBarra")
        Cantidad = dgv.GetRowCellValue(e.FocusedRowHandle, "Stock")

    End Sub

    Private Sub dgv_RowClick(sender As System.Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles dgv.RowClick

        Descripcion = dgv.GetRowCellValue(e.RowHandle, "Descripcion")
        CodigoBarras = dgv.GetRowCellValue(e.RowHandle, "CodigoBarra")
        ' Math.Round uses banker's rounding by default, so 12.5 becomes 12 and 13.5 becomes 14
        ' before being stored as an Integer.
        Precio = Math.Round(dgv.GetRowCellValue(e.RowHandle, "Precio"))
        Cantidad = dgv.GetRowCellValue(e.RowHandle, "Stock")

    End Sub

    Private Sub ImprimirCodigoBarrasToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ImprimirCodigoBarrasToolStripMenuItem.Click
        ImprimirCodigoBarras()
    End Sub


End Class
