' Fills a DevExpress grid with a payment-method report for the current entity and a date range,
' optionally narrowed by terminal and user. The refresh button, each date button and each change
' of the terminal or user combo call Listar. Listar builds the SQL text, lets AplicarFiltro add
' the combo filters, and loads the grid through CSistema. It then groups the rows by terminal and
' payment method and formats the columns. The Listando flag keeps an overlapping call from
' rebuilding the grid, and RowStyle colours each data row by its Estado text.
Imports System.Data.SqlClient
Imports ClasesCompartidas
Imports DevExpress.XtraEditors

Partial Public Class ocxReporteFormaPago
    Inherits DevExpress.XtraEditors.XtraUserControl

    Enum ENUMTipoReporte

        General = 1

    End Enum

    Sub Listar()

        ' Re-entrancy guard: combo changes made during a refresh would otherwise start a second
        ' rebuild of the same grid.
        If Listando = True Then
            Exit Sub
        End If

        Listando = True

        'Limpiamos
        dgv.Columns.Clear()
        dgv.GroupSummary.Clear()

        Dim Where As String
        Dim OrderBy As String

        ' Despite its name, Where holds the whole SELECT statement; the two dates go through the
        ' same formatter with opposite flags.
        Where = "Select * From VFormaPagoReporte " & _
                    "Where IDEntidad=" & vgIDEntidad & _
                    " And (Fecha Between '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtDesde.EditValue, True, False) & _
                    "' And '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtHasta.EditValue, False, True) & "') "


        Dim ColumnasFiltro(-1) As String
        ' Where is passed both as the text to extend and as the variable that receives the result.
        AplicarFiltro(Where, cbxTerminal, "IDTerminal", ColumnasFiltro, Where)
        AplicarFiltro(Where, cbxUsuario, "IDUsuario", ColumnasFiltro, Where)
        OrderBy = " Order By Ticket, Orden"

        Try
            CSistema.SqlToDataGrid(dgv, Where & OrderBy, , 30, True)
        Catch ex As Exception
            Exit Sub
        End Try

        ' No columns means nothing was loaded, so grouping and formatting are skipped and the
        ' guard is released.
        If dgv.Columns.Count = 0 Then
            Listando = False
            Exit Sub
        End If

        ' Terminal is grouped first, so it is the outer level and payment method is nested under
        ' it.
        dgv.Columns("Terminal").Group()
        dgv.Columns("FormaPago").Group()

        dgv.ExpandAllGroups()

        'Formato
        CSistema.DataGridColumnasOculas(dgv, {"IDEntidad", "IDTransaccion", "IDUsuario", "IDTerminal", "Orden"})
        CSistema.DataGridColumnasNumericas(dgv, {"Importe"}, False, 2)
        CSistema.DataGridColumnasCentradas(dgv, {"Fecha", "Caja", "Factura", "Estado"})
        CSistema.DataGridColumnasSumatoria(dgv, {"Importe"})
        dgv.BestFitColumns()

        Listando = False

    End Sub

    Private Sub ocxReporteFormaPago_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnActualizar_Click(sender As Object, e As EventArgs) Handles btnActualizar.Click
        Listar()
    End Sub


    Private Sub btnHoy_Click(sender As Object, e As EventArgs) Handles btnHoy.Click
        txtDesde.EditValue = Now()
        txtHasta.EditValue = Now()
        Listar()
    End Sub

    Private Sub btnSemana_Click(sender As Object, e As EventArgs) Handles btnSemana.Click

        txtDesde.EditValue = CSistema.PrimerDiaSemana

        txtHasta.EditValue = Now()
        Listar()
    End Sub

    Private Sub btnMes_Click(sender As Object, e As EventArgs) Handles btnMes.Click
        txtDesde.EditValue = CSistema.PrimerDiaMes
        txtHasta.EditValue = Now()
        Listar()
    End Sub


    Private Sub btnEsteAño_Click(sender As Object, e As EventArgs) Handles btnEsteAño.Click
        ' Day and month are both 01, so the string reads as January 1 whichever order the culture
        ' expects; for example, the year 2024 gives "01/01/2024".
        txtDesde.EditValue = CDate("01/01/" & Now.Year)
        txtHasta.EditValue = Now()
        Listar()
    End Sub

    Private Sub btnTerminalNull_Click(sender As Object, e As EventArgs) Handles btnTerminalNull.Click
        ' Clearing the value raises EditValueChanged, and that handler refreshes the list.
        cbxTerminal.EditValue = Nothing
    End Sub

    Private Sub cbxTerminal_EditValueChanged(sender As Object, e As EventArgs) Handles cbxTerminal.EditValueChanged
        Listar()
    End Sub

    Private Sub cbxUsuario_EditValueChanged(sender As Object, e As EventArgs) Handles cbxUsuario.EditValueChanged
        Listar()
    End Sub


    Private Sub btnUsuarioNull_Click(sender As Object, e As EventArgs) Handles btnUsuarioNull.Click
        cbxUsuario.EditValue = Nothing
    End Sub

    Private Sub dgv_RowStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles dgv.RowStyle

        Dim dgv As DevExpress.XtraGrid.Views.Grid.GridView = sender


        ' Negative handles belong to group rows, which have no Estado cell of their own.
        If e.RowHandle >= 0 Then

            Dim Estado As String = dgv.GetRowCellDisplayText(e.RowHandle, dgv.Columns("Estado"))

            ' The comparison ignores case; any other status keeps the default background.
            If Estado.ToUpper = "FACTURADO" Then
                e.Appearance.BackColor = Color.MintCream
            End If

            If Estado.ToUpper = "ANULADO" Then
                e.Appearance.BackColor = Color.LightYellow
            End If

        End If

    End Sub

End Class
