''' <summary>
''' The minimum stock of each product in a depot (VExistenciaMinima; SpExistenciaMinima saves it).
''' Products under their minimum are shown in red. Opened for one product (IDProducto) it searches
''' that product; the caller reads txtBusqueda to filter its own list the same way.
''' </summary>
Public Class frmExistenciaMinima

    Dim CSistema As New CSistema

    ''' <summary>
    ''' A value above 0 makes Inicializar fill the search box with that product's description. At 0
    ''' the whole depot is listed.
    ''' </summary>
    Public Property IDProducto As Integer

    Sub Inicializar()

        ' KeyPreview lets frmExistenciaMinima_KeyUp see keys pressed in any child control, which
        ' the Enter, F8 and Escape handling needs.
        Me.KeyPreview = True
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)
        CSistema.SqlToComboBox(cbxDeposito, CSistema.ExecuteToDataTable("Select ID, [Suc-Dep] From VDeposito Where IDEntidad=@IDEntidad Order By 2", param), "ID", "Suc-Dep")
        ' This is set from code while the combo is not focused, so cbxDeposito_EditValueChanged
        ' does not list. The list is loaded once, at the Listar call below.
        cbxDeposito.EditValue = vgIDDeposito

        If IDProducto > 0 Then
            ' param already holds @IDEntidad and gains @ID, and the query uses both.
            CSistema.SetSQLParameter(param, "@ID", IDProducto)
            Dim dt As DataTable = CSistema.ExecuteToDataTable("Select Descripcion From VProducto Where IDEntidad=@IDEntidad And ID=@ID", param)
            If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                ' Listar matches with Like, so every product whose name, reference or barcode
                ' contains this description is listed as well, not only this one.
                txtBusqueda.EditValue = dt.Rows(0)("Descripcion").ToString
            End If
        End If

        Listar()

        Me.ActiveControl = txtBusqueda
        txtBusqueda.Focus()

    End Sub

    Sub Listar()

        ' With no depot chosen, the grid keeps whatever it showed before.
        If cbxDeposito.EditValue Is Nothing Then
            Exit Sub
        End If

        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)
        CSistema.SetSQLParameter(param, "@IDDeposito", CStr(cbxDeposito.EditValue))
        ' The % signs let the text match anywhere. An empty search becomes %%, which matches every
        ' non-null value, so the whole depot is shown.
        CSistema.SetSQLParameter(param, "@Busqueda", "%" & txtBusqueda.Text.Trim & "%")

        CSistema.dtToGrid(dgv, CSistema.ExecuteToDataTable("Select IDProducto, Referencia, CodigoBarra, Producto, Existencia, ExistenciaMinima From VExistenciaMinima Where IDEntidad=@IDEntidad And IDDeposito=@IDDeposito And (Producto Like @Busqueda Or Referencia Like @Busqueda Or CodigoBarra Like @Busqueda) Order By Producto", param))
        ' IDProducto is hidden but stays in the grid, because Guardar reads it from the focused
        ' row.
        CSistema.DataGridColumnasOculas(dgv, {"IDProducto"})
        CSistema.DataGridColumnasNumericas(dgv, {"Existencia", "ExistenciaMinima"}, False, 2)
        CSistema.DataGridColumnasBestFill(dgv, {"Producto"})

        ' After a reload the focused row may have changed, so the edit panel is refreshed from it.
        ObtenerInformacion()

    End Sub

    Sub ObtenerInformacion()

        ' An empty grid clears the panel, so no stale product stays on show.
        If dgv.SelectedRowsCount = 0 Then
            lblProducto.Text = ""
            txtMinimo.EditValue = 0
            Exit Sub
        End If

        lblProducto.Text = dgv.GetRowCellValue(dgv.FocusedRowHandle, "Producto").ToString
        ' The box starts at the row's current minimum, so saving without editing writes the same
        ' value back.
        txtMinimo.EditValue = dgv.GetRowCellValue(dgv.FocusedRowHandle, "ExistenciaMinima")

    End Sub

    Sub Guardar()

        If dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un producto!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Zero is accepted as a minimum; only negative values are rejected.
        If CDec(txtMinimo.EditValue) < 0 Then
            MessageBox.Show("Ingrese una existencia minima valida!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtMinimo.Focus()
            Exit Sub
        End If

        Dim param(-1) As SqlClient.SqlParameter
        ' Every input goes as VarChar. The minimum is first converted by FormatoNumeroBaseDatos
        ' with 2 decimals.
        CSistema.SetSQLParameter(param, "@IDProducto", CStr(dgv.GetRowCellValue(dgv.FocusedRowHandle, "IDProducto")), ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@IDDeposito", CStr(cbxDeposito.EditValue), ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@ExistenciaMinima", CSistema.FormatoNumeroBaseDatos(CStr(txtMinimo.EditValue), True, 2), ParameterDirection.Input, 0, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
        CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

        Dim Mensaje As String = ""
        ' The Mensaje variable passed here is the text shown when the call returns False.
        If CSistema.ExecuteStoreProcedure(param, "SpExistenciaMinima", False, False, Mensaje, "", True, "") = False Then
            MessageBox.Show(Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' The handle is a position, not a product. After the reload the focus returns to that same
        ' position, and this only lands on the saved product if the list keeps its order.
        Dim Fila As Integer = dgv.FocusedRowHandle
        Listar()
        dgv.FocusedRowHandle = Fila

    End Sub

    Private Sub frmExistenciaMinima_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub frmExistenciaMinima_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter means search in the search box and save in the minimum box; anywhere else
                ' it moves focus.
                If txtBusqueda.Focused Then
                    Listar()
                ElseIf txtMinimo.Focused Then
                    Guardar()
                Else
                    CSistema.SelectNextControl(Me, e.KeyCode)
                End If
            Case Keys.F8
                Guardar()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub btnBuscar_Click(sender As Object, e As EventArgs) Handles btnBuscar.Click
        Listar()
    End Sub

    Private Sub cbxDeposito_EditValueChanged(sender As Object, e As EventArgs) Handles cbxDeposito.EditValueChanged
        ' Only a change made by the user reloads the list, which keeps the default set in
        ' Inicializar from listing twice.
        If cbxDeposito.Focused Then
            Listar()
        End If
    End Sub

    Private Sub dgv_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgv.FocusedRowChanged
        ObtenerInformacion()
    End Sub

    Private Sub dgv_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles dgv.RowStyle
        ' Negative handles carry no product data, so they are left unstyled.
        If e.RowHandle < 0 Then
            Exit Sub
        End If
        ' For example, Existencia 3 with a minimum of 5 is shaded, while 5 against 5 is not.
        If CDec(dgv.GetRowCellValue(e.RowHandle, "Existencia")) < CDec(dgv.GetRowCellValue(e.RowHandle, "ExistenciaMinima")) Then
            e.Appearance.BackColor = Color.FromArgb(255, 226, 223)
        End If
    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick
        ' The action is chosen by the caption text, so renaming a button's caption stops its
        ' action.
        Select Case e.Button.Properties.Caption
            Case "Guardar"
                Guardar()
            Case "Salir"
                Me.Close()
        End Select
    End Sub

End Class
