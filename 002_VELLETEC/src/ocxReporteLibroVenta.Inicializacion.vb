' Prepares the sales-book report control: Inicializar sets the grid format, loads the entity's
' branches, defaults the date range to month start through now, picks default ordering and then
' calls CambiarFormato. AplicarFiltro adds one equality condition per selected lookup to a WHERE
' string.
Partial Public Class ocxReporteLibroVenta
    Inherits DevExpress.XtraEditors.XtraUserControl

    Sub Inicializar()

        Listando = True

        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.REPORTE)
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Descripcion From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)

        txtDesde.EditValue = CSistema.PrimerDiaMes()
        txtHasta.EditValue = Now


        cbxOrdenado.SelectedIndex = 1
        cbxOrdenadoTipo.SelectedIndex = 1
        rdbGeneral.Checked = True

        Listando = False

        CambiarFormato()

    End Sub

    Sub AplicarFiltro(ByRef SQL As String, ByVal cbx As DevExpress.XtraEditors.LookUpEdit, ByVal campo As String, ByRef ColumnasFiltro() As String, ByRef Where As String)

        ' With no selection, ColumnasFiltro and Where are left unchanged.
        If IsNothing(cbx.EditValue) = True Then
            Exit Sub
        End If

        ' Grows the array by one, e.g. two columns gives i=2, size three, campo at index 2.
        Dim i As Integer = ColumnasFiltro.Count
        ReDim Preserve ColumnasFiltro(i)
        ColumnasFiltro(i) = campo

        ' Where general
        Where = Where & vbCrLf & "And " & ColumnasFiltro(i) & "=" & cbx.EditValue

    End Sub

    Sub CambiarFormato()

        ' Buttons shrink only when this setting is True.
        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then
            btnHoy.Size = New Size(60, 22)
            btnMes.Size = New Size(60, 22)
        End If

    End Sub

End Class
