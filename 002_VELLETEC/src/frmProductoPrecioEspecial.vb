''' <summary>
''' The special prices of one product (IDProducto): a quantity and its unit price, which the sale
''' screen offers in frmSeleccionarPrecioEspecial. Listed through SpViewProductoPrecioEspecial,
''' added and removed through SpProductoPrecioEspecial.
''' </summary>
Public Class frmProductoPrecioEspecial

    ''' <summary>
    ''' One instance serves every method here, for grid formatting, the description lookup, the
    ''' listing and the stored-procedure calls.
    ''' </summary>
    Dim CSistema As New CSistema

    ''' <summary>
    ''' Set this before showing the form, because Load runs Inicializar, which uses it for both the
    ''' description lookup and the listing.
    ''' </summary>
    Public Property IDProducto As Integer

    Sub Inicializar()

        Me.KeyPreview = True
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)
        CSistema.SetSQLParameter(param, "@ID", IDProducto)
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select Descripcion From VProducto Where IDEntidad=@IDEntidad And ID=@ID", param)
        ' If no product matches the entity and ID, lblProducto keeps its designer text and the
        ' form still opens.
        If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
            lblProducto.Text = dt.Rows(0)("Descripcion").ToString
        End If

        ' The grid is filled before the entry fields are reset, so existing prices are visible
        ' when the cursor lands on the quantity.
        Listar()

        txtCantidad.EditValue = 1
        Me.ActiveControl = txtCantidad
        txtCantidad.Focus()

    End Sub

    Sub Listar()

        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)
        CSistema.SetSQLParameter(param, "@IDTransaccion", 0)
        CSistema.SetSQLParameter(param, "@IDProducto", IDProducto)

        ' Each call replaces the grid's contents with the current rows. Procesar calls it again
        ' after each successful insert or delete.
        CSistema.dtToGrid(dgv, CSistema.ExecuteToDataTable("SpViewProductoPrecioEspecial", param, "", True))
        ' ID is hidden but stays in the grid, because Procesar reads it from the focused row to
        ' delete.
        CSistema.DataGridColumnasOculas(dgv, {"ID"})
        CSistema.DataGridColumnasNumericas(dgv, {"Cantidad", "PrecioUnitario", "Total"}, False, 2)
        dgv.BestFitColumns()

    End Sub

    ''' <summary>
    ''' An insert leaves ID at 0 and checks both inputs. Any other operation needs a row and a Yes
    ''' answer. Both paths send the same parameter set, so a delete still passes whatever the
    ''' quantity and price boxes hold.
    ''' </summary>
    Sub Procesar(Operacion As CSistema.NUMOperacionesABM)

        Dim ID As Integer = 0

        If Operacion = CSistema.NUMOperacionesABM.INS Then

            If txtCantidad.EditValue <= 0 Then
                MessageBox.Show("Ingrese una cantidad valida!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                txtCantidad.Focus()
                Exit Sub
            End If

            If txtPrecioUnitario.EditValue <= 0 Then
                MessageBox.Show("Ingrese un precio valido!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                txtPrecioUnitario.Focus()
                Exit Sub
            End If

        Else

            If dgv.SelectedRowsCount = 0 Then
                MessageBox.Show("Seleccione un registro!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            ' Button2 (No) is the default, so a stray Enter does not delete.
            If MessageBox.Show("Desea eliminar el precio especial?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

            ' The ID comes from the focused row's hidden column.
            ID = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")

        End If

        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@IDProducto", IDProducto, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@ID", ID, ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Cantidad", CSistema.FormatoNumeroBaseDatos(CStr(txtCantidad.EditValue), True, 2), ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@PrecioUnitario", CSistema.FormatoMonedaBaseDatos(CStr(txtPrecioUnitario.EditValue), True), ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Operacion", Operacion.ToString, ParameterDirection.Input, 0, SqlDbType.VarChar)
        ' When ExecuteStoreProcedure returns False, Mensaje is the text shown to the user.
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        Dim Mensaje As String = ""
        If CSistema.ExecuteStoreProcedure(param, "SpProductoPrecioEspecial", False, False, Mensaje, "", True, "") = False Then
            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' On failure the typed values are kept, so the user can correct them and retry.
            Exit Sub
        End If

        Listar()

        ' After a success the fields reset to quantity 1 and price 0, ready for the next entry.
        txtCantidad.EditValue = 1
        txtPrecioUnitario.EditValue = 0
        txtCantidad.Focus()

    End Sub

    Private Sub frmProductoPrecioEspecial_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub frmProductoPrecioEspecial_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                ' With KeyPreview on, Enter in the price field adds the price, and Enter in any
                ' other field moves to the next control.
                If txtPrecioUnitario.Focused Then
                    Procesar(CSistema.NUMOperacionesABM.INS)
                Else
                    CSistema.SelectNextControl(Me, e.KeyCode)
                End If
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        Procesar(CSistema.NUMOperacionesABM.INS)
    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick
        ' Buttons are matched by caption text, so renaming a caption in the designer silently
        ' disables its action.
        Select Case e.Button.Properties.Caption
            Case "Eliminar"
                Procesar(CSistema.NUMOperacionesABM.DEL)
            Case "Salir"
                Me.Close()
        End Select
    End Sub

End Class
