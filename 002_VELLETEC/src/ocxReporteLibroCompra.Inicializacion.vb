' Prepares a report control: it formats the grid, loads a branch combo for the current entity, and
' sets a date range and default sort and option choices. It then resizes two buttons for
' low-resolution setups. AplicarFiltro adds equality conditions taken from lookup editors to a
' WHERE string.
Partial Public Class ocxReporteLibroCompra
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public Sub Inicializar()

        ' Listando is True only while controls are filled and defaults set, and is cleared before
        ' CambiarFormato runs.
        Listando = True

        ''''Grilla
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.REPORTE)

        ''''Estructura de Combos
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Descripcion From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)

        ''''Valores Fijos
        txtDesde.EditValue = CSistema.PrimerDiaMes()
        ' The default range runs from the first day of the current month to the present moment.
        txtHasta.EditValue = Now

        ''''Valores por Defecto
        cbxOrdenado.SelectedIndex = 1
        cbxOrdenadoTipo.SelectedIndex = 1
        rdbGeneral.Checked = True

        Listando = False

        CambiarFormato()

    End Sub

    Public Sub AplicarFiltro(ByRef SQL As String, ByVal cbx As DevExpress.XtraEditors.LookUpEdit, ByVal campo As String, ByRef ColumnasFiltro() As String, ByRef Where As String)

        ' A lookup with no selection adds neither a column nor a condition.
        If cbx.EditValue Is Nothing Then
            Exit Sub
        End If

        ' Example: with 2 existing entries, i is 2, ReDim grows the array to indices 0..2, and
        ' campo lands at index 2.
        Dim i As Integer = ColumnasFiltro.Count
        ReDim Preserve ColumnasFiltro(i)

        ColumnasFiltro(i) = campo
        Where = Where & vbCrLf & "And " & ColumnasFiltro(i) & "=" & cbx.EditValue

    End Sub

    Public Sub CambiarFormato()

        ' The buttons keep their designed sizes unless this setting is True.
        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then
            Me.btnHoy.Size = New Size(60, 22)
            Me.btnMes.Size = New Size(60, 22)
        End If

    End Sub

End Class
