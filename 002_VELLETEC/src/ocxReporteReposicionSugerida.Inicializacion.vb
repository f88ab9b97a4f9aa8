' Lists suggested restocking for one deposit and date range, grouped by product or by one of three
' classifications. Inicializar fills the deposit and classification lookups and sets a default
' range, and the date buttons, grouping radio buttons and btnActualizar all call Listar. Listar
' runs the stored procedure, filters the rows by the chosen classifications and formats the grid.
' The Listando flag is shared by these methods: while it is True, Listar returns at once.
' btnImprimir prints the filtered table that Listar leaves in GridControl1.
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class ocxReporteReposicionSugerida
    Inherits DevExpress.XtraEditors.XtraUserControl

    'CLASES

    'VARIABLES
    Enum ENUMTipoReporte
        PRODUCTO
        CLASIFICACION1
        CLASIFICACION2
        CLASIFICACION3
    End Enum

    ''' <summary>
    ''' Listando stays True while the lookups load and btn3_Click sets the three-month range, so the
    ''' Listar call inside btn3_Click returns at its guard and the control opens with an empty grid.
    ''' </summary>
    Sub Inicializar()

        Listando = True

        'Funciones
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.REPORTE)

        'VentaDeposito
        CSistema.SqlToComboBox(cbxDeposito, "Select ID, [SUC-DEP] From VDeposito Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)

        'Clasificaciones
        CSistema.SqlToComboBox(cbxClasificacion1, "Select ID, Descripcion From VTipoProducto Where IDEntidad=" & vgIDEntidad & " Order By Descripcion", "", True)
        CSistema.SqlToComboBox(cbxClasificacion2, "Select ID, Descripcion From VLinea Where IDEntidad=" & vgIDEntidad & " Order By Descripcion", "", True)
        CSistema.SqlToComboBox(cbxClasificacion3, "Select ID, Descripcion From VSubLinea Where IDEntidad=" & vgIDEntidad & " Order By Descripcion", "", True)


        'Fechas
        btn3_Click(New Object, New System.EventArgs)

        Listando = False

        'Formato
        CambiarFormato()

    End Sub

    Sub CambiarFormato()

        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then

        Else

        End If

    End Sub

    ''' <summary>
    ''' Where is passed ByRef so each call can extend the same expression. A lookup with no value
    ''' leaves Where unchanged, so an unselected classification does not narrow the rows.
    ''' </summary>
    Sub AplicarFiltro(cbx As DevExpress.XtraEditors.LookUpEdit, campo As String, ByRef Where As String)

        If cbx.EditValue Is Nothing Then Exit Sub

        ' Where must already hold a row filter. Example: campo "IDClasificacion2" with value 4
        ' appends "And IDClasificacion2=4" on a new line.
        Where = Where & vbCrLf & "And " & campo & "=" & cbx.EditValue

    End Sub

    Sub Listar()

        ' This guard blocks listings during Inicializar and while another listing is running.
        If Listando = True Then Exit Sub


        ' The check runs before Listando is set, so leaving here does not block later calls. An
        ' empty deposit lookup is not numeric and stops the listing.
        If IsNumeric(cbxDeposito.EditValue) = False Then
            MessageBox.Show("Seleccione un deposito para continuar!", "Deposito", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Listando = True

        Try

        dgv.Columns.Clear()

        ' These checks run in order, so if more than one were checked the last one would win. If
        ' none is checked, TipoReporte keeps its previous value.
        If rdbProducto.Checked = True Then
            TipoReporte = ENUMTipoReporte.PRODUCTO
        End If

        If rdbClasificacion1.Checked = True Then
            TipoReporte = ENUMTipoReporte.CLASIFICACION1
        End If

        If rdbClasificacion2.Checked = True Then
            TipoReporte = ENUMTipoReporte.CLASIFICACION2
        End If

        If rdbClasificacion3.Checked = True Then
            TipoReporte = ENUMTipoReporte.CLASIFICACION3
        End If

        Dim SQL As String

        SQL = "Exec SpViewReposicionSugerida"

        'Parametros
        CSistema.ConcatenarParametro(SQL, "@IDEntidad", vgIDEntidad, False)
        ' Both dates go through FormatoFechaBaseDatos before they are put into the SQL text.
        CSistema.ConcatenarParametro(SQL, "@Desde", CSistema.FormatoFechaBaseDatos(txtDesde.EditValue), False)
        CSistema.ConcatenarParametro(SQL, "@Hasta", CSistema.FormatoFechaBaseDatos(txtHasta.EditValue), False)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", cbxDeposito.EditValue, False)
        CSistema.ConcatenarParametro(SQL, "@Grupo", TipoReporte.ToString, False)
        CSistema.ConcatenarParametro(SQL, "@IncluirNegativos", chkIncluirNegativos.EditValue, False)

        'Clasificaciones
        ' The procedure takes no classification, so the chosen ones filter its rows by their hidden
        ' ID columns, in the grid and in what btnImprimir prints.
        Dim Where As String = "True"
        ' The expression starts as "True", so with no classification chosen it keeps every row.
        ' Example: if classification 1 is 2 and classification 3 is 7, Where becomes "True", then
        ' "And IDClasificacion1=2", then "And IDClasificacion3=7", each on its own line.
        AplicarFiltro(cbxClasificacion1, "IDClasificacion1", Where)
        AplicarFiltro(cbxClasificacion2, "IDClasificacion2", Where)
        AplicarFiltro(cbxClasificacion3, "IDClasificacion3", Where)

        'Llamamos a la funcion
        CSistema.SqlToDataGrid(dgv, SQL, "", 30, True)
        ' SqlToDataGrid puts the procedure result into the grid. The DataView applies Where, and
        ' ToTable copies the matching rows into a new table, so the grid and printing both use
        ' only the filtered rows.
        GridControl1.DataSource = New DataView(GridControl1.DataSource, Where, "", DataViewRowState.CurrentRows).ToTable

        'Quitar las columnas
        CSistema.DataGridColumnasOculas(dgv, {"IDProducto", "IDClasificacion1", "Clasificacion1", "IDClasificacion2", "Clasificacion2", "IDClasificacion3", "Clasificacion3", "Referencia"})

        'Alinear columnas
        CSistema.DataGridColumnasNumericas(dgv, {"Existencia Acual", "Venta", "Sugerido", "Costo Uni.", "Total Costo"}, False, 2)
        CSistema.DataGridColumnasIzquierda(dgv, New String() {})

        'Sumarizar
        ' DataGridColumnasSumatoria adds group sums, so those of the previous listing go first.
        dgv.GroupSummary.Clear()
        CSistema.DataGridColumnasSumatoria(dgv, {"Total Costo"})

        'Columnas Agrupadas
        dgv.Columns.Item("Grupo").Group()
        dgv.BestFitColumns()

        ' After grouping by the Grupo column, expanding every group keeps all rows visible.
        dgv.ExpandAllGroups()

        Finally
        ' Cleared whether or not the load succeeds, so later calls to Listar are not blocked at
        ' the guard.
        Listando = False
        End Try

    End Sub

    Private Sub ocxReporteReposicionSugerida_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

    Private Sub btnActualizar_Click(sender As System.Object, e As System.EventArgs) Handles btnActualizar.Click

        Listar()

    End Sub

    Private Sub btn1_Click(sender As System.Object, e As System.EventArgs) Handles btn1.Click

        ' Each date button sets the range from N months before now up to now and lists right away.
        ' btn1 through btn4 use one to four months.
        txtDesde.EditValue = Now.AddMonths(-1)
        txtHasta.EditValue = Now

        Listar()

    End Sub

    Private Sub btn2_Click(sender As System.Object, e As System.EventArgs) Handles btn2.Click

        txtDesde.EditValue = Now.AddMonths(-2)
        txtHasta.EditValue = Now

        Listar()

    End Sub

    Private Sub btn3_Click(sender As System.Object, e As System.EventArgs) Handles btn3.Click

        txtDesde.EditValue = Now.AddMonths(-3)
        txtHasta.EditValue = Now

        Listar()

    End Sub

    Private Sub btn4_Click(sender As System.Object, e As System.EventArgs) Handles btn4.Click

        txtDesde.EditValue = Now.AddMonths(-4)
        txtHasta.EditValue = Now

        Listar()

    End Sub

    Private Sub btnClasificacion1Null_Click(sender As System.Object, e As System.EventArgs) Handles btnClasificacion1Null.Click
        ' Clearing a classification does not list again. The change takes effect on the next call
        ' to Listar.
        cbxClasificacion1.EditValue = Nothing
    End Sub

    Private Sub btnClasificacion2Null_Click(sender As System.Object, e As System.EventArgs) Handles btnClasificacion2Null.Click
        cbxClasificacion2.EditValue = Nothing
    End Sub

    Private Sub btnClasificacion3Null_Click(sender As System.Object, e As System.EventArgs) Handles btnClasificacion3Null.Click
        cbxClasificacion3.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' Each change in the grouping choice lists again at once with the newly checked option.
    ''' </summary>
    Private Sub rdbProducto_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbProducto.CheckedChanged
        Listar()
    End Sub

    Private Sub rdbClasificacion1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbClasificacion1.CheckedChanged
        Listar()
    End Sub

    Private Sub rdbClasificacion2_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbClasificacion2.CheckedChanged
        Listar()
    End Sub

    Private Sub rdbClasificacion3_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbClasificacion3.CheckedChanged
        Listar()
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Dim impresion As New CImpresionTicket

        ' Passes the filtered table and whether grouping by classification 1 is selected.
        impresion.ImprimirCompraSugerida(GridControl1.DataSource, rdbClasificacion1.Checked)

    End Sub
End Class
