' Connects the print-layout form's controls to helper methods of the same partial class, most of
' them unshown here. Handlers pass either the header grid dgvCabecera or the detail grid
' dgvDetalle to those helpers, along with a Boolean. The document selected in cbxDocumento is the
' state they all share: handlers that need it check it first. Changing that value, leaving the
' combo, or a change to its properties each call CargarDocumento, so one selection can load the
' document more than once. ModificarOpciones is the only method here that builds and runs a
' database call itself; it reads back a row with Procesado and Mensaje columns.
Partial Public Class frmImpresion
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub ModificarOpciones()

        ' A value of 0 counts as no document chosen, and SpFormularioImpresion is not called in
        ' that case.
        If cbxDocumento.EditValue = 0 Then
            MessageBox.Show("Seleccione correctamente un FormularioImpresion para continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Each ConcatenarParametro call appends one named argument to this Exec text, so the
        ' arguments appear in the statement in the order of these calls. The values come straight
        ' from the option controls on the form.
        Dim SQL As String = "Exec SpFormularioImpresion "
        CSistema.ConcatenarParametro(SQL, "@IDFormularioImpresion", cbxDocumento.EditValue, False)
        CSistema.ConcatenarParametro(SQL, "@Detalle", chkDetalle.Checked, False)
        CSistema.ConcatenarParametro(SQL, "@CantidadDetalle", nudCantidadDetalle.Value, False)
        CSistema.ConcatenarParametro(SQL, "@Copias", nudCopia.Value, False)
        CSistema.ConcatenarParametro(SQL, "@Operacion", "OPCIONES", False)

        ' A Nothing result and a table with no rows both get the same generic database error,
        ' because both mean the expected status row never came back.
        Dim dtRetorno As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)
        If dtRetorno Is Nothing Then
            MessageBox.Show("Error con la base de datos", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If dtRetorno.Rows.Count = 0 Then
            MessageBox.Show("Error con la base de datos", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The procedure signals a rejection with Procesado False and explains it in Mensaje. On
        ' success nothing is shown and the document is not reloaded.
        If dtRetorno.Rows(0)("Procesado") = False Then
            MessageBox.Show(dtRetorno.Rows(0)("Mensaje"), "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

    End Sub

    Public Sub SeleccionarImpresora()
        'Mostramos el formulario de Configuracion
        Dim frm As New frmImpresionImpresora
        FGMostrarFormulario(Me, frm, "Impresoras", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)
        ' CargarImpresora runs after FGMostrarFormulario returns, so the printer shown on this
        ' form is read again after the printer form has been used.
        CargarImpresora()
    End Sub

    Private Sub frmImpresion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnNuevo_Click(sender As Object, e As EventArgs) Handles btnNuevo.Click
        NuevoDocumento()
    End Sub

    Private Sub cbxDocumento_Leave(sender As Object, e As EventArgs) Handles cbxDocumento.Leave
        CargarDocumento()
    End Sub

    Private Sub cbxDocumento_PropertiesChanged(sender As Object, e As EventArgs) Handles cbxDocumento.PropertiesChanged
        CargarDocumento()
    End Sub

    ''' <summary>
    ''' With no selected row there is no IDDetalleFormularioImpresion to read. Otherwise the focused
    ''' row's ID is turned into text, then into an Integer, for SeleccionCampo.
    ''' </summary>
    Private Sub dgvCabecera_FocusedRowChanged(sender As Object, e As EventArgs) Handles dgvCabecera.FocusedRowChanged
        If dgvCabecera.SelectedRowsCount = 0 Then
            Exit Sub
        End If
        SeleccionCampo(CInt(dgvCabecera.GetRowCellValue(dgvCabecera.FocusedRowHandle, "IDDetalleFormularioImpresion").ToString))
    End Sub

    Private Sub btnAgregarCabecera_Click(sender As Object, e As EventArgs) Handles btnAgregarCabecera.Click
        ' For AgregarCampo and EliminarCampo the Boolean is False for the header grid and True for
        ' the detail grid.
        AgregarCampo(dgvCabecera, False)
    End Sub

    Private Sub dgvCabecera_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvCabecera.CellValueChanged
        ' Every finished cell edit is sent at once through ModificarCampo, so grid changes need no
        ' separate save step.
        ModificarCampo(dgvCabecera, False)
    End Sub

    Private Sub btnAplicar_Click(sender As Object, e As EventArgs) Handles btnAplicarTipo.Click, btnAplicar.Click
        ' Both buttons share this handler, and the open tab picks the grid: XtraTabPage1 uses the
        ' header grid, XtraTabPage2 the detail grid. Any other tab does nothing.
        Select Case tcFormulario.SelectedTabPage.Name
            Case "XtraTabPage1"
                ModificarCampo(dgvCabecera, False)
            Case "XtraTabPage2"
                ModificarCampo(dgvDetalle, False)
        End Select

    End Sub

    Private Sub btnActualizar_Click(sender As Object, e As EventArgs) Handles btnActualizar.Click
        If cbxDocumento.EditValue Is Nothing Then
            MessageBox.Show("Seleccione un Formato de Impresion!", "Atencion", MessageBoxButtons.OK)
            Exit Sub
        End If
        CargarDocumento()
    End Sub

    Private Sub btnPrevisualizar_Click(sender As Object, e As EventArgs) Handles btnPrevisualizar.Click
        ' The same routine serves preview and printing; True means print.
        Previsualizar(False)
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Previsualizar(True)
    End Sub

    Private Sub btnEstablecerPapel_Click(sender As Object, e As EventArgs) Handles btnEstablecerPapel.Click
        EstablecerPapel()
    End Sub

    Private Sub btnAplicarConfiguracion_Click(sender As Object, e As EventArgs) Handles btnAplicarConfiguracion.Click
        ModificarOpciones()
    End Sub

    Private Sub nudZoom_ValueChanged(sender As Object, e As EventArgs) Handles nudZoom.ValueChanged
        ' Zoom is kept at 1 or more before it reaches ppd.Zoom; for example, 0 or -5 becomes 1.
        If nudZoom.Value <= 0 Then
            nudZoom.Value = 1
        End If
        ppd.Zoom = nudZoom.Value
    End Sub

    Private Sub btnAgregarCampoDetalle_Click(sender As Object, e As EventArgs) Handles btnAgregarCampoDetalle.Click
        AgregarCampo(dgvDetalle, True)
    End Sub

    Private Sub dgvDetalle_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvDetalle.CellValueChanged
        ' The detail grid also passes False here. For ModificarCampo the Boolean does not tell the
        ' grids apart; only lklAplicarATodos passes True.
        ModificarCampo(dgvDetalle, False)
    End Sub

    Private Sub dgvDetalle_FocusedRowChanged(sender As Object, e As EventArgs) Handles dgvDetalle.FocusedRowChanged
        If dgvDetalle.SelectedRowsCount = 0 Then
            Exit Sub
        End If
        SeleccionCampo(CInt(dgvDetalle.GetRowCellValue(dgvDetalle.FocusedRowHandle, "IDDetalleFormularioImpresion").ToString))
    End Sub

    Private Sub btnEliminarCabecera_Click(sender As Object, e As EventArgs) Handles btnEliminarCabecera.Click
        EliminarCampo(dgvCabecera, False)
    End Sub

    Private Sub btnEliminarCampoDetalle_Click(sender As Object, e As EventArgs) Handles btnEliminarCampoDetalle.Click
        EliminarCampo(dgvDetalle, True)
    End Sub

    Private Sub lklCorrdenadasCopias_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lklCorrdenadasCopias.LinkClicked

        EstablecerCoordenadasCopias()

    End Sub

    Private Sub lklSeleccionarImpresora_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lklSeleccionarImpresora.LinkClicked

        ' Without a selected document there is nothing to tie a printer to, so the printer form is
        ' not opened.
        If cbxDocumento.EditValue Is Nothing Then
            MessageBox.Show("Seleccione un formulario para continuar", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        SeleccionarImpresora()

    End Sub


    Private Sub dgvCabecera_CustomRowCellEdit(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles dgvCabecera.CustomRowCellEdit

        If e.Column.FieldName = "PosicionX" Then
            Exit Sub
        End If

        Dim PosicionX As String = dgvCabecera.GetRowCellValue(e.RowHandle, dgvCabecera.Columns("PosicionX")).ToString

    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

    Private Sub dgvCabecera_FocusedColumnChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles dgvCabecera.FocusedColumnChanged

        ' The grid is made read-only while the column whose text is Campo has focus, and editable
        ' for every other column, so that column cannot be edited in place.
        If dgvCabecera.FocusedColumn.ToString = "Campo" Then
            dgvCabecera.OptionsBehavior.Editable = False
        Else
            dgvCabecera.OptionsBehavior.Editable = True
        End If

    End Sub

    Private Sub lklAplicarATodos_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lklAplicarATodos.LinkClicked

        If cbxDocumento.EditValue Is Nothing Then
            MessageBox.Show("Seleccione un formulario para continuar", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' This is the only call that passes True to ModificarCampo, and it always works on the
        ' header grid, whichever tab is open.
        ModificarCampo(dgvCabecera, True)

    End Sub

    ''' <summary>
    ''' Both radio buttons share this handler. Checking one clears the other, so at most one
    ''' orientation stays selected.
    ''' </summary>
    Private Sub rdbVertical_CheckedChanged(sender As Object, e As EventArgs) Handles rdbHorizontal.CheckedChanged, rdbVertical.CheckedChanged

        If rdbVertical.Checked = True Then
            rdbHorizontal.Checked = False
        End If

        If rdbHorizontal.Checked = True Then
            rdbVertical.Checked = False
        End If

    End Sub

    Private Sub cbxDocumento_EditValueChanged(sender As Object, e As EventArgs) Handles cbxDocumento.EditValueChanged

        ' Clearing the combo also raises this event, so the warning appears whenever the selection
        ' is removed, not just when a load is asked for.
        If cbxDocumento.EditValue Is Nothing Then
            MessageBox.Show("Seleccione un Formato de Impresion!", "Atencion", MessageBoxButtons.OK)
            Exit Sub
        End If
        CargarDocumento()

    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        EliminarDocumento()
    End Sub

End Class
