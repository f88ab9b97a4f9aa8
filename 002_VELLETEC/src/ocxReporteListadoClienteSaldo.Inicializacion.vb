' Shows a grid report of sale tickets for the current entity, with one list grouped by customer
' and one grouped by customer type, filtered by a date range and an optional branch. Inicializar
' fills the controls and then runs the first listing through the this-year button. Every date
' button, the branch lookup, the ordering combos and the report-type radios call Listar, and
' Listar hands the customer-type report to Listar1. Both listings share the Listando flag, which
' blocks a listing from starting while another is running or while the controls are being filled.
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns


Partial Public Class ocxReporteListadoClienteSaldo
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' TipoReporte holds one of these values, and it decides which listing Listar runs and which
    ''' caption and ordering column are used.
    ''' </summary>
    Enum ENUMTipoReporte

        General = 1
        TipoCliente = 2


    End Enum

    Sub Inicializar()

        ' Listando stays True while the branch lookup and the ordering combos are filled, so their
        ' change events reach Listar and return at once instead of querying the database with
        ' incomplete controls.
        Listando = True

        'CONFIGURAR EL GRID 
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.REPORTE)

        'SUCURSALES
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Descripcion From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)

        cbxOrdenado.SelectedIndex = 1
        cbxOrdenadoTipo.SelectedIndex = 1

        Listando = False


        ' Sets the range from January 1 of the current year to now and then runs the first
        ' listing. The string is "01/01/" plus the year, so it parses the same whether the day or
        ' the month comes first.
        btnEsteAño_Click(New Object, New EventArgs)

        CambiarFormato()
    End Sub


    ''' <summary>
    ''' The caller sees the changes to SQL, ColumnasFiltro and Where because they are passed ByRef.
    ''' When the lookup has no value, nothing changes. If the array holds 2 names, pos is 2 and
    ''' ReDim Preserve grows it to 3 elements, so campo goes in the new last slot. Where then gains
    ''' a new line "And campo=value".
    ''' </summary>
    Sub AplicarFiltro(ByRef SQL As String, cbx As DevExpress.XtraEditors.LookUpEdit, campo As String, ByRef ColumnasFiltro() As String, ByRef Where As String)

        'Si no hay valor, salimos
        If cbx.EditValue Is Nothing Then
            Exit Sub
        End If

        'Definimos el array
        Dim pos As Integer = ColumnasFiltro.Count
        ReDim Preserve ColumnasFiltro(pos)
        ColumnasFiltro(pos) = campo

        'Aplicamos el Filtro
        Where = Where & vbCrLf & "And " & ColumnasFiltro(pos) & "=" & cbx.EditValue

    End Sub

    Sub CambiarFormato()
        ' When the low-resolution setting is on, the today and month buttons shrink to 60 by 22
        ' pixels.
        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then

            btnHoy.Size = New Size(60, 22)
            btnMes.Size = New Size(60, 22)

        End If
    End Sub


    Sub Listar()
        ' This guard returns without doing anything if a listing is already running or Inicializar
        ' is still filling the controls.
        If Listando = True Then
            Exit Sub
        End If

        ' The customer-type report chosen in its radio is listed by Listar1.
        If TipoReporte = ENUMTipoReporte.TipoCliente Then
            Listar1()
            Exit Sub
        End If

        Listando = True

        'Limpiar Grilla
        dgv.Columns.Clear()
        dgv.GroupSummary.Clear()

        Dim Listado As New CReporte()
        Dim Select1 As Boolean = False

        Dim SQL As String
        SQL = ""

        Listado.ColumnasSuma = {"Total", "Saldo"}

        'Tablas
        Listado.Tabla = "VTICKET"

        'Totalizar
        Listado.Agrupado = True
        Listado.ColumnasAgrupado = {"Cliente"}

        'Columnas
        Listado.Columnas = {"Numero", "ComprobanteVenta", "FechaEmision", "Direccion", "Telefono"}

        Listado.OrderBy = {"Cliente", "FechaEmision"}

        ' Keeps only tickets that are not voided, that are on credit and that have a balance above
        ' 1, dated between the two pickers. The start date and the end date are formatted with
        ' opposite flag pairs.
        Listado.Where = " Where IDEntidad=" & vgIDEntidad & " And FechaEmision Between '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtDesde.EditValue, True, False) & "' And '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtHasta.EditValue, False, True) & "' And Anulado=0 And Credito=1 and saldo>1"

        Listado.AgregarFiltros(cbxSucursal, "IDSucursal")

        Listado.ArmarSQL()

        ' An exception from the load is caught here, so control always reaches the column check
        ' below and the flag gets cleared.
        Try
            CSistema.SqlToDataGrid(dgv, Listado.SQL, "", 30, True)
        Catch ex As Exception

        End Try

        ' With no columns there is nothing to group, and the Grupo1 lookups below would fail. So
        ' the flag is cleared here before the method returns early.
        If dgv.Columns.Count = 0 Then
            Listando = False
            Exit Sub
        End If

        ' The code depends on the query result having a Grupo1 column. Grouping by it and
        ' expanding every group shows each group's tickets together.
        dgv.Columns("Grupo1").Group()
        dgv.ExpandAllGroups()

        dgv.Appearance.GroupButton.BackColor = Color.White

        CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})
        dgv.Columns("Grupo1").Caption = "Comprobante"

        CSistema.DataGridColumnasNumericas(dgv, {"Numero", "Total", "Saldo"}, False, 2)

        CSistema.DataGridColumnasNumericas(dgv, Listado.ColumnasSuma, False, 2)

        ' Each summed column, Total and Saldo, gets a sum for every group and a sum in the footer.
        ' Both are shown with the N0 format, so a balance of 1234.6 appears rounded as 1,235 with
        ' no decimals.
        For i As Integer = 0 To Listado.ColumnasSuma.Count - 1


            dgv.GroupSummary.Add(DevExpress.Data.SummaryItemType.Sum, Listado.ColumnasSuma(i), dgv.Columns(Listado.ColumnasSuma(i)), "{0:N0}")
            dgv.Columns(Listado.ColumnasSuma(i)).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            dgv.Columns(Listado.ColumnasSuma(i)).SummaryItem.DisplayFormat = "{0:N0}"
            dgv.Columns(Listado.ColumnasSuma(i)).Summary.View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder

        Next

        ' The grid shows Numero in descending order, so the newest ticket numbers come first
        ' within each group.
        dgv.Columns("Numero").SortOrder = DevExpress.Data.ColumnSortOrder.Descending


        Listando = False

    End Sub



    ''' <summary>
    ''' Unlike Listar, this listing has no credit or balance filter. It lists every non-voided
    ''' ticket grouped by customer type, orders them by emission date, and can also filter by
    ''' warehouse and by the two classification lookups.
    ''' </summary>
    Sub Listar1()
        If Listando = True Then
            Exit Sub
        End If

        Listando = True

        'Limpiar Grilla
        dgv.Columns.Clear()
        dgv.GroupSummary.Clear()

        Dim Listado As New CReporte()
        Dim Select1 As Boolean = False


        'Totalizar
        Listado.ColumnasAgrupado = {"TipoCliente"}

        'Columnas
        Listado.Columnas = {"Cliente", "Numero", "ComprobanteVenta", "FechaEmision", "FechaUltimoPago", "Direccion", "Telefono"}

        Listado.OrderBy = {"FechaEmision"}

        Listado.ColumnasSuma = {"Total", "Saldo"}

        'Tablas
        Listado.Tabla = "VTicket"

        Listado.Agrupado = True

        ' Only the customer-type case matches here, and it sets the same grouping column as above.
        Select Case TipoReporte
            Case ENUMTipoReporte.TipoCliente

                Listado.ColumnasAgrupado = {"TipoCliente"}
                Select1 = True

        End Select


        Listado.Where = " Where IDEntidad=" & vgIDEntidad & " And Anulado = 0 and FechaEmision Between '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtDesde.EditValue, True, False) & "' And '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtHasta.EditValue, False, True) & "' "

        Listado.AgregarFiltros(cbxSucursal, "IDSucursal")
        Listado.AgregarFiltros(cbxDeposito, "IDDeposito")
        Listado.AgregarFiltros(cbxClasificacion1, "IDTipoProducto")
        Listado.AgregarFiltros(cbxClasificacion2, "IDLinea")

        Listado.ArmarSQL()

        CSistema.SqlToDataGrid(dgv, Listado.SQL, "", 30, True)
        If dgv.Columns.Count = 0 Then
            Listando = False
            Exit Sub
        End If

        ' The caption on the Grupo1 column follows the report type, so the group header names what
        ' the rows are grouped by.
        Select Case TipoReporte
            Case ENUMTipoReporte.General
                CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})
                dgv.Columns("Grupo1").Caption = "General"
            Case ENUMTipoReporte.TipoCliente
                CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})
                dgv.Columns("Grupo1").Caption = "TipoCliente"
        End Select

        CSistema.DataGridColumnasNumericas(dgv, Listado.ColumnasSuma, False, 2)

        ' Monto and Saldo are formatted again according to the setting for quantities with
        ' decimals, and this comes after the general formatting of the summed columns.
        If vgConfiguracionesTPV("CantidadesconDecimales") Then
            CSistema.DataGridColumnasNumericas(dgv, {"Monto", "Saldo"}, True, 2)
        Else
            CSistema.DataGridColumnasNumericas(dgv, {"Monto", "Saldo"}, False, 2)
        End If

        For i As Integer = 0 To Listado.ColumnasSuma.Count - 1


            dgv.GroupSummary.Add(DevExpress.Data.SummaryItemType.Sum, Listado.ColumnasSuma(i), dgv.Columns(Listado.ColumnasSuma(i)), "{0:N0}")
            dgv.Columns(Listado.ColumnasSuma(i)).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            dgv.Columns(Listado.ColumnasSuma(i)).SummaryItem.DisplayFormat = "{0:N0}"
            dgv.Columns(Listado.ColumnasSuma(i)).Summary.View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder

        Next


        Listando = False

    End Sub

    ''' <summary>
    ''' Gives the column name for the current report type: Cliente for General, TipoCliente for
    ''' TipoCliente, and Grupo1 for any other value, such as the default 0 before a radio is chosen.
    ''' </summary>
    Public Function Ordenado() As String

        Ordenado = "Grupo1"
        Select Case TipoReporte
            Case ENUMTipoReporte.General
                Ordenado = "Cliente"
            Case ENUMTipoReporte.TipoCliente
                Ordenado = "TipoCliente"
        End Select

    End Function

    Private Sub ocxReporteListadoClienteSaldo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnActualizar_Click(sender As Object, e As EventArgs) Handles btnActualizar.Click
        Listar()
    End Sub

    ''' <summary>
    ''' Each date button sets the range, ending now, and then lists again right away.
    ''' </summary>
    Private Sub btnHoy_Click(sender As Object, e As EventArgs) Handles btnHoy.Click
        txtDesde.EditValue = Now
        txtHasta.EditValue = Now

        Listar()
    End Sub

    Private Sub btnSemana_Click(sender As Object, e As EventArgs) Handles btnSemana.Click
        txtDesde.EditValue = CSistema.PrimerDiaSemana
        txtHasta.EditValue = Now

        Listar()
    End Sub

    Private Sub btnMes_Click(sender As Object, e As EventArgs) Handles btnMes.Click
        txtDesde.EditValue = CSistema.PrimerDiaMes
        txtHasta.EditValue = Now

        Listar()
    End Sub

    Private Sub btnEsteAño_Click(sender As Object, e As EventArgs) Handles btnEsteAño.Click
        txtDesde.EditValue = CDate("01/01/" & Now.Year)
        txtHasta.EditValue = Now

        Listar()
    End Sub

    ''' <summary>
    ''' The clear buttons only empty their lookup. The branch clear starts a new listing through its
    ''' change event, while the other filters take effect on the next listing.
    ''' </summary>
    Private Sub btnSucursalNull_Click(sender As Object, e As EventArgs) Handles btnSucursalNull.Click
        cbxSucursal.EditValue = Nothing
    End Sub

    Private Sub btnDepositoNull_Click(sender As Object, e As EventArgs) Handles btnDepositoNull.Click
        cbxDeposito.EditValue = Nothing
    End Sub

    Private Sub btnClasificacion1Null_Click(sender As Object, e As EventArgs) Handles btnClasificacion1Null.Click
        cbxClasificacion1.EditValue = Nothing
    End Sub

    Private Sub btnClasificacion2Null_Click(sender As Object, e As EventArgs) Handles btnClasificacion2Null.Click
        cbxClasificacion2.EditValue = Nothing
    End Sub

    Private Sub cbxSucursal_EditValueChanged(sender As Object, e As EventArgs) Handles cbxSucursal.EditValueChanged
        Listar()
    End Sub

    Private Sub cbxOrdenado_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxOrdenado.SelectedIndexChanged

        Listar()

    End Sub

    Private Sub cbxOrdenadoTipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxOrdenadoTipo.SelectedIndexChanged


        Listar()

    End Sub

    ''' <summary>
    ''' Both radios share this handler, so switching between them can raise it twice. Each call
    ''' lists according to whichever radio is checked at that moment.
    ''' </summary>
    Private Sub rdbTipoReporte_CheckedChanged(sender As Object, e As EventArgs) Handles rdbGeneral.CheckedChanged, rdbTipoCliente.CheckedChanged


        If rdbTipoCliente.Checked = True Then
            TipoReporte = ENUMTipoReporte.TipoCliente
            Listar1()
        End If

        If rdbGeneral.Checked = True Then
            TipoReporte = ENUMTipoReporte.General
            Listar()
        End If


    End Sub

End Class
