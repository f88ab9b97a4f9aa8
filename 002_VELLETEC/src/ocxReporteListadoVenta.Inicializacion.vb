' Sales listing report control: it queries sales for the current entity within a date range,
' optionally narrowed by branch, deposit and annulled status, and shows the result grouped in a
' DevExpress grid with summed tax and total columns. Inicializar fills the combos and sets
' defaults while the Listando flag is raised, so the change events it triggers run no query. After
' that, the date buttons, filter lookups, report-type radios and sort combos all call Listar.
' Listar builds a CReporte, runs its SQL, and then formats, sums and sorts the grid columns.
' Listando also makes Listar ignore nested calls from events raised while it runs.
Partial Public Class ocxReporteListadoVenta
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "CLASES"

#End Region

#Region "PROPIEDADES"

#End Region

#Region "ENUMERACIONES"

    ''' <summary>
    ''' TipoReporte is compared against these values in Listar, and any other value falls to the
    ''' Case Else message there.
    ''' </summary>
    Public Enum ENUMTipoReporte As Integer
        General = 1
        Detalle = 2
        Sucursal = 3
    End Enum

#End Region

#Region "INICIALIZAR"

    Sub Inicializar()

        ' Raised so the SelectedIndex, Checked and date changes below, which all lead to Listar,
        ' return early instead of querying before setup is finished.
        Listando = True

        'CSistema
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.REPORTE)

        'Controles
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Descripcion From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)
        CSistema.SqlToComboBox(cbxDeposito, "Select ID, [Suc-Dep] From VDeposito Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)

        cbxOrdenado.SelectedIndex = 1
        ' Listar reads index 1 of cbxOrdenadoTipo as descending order.
        cbxOrdenadoTipo.SelectedIndex = 1

        rdbGeneral.Checked = True

        ' Reuses the year button to set the range from January 1 to today; its Listar call returns
        ' early because Listando is still True.
        btnEsteAño_Click(New Object, New EventArgs)

        'Resoluciones de 800 * 600
        CambiarFormato()

        ' No listing has run during initialization; from here on, control events trigger listings.
        Listando = False

    End Sub

#End Region

#Region "FUNCIONES"

    ''' <summary>
    ''' Grows ColumnasFiltro by one slot, stores campo there, and appends an equality condition with
    ''' the lookup value, unquoted, on a new line of Where. With two entries already, i is 2 and the
    ''' array is resized to three. An empty lookup leaves both untouched, and SQL is neither read
    ''' nor changed.
    ''' </summary>
    Sub AplicarFiltro(ByRef SQL As String, cbx As DevExpress.XtraEditors.LookUpEdit, campo As String, ByRef ColumnasFiltro() As String, ByRef Where As String)

        If cbx.EditValue Is Nothing Then
            Exit Sub
        End If

        Dim i As Integer = ColumnasFiltro.Count
        ReDim Preserve ColumnasFiltro(i)
        ColumnasFiltro(i) = campo

        Where = Where & vbCrLf & "And " & ColumnasFiltro(i) & "=" & cbx.EditValue

    End Sub

    Sub CambiarFormato()
        ' With the low-resolution setting on, the Hoy and Mes buttons shrink to 60 by 22.
        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then
            btnHoy.Size = New Size(60, 22)
            btnMes.Size = New Size(60, 22)
        End If
    End Sub

    ''' <summary>
    ''' The steps must run in this order: the report type sets the table, grouping and columns, the
    ''' filters are added, ArmarSQL builds Reporte.SQL, and only a filled grid can have its columns
    ''' captioned, summed and sorted.
    ''' </summary>
    Sub Listar()

        If Listando = True Then
            Exit Sub
        End If

        Listando = True

        ' Removes columns from the previous report type, so the grid takes its shape from the new
        ' query.
        dgv.Columns.Clear()

        Dim Reporte As New CReporte
        Dim Where As String = ""
        Dim AgregadoAnulados As Boolean = False

        ' These names are used after the query to find grid columns for footer and group sums.
        Reporte.ColumnasSuma = {"TotalImpuesto", "Total"}
        Reporte.Tabla = "VListadoVentas"
        Reporte.Agrupado = True

        Select Case TipoReporte

            'Tipo Reporte
            Case ENUMTipoReporte.General

                Reporte.ColumnasAgrupado = {"Comprobante"}

                Reporte.Columnas = {"Cliente", _
                                    "FechaEmision", _
                                    "NroTicket", _
                                    "Estado"}

                'Ordenado por
                Reporte.OrderBy = {"FechaEmision"}

            Case ENUMTipoReporte.Detalle

                ' Replaces the listing view set above, and the header fields become group levels
                ' above each product line.
                Reporte.Tabla = "VDetalleVenta"

                Reporte.ColumnasAgrupado = {"Comprobante", _
                                            "Cliente", _
                                            "FechaEmision", _
                                            "NroTicket", _
                                            "Estado"}

                Reporte.Columnas = {"Producto", _
                                    "Cantidad", _
                                    "TotalBruto", _
                                    "TotalDescuento", _
                                    "TotalImpuesto", _
                                    "TotalDiscriminado", _
                                    "TotalCosto", _
                                    "Utilidad"}

                'Ordenado por
                Reporte.OrderBy = {"FechaEmision"}

            ' This type sets no Columnas list, only the grouping and its order.
            Case ENUMTipoReporte.Sucursal

                Reporte.ColumnasAgrupado = {"Sucursal"}

                Reporte.OrderBy = {"Sucursal"}

            Case Else

                MessageBox.Show("Seleccione un tipo de reporte!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub

        End Select

        ' If IncluirAnulados is off, only non-annulled rows are kept unless SoloAnulados is on. If
        ' IncluirAnulados is on, no condition is added here.
        If chkIncluirAnulados.EditValue = False Then
            If chkSoloAnulados.EditValue = True Then
                Where = " And Anulado = 1"
            Else
                Where = " And Anulado = 0"
            End If
        End If

        ' SoloAnulados overrides the block above, so with both boxes checked the filter is still
        ' Anulado = 1.
        If chkSoloAnulados.EditValue = True Then
            Where = " And Anulado = 1"
        End If

        'Fechas
        Reporte.Where = " Where IDEntidad=" & vgIDEntidad & " And FechaEmision Between '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtDesde.EditValue, True, False) & "' And '" & CSistema.FormatoFechaDesdeHastaBaseDatos(txtHasta.EditValue, False, True) & "' " & Where

        Reporte.AgregarFiltros(cbxSucursal, "IDSucursal")
        Reporte.AgregarFiltros(cbxDeposito, "IDDeposito")

        Reporte.ArmarSQL()

        Try
            ' Query errors are swallowed here, and a result without columns is handled by the
            ' check below.
            CSistema.SqlToDataGrid(dgv, Reporte.SQL, "", 30, True)
        Catch ex As Exception
        End Try

        'Para que configure la grilla
        If dgv.Columns.Count = 0 Then
            ' Listando must be reset on this early exit, or every later call would return at once.
            Listando = False
            Exit Sub
        End If

        Select Case TipoReporte

            Case ENUMTipoReporte.General
                ' The grouped column comes back as Grupo1, so it is sized and then captioned with
                ' the field it groups by.
                CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})
                dgv.Columns("Grupo1").Caption = "Comprobante"
                CSistema.DataGridColumnasNumericas(dgv, {"NroTicket"}, False, 2)
            Case ENUMTipoReporte.Detalle
                CSistema.DataGridColumnasBestFill(dgv, {"Producto"})
                CSistema.DataGridColumnasNumericas(dgv, {"NroTicket"}, False, 2)
            Case ENUMTipoReporte.Sucursal
                CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})
                dgv.Columns("Grupo1").Caption = "Sucursal"
        End Select

        CSistema.DataGridColumnasNumericas(dgv, Reporte.ColumnasSuma, False, 2)

        For i As Integer = 0 To Reporte.ColumnasSuma.Count - 1

            ' Each summed column gets a per-group sum and a grid footer sum, both shown with
            ' thousands separators and no decimals.
            dgv.GroupSummary.Add(DevExpress.Data.SummaryItemType.Sum, Reporte.ColumnasSuma(i), dgv.Columns(Reporte.ColumnasSuma(i)), "{0:N0}")
            dgv.Columns(Reporte.ColumnasSuma(i)).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            dgv.Columns(Reporte.ColumnasSuma(i)).SummaryItem.DisplayFormat = "{0:N0}"
            dgv.Columns(Reporte.ColumnasSuma(i)).Summary.View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder

        Next

        Select Case TipoReporte
            Case ENUMTipoReporte.General
                ' The general listing sorts by ticket number descending and ignores the sort
                ' combos, which are hidden for this type.
                dgv.Columns("NroTicket").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
            Case Else
                'Ordenar
                Dim Orden As DevExpress.Data.ColumnSortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                ' Index 1 means descending, and any other index keeps ascending order.
                If cbxOrdenadoTipo.SelectedIndex = 1 Then
                    Orden = DevExpress.Data.ColumnSortOrder.Descending
                End If
                dgv.Columns(Ordenado).SortOrder = Orden
        End Select

        Listando = False

    End Sub

    ''' <summary>
    ''' Returns NroTicket for the general report, Cantidad when that text is chosen in cbxOrdenado,
    ''' and otherwise the Grupo1 value assigned to the function name at the start. For example, a
    ''' Sucursal report with "Cantidad" chosen returns Cantidad.
    ''' </summary>
    Function Ordenado() As String

        Ordenado = "Grupo1"

        Select Case TipoReporte
            Case ENUMTipoReporte.General
                Return "NroTicket"
        End Select

        Select Case cbxOrdenado.Text
            Case "Cantidad"
                Return "Cantidad"
        End Select

    End Function

#End Region

#Region "EVENTOS"

    Private Sub ocxReporteListadoVenta_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnActualizar_Click(sender As System.Object, e As System.EventArgs) Handles btnActualizar.Click
        Listar()
    End Sub

    Private Sub btnHoy_Click(sender As System.Object, e As System.EventArgs) Handles btnHoy.Click
        txtDesde.EditValue = Now()
        txtHasta.EditValue = Now()
        Listar()
    End Sub

    Private Sub btnSemana_Click(sender As System.Object, e As System.EventArgs) Handles btnSemana.Click
        txtDesde.EditValue = CSistema.PrimerDiaSemana
        txtHasta.EditValue = Now()
        Listar()
    End Sub

    Private Sub btnMes_Click(sender As System.Object, e As System.EventArgs) Handles btnMes.Click
        txtDesde.EditValue = CSistema.PrimerDiaMes
        txtHasta.EditValue = Now()
        Listar()
    End Sub

    Private Sub btnEsteAño_Click(sender As System.Object, e As System.EventArgs) Handles btnEsteAño.Click
        ' Day and month are both 01, so the string gives January 1 whatever the culture's
        ' day/month order.
        txtDesde.EditValue = CDate("01/01/" & Now.Year)
        txtHasta.EditValue = Now()
        Listar()
    End Sub

    Private Sub btnSucursalNull_Click(sender As System.Object, e As System.EventArgs) Handles btnSucursalNull.Click
        ' If a branch was selected, clearing it raises EditValueChanged, which relists without the
        ' branch filter.
        cbxSucursal.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' The branch and deposit lookups share this handler.
    ''' </summary>
    Private Sub cbxSucursal_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbxSucursal.EditValueChanged, cbxDeposito.EditValueChanged
        Listar()
    End Sub

    Private Sub btnDepositoNull_Click(sender As System.Object, e As System.EventArgs) Handles btnDepositoNull.Click
        cbxDeposito.EditValue = Nothing
    End Sub

    Private Sub rdbTipoReporte_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbGeneral.CheckedChanged, rdbDetalle.CheckedChanged, rdbSucursal.CheckedChanged

        ' Handles every radio in the group and decides by which one is Checked, not by sender.
        If rdbGeneral.Checked = True Then
            TipoReporte = ENUMTipoReporte.General
            chkIncluirAnulados.Visible = True
            chkSoloAnulados.Visible = True
            Listar()
            cbxOrdenado.Visible = False
            cbxOrdenadoTipo.Visible = False
            lblOrdenado.Visible = False
        Else
            If rdbDetalle.Checked = True Then
                TipoReporte = ENUMTipoReporte.Detalle
                ' With both annul boxes unchecked, Listar filters on Anulado = 0, so the detail
                ' report shows only non-annulled sales.
                chkIncluirAnulados.Checked = False
                chkSoloAnulados.Checked = False
                chkIncluirAnulados.Visible = False
                chkSoloAnulados.Visible = False
                Listar()
                cbxOrdenado.Visible = False
                cbxOrdenadoTipo.Visible = False
                lblOrdenado.Visible = False
            Else
                If rdbSucursal.Checked = True Then
                    TipoReporte = ENUMTipoReporte.Sucursal
                    chkIncluirAnulados.Visible = True
                    chkSoloAnulados.Visible = True
                    Listar()
                End If
                ' The sort controls are shown only on this path, reached when neither General nor
                ' Detalle is checked.
                cbxOrdenado.Visible = True
                cbxOrdenadoTipo.Visible = True
                lblOrdenado.Visible = True
            End If
        End If

    End Sub

    Private Sub cbxOrdenado_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbxOrdenado.SelectedIndexChanged
        ' Relists so that Ordenado is read again with the new field.
        Listar()
    End Sub

    Private Sub cbxOrdenadoTipo_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbxOrdenadoTipo.SelectedIndexChanged
        Listar()
    End Sub

#End Region

End Class
