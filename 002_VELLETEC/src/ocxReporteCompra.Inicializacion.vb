' Loads a purchase-detail report into the grid dgv, grouped by Grupo with a sum of Total, for the
' current entity, a date range and an optional supplier. On Load, Inicializar formats the grid,
' fills the supplier lookup, calls btnEsteAño_Click and adjusts button sizes. Listar runs when
' Actualizar is clicked and rebuilds the grid from scratch each time. The shared flag Listando
' makes any Listar call return at once while it is True.
Partial Public Class ocxReporteCompra
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public Sub Inicializar()

        'Variables
        Listando = True

        'Funciones
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.REPORTE)
        ' Listando stays True during this load, so any Listar call reached meanwhile exits without
        ' querying.
        CSistema.SqlToComboBox(cbxProveedor, "Select ID, 'Proveedor'=RazonSocial + '(' + RUC + ')' From VProveedor Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)

        Listando = False

        'Referencias
        btnEsteAño_Click(New Object, New EventArgs)

        CambiarFormato()

    End Sub

    Public Sub CambiarFormato()

        If vgConfiguracionesTPV.Item("HabilitarResolucionBaja") = True Then
            btnHoy.Size = New Size(60, 22)
            btnMes.Size = New Size(60, 22)
        End If

    End Sub


    Public Sub AplicarFiltro(ByVal cbx As DevExpress.XtraEditors.LookUpEdit, ByVal campo As String, ByRef Where As String)

        ' With no supplier chosen, Where is left unchanged; with EditValue 7 and campo IDProveedor
        ' it gains a new line "And IDProveedor=7".
        If cbx.EditValue Is Nothing Then
            Exit Sub
        End If

        Where = Where & vbCrLf & "And " & campo & "=" & cbx.EditValue

    End Sub


    Public Sub Listar()

        'Controlamos que no se este listando
        If Listando = True Then
            Exit Sub
        End If

        'Variables
        Listando = True

        Try

        'Limpiar el Grid
        dgv.Columns.Clear()
        dgv.GroupSummary.Clear()

        'Consulta
        Dim sql As String
        Dim Where As String
        Dim OrderBy As String

        sql = ""

        If rdbGeneral.Checked = True Then
            ' Rows with Eliminado=1 report Total 0, so they add nothing to the group sums.
            sql = "Select Grupo, ID, 'Codigo'=Referencia, Producto, CodigoBarra, Impuesto, Cantidad, PrecioUnitario, 'Total'=Case When Eliminado=1 Then 0 Else Total End From VDetalleCompra "
        Else
            sql = "Select Grupo, ID, 'Codigo'=Referencia, Producto, CodigoBarra, Impuesto, Cantidad, PrecioUnitario, 'Total'=Case When Eliminado=1 Then 0 Else Total End From VDetalleCompra "
        End If

        ' Between includes both ends, so rows dated on either the Desde or Hasta date are listed.
        Where = " Where IDEntidad=" & vgIDEntidad & " And Fecha Between '" & CSistema.FormatoFechaBaseDatos(txtDesde.EditValue) & "' And '" & CSistema.FormatoFechaBaseDatos(txtHasta.EditValue) & "'"
        OrderBy = " Order By Fecha"

        AplicarFiltro(cbxProveedor, "IDProveedor", Where)

        CSistema.SqlToDataGrid(dgv, sql & Where & OrderBy, "", 30, True)

        CSistema.DataGridColumnasNumericas(dgv, {"Cantidad", "PrecioUnitario", "Total"}, False, 2)
        CSistema.DataGridColumnasIzquierda(dgv, {"ID"})
        CSistema.DataGridColumnasSumatoria(dgv, {"Total"})

        ' Columns and summaries were cleared at the start, so grouping and the Total sum are
        ' rebuilt on every call.
        dgv.Columns("Grupo").Group()
        dgv.BestFitColumns()
        dgv.ExpandAllGroups()

        Finally
            ' Reset in Finally, so a failed query does not leave every later Listar call returning
            ' early.
            Listando = False
        End Try

    End Sub

    Private Sub ocxReporteCompra_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub

    Private Sub btnActualizar_Click(sender As System.Object, e As System.EventArgs) Handles btnActualizar.Click
        Listar()
    End Sub

End Class
