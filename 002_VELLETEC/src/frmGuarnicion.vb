''' <summary>
''' Maintains a list of Guarnicion records for the current vgIDEntidad: it shows them in a grid and
''' adds or deletes them through the SpGuarnicion procedure. Load calls Inicializar, which formats
''' the grid and then calls Listar. Agregar and Eliminar both build an "Exec SpGuarnicion" command
''' with an INS or DEL operation and read the Procesado and Mensaje fields of the first result row.
''' Each of them calls Listar again only when that operation succeeds.
''' </summary>
Public Class frmGuarnicion

    Dim CSistema As New CSistema


    Sub Inicializar()

        ' FORMULARIOS
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

        Listar()

    End Sub

    Sub Listar()

        ' IDGuarnicion is fetched, then hidden below, so that Eliminar can still read it from the
        ' selected row.
        CSistema.SqlToDataGrid(dgv, "Select IDGuarnicion, Descripcion From VGuarnicion Where IDEntidad=" & vgIDEntidad & " ", "", 30, True)

        ' OCULTAR COLUMNAS
        CSistema.DataGridColumnasOculas(dgv, {"IDGuarnicion"})

        dgv.BestFitColumns()

    End Sub

    Sub Agregar()

        ' A null or empty description returns before the procedure is called, with no message.
        If txtGuarnicion.EditValue Is Nothing OrElse txtGuarnicion.EditValue.ToString.Length = 0 Then
            Exit Sub
        End If

        Dim Where As String = "Exec SpGuarnicion"

        CSistema.ConcatenarParametro(Where, "@IDEntidad", vgIDEntidad, False)
        CSistema.ConcatenarParametro(Where, "@Descripcion", txtGuarnicion.EditValue.ToString, False)
        CSistema.ConcatenarParametro(Where, "@Operacion", "INS", False)

        Dim dt As DataTable = CSistema.ExecuteToDataTable(Where, "", 30, True, True, True)

        ' A null result or a result with no rows ends the operation silently, without a warning or
        ' a refresh.
        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim oRow As DataRow = dt.Rows(0)

        ' On failure the procedure's own Mensaje is shown and the typed text is kept for
        ' correction. The box is cleared only on success.
        If oRow("Procesado") = False Then
            DevExpress.XtraEditors.XtraMessageBox.Show(oRow("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        txtGuarnicion.EditValue = ""

        Listar()


    End Sub

    Sub Eliminar()

        ' With no selected row, the method returns before asking for confirmation.
        If dgv.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        Dim Mensaje As String = "Desea eliminar el registro?"

        If DevExpress.XtraEditors.XtraMessageBox.Show(Mensaje, "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Dim vIDGuarnicion As Integer = CSistema.DataGridGetCellValue(dgv, "IDGuarnicion")

        Dim Where As String = "Exec SpGuarnicion"

        CSistema.ConcatenarParametro(Where, "@IDEntidad", vgIDEntidad, False)
        CSistema.ConcatenarParametro(Where, "@IDGuarnicion", vIDGuarnicion, False)
        CSistema.ConcatenarParametro(Where, "@Operacion", "DEL", False)

        Dim dt As DataTable = CSistema.ExecuteToDataTable(Where, "", 30, True, True, True)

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

        Listar()


    End Sub


    Private Sub btnBotones_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick
        ' Only the "Salir" caption is handled here. Any other button caption does nothing.
        Select Case e.Button.Properties.Caption

            Case "Salir"
                Me.Close()

        End Select
    End Sub

    Private Sub frmGuarnicion_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

    Private Sub btnAgregar_Click(sender As System.Object, e As System.EventArgs) Handles btnAgregar.Click

        Agregar()

    End Sub

    Private Sub btnEliminar_Click(sender As System.Object, e As System.EventArgs) Handles btnEliminar.Click

        Eliminar()


    End Sub
End Class
