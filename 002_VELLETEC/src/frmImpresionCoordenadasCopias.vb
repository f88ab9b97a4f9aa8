''' <summary>
''' Lets the user adjust the X and Y print positions of the copies of one print form for the current
''' entity. On load, Listar fills the grid from VFormularioImpresionCopia, filtered by vgIDEntidad
''' and IDFormularioImpresion. Each cell edit calls Modificar, which writes the focused row's
''' coordinates straight to FormularioImpresionCopia, so there is no separate save step.
''' IDFormularioImpresion must be set before the form loads, because both the query and the update
''' filter on it.
''' </summary>
Public Class frmImpresionCoordenadasCopias


    Dim CSistema As New CSistema
    Public Property IDFormularioImpresion As Integer

    Sub Inicializar()

        ' A new button that is not placed on the form and has no Click handler becomes the accept
        ' button, so pressing Enter triggers no visible action.
        Me.AcceptButton = New Button()

        Listar()

    End Sub

    Sub Listar()

        Dim SQL As String = "Select * From VFormularioImpresionCopia Where IDEntidad=" & vgIDEntidad & " And IDFormularioImpresion=" & IDFormularioImpresion & " Order By Descripcion"
        Dim dt As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)
        CSistema.dtToGrid(dgv, dt)

        dgv.Columns("IDFormularioImpresion").Visible = False
        dgv.Columns("ID").Visible = False

        CSistema.DataGridColumnasBestFill(dgv, {"Descripcion"})

    End Sub

    Sub Modificar()

        If dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione un campo para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' The key and both coordinates come from the focused row, so both positions are saved
        ' together even when only one cell was edited.
        Dim ID As Integer = dgv.GetRowCellValue(dgv.FocusedRowHandle, dgv.Columns("ID"))
        Dim PosicionX As String = dgv.GetRowCellValue(dgv.FocusedRowHandle, "PosicionX")
        Dim PosicionY As String = dgv.GetRowCellValue(dgv.FocusedRowHandle, "PosicionY")

        ' A value such as "12a" is rejected here before it is put into the SQL text; the grid
        ' keeps the typed value but nothing is saved.
        If Not IsNumeric(PosicionX) OrElse Not IsNumeric(PosicionY) Then
            MessageBox.Show("Se produjo un error mientras se intentaba guardar los cambios! Intentelo nuevamente.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim sql As String = "Update FormularioImpresionCopia Set PosicionX=" & PosicionX & ", PosicionY=" & PosicionY & " Where IDEntidad=" & vgIDEntidad & " And IDFormularioImpresion=" & IDFormularioImpresion & " And ID=" & ID & ""

        Dim Actualizado As Integer = CSistema.ExecuteNonQuery(sql, "", 10, True)

        ' Zero affected rows means no row matched the ID, entity and form filter.
        If Actualizado = 0 Then
            MessageBox.Show("Se produjo un error mientras se intentaba guardar los cambios! Intentelo nuevamente.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

    End Sub

    Sub Cerrar()

        Me.Close()

    End Sub

    Private Sub frmImpresionCoordenadasCopias_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

    Private Sub btnCerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerrar.Click

        Cerrar()

    End Sub

    Private Sub dgv_CellValueChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgv.CellValueChanged

        Modificar()

    End Sub

    Private Sub dgv_FocusedColumnChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles dgv.FocusedColumnChanged

        ' Only Descripcion is locked; focusing any other column makes the grid editable again.
        If dgv.FocusedColumn.ToString = "Descripcion" Then

            dgv.OptionsBehavior.Editable = False

        Else

            dgv.OptionsBehavior.Editable = True

        End If

    End Sub

End Class
