' Implements a DevExpress user control that reports products ranked by quantity sold over a date
' range, or products with no sales at all, optionally narrowed to one branch and one warehouse. On
' load, Inicializar styles the grid, fills the filter combos and sets both dates to today while
' the Listando flag is raised. Listar builds the ranked query through CReporte, or hands off to
' ListarProductosSinVenta. It fills the grid from the resulting DataTable and updates the record
' count. It is called by the refresh button, the date shortcut buttons and changes to the branch
' or warehouse combos. The Listando flag also keeps a listing from starting while another is
' running.
Imports DevExpress.XtraEditors

Partial Public Class ocxReporteProductosMasMenosVendidos
    Inherits DevExpress.XtraEditors.XtraUserControl

    'CLASES

    'PROPIEDADES PRIVADAS

    Public Enum ENUMTipoReporte
        Detallado = 1
        Resumido = 10
    End Enum

    Sub Inicializar()

        ' Raised first because assigning a value to cbxSucursal or cbxDeposito fires
        ' EditValueChanged, which calls Listar; with the flag set, those calls return at once and
        ' no query runs before setup finishes.
        Me.Listando = True

        '' DataGrid
        '' ----------------------------------------------------------------
        Me.dgv.Appearance.Row.Font = New Font(Me.dgv.Appearance.Row.Font.Name, 10)
        Me.dgv.RowHeight = 25
        Me.dgv.Appearance.HeaderPanel.ForeColor = Color.DimGray
        Me.dgv.Appearance.HeaderPanel.Font = New Font(Me.dgv.Appearance.HeaderPanel.Font.Name, 10, FontStyle.Bold)

        Me.dgv.Appearance.GroupRow.Font = New Font(Me.dgv.Appearance.Row.Font.Name, 12, FontStyle.Regular)
        Me.dgv.Appearance.GroupRow.BackColor = Color.WhiteSmoke ' Puedes cambiar el color de fondo si lo deseas
        Me.dgv.Appearance.GroupRow.ForeColor = Color.Black ' Puedes cambiar el color de texto si lo deseas

        ' Si no quieres el prefijo "Grupo:", puedes personalizarlo aquí
        Me.dgv.GroupFormat = "{1}" ' Muestra solo el valor del grupo sin el texto "Grupo:"

        Me.dgv.GroupRowHeight = 30 ' Puedes ajustar el valor según tus necesidades

        'ocultar columna indicadora de fila
        Me.dgv.OptionsView.ShowIndicator = False

        Me.dgv.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.False
        Me.dgv.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False
        Me.dgv.OptionsView.RowAutoHeight = False

        ' ComboBox Sucursales
        Me.CSistema.SqlToComboBox(Me.cbxSucursal, "Select ID, Descripcion From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)

        ' ComboBox Depositos
        Me.CSistema.SqlToComboBox(Me.cbxDeposito, "Select ID, [Suc-Dep] From VDeposito Where IDEntidad=" & vgIDEntidad & "  Order By ID", "", True)

        ' Top
        Me.cbxTop.Properties.Items.Add("5")
        Me.cbxTop.Properties.Items.Add("10")
        Me.cbxTop.Properties.Items.Add("20")
        Me.cbxTop.Properties.Items.Add("50")
        Me.cbxTop.Properties.Items.Add("100")
        ' Index 1 is "10", so the default ranked report returns ten products.
        Me.cbxTop.SelectedIndex = 1

        Me.TipoReporte = ENUMTipoReporte.Detallado

        Me.txtDesde.EditValue = Today
        Me.txtHasta.EditValue = Today

        Me.Listando = False

        Me.CambiarFormato()

    End Sub

    ''' <summary>
    ''' Adds campo as a new last element of ColumnasFiltro and appends an "And campo=value" line to
    ''' Where; both are ByRef, so the caller sees the changes. When the lookup has no value, nothing
    ''' changes. Example: if ColumnasFiltro holds 2 items, i is 2, ReDim Preserve makes the upper
    ''' bound 2 (length 3), and slot 2 receives campo.
    ''' </summary>
    Sub AplicarFiltro(ByRef SQL As String, ByVal cbx As LookUpEdit, ByVal campo As String, ByRef ColumnasFiltro() As String, ByRef Where As String)

        If cbx.EditValue Is Nothing Then
            Exit Sub
        End If

        Dim i As Integer = ColumnasFiltro.Count
        ReDim Preserve ColumnasFiltro(i)

        ColumnasFiltro(i) = campo

        Where = Where & vbCrLf & "And " & ColumnasFiltro(i) & "=" & cbx.EditValue

    End Sub

    Sub CambiarFormato()

        ' When the low-resolution setting is on, the two date shortcut buttons shrink to 60 by 22.
        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then
            Me.btnHoy.Size = New System.Drawing.Size(60, 22)
            Me.btnMes.Size = New System.Drawing.Size(60, 22)
        End If

    End Sub

    Sub Listar()

        ' Reentry guard: during Inicializar, or while a listing is running, further calls do
        ' nothing.
        If Me.Listando = True Then
            Exit Sub
        End If

        Me.Listando = True

        '' Si esta seleccionado todos sin vender
        If Me.btnSinVenta.Checked = True Then

            ' ListarProductosSinVenta only lowers the flag on its empty-result path, so Listar
            ' lowers it here after the call returns.
            Me.ListarProductosSinVenta()
            Me.Listando = False

            Exit Sub

        End If

        ' Columns are cleared because the two report kinds produce different column sets, and the
        ' previous set must not remain.
        Me.dgv.Columns.Clear()

        Dim oRep As New CReporte

        ' Columnas
        oRep.Tabla = "VDetalleTicket"

        ' Cantidad de registros, si esta es 0 entonces se muestra todos
        oRep.Top = Me.cbxTop.EditValue
        oRep.ColumnasSuma = {"Cantidad"}
        oRep.OrderBy = {"Cantidad"}
        oRep.Columnas = {"Referencia", "Descripcion"}

        ' The same Top count gives the most sold with descending order on the summed Cantidad, and
        ' the least sold with ascending order.
        If Me.btnMasVendidos.Checked = True Then
            oRep.OrderByType = "Desc"
        Else
            oRep.OrderByType = "Asc"
        End If

        oRep.Agrupado = True
        oRep.ColumnasAgrupado = {"CodigoBarra"}

        ' Filtros
        oRep.Where = " Where IDEntidad=" & vgIDEntidad & " And Anulado = 0 and Fecha Between '" & Me.CSistema.FormatoFechaDesdeHastaBaseDatos(Me.txtDesde.EditValue, True, False) & "' And '" & Me.CSistema.FormatoFechaDesdeHastaBaseDatos(Me.txtHasta.EditValue, False, True) & "' "
        oRep.AgregarFiltros(Me.cbxSucursal, "IDSucursal")
        oRep.AgregarFiltros(Me.cbxDeposito, "IDDeposito")

        oRep.ArmarSQL()

        Dim dt As DataTable = Me.CSistema.ExecuteToDataTable(oRep.SQL, "", 30, True, True, True)

        Me.CSistema.dtToGrid(Me.dgv, dt)

        ' An empty result leaves the grid without columns. The steps below look up columns by
        ' name, so they are skipped, and the flag is lowered here instead.
        If Me.dgv.Columns.Count = 0 Then
            Listando = False
            Exit Sub
        End If

        Me.CSistema.DataGridColumnasBestFill(Me.dgv, {"Descripcion"})

        Me.dgv.Columns("Descripcion").Caption = "Producto"
        ' This caption matches the CodigoBarra grouping set on oRep.
        Me.dgv.Columns("Grupo1").Caption = "Codigo de Barras"

        '' Alinear columnas y formato
        If vgConfiguracionesTPV("CantidadesconDecimales") Then
            Me.CSistema.DataGridColumnasNumericas(Me.dgv, {"Cantidad"}, True, 2)
        Else
            Me.CSistema.DataGridColumnasNumericas(Me.dgv, {"Cantidad"}, False, 2)
        End If

        Me.lblRegistros.Text = "Registros: " & Me.CSistema.FormatoNumero(Me.dgv.RowCount.ToString, True, 2)
        Me.Listando = False

    End Sub

    Sub ListarProductosSinVenta()

        Me.dgv.Columns.Clear()

        Dim oRep As New CReporte

        ' Columnas
        Dim where As String = ""
        Dim SQL As String = ""

        ' Filtros
        where = " Where IDEntidad=" & vgIDEntidad & " And Fecha Between '" & Me.CSistema.FormatoFechaDesdeHastaBaseDatos(Me.txtDesde.EditValue, True, False) & "' And '" & Me.CSistema.FormatoFechaDesdeHastaBaseDatos(Me.txtHasta.EditValue, False, True) & "' "

        ' The branch and warehouse conditions restrict the ticket-line subquery only when a value
        ' is selected. With no value selected, the subquery covers all branches and warehouses for
        ' the entity.
        If Me.cbxSucursal.EditValue IsNot Nothing Then where = where & " And IDSucursal=" & Me.cbxSucursal.EditValue
        If Me.cbxDeposito.EditValue IsNot Nothing Then where = where & " And IDDeposito=" & Me.cbxDeposito.EditValue

        ' Lists products whose ID appears in no ticket line for the entity within the date range
        ' and the selected branch or warehouse.
        SQL = "Select CodigoBarra, 'Producto' = Descripcion from VProducto Where IDEntidad=" & vgIDEntidad & " And ID not in (Select IDProducto from VDetalleTicket " & where & ")"
        oRep.AgregarFiltros(Me.cbxSucursal, "IDSucursal")
        oRep.AgregarFiltros(Me.cbxDeposito, "IDDeposito")

        Dim dt As DataTable = Me.CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

        Me.CSistema.dtToGrid(Me.dgv, dt)

        If Me.dgv.Columns.Count = 0 Then
            Listando = False
            Exit Sub
        End If

        Me.lblRegistros.Text = "Registros: " & Me.CSistema.FormatoNumero(Me.dgv.RowCount.ToString, True, 2)

    End Sub

    ''' <summary>
    ''' All setup runs on Load, so the combos and dates are ready before any button can trigger
    ''' Listar.
    ''' </summary>
    Private Sub ocxReporteProductosMasMenosVendidos_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        Me.Inicializar()

    End Sub

    Private Sub btnActualizar_Click(sender As System.Object, e As System.EventArgs) Handles btnActualizar.Click

        Me.Listar()

    End Sub

    Private Sub btnHoy_Click(sender As System.Object, e As System.EventArgs) Handles btnHoy.Click
        ' Both ends are set to the current moment, and the range then runs through today.
        Me.txtDesde.EditValue = Now
        Me.txtHasta.EditValue = Now
        Me.Listar()
    End Sub

    Private Sub btnSemana_Click(sender As System.Object, e As System.EventArgs) Handles btnSemana.Click
        ' The start date comes from CSistema.PrimerDiaSemana and the end date is now.
        Me.txtDesde.EditValue = CSistema.PrimerDiaSemana

        Me.txtHasta.EditValue = Now
        Me.Listar()
    End Sub

    Private Sub btnMes_Click(sender As System.Object, e As System.EventArgs) Handles btnMes.Click
        Me.txtDesde.EditValue = CSistema.PrimerDiaMes
        Me.txtHasta.EditValue = Now
        Me.Listar()
    End Sub

    Private Sub btnEsteAño_Click(sender As System.Object, e As System.EventArgs) Handles btnEsteAño.Click
        ' "01/01/" reads the same day first or month first, so this gives January 1 of the current
        ' year under either culture order.
        Me.txtDesde.EditValue = CDate("01/01/" & Now.Year)
        Me.txtHasta.EditValue = Now
        Me.Listar()
    End Sub

    Private Sub btnSucursalNull_Click(sender As System.Object, e As System.EventArgs) Handles btnSucursalNull.Click

        ' Clearing the value fires EditValueChanged, which relists across all branches.
        Me.cbxSucursal.EditValue = Nothing

    End Sub

    ''' <summary>
    ''' One handler serves both combos, so changing either filter lists the report again right away.
    ''' </summary>
    Private Sub cbxSucursal_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbxSucursal.EditValueChanged, cbxDeposito.EditValueChanged

        Me.Listar()

    End Sub

    Private Sub btnDepositoNull_Click(sender As System.Object, e As System.EventArgs) Handles btnDepositoNull.Click

        Me.cbxDeposito.EditValue = Nothing

    End Sub

    Private Sub btnMasVendidos_CheckedChanged(sender As Object, e As EventArgs) Handles btnMasVendidos.CheckedChanged

        ' Only btnMasVendidos raises this handler, and it keeps the three report modes mutually
        ' exclusive. The blocks run in order, so a mode checked earlier wins: once btnMasVendidos
        ' is checked, the later blocks find the other two cleared.
        If btnMasVendidos.Checked = True Then
            btnMenosVendidos.Checked = False
            btnSinVenta.Checked = False
        End If

        If btnMenosVendidos.Checked = True Then
            btnMasVendidos.Checked = False
            btnSinVenta.Checked = False
        End If

        If btnSinVenta.Checked = True Then
            btnMasVendidos.Checked = False
            btnMenosVendidos.Checked = False
            ' cbxTop is cleared for the no-sales mode because ListarProductosSinVenta never reads
            ' it.
            Me.cbxTop.EditValue = Nothing
        End If

    End Sub

End Class
