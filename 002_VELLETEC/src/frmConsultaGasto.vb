' Lists expense records from the VGasto view for the current entity and lets the user pick one,
' handing its IDTransaccion back to the caller. Load runs Inicializar, which resolves the
' operation id, resets the fields and fills the combos through CargarInformacion. Every search
' button, the number box and the supplier combo go through ListarOperaciones, which merges the
' caller's SQL fragment with the combo and checkbox filters and fills the count and total boxes.
' Moving through the grid calls ListarDetalle to keep the number and supplier fields in step.
' SeleccionarRegistro sets IDTransaccion and Procesado before closing, so the caller should read
' both after the form closes.
Imports System.Data.Sql
Imports System.Data.SqlClient
Imports DevExpress.Utils

Public Class frmConsultaGasto

    'CLASES
    Dim CSistema As New CSistema()
    Dim CArchivoInicio As New CArchivoInicio()
    Dim CReporte As New CReporte

    Dim dtDetalle As New DataTable
    ''' <summary>
    ''' Overwritten by ListarDetalle on every focus change and by SeleccionarRegistro, so it holds
    ''' the last focused row even when nothing was chosen.
    ''' </summary>
    Private IDTransaccionValue As Integer


    Public Property IDTransaccion() As Integer
        Get
            Return IDTransaccionValue
        End Get
        Set(ByVal value As Integer)
            IDTransaccionValue = value
        End Set
    End Property


    Private IDOperacionValue As Integer
    Public Property IDOperacion() As Integer
        Get
            Return IDOperacionValue
        End Get
        Set(ByVal value As Integer)
            IDOperacionValue = value
        End Set
    End Property

    ''' <summary>
    ''' Set to True only in SeleccionarRegistro; closing with Escape or btnOpciones leaves it False,
    ''' which lets the caller tell a pick from a cancel.
    ''' </summary>
    Public Property Procesado As Boolean = False

    Public Event PropertyChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    Public Sub Inicializar()

        'Obtener Operacion
        IDOperacion = CSistema.ObtenerIDOperacion("frmGasto", "GASTO", "GAS")

        txtCantidadOperacion.ResetText()
        txtNumero.Text = Nothing
        txtNumero.ResetText()
        txtTotalOperacion.ResetText()
        chkIncluirAnulados.Checked = True 'Siempre esta por defecto

        GridOperacion.DataSource = Nothing

        ' Both dates default to today, so the date range button lists today's records until the
        ' user changes them.
        dtpDesde.EditValue = Date.Now
        dtpHasta.EditValue = Date.Now

        CargarInformacion()

        txtNumero.Focus()
        txtNumero.SelectAll()

        CSistema.DataGridFormat(dgvOperacion, CSistema.NUMFormatoGrilla.ABM)

        CambiarFormato()

    End Sub

    Public Sub CambiarFormato()
        ' With the low resolution setting on, rows use 7 pt text and the focused row is bold,
        ' keeping the current font family.
        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then
            dgvOperacion.Appearance.Row.Font = New System.Drawing.Font(dgvOperacion.Appearance.Row.Font.Name, 7, FontStyle.Regular)
            dgvOperacion.Appearance.FocusedRow.Font = New System.Drawing.Font(dgvOperacion.Appearance.Row.Font.Name, 7, FontStyle.Bold)
        End If
    End Sub

    Public Sub CargarInformacion()

        ' "Order By 2" sorts by the second selected column, the name shown in the combo.
        CSistema.SqlToComboBox(cbxProveedor, "Select ID, RazonSocial, Referencia From Proveedor Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)

        CSistema.SqlToComboBox(cbxComprobante, "Select ID, Codigo From TipoComprobante Where IDEntidad=" & vgIDEntidad & " And IDOperacion=" & IDOperacion, "", True)
        CSistema.SqlToComboBox(cbxUsuario, "Select ID, Usuario From Usuario Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)

        ' Restores the voucher type and user last saved for this form, keyed by the form's name;
        ' the empty default leaves the combo blank.
        cbxComprobante.Text = CArchivoInicio.IniGet(vgArchivoINI, Me.Name.ToString, "COMPROBANTE", "")
        cbxUsuario.Text = CArchivoInicio.IniGet(vgArchivoINI, Me.Name.ToString, "USUARIO", "")

    End Sub
    ''' <summary>
    ''' Numero 0 means no number filter. Condicion is raw SQL placed right after "Where
    ''' IDEntidad=n", so it must begin with " And"; for example the day button yields "... Where
    ''' IDEntidad=n  And (DateDiff(dd, Fecha, GetDate())=0)  Order By Numero".
    ''' </summary>
    Public Sub ListarOperaciones(Optional ByVal Numero As Integer = 0, Optional ByVal Condicion As String = "")

        Dim SQL As String = "Select Numero, Comprobante, Fec, Proveedor, Concepto, Observacion, Total, Eliminado, 'Estado'=EstadoGasto, IDTransaccion From VGasto Where IDEntidad=" & vgIDEntidad & " "

        Dim Where As String = Condicion & " "

        ' Each helper call reads one control's state and appends its condition to Where.
        CSistema.AgregarCondicion(cbxUsuario, "IDUsuario", Where)
        CSistema.AgregarCondicion(cbxComprobante, "IDTipoComprobante", Where)
        CSistema.AgregarCondicion(chkSoloAnulados, "Eliminado", Where, True)
        CSistema.AgregarCondicion(chkIncluirAnulados, "Eliminado", Where, False)
        ' The typed number is matched against the Comprobante column, not against Numero.
        If Numero > 0 Then
            CSistema.AgregarCondicion(Numero, "Comprobante", Where, True)
        End If

        Dim TotalFinal As String

        'Listar
        GridOperacion.DataSource = Nothing
        ' Any query failure is reported to the user and the listing stops.
        Try
            CSistema.SqlToDataGrid(dgvOperacion, SQL & " " & Where & " Order By Numero", "", 30, True)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Atención", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End Try

        ' A failed query has already shown its error and left the grid without data or columns.
        If GridOperacion.DataSource Is Nothing Then
            Exit Sub
        End If

        ' IDTransaccion stays in the grid but hidden, because ListarDetalle and
        ' SeleccionarRegistro read it from the focused row.
        dgvOperacion.Columns("IDTransaccion").Visible = False
        dgvOperacion.Columns("Eliminado").Caption = "Anulado"

        ' Proveedor takes the spare width and Total shows two decimals.
        CSistema.DataGridColumnasBestFill(dgvOperacion, {"Proveedor"})
        CSistema.DataGridColumnasNumericas(dgvOperacion, {"Total"}, False, 2)
        CSistema.DataGridColumnasIzquierda(dgvOperacion, {"Numero"})

        'Formatos
        TotalFinal = CSistema.FormatoMoneda(CSistema.gridSumColumn(dgvOperacion, "Total"), True)
        txtCantidadOperacion.Text = dgvOperacion.RowCount
        txtTotalOperacion.Text = TotalFinal

    End Sub

    Public Sub ListarDetalle()

        If dgvOperacion.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        ' Taken from the focused row, so IDTransaccion follows the cursor even if the user later
        ' cancels.
        IDTransaccion = CSistema.DataGridGetCellValue(dgvOperacion, "IDTransaccion")

        'Listar detalle
        Dim SQLDetalle As String
        Dim DControl As String

        SQLDetalle = "Select Comprobante, Concepto From VGasto Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " Order By ID"

        ' Copies the focused row's voucher number and supplier into the filter fields. The
        ' supplier id is looked up by name with each ' doubled, so a name containing one
        ' apostrophe is sent with two.
        txtNumero.EditValue = CSistema.DataGridGetCellValue(dgvOperacion, "Comprobante", dgvOperacion.FocusedRowHandle)
        DControl = CSistema.DataGridGetCellValue(dgvOperacion, "Proveedor", dgvOperacion.FocusedRowHandle)
        cbxProveedor.EditValue = CSistema.ExecuteScalar("Select id from proveedor where IDEntidad=" & vgIDEntidad & " And razonsocial = '" & Replace(DControl, "'", "''") & "' ", "", 10, True, True)

    End Sub

    Public Sub HabilitarControles(ByVal chk As CheckBox, ByVal ctr As Control)

        If chk.Checked = True Then
            ctr.Enabled = True
        Else
            ctr.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Validates the selection, stores the id and closes the form; callers are the Enter key, a
    ''' double click and SimpleButton1.
    ''' </summary>
    Public Sub SeleccionarRegistro()

        'Validar
        'Seleccion de Registro
        If dgvOperacion.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione correctamente un registro!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Que no este vacio en el dgv
        If IsNumeric(dgvOperacion.FocusedRowHandle) = False Then
            MessageBox.Show("Seleccione correctamente un registro!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Actualizamos las propiedades
        IDTransaccion = CSistema.DataGridGetCellValue(dgvOperacion, "IDTransaccion")

        ' A zero id leaves the form open and Procesado unchanged, with no message.
        If IDTransaccion > 0 Then
            Procesado = True
            Me.Close()
        End If

    End Sub

    Public Sub Exportar()
        Dim Detallado As Boolean
        Dim Resumido As Boolean

        Dim frmTipoReporte As New frmTipoReporte

        Detallado = False
        Resumido = False

        ' The report type choice is read from frmTipoReporte right after this call returns.
        FGMostrarFormulario(Me, frmTipoReporte, "Tipo de Reporte", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        Detallado = frmTipoReporte.Detallado
        Resumido = frmTipoReporte.Resumido

        ' The summary option exports the grid exactly as it is now filtered.
        If Resumido = True Then

            Dim dgv As New DevExpress.XtraGrid.GridControl
            dgv = GridOperacion

            CReporte.ExportarGridView(dgv)

        End If

        If Detallado = True Then
            Dim dg As New DevExpress.XtraGrid.GridControl
            CReporte.ExportarGridView(dg)
        End If

    End Sub

    Private Sub frmConsultaGasto_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    ''' <summary>
    ''' Escape closes the form without choosing a record, so Procesado stays False.
    ''' </summary>
    Private Sub frmConsultaGasto_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Only clears the combo; the grid keeps its rows until the next listing.
    ''' </summary>
    Private Sub btnFiltroTipoComprobanteNull_Click(sender As Object, e As EventArgs) Handles btnFiltroTipoComprobanteNull.Click
        cbxComprobante.EditValue = Nothing
    End Sub

    Private Sub btnUsuarioNull_Click(sender As Object, e As EventArgs) Handles btnUsuarioNull.Click
        cbxUsuario.EditValue = Nothing
    End Sub

    Private Sub dtpDesde_KeyUp(sender As Object, e As EventArgs) Handles dtpDesde.KeyUp

        Try
            ' The converted value is discarded; the call only checks that the typed date converts,
            ' and on failure the editor gets focus back.
            CSistema.FormatoFechaBaseDatos(dtpDesde.EditValue)
        Catch ex As Exception
            MessageBox.Show("Seleccione correctamente un registro!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            dtpDesde.Focus()
        End Try

    End Sub

    Private Sub dtpHasta_KeyUp(sender As Object, e As EventArgs) Handles dtpHasta.KeyUp

        Try
            CSistema.FormatoFechaBaseDatos(dtpHasta.EditValue)
        Catch ex As Exception
            MessageBox.Show("Seleccione correctamente un registro!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            dtpHasta.Focus()
        End Try

    End Sub

    ''' <summary>
    ''' Colors each data row by its Estado text; negative handles, such as group rows, are skipped.
    ''' </summary>
    Private Sub dgvOperacion_RowStyle(ByVal sender As Object, _
                        ByVal e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles dgvOperacion.RowStyle
        Dim detailView As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)

        If e.RowHandle >= 0 Then

            Dim estado As String = detailView.GetRowCellDisplayText(e.RowHandle, detailView.Columns("Estado"))
            ' Matching is exact, so any other state or different casing keeps the default color.
            Select Case estado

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

    Private Sub btnRegistrosDelDia_Click(sender As Object, e As EventArgs) Handles btnRegistrosDelDia.Click
        ' The day, month and year buttons compare Fecha with the server clock through DateDiff, so
        ' they select calendar periods; for example DateDiff(MM) between the 31st of one month and
        ' the 1st of the next is 1, so those records fall in different months.
        ListarOperaciones(0, " And (DateDiff(dd, Fecha, GetDate())=0) ")
    End Sub
    Private Sub btnRegistrosDelMes_Click(sender As Object, e As EventArgs) Handles btnRegistrosDelMes.Click

        ListarOperaciones(0, " And (DateDiff(MM, Fecha, GetDate())=0) ")

    End Sub

    Private Sub btnRegistrosAnuales_Click(sender As Object, e As EventArgs) Handles btnRegistrosAnuales.Click

        ListarOperaciones(0, " And (DateDiff(YYYY, Fecha, GetDate())=0) ")

    End Sub

    Private Sub btnRegistrosPorFecha_Click(sender As Object, e As EventArgs) Handles btnRegistrosPorFecha.Click

        ' Both editors must hold dates, and years below 1000, such as DateTime.MinValue with year
        ' 1, are rejected as well.
        If Not (IsDate(dtpDesde.EditValue) And IsDate(dtpHasta.EditValue)) Then
            MessageBox.Show("Ingrese un rango de fechas valido!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If dtpDesde.DateTime.Year < 1000 Then
            MessageBox.Show("Ingrese un rango de fechas valido!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        If dtpHasta.DateTime.Year < 1000 Then
            MessageBox.Show("Ingrese un rango de fechas valido!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Between includes both ends; the start and end dates go through
        ' FormatoFechaDesdeHastaBaseDatos with the flags reversed for the lower and upper bound.
        ListarOperaciones(0, "  And (Fecha Between '" & CSistema.FormatoFechaDesdeHastaBaseDatos(dtpDesde.DateTime.Date.ToShortDateString, True, False) & "' And '" & CSistema.FormatoFechaDesdeHastaBaseDatos(dtpHasta.DateTime.Date.ToShortDateString, False, True) & "') ")


    End Sub

    Private Sub txtNumero_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNumero.KeyUp

        'Numero
        If e.KeyCode = Keys.Enter Then
            Dim Numero As Integer = 0

            ' Empty text runs the listing with Numero 0, so no number filter applies; text that is
            ' not an integer, such as "12a", does nothing.
            If Not Integer.TryParse(txtNumero.Text, Numero) AndAlso txtNumero.Text.Trim <> "" Then Exit Sub
            'Listamos
            ListarOperaciones(Numero)
            txtNumero.Focus()

        End If

    End Sub

    Private Sub dgvOperacion_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgvOperacion.KeyUp

        If e.KeyCode = Keys.Enter Then
            SeleccionarRegistro()
        End If

    End Sub

    Private Sub dgvOperacion_FocusedRowChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvOperacion.FocusedRowChanged

        ListarDetalle()

    End Sub

    Private Sub dgvOperacion_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvOperacion.DoubleClick
        SeleccionarRegistro()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        SeleccionarRegistro()
    End Sub

    Private Sub cbxProveedor_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbxProveedor.KeyUp
        ' An empty combo text skips the search; otherwise Enter filters by the selected supplier
        ' id.
        If ((cbxProveedor.Text Is Nothing) Or (cbxProveedor.Text = "")) Then
            Exit Sub
        End If

        If (e.KeyValue = Keys.Enter) Then
            ListarOperaciones(, " And IDProveedor = " & cbxProveedor.EditValue & " ")
        End If

    End Sub

    Private Sub btnExportar_Click(sender As Object, e As EventArgs) Handles btnExportar.Click
        Exportar()
    End Sub

    Private Sub cbxProveedor_EditValueChanged(sender As Object, e As EventArgs) Handles cbxProveedor.EditValueChanged

        ' The Focused check limits this to user edits, so when ListarDetalle assigns the supplier
        ' while the user moves through the grid, no new search runs and the grid is not reloaded.
        If cbxProveedor.Focused = True AndAlso cbxProveedor.EditValue IsNot Nothing AndAlso cbxProveedor.EditValue.ToString <> "" Then
            ListarOperaciones(, " And IDProveedor=" & cbxProveedor.EditValue & " ")
        End If

    End Sub

    Private Sub TableLayoutPanel1_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles TableLayoutPanel1.Paint

    End Sub

    Private Sub btnOpciones_Click(sender As Object, e As EventArgs) Handles btnOpciones.Click
        ' Closes without choosing, like Escape.
        Me.Close()
    End Sub

    Private Sub TableLayoutPanel4_Paint(sender As Object, e As PaintEventArgs)

    End Sub

End Class
