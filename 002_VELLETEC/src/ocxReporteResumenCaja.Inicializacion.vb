Partial Public Class ocxReporteResumenCaja
    Inherits DevExpress.XtraEditors.XtraUserControl

    ' The month last listed, which ACTUALIZAR lists again; the current month until one is chosen.
    Dim MesListado As Integer = Now.Month

    ''' <summary>
    ''' Sets up the grid's report format and defaults the year to the current one.
    ''' </summary>
    Sub Inicializar()
        ' Raised while the year is set, so any Listar call made during setup returns without
        ' running a query.
        Listando = True
        CSistema.DataGridFormat(Me.dgv, CSistema.NUMFormatoGrilla.REPORTE)
        Me.txtAño.EditValue = Now.Year

        Listando = False
    End Sub

    ''' <summary>
    ''' Loads the cash summary for the chosen month of the year in txtAño and rebuilds the grid and
    ''' chart. Mes is passed to the procedure unchecked.
    ''' </summary>
    Sub Listar(ByVal Mes As Integer)
        ' Returns at once if a load or the setup is in progress, so a nested call cannot start a
        ' second query over the same grid.
        If Listando = True Then
            Exit Sub
        End If

        Listando = True
        MesListado = Mes

        Try

        ' The year comes straight from the spin editor, so the query uses whatever value it holds
        ' when the call is made.
        Dim SQLCtrn As String = "Exec SpViewResumenCaja @IDEntidad=" & vgIDEntidad & ", @Año=" & Me.txtAño.EditValue & ", @Mes=" & Mes

        Me.dgv.GroupSummary.Clear()
        CSistema.SqlToDataGrid(Me.dgv, SQLCtrn, "", 30, True)
        ' Runs only after the grid has been filled from the query.
        Chart()

        ' These names must match the result columns exactly. The same list is used for the totals
        ' row below, so a new amount column needs adding to both.
        CSistema.DataGridColumnasNumericas(Me.dgv, {"Efectivo", "Debito+Trans.", "T. Credito", "Otros", "Entradas", "Salidas", "Total"}, False, 2)
        CSistema.DataGridColumnasCentradas(Me.dgv, {"Dia", "Hora"})
        CSistema.DataGridColumnasSumatoria(Me.dgv, {"Efectivo", "Debito+Trans.", "T. Credito", "Otros", "Entradas", "Salidas", "Total"})

        ' The result must include a "Sucursal" column, because the rows are grouped by branch.
        dgv.Columns("Sucursal").Group()
        ' Expands the groups so each branch's daily rows show without a click.
        dgv.ExpandAllGroups()

        Finally
            ' Cleared only after formatting and grouping, so no reload can start partway through,
            ' and also when a step throws, so a failed load does not block the next.
            Listando = False
        End Try

    End Sub

End Class
