' Prepares the stock-movement report control by formatting the grid, filling the branch and depot
' lookups for the current entity, and adjusting buttons for low resolution; Listando stays True
' only while the lookups load, and AplicarFiltro appends one lookup's selection to a caller-built
' WHERE string.
Partial Public Class ocxReporteMovimientoStock
    Inherits DevExpress.XtraEditors.XtraUserControl

    Sub Inicializar()

        Listando = True

        'DataGridView
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.REPORTE)
        dgv.Appearance.GroupRow.Font = New Drawing.Font(dgv.Appearance.Row.Font.Name, 10, FontStyle.Regular)

        'ComboBox
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Descripcion From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)
        CSistema.SqlToComboBox(cbxDeposito, "Select ID, [Suc-Dep] From VDeposito Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)

        Listando = False

        CambiarFormato()

    End Sub

    Sub AplicarFiltro(ByVal cbx As DevExpress.XtraEditors.LookUpEdit, ByVal campo As String, ByRef Where As String)

        ' With no selection, Where is returned unchanged.
        If cbx.EditValue Is Nothing Then
            Exit Sub
        End If

        ' For example, campo "IDSucursal" with EditValue 3 appends a new line "And IDSucursal=3",
        ' with the value unquoted.
        Where = Where & vbCrLf & "And " & campo & "=" & cbx.EditValue

    End Sub

    Sub CambiarFormato()

        ' Without this setting, both buttons keep their designer size.
        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then

            btnHoy.Size = New Size(60, 22)
            btnMes.Size = New Size(60, 22)

        End If

    End Sub

End Class
