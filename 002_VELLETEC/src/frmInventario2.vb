''' <summary>
''' Lists inventory records for a date range in a DevExpress grid grouped by Grupo, with totals for
''' all rows and for positive and negative adjustments. On load, Inicializar formats the grid, sets
''' both dates to today and then clears the Listando flag. Until that happens, Listar does nothing.
''' The date shortcut buttons set the range and call Listar. Nuevo opens frmInventario and lists
''' again only when that form reports it was processed. The row style handler colours rows and the
''' Ajuste cell by the sign of the adjustment.
''' </summary>
Public Class frmInventario2

    Dim CSistema As New CSistema
    Dim CArchivoInicio As New CArchivoInicio

    ''' <summary>
    ''' Gate for Listar: while True, Listar exits at once. It starts True, so nothing is queried
    ''' before Inicializar finishes.
    ''' </summary>
    Property Listando As Boolean = True

    Sub Inicializar()

        Listando = True

        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.REPORTE)

        dtpDesde.EditValue = Now
        dtpHasta.EditValue = Now

        CargarInformacion()

        Listando = False

    End Sub

    Sub CargarInformacion()

    End Sub
    ''' <summary>
    ''' Builds an Exec SpViewInventario call with the entity and both dates, fills the grid, then
    ''' formats, groups and totals it.
    ''' </summary>
    Sub Listar()

        'Controles
        If Listando = True Then
            Exit Sub
        End If

        Listando = False

        'Consultar
        Dim Consulta As String = "Exec SpViewInventario"

        'Enviar Parametros
        CSistema.ConcatenarParametro(Consulta, "@IDEntidad", vgIDEntidad, False)
        CSistema.ConcatenarParametro(Consulta, "@Desde", CSistema.FormatoFechaDesdeHastaBaseDatos(dtpDesde.EditValue, True, False), False)
        ' The two boolean flags are swapped between the Desde and Hasta bounds.
        CSistema.ConcatenarParametro(Consulta, "@Hasta", CSistema.FormatoFechaDesdeHastaBaseDatos(dtpHasta.EditValue, False, True), False)

        CSistema.SqlToDataGrid(dgv, Consulta, "", 30, True)

        CSistema.DataGridColumnasNumericas(dgv, {"Exis. Ante.", "Conteo", "Ajuste", "Costo Uni", "Total"}, False, 2)
        CSistema.DataGridColumnasCentradas(dgv, {"Hora", "Numero", "CodigoBarra"})
        ' Removes group summaries left from a previous listing before the Ajuste and Total sums
        ' are set again.
        dgv.GroupSummary.Clear()
        CSistema.DataGridColumnasSumatoria(dgv, {"Ajuste", "Total"})

        dgv.Columns("Grupo").Group()
        dgv.ExpandAllGroups()

        dgv.BestFitColumns()

        'Calcular
        lblTotal.Text = CSistema.FormatoMoneda(CSistema.gridSumColumn(dgv, "Total"), False)

        ' The extra arguments filter on Ajuste, so only rows with a positive Ajuste feed the first
        ' sum and only rows with a negative Ajuste feed the second. Rows with an Ajuste of zero
        ' count in lblTotal only.
        lblDiferenciaPositiva.Text = CSistema.FormatoMoneda(CSistema.gridSumColumn(dgv, "Total", "Ajuste", ">", "0"), False)
        lblDiferenciaNegativo.Text = CSistema.FormatoMoneda(CSistema.gridSumColumn(dgv, "Total", "Ajuste", "<", "0"), False)

        lblDiferenciaPositiva.ForeColor = Color.GreenYellow
        lblDiferenciaNegativo.ForeColor = Color.OrangeRed

        ' DataRowCount counts data rows, not group rows.
        lblCantidadTotal.Text = CSistema.FormatoMoneda(dgv.DataRowCount, False)

    End Sub
    Sub Nuevo()

        Dim frm As New frmInventario

        FGMostrarFormulario(Me, frm, "Inventario", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        ' A cancelled or unprocessed entry leaves the grid as it was.
        If frm.Procesado = False Then
            Exit Sub
        End If

        Listar()

    End Sub
    Private Sub frmInventario2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnRegistrosDelDia_Click(sender As Object, e As EventArgs) Handles btnRegistrosDelDia.Click
        dtpDesde.EditValue = Now
        dtpHasta.EditValue = Now
        Listar()
    End Sub

    Private Sub btnRegistrosDelMes_Click(sender As Object, e As EventArgs) Handles btnRegistrosDelMes.Click
        dtpDesde.EditValue = CSistema.PrimerDiaMes
        dtpHasta.EditValue = CSistema.UltimoDiaMes
        Listar()
    End Sub

    Private Sub btnRegistrosDelAño_Click(sender As Object, e As EventArgs) Handles btnRegistrosDelAño.Click
        dtpDesde.EditValue = CSistema.PrimerDiaAño
        dtpHasta.EditValue = CSistema.UltimoDiaAño
        Listar()
    End Sub

    Private Sub btnRegistrosFecha_Click(sender As Object, e As EventArgs) Handles btnRegistrosFecha.Click

        ' EditValue may be empty or not a date, so both bounds are checked before querying.
        If Not (IsDate(dtpDesde.EditValue) And IsDate(dtpHasta.EditValue)) Then
            MessageBox.Show("Ingrese un rango de fechas valido!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Years below 1000 are also rejected, which catches near-minimum DateTime values that pass
        ' IsDate.
        If dtpDesde.DateTime.Year < 1000 Then
            MessageBox.Show("Ingrese un rango de fechas valido!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If dtpHasta.DateTime.Year < 1000 Then
            MessageBox.Show("Ingrese un rango de fechas valido!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Listar()

    End Sub

    Private Sub btnSucursalNull_Click(sender As Object, e As EventArgs) Handles btnSucursalNull.Click
        ' Only clears the deposit selector; Listar does not send the deposit to the query.
        cbxDeposito.EditValue = Nothing
    End Sub

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        Nuevo()
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub dgv_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles dgv.RowCellStyle

        Dim GridView As DevExpress.XtraGrid.Views.Grid.GridView = sender

        ' In the Ajuste cell, bold text is red for negative values and dark green for positive
        ' ones.
        If e.Column.FieldName = "Ajuste" Then

            Dim diferencia As Decimal = Convert.ToDecimal(GridView.GetRowCellValue(e.RowHandle, "Ajuste"))

            If diferencia < 0 Then
                e.Appearance.Font = New Font(e.Appearance.Font.Name, e.Appearance.Font.Size, FontStyle.Bold)
                e.Appearance.ForeColor = Color.Red
            ElseIf diferencia > 0 Then
                e.Appearance.Font = New Font(e.Appearance.Font.Name, e.Appearance.Font.Size, FontStyle.Bold)
                e.Appearance.ForeColor = Color.DarkGreen
            Else
                e.Appearance.BackColor = Color.White
            End If

        End If

        ' Group rows have negative handles, so only data rows get a tint. For data rows this
        ' background overrides the white set above, since it is applied afterwards.
        If e.RowHandle >= 0 Then

            Dim vDiferencia As Decimal = Convert.ToDecimal(GridView.GetRowCellValue(e.RowHandle, "Ajuste"))

            If vDiferencia < 0 Then
                e.Appearance.BackColor = Color.MistyRose
            ElseIf vDiferencia > 0 Then
                e.Appearance.BackColor = Color.Honeydew
            Else
                e.Appearance.BackColor = Color.White
            End If

        End If

    End Sub

End Class
