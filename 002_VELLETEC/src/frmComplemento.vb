Public Class frmComplemento

    ''' <summary>
    ''' One helper instance used by every listing, adding and deleting method for grid formatting,
    ''' queries and building command strings.
    ''' </summary>
    Dim CSistema As New CSistema

    ''' <summary>
    ''' Both grids are formatted before any data is bound, so the detail grid gets the same format
    ''' even though it stays empty until ListarDetalle runs.
    ''' </summary>
    Public Sub Inicializar()

        'Funciones
        CSistema.DataGridFormat(dgvComplemento, CSistema.NUMFormatoGrilla.ABM)
        CSistema.DataGridFormat(dgvDetalleComplemento, CSistema.NUMFormatoGrilla.ABM)

        ListarComplemento()

    End Sub

    ''' <summary>
    ''' IDComplemento is selected but hidden because the other methods read it from the focused
    ''' header row.
    ''' </summary>
    Sub ListarComplemento()

        'Listar
        CSistema.SqlToDataGrid(dgvComplemento, "Select IDComplemento, Descripcion From VComplemento Where IDEntidad=" & vgIDEntidad & " ", "", 30, True)

        'Ocultar columnas
        CSistema.DataGridColumnasOculas(dgvComplemento, {"IDComplemento"})

        'Ajustar
        dgvComplemento.BestFitColumns()

    End Sub

    ''' <summary>
    ''' Runs on every header click or focus change. With no selected header it returns before
    ''' querying. The detail rows are ordered by ID and filtered by both entity and header.
    ''' </summary>
    Sub ListarDetalle()

        'Limpiar
        dgvSucursalControl.DataSource = Nothing

        'Validar
        If dgvComplemento.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        'Obtener valor
        Dim IDComplemento As Integer = CSistema.DataGridGetCellValue(dgvComplemento, "IDComplemento")

        'Listar
        CSistema.SqlToDataGrid(dgvDetalleComplemento, "Select IDComplemento, ID, Descripcion From VDetalleComplemento Where IDEntidad=" & vgIDEntidad & " And IDComplemento=" & IDComplemento & " Order By ID", "", 30, True)

        'Ocultar columnas
        CSistema.DataGridColumnasOculas(dgvDetalleComplemento, {"ID", "IDComplemento"})

        'Ajustar
        dgvDetalleComplemento.BestFitColumns()

    End Sub

    ''' <summary>
    ''' Returns silently when the text box is unset or empty, so no blank description is sent.
    ''' </summary>
    Sub AgregarComplemento()

        'Validar
        If txtComplemento.EditValue Is Nothing OrElse txtComplemento.EditValue.ToString.Length = 0 Then
            Exit Sub
        End If

        ' Each ConcatenarParametro call appends one named parameter to this string in call order.
        Dim SQL As String = "Exec SpComplemento"

        CSistema.ConcatenarParametro(SQL, "@IDEntidad", vgIDEntidad, False)
        CSistema.ConcatenarParametro(SQL, "@Descripcion", txtComplemento.EditValue.ToString, False)
        CSistema.ConcatenarParametro(SQL, "@Operacion", "INS", False)

        ' Nothing or an empty table ends the method with no message and no refresh.
        Dim dt As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim oRow As DataRow = dt.Rows(0)
        ' A False Procesado ends here, so the typed text stays in the box for correction.
        If oRow("Procesado") = False Then
            DevExpress.XtraEditors.XtraMessageBox.Show(oRow("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Reached only on success, so the box is cleared only once the header is stored.
        txtComplemento.EditValue = ""

        ' Only the header grid is relisted; the detail grid is left as it is.
        ListarComplemento()

    End Sub

    ''' <summary>
    ''' Adds a line under the focused header. It needs a selected header row and non-empty text, and
    ''' returns silently otherwise.
    ''' </summary>
    Sub AgregarDetalle()

        'Validar
        If dgvComplemento.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        'Validar
        If txtDetalleComplemento.EditValue Is Nothing OrElse txtDetalleComplemento.EditValue.ToString.Length = 0 Then
            Exit Sub
        End If

        'Obtener valor
        Dim IDComplemento As Integer = CSistema.DataGridGetCellValue(dgvComplemento, "IDComplemento")

        Dim SQL As String = "Exec SpDetalleComplemento"

        CSistema.ConcatenarParametro(SQL, "@IDEntidad", vgIDEntidad, False)
        CSistema.ConcatenarParametro(SQL, "@Descripcion", txtDetalleComplemento.EditValue.ToString, False)
        ' This links the new line to the header focused when the button was pressed.
        CSistema.ConcatenarParametro(SQL, "@IDComplemento", IDComplemento, False)
        CSistema.ConcatenarParametro(SQL, "@Operacion", "INS", False)

        Dim dt As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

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
        End If

        txtDetalleComplemento.EditValue = ""

        ' Relists with the same focused header, so the new line shows right away.
        ListarDetalle()

    End Sub

    ''' <summary>
    ''' Deletes the focused header after a Yes/No prompt; answering No cancels before anything is
    ''' sent.
    ''' </summary>
    Sub EliminarComplemento()

        'Validar
        If dgvComplemento.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        If DevExpress.XtraEditors.XtraMessageBox.Show("Desea eliminar el complemento?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        'Obtener valor
        Dim IDComplemento As Integer = CSistema.DataGridGetCellValue(dgvComplemento, "IDComplemento")

        Dim SQL As String = "Exec SpComplemento"

        CSistema.ConcatenarParametro(SQL, "@IDEntidad", vgIDEntidad, False)
        ' Only the entity and IDComplemento identify the header; no description is passed for a
        ' delete.
        CSistema.ConcatenarParametro(SQL, "@IDComplemento", IDComplemento, False)
        CSistema.ConcatenarParametro(SQL, "@Operacion", "DEL", False)

        Dim dt As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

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
        End If

        ListarComplemento()

    End Sub

    ''' <summary>
    ''' Deletes the focused detail line. IDComplemento and ID both come from the detail row itself,
    ''' not from the header grid.
    ''' </summary>
    Sub EliminarDetalle()

        'Validar
        If dgvDetalleComplemento.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        If DevExpress.XtraEditors.XtraMessageBox.Show("Desea eliminar el complemento?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        'Obtener valor
        Dim IDComplemento As Integer = CSistema.DataGridGetCellValue(dgvDetalleComplemento, "IDComplemento")
        Dim ID As Integer = CSistema.DataGridGetCellValue(dgvDetalleComplemento, "ID")

        Dim SQL As String = "Exec SpDetalleComplemento"

        CSistema.ConcatenarParametro(SQL, "@IDEntidad", vgIDEntidad, False)
        CSistema.ConcatenarParametro(SQL, "@IDComplemento", IDComplemento, False)
        ' The detail is identified by ID together with its IDComplemento and the entity.
        CSistema.ConcatenarParametro(SQL, "@ID", ID, False)
        CSistema.ConcatenarParametro(SQL, "@Operacion", "DEL", False)

        Dim dt As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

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
        End If

        ' Relisting rereads the header from the header grid, which the delete did not change.
        ListarDetalle()

    End Sub

    ''' <summary>
    ''' The action is chosen by the button's caption text, so renaming a caption stops its case from
    ''' matching. Only "Salir" is handled; any other caption does nothing.
    ''' </summary>
    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        'Encontrar boton
        Dim btnName As String
        btnName = e.Button.Properties.Caption

        'Acciones
        Select Case btnName
            Case "Salir"
                Close()
        End Select

    End Sub

    Private Sub frmComplemento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnAgregarDetalleComplemento_Click(sender As Object, e As EventArgs) Handles btnAgregarDetalleComplemento.Click
        AgregarDetalle()
    End Sub

    Private Sub btnComplementoAgregar_Click(sender As Object, e As EventArgs) Handles btnComplementoAgregar.Click
        AgregarComplemento()
    End Sub

    Private Sub btnComplementoEliminar_Click(sender As Object, e As EventArgs) Handles btnComplementoEliminar.Click
        EliminarComplemento()
    End Sub

    ''' <summary>
    ''' Handles both Click and FocusedRowChanged, so clicking a row that is already focused still
    ''' reloads its details.
    ''' </summary>
    Private Sub dgvPlanilla_FocusedRowChanged(sender As Object, e As EventArgs) Handles dgvComplemento.Click, dgvComplemento.FocusedRowChanged
        ListarDetalle()
    End Sub

    Private Sub btnEliminarDetalleComplemento_Click(sender As Object, e As EventArgs) Handles btnEliminarDetalleComplemento.Click
        EliminarDetalle()
    End Sub
End Class
