''' <summary>
''' Which products control their stock (the product's ControlarExistencia, also in frmProducto):
''' only those are counted by the inventory. The rows ticked or unticked here are saved through
''' SpProductoControlarExistencia.
''' </summary>
Public Class frmControlExistencia

    Dim CSistema As New CSistema

    ''' <summary>
    ''' KeyPreview sends keys to the form's KeyUp first, which lets Enter in the search box reload
    ''' the list. Focus is put in the search box so typing can start at once.
    ''' </summary>
    Sub Inicializar()

        Me.KeyPreview = True
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

        Listar()

        Me.ActiveControl = txtBusqueda
        txtBusqueda.Focus()

    End Sub

    Sub Listar()

        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)
        ' The text is wrapped in %, so an empty box matches every product of the entity, and any
        ' part of the description, reference or barcode can match.
        CSistema.SetSQLParameter(param, "@Busqueda", "%" & txtBusqueda.Text.Trim & "%")

        CSistema.dtToGrid(dgv, CSistema.ExecuteToDataTable("Select ID, Referencia, CodigoBarra, Descripcion, 'Controlar'=ControlarExistencia From VProductoInformacion Where IDEntidad=@IDEntidad And (Descripcion Like @Busqueda Or Referencia Like @Busqueda Or CodigoBarra Like @Busqueda) Order By Descripcion", param))
        CSistema.DataGridColumnasOculas(dgv, {"ID"})
        CSistema.DataGridColumnasBestFill(dgv, {"Descripcion"})
        ' Only the Controlar tick can be edited, so Modified rows can differ only in that column.
        CSistema.DataGridColumnasEditables(dgv, {"Controlar"})

    End Sub

    Sub Guardar()

        ' Commits a tick still in edit, so the focused row is read with its new value.
        dgv.CloseEditor()
        dgv.UpdateCurrentRow()

        ' Nothing is saved if the grid is not bound to a DataTable.
        Dim dt As DataTable = TryCast(GridControl1.DataSource, DataTable)
        If dt Is Nothing Then
            Exit Sub
        End If

        Dim Cantidad As Integer = 0

        For Each oRow As DataRow In dt.Rows

            ' Only rows touched since the last Listar are sent. A tick set and then undone before
            ' saving still leaves the row Modified, so that row is sent with its current value.
            If oRow.RowState <> DataRowState.Modified Then
                Continue For
            End If

            Dim param(-1) As SqlClient.SqlParameter
            CSistema.SetSQLParameter(param, "@IDProducto", CStr(oRow("ID")), ParameterDirection.Input, 0, SqlDbType.VarChar)
            CSistema.SetSQLParameter(param, "@ControlarExistencia", CBool(oRow("Controlar")), ParameterDirection.Input, 0, SqlDbType.VarChar)
            CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200, SqlDbType.VarChar)
            CSistema.SetSQLParameter(param, "@Procesado", "", ParameterDirection.Output, 0, SqlDbType.VarChar)

            Dim Mensaje As String = ""
            ' On the first failure the product's name and the procedure's message are shown and
            ' the loop stops. Rows sent before it stay saved, and later ones are never sent.
            If CSistema.ExecuteStoreProcedure(param, "SpProductoControlarExistencia", False, False, Mensaje, "", True, "") = False Then
                MessageBox.Show(oRow("Descripcion").ToString & ": " & Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit For
            End If

            ' Counts only rows the procedure accepted, so the message reports successful updates.
            Cantidad = Cantidad + 1

        Next

        If Cantidad > 0 Then
            FGMensajeGuardado("Productos actualizados: " & Cantidad, "Controlar Existencia")
        End If

        ' The list always reloads, even after a failure, so any unsent ticks are discarded and
        ' every RowState is reset.
        Listar()

    End Sub

    Private Sub frmControlExistencia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub frmControlExistencia_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                If txtBusqueda.Focused Then
                    Listar()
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

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick
        Select Case e.Button.Properties.Caption
            Case "Guardar"
                Guardar()
            Case "Salir"
                Me.Close()
        End Select
    End Sub

End Class
