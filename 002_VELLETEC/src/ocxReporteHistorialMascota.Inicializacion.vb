' User control that shows a pet's history report in a DevExpress grid grouped by month. On load it
' styles the grid while the Listando flag is set, which also keeps Listar from running during
' setup. Listar then runs a stored procedure for the current entity, the pet and the date range,
' and binds the result to the grid. The date buttons set that range and refresh the list, and
' Listando blocks overlapping refreshes.
Partial Public Class ocxReporteHistorialMascota
    Inherits DevExpress.XtraEditors.XtraUserControl

    Sub Inicializar()

        Listando = True

        ' Aspecto
        dgv.Appearance.Row.Font = New Font(dgv.Appearance.Row.Font.Name, 10)
        dgv.RowHeight = 25

        dgv.Appearance.HeaderPanel.ForeColor = Color.DimGray
        dgv.Appearance.HeaderPanel.Font = New Font(dgv.Appearance.HeaderPanel.Font.Name, 10, FontStyle.Bold)

        'Diseño
        ' Agrupaciones
        dgv.Appearance.GroupRow.Font = New Font(dgv.Appearance.Row.Font.Name, 12, FontStyle.Regular)
        dgv.Appearance.GroupRow.BackColor = Color.WhiteSmoke
        dgv.Appearance.GroupRow.ForeColor = Color.Black

        ' Group rows show only the grouped value's text, without the column caption.
        dgv.GroupFormat = "{1}"
        dgv.GroupRowHeight = 30

        ' Opciones visibles
        dgv.OptionsView.ShowIndicator = False
        dgv.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.True
        dgv.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.True
        dgv.OptionsView.RowAutoHeight = False

        ' Listando is cleared here so that later Listar calls are no longer blocked.
        Listando = False

        'Tamaño
        CambiarFormato()

    End Sub

    Sub AplicarFiltro(ByRef SQL As String, cbx As DevExpress.XtraEditors.LookUpEdit, campo As String, ByRef ColumnasFiltro() As String, ByRef Where As String)

        Dim indice As Integer

        ' With no selection, neither ColumnasFiltro nor Where changes.
        If cbx.EditValue Is Nothing Then
            Exit Sub
        End If

        ' Grows the array by one slot. With 2 entries, indice is 2, and ReDim Preserve to upper
        ' bound 2 gives 3 slots with the new field last.
        indice = ColumnasFiltro.Count
        ReDim Preserve ColumnasFiltro(indice)
        ColumnasFiltro(indice) = campo

        ' Each selected filter adds a new line of the form "And campo=value", with the edit value
        ' inserted as it is.
        Where = Where & vbCrLf & "And " & ColumnasFiltro(indice) & "=" & cbx.EditValue

    End Sub

    Sub CambiarFormato()

        ' Only low-resolution setups shrink the period buttons; otherwise the designer sizes stay.
        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then

            'Botones de Periodo
            btnHoy.Size = New Size(60, 22)
            btnMes.Size = New Size(60, 22)

        End If

    End Sub

    Sub Listar()

        If Listando = True Then
            Exit Sub
        End If

        Listando = True

        ' Clears columns and group summaries so nothing from the previous result carries over to
        ' the new binding.
        dgv.Columns.Clear()
        dgv.GroupSummary.Clear()

        Dim SQL As String = "Exec SpViewMascota"

        'Cabecera
        CSistema.ConcatenarParametro(SQL, "@IDEntidad", vgIDEntidad, False)
        CSistema.ConcatenarParametro(SQL, "@IDMascota", IDMascota, False)
        CSistema.ConcatenarParametro(SQL, "@Desde", CSistema.FormatoFechaDesdeHastaBaseDatos(txtDesde.EditValue, True, False), False)
        CSistema.ConcatenarParametro(SQL, "@Hasta", CSistema.FormatoFechaDesdeHastaBaseDatos(txtHasta.EditValue, False, True), False)
        CSistema.ConcatenarParametro(SQL, "@Reporte", "HISTORIAL", False)

        'Listar
        Dim dt As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

        'Grilla
        CSistema.dtToGrid(dgv, dt)

        ' An empty result leaves no "Mes" column to group by, so Listar stops here but still
        ' resets Listando so later refreshes can run.
        If dgv.Columns.Count = 0 Then
            Listando = False
            Exit Sub
        End If

        dgv.Columns("Mes").Group()
        dgv.ExpandAllGroups()
        dgv.BestFitColumns()

        'Formato de columnas
        CSistema.DataGridColumnasNumericas(dgv, {"Cantidad", "PrecioUnitario", "Total"}, False, 2)
        CSistema.DataGridColumnasCentradas(dgv, {"FechaEmision"})
        CSistema.DataGridColumnasSumatoria(dgv, {"Total"})

        Listando = False

    End Sub

    Private Sub ocxReporteHistorialMascota_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Call Inicializar()

    End Sub

    Private Sub btnActualizar_Click(sender As System.Object, e As System.EventArgs) Handles btnActualizar.Click

        Call Listar()

    End Sub

    Private Sub btnHoy_Click(sender As System.Object, e As System.EventArgs) Handles btnHoy.Click

        ' Setting both ends to now limits the report to today's range.
        txtDesde.EditValue = Now
        txtHasta.EditValue = Now

        Call Listar()

    End Sub

    Private Sub btnSemana_Click(sender As System.Object, e As System.EventArgs) Handles btnSemana.Click

        ' The week range runs from CSistema.PrimerDiaSemana up to now.
        Me.txtDesde.EditValue = CSistema.PrimerDiaSemana

        txtHasta.EditValue = Now

        Call Listar()

    End Sub

End Class
