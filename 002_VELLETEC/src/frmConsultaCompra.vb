' A purchase lookup form that lists purchase records filtered by branch, user, voucher type,
' voided state, date, supplier or number, and shows the line items of the focused purchase in a
' second grid. On load, Inicializar resets the filters and fills the combos, and a second Load
' handler lists the current year's records. Each focus change in the purchase grid reloads the
' detail and syncs the number box and supplier combo to that row. Selecting a row by double-click,
' Enter or SimpleButton1 stores its IDTransaccion, sets Procesado and closes the form, so a caller
' can read both properties afterwards. Export writes one or both grids, depending on the choice
' made in frmTipoReporte.
Imports DevExpress.XtraGrid

Public Class frmConsultaCompra

    'CLASES
    Dim CSistema As New CSistema
    ''' <summary>
    ''' Reads saved filter defaults from the INI file, in a section named after this form.
    ''' </summary>
    Dim CArchivoInicio As New CArchivoInicio
    Dim CReporte As New CReporte

    'EVENTOS
    Public Event PropertyChanged(ByVal sender As Object, ByVal e As EventArgs)

    'PROPIEDADES

    Dim dtDetalle As New DataTable
    ''' <summary>
    ''' Set to the focused purchase by ListarDetalle on every row change and again by
    ''' SeleccionarRegistro; it holds the chosen purchase only when Procesado is True.
    ''' </summary>
    Public Property IDTransaccion() As Integer
        Get
            Return IDTransaccionValue
        End Get
        Set(ByVal value As Integer)
            IDTransaccionValue = value
        End Set
    End Property
    Dim IDTransaccionValue As Integer
    Dim IDOperacionValue As Integer
    ''' <summary>
    ''' Filled by Inicializar and used by CargarInformacion to limit voucher types to this
    ''' operation, so it must be set before the combos load.
    ''' </summary>
    Public Property IDOperacion() As Integer
        Get
            Return IDOperacionValue
        End Get
        Set(ByVal value As Integer)
            IDOperacionValue = value
        End Set
    End Property
    ''' <summary>
    ''' Stays False when the form is closed by Escape or btnOpciones, or when the focused row has no
    ''' positive IDTransaccion.
    ''' </summary>
    Public Property Procesado As Boolean = False

    ''' <summary>
    ''' The order matters: IDOperacion is looked up before CargarInformacion builds the voucher-type
    ''' query that uses it.
    ''' </summary>
    Public Sub Inicializar()

        IDOperacion = CSistema.ObtenerIDOperacion("frmCompraStock", "COMPRAS", "COMP")

        txtCantidadDetalle.ResetText()
        txtCantidadOperacion.ResetText()

        'Numero
        txtNumero.Text = Nothing
        txtNumero.ResetText()

        txtTotalDetalle.ResetText()
        txtTotalOperacion.ResetText()

        chkIncluirAnulados.Checked = True
        GridDetalle.DataSource = Nothing
        GridOperacion.DataSource = Nothing

        ' Both ends default to today, so a date-range search run without edits covers the current
        ' day.
        dtpDesde.EditValue = Date.Now
        dtpHasta.EditValue = Date.Now

        CargarInformacion()

        txtNumero.Focus()
        txtNumero.SelectAll()
        CSistema.DataGridFormat(dgvOperacion, CSistema.NUMFormatoGrilla.ABM)
        CSistema.DataGridFormat(dgvDetalle, CSistema.NUMFormatoGrilla.ABM)

        CambiarFormato()

    End Sub

    Public Sub CambiarFormato()

        ' In low-resolution mode, both grids switch to 7-point rows in the current font face, with
        ' the focused row in bold.
        If MVariablesGlobales.vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then
            dgvDetalle.Appearance.Row.Font = New Drawing.Font(dgvDetalle.Appearance.Row.Font.Name, 7, Drawing.FontStyle.Regular)
            dgvDetalle.Appearance.FocusedRow.Font = New Drawing.Font(dgvDetalle.Appearance.Row.Font.Name, 7, Drawing.FontStyle.Bold)

            dgvOperacion.Appearance.Row.Font = New Drawing.Font(dgvOperacion.Appearance.Row.Font.Name, 7, Drawing.FontStyle.Regular)
            dgvOperacion.Appearance.FocusedRow.Font = New Drawing.Font(dgvOperacion.Appearance.Row.Font.Name, 7, Drawing.FontStyle.Bold)
        End If

    End Sub

    ''' <summary>
    ''' Each combo query is restricted to vgIDEntidad. Defaults are restored by matching display
    ''' text, so a saved value that no longer exists leaves the combo unmatched.
    ''' </summary>
    Public Sub CargarInformacion()

        'Sucursales
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Descripcion From Sucursal Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)

        'Proveedor
        CSistema.SqlToComboBox(cbxProveedor, "Select ID, RazonSocial, Referencia From Proveedor Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)

        'Tipos de Comprobantes
        CSistema.SqlToComboBox(cbxComprobante, "Select ID, Codigo From TipoComprobante Where IDEntidad=" & vgIDEntidad & " And IDOperacion=" & IDOperacion, "", True)

        'Usuarios
        CSistema.SqlToComboBox(cbxUsuario, "Select ID, Usuario From Usuario Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)

        'Recuperamos valores por defecto
        cbxSucursal.Text = CArchivoInicio.IniGet(VGArchivoINI, Name.ToString, "SUCURSAL", "")
        cbxComprobante.Text = CArchivoInicio.IniGet(VGArchivoINI, Name.ToString, "COMPROBANTE", "")
        cbxUsuario.Text = CArchivoInicio.IniGet(VGArchivoINI, Name.ToString, "USUARIO", "")


    End Sub

    ''' <summary>
    ''' Condicion is appended right after "Where IDEntidad=N", so it must begin with " And ". For
    ''' example, the day button yields "... Where IDEntidad=N  And (DateDiff(dd, Fecha,
    ''' GetDate())=0)  Order By Numero". A Numero of 0 adds no number filter.
    ''' </summary>
    Public Sub ListarOperaciones(Optional Numero As Integer = 0, Optional Condicion As String = "")

        'Armamos el SQL
        Dim SQL As String = "Select 'Suc'=SucursalOperacion, Numero, Comprobante, Fec, Proveedor, Sucursal, Deposito, Observacion, Total, Eliminado, 'Estado'=EstadoCompra, IDTransaccion From VCompra Where IDEntidad=" & vgIDEntidad & " "
        Dim Where As String = Condicion & " "
        Dim Totales As String

        'Agregamos las condiciones
        CSistema.AgregarCondicion(cbxSucursal, "IDSucursal", Where)
        CSistema.AgregarCondicion(cbxSucursal, "IDSucursal", Where)
        CSistema.AgregarCondicion(cbxUsuario, "IDUsuario", Where)
        CSistema.AgregarCondicion(cbxComprobante, "IDTipoComprobante", Where)
        CSistema.AgregarCondicion(chkSoloAnulados, "Eliminado", Where, True)
        CSistema.AgregarCondicion(chkIncluirAnulados, "Eliminado", Where, False)

        If Numero > 0 Then
            ' A positive number is matched against the Comprobante column, not Numero.
            CSistema.AgregarCondicion(Numero, "Comprobante", Where, True)
        End If

        ' Both grids are cleared first so the detail of a previous purchase never stays beside a
        ' new listing; the DataSource check below relies on this clear.
        GridOperacion.DataSource = Nothing
        GridDetalle.DataSource = Nothing

        'Listamos
        Try
            ' Any failure here is reported with its own message and the listing stops.
            CSistema.SqlToDataGrid(dgvOperacion, SQL & " " & Where & " Order By Numero", "", 30, True)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End Try

        ' A failed query has already shown its error and left the grid without data or columns.
        If GridOperacion.DataSource Is Nothing Then
            Exit Sub
        End If

        'Ocultamos la columna
        dgvOperacion.Columns("IDTransaccion").Visible = False

        'Renombrar
        dgvOperacion.Columns("Eliminado").Caption = "Anulado"

        'Formato de grilla 
        CSistema.DataGridColumnasBestFill(dgvOperacion, {"Proveedor"})
        ' Total is shown with 2 decimals and feeds the sum shown in txtTotalOperacion.
        CSistema.DataGridColumnasNumericas(dgvOperacion, {"Total"}, False, 2)
        CSistema.DataGridColumnasIzquierda(dgvOperacion, {"Numero"})

        'Calculamos el total para la grilla si existen registros
        Totales = CSistema.FormatoMoneda(CSistema.gridSumColumn(dgvOperacion, "Total"), True)

        'Mostramos la cantidad de registros
        txtCantidadOperacion.Text = dgvOperacion.RowCount
        txtTotalOperacion.Text = Totales

    End Sub

    ''' <summary>
    ''' Exits quietly when no purchase row is selected, leaving the detail grid as it was.
    ''' </summary>
    Public Sub ListarDetalle()

        If dgvOperacion.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        Dim SQL As String
        Dim Totales As String

        GridDetalle.DataSource = Nothing

        Me.IDTransaccion = CSistema.DataGridGetCellValue(dgvOperacion, "IDTransaccion")

        'Armamos el SQL
        SQL = "Select NroComprobante, 'Codigo de Barras'=CodigoBarra, Producto, Condicion, Cantidad, Impuesto, 'Costo Unit.'=[Pre. Uni.], 'Total Impuesto'=TotalImpuesto, 'Total Discriminado'=TotalDiscriminado, Total From VDetalleCompra Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID"

        'Listamos
        CSistema.SqlToDataGrid(dgvDetalle, SQL, "", 30, True)

        'Formatear
        For i As Integer = 0 To dgvDetalle.RowCount - 1
            dgvDetalle.SetRowCellValue(i, "Pre. Uni.", CSistema.FormatoMoneda(dgvDetalle.GetRowCellValue(i, "Pre. Uni."), False))
            dgvDetalle.SetRowCellValue(i, "Total", CSistema.FormatoMoneda(dgvDetalle.GetRowCellValue(i, "Total"), False))
        Next

        'Formato de grilla 
        CSistema.DataGridColumnasBestFill(dgvDetalle, {"Producto"})
        CSistema.DataGridColumnasNumericas(dgvDetalle, {"Cantidad", "Costo Unit.", "Total Impuesto", "Total Discriminado", "Total"}, False, 2)
        ' Runs after the 2-decimal format above, so when decimal quantities are enabled, Cantidad
        ' ends up with 3 decimals.
        If CBool(MVariablesGlobales.vgConfiguracionesTPV("CantidadesconDecimales")) = True Then
            CSistema.DataGridColumnasNumericas(dgvDetalle, {"Cantidad"}, True, 3)
        End If

        'Calculamos el total para la grilla si existen registros
        Totales = CSistema.FormatoMoneda(CSistema.gridSumColumn(dgvDetalle, "Total"), True)

        'Mostramos la cantidad de registros
        txtCantidadDetalle.Text = dgvDetalle.RowCount
        txtTotalDetalle.Text = Totales

        txtNumero.EditValue = CSistema.DataGridGetCellValue(dgvOperacion, "Comprobante", dgvOperacion.FocusedRowHandle)
        Dim Proveedor As String = CSistema.DataGridGetCellValue(dgvOperacion, "Proveedor", dgvOperacion.FocusedRowHandle)
        ' The supplier is found again by its business name, with apostrophes doubled for SQL, so a
        ' name like A'B is sent as 'A''B'. Setting EditValue here does not relist, because the
        ' EditValueChanged handler acts only while the combo has focus.
        cbxProveedor.EditValue = CSistema.ExecuteScalar("Select id from proveedor where razonsocial = '" & Replace(Proveedor, "'", "''") & "' ", "", 10, True, True)
    End Sub

    ''' <summary>
    ''' Mirrors the checkbox state onto the control's Enabled flag.
    ''' </summary>
    Public Sub HabilitarControles(chk As CheckBox, ctr As Control)

        If chk.Checked = True Then
            ctr.Enabled = True
        Else
            ctr.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Closes the form only for a positive IDTransaccion; a zero or negative id leaves the form
    ''' open with no message.
    ''' </summary>
    Public Sub SeleccionarRegistro()

        If dgvOperacion.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione correctamente un registro!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If IsNumeric(dgvOperacion.FocusedRowHandle) = False Then
            MessageBox.Show("Seleccione correctamente un registro!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        IDTransaccion = CSistema.DataGridGetCellValue(dgvOperacion, "IDTransaccion")

        If IDTransaccion > 0 Then
            Procesado = True
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' The dialog's Detallado and Resumido flags are read after it returns. If both are set, two
    ''' exports run, summary first; if neither is set, nothing is exported.
    ''' </summary>
    Public Sub Exportar()

        Dim frm As New frmTipoReporte
        Dim Detallado As Boolean = False
        Dim Resumido As Boolean = False
        FGMostrarFormulario(Me, frm, "Tipo de Reporte", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)
        Detallado = frm.Detallado
        Resumido = frm.Resumido

        If Resumido = True Then
            ' The new GridControl is replaced at once by the on-screen grid, so the export works
            ' on exactly what is displayed, including current filters.
            Dim gr As New DevExpress.XtraGrid.GridControl
            gr = GridOperacion
            CReporte.ExportarGridView(gr)
        End If

        If Detallado = True Then
            Dim gr As New DevExpress.XtraGrid.GridControl
            gr = GridDetalle
            CReporte.ExportarGridView(gr)
        End If

    End Sub

    Public Sub ExportarDetalle()

    End Sub

    Private Sub btnRegistrosDelDia_Click(sender As Object, e As EventArgs) Handles btnRegistrosDelDia.Click
        ' A "dd" DateDiff of 0 keeps only rows dated on the server's current day.
        ListarOperaciones(0, " And (DateDiff(dd, Fecha, GetDate())=0) ")
    End Sub

    Private Sub frmConsultaCompra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub dgvOperacion_DoubleClick(sender As Object, e As EventArgs) Handles dgvOperacion.DoubleClick
        SeleccionarRegistro()
    End Sub

    Private Sub dgvOperacion_FocusedRowChanged(sender As Object, e As EventArgs) Handles dgvOperacion.FocusedRowChanged
        ListarDetalle()
    End Sub

    Private Sub btnRegistrosDelMes_Click(sender As Object, e As EventArgs) Handles btnRegistrosDelMes.Click
        ' A "MM" DateDiff of 0 keeps rows in the same calendar month and year as the server date,
        ' not the last 30 days.
        ListarOperaciones(0, " And (DateDiff(MM, Fecha, GetDate())=0) ")
    End Sub

    ''' <summary>
    ''' Also handles Load, so the form opens already listing the current calendar year.
    ''' </summary>
    Private Sub ListarRegistrosDelAño(sender As Object, e As EventArgs) Handles Me.Load
        ListarOperaciones(0, " And (DateDiff(YYYY, Fecha, GetDate())=0) ")
    End Sub

    Private Sub btnRegistrosPorFecha_Click(sender As Object, e As EventArgs) Handles btnRegistrosPorFecha.Click

        If IsDate(dtpDesde.EditValue) = False Or IsDate(dtpHasta.EditValue) = False Then

            MessageBox.Show("Ingrese un rango de fechas valido!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub

        End If

        ' Rejects a far-past DateTime, such as DateTime.MinValue (year 1), that a date editor can
        ' report when left unset.
        If dtpDesde.DateTime.Year < 1000 Then

            MessageBox.Show("Ingrese un rango de fechas valido!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub

        End If

        If dtpHasta.DateTime.Year < 1000 Then

            MessageBox.Show("Ingrese un rango de fechas valido!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub

        End If

        ' Each date goes through a short-date string and back to drop its time part. The two ends
        ' are passed opposite flag pairs to FormatoFechaDesdeHastaBaseDatos before being quoted
        ' into the Between clause.
        ListarOperaciones(0, "  And (Fecha Between '" & CSistema.FormatoFechaDesdeHastaBaseDatos(CDate(dtpDesde.DateTime.Date.ToShortDateString), True, False) & "' And '" & CSistema.FormatoFechaDesdeHastaBaseDatos(CDate(dtpHasta.DateTime.Date.ToShortDateString), False, True) & "') ")

    End Sub

    Private Sub txtNumero_KeyUp(sender As Object, e As KeyEventArgs) Handles txtNumero.KeyUp
        If e.KeyCode = Keys.Enter Then
            Dim Numero As Integer = 0
            ' Empty text gives Numero 0, which lists everything; "12" filters on voucher 12;
            ' non-numeric text such as "A1" does nothing.
            If Not Integer.TryParse(txtNumero.Text, Numero) AndAlso txtNumero.Text.Trim <> "" Then Exit Sub
            ListarOperaciones(Numero, "")
            txtNumero.Focus()
        End If

    End Sub

    Private Sub dgvOperacion_KeyUp(sender As Object, e As KeyEventArgs) Handles dgvOperacion.KeyUp
        If e.KeyCode = Keys.Enter Then
            SeleccionarRegistro()
        End If
    End Sub

    Private Sub frmConsultaCompra_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

    End Sub

    Private Sub btnFiltroTipoComprobanteNull_Click(sender As Object, e As EventArgs) Handles btnFiltroTipoComprobanteNull.Click
        cbxComprobante.EditValue = Nothing
    End Sub

    Private Sub btnSucursalNull_Click(sender As Object, e As EventArgs) Handles btnSucursalNull.Click
        cbxSucursal.EditValue = Nothing
    End Sub

    Private Sub btnUsuarioNull_Click(sender As Object, e As EventArgs) Handles btnUsuarioNull.Click
        cbxUsuario.EditValue = Nothing
    End Sub

    Private Sub btnOpciones_Click(sender As Object, e As EventArgs) Handles btnOpciones.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The formatted result is discarded; the call only serves as a check, and a throw shows a
    ''' warning and returns focus to the date.
    ''' </summary>
    Private Sub dtpDesde_EditValueChanged(sender As Object, e As EventArgs) Handles dtpDesde.EditValueChanged
        Try
            CSistema.FormatoFechaBaseDatos(dtpDesde.EditValue)
        Catch ex As Exception
            MessageBox.Show("Seleccione correctamente un registro!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            dtpDesde.Focus()
        End Try

    End Sub

    ''' <summary>
    ''' Same check as for dtpDesde, but run on each key release in the end date.
    ''' </summary>
    Private Sub dtpHasta_KeyUp(sender As Object, e As EventArgs) Handles dtpHasta.KeyUp

        Try
            CSistema.FormatoFechaBaseDatos(dtpHasta.EditValue)
        Catch ex As Exception
            MessageBox.Show("Seleccione correctamente un registro!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            dtpHasta.Focus()
        End Try

    End Sub

    Private Sub btnRegistrosAnuales_Click(sender As Object, e As EventArgs) Handles btnRegistrosAnuales.Click
        ListarOperaciones(0, " And (DateDiff(YYYY, Fecha, GetDate())=0) ")
    End Sub

    Private Sub cbxProveedor_KeyUp(sender As Object, e As KeyEventArgs) Handles cbxProveedor.KeyUp

        ' Without any supplier text there is nothing to filter on, so Enter is ignored.
        If cbxProveedor.Text Is Nothing Or cbxProveedor.Text = "" Then
            Exit Sub
        End If

        If e.KeyValue = Keys.Enter Then
            ' EditValue is concatenated directly, so the filter uses whatever ID the combo
            ' currently holds.
            ListarOperaciones(0, " And IDProveedor = " & cbxProveedor.EditValue & " ")
        End If
    End Sub

    Private Sub btnExportar_Click(sender As Object, e As EventArgs) Handles btnExportar.Click
        Exportar()
    End Sub

    Private Sub cbxProveedor_EditValueChanged(sender As Object, e As EventArgs) Handles cbxProveedor.EditValueChanged
        ' The Focused check limits relisting to user changes; values set by ListarDetalle would
        ' otherwise clear both grids and requery on every row change.
        If cbxProveedor.Focused AndAlso IsNumeric(cbxProveedor.EditValue) Then
            ListarOperaciones(0, " And IDProveedor=" & cbxProveedor.EditValue & " ")
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        SeleccionarRegistro()
    End Sub

    ''' <summary>
    ''' Rows are coloured by the displayed Estado text: yellow for pending, red for not valid, green
    ''' for processed, and default for any other value. Negative row handles, such as group rows,
    ''' are skipped.
    ''' </summary>
    Private Sub dgvOperacion_RowStyle(sender As Object, e As Views.Grid.RowStyleEventArgs) Handles dgvOperacion.RowStyle
        Dim View As Views.Grid.GridView = sender
        Dim Estado As String

        If e.RowHandle >= 0 Then
            Estado = View.GetRowCellDisplayText(e.RowHandle, View.Columns("Estado"))
            Select Case Estado
                Case "PENDIENTE"
                    e.Appearance.BackColor = Color.LightYellow
                Case "NO VALIDO"
                    e.Appearance.BackColor = Color.FromArgb(255, 226, 223)
                Case "PROCESADO"
                    e.Appearance.BackColor = Color.FromArgb(228, 255, 223)
                Case Else

            End Select
        End If
    End Sub

End Class
