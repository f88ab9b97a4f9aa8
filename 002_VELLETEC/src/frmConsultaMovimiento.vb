''' <summary>
''' Finds a stock movement (VMovimiento) by date range or number, with its lines (VDetalleMovimiento), for frmMovimientoStock.
''' frmConsultaNotaCreditoProveedor inherits it with its own queries.
''' </summary>
Public Class frmConsultaMovimiento

    Dim CSistema As New CSistema

    'The list's query and its widest column, and the lines' query (by @IDTransaccion) and theirs
    Protected Consulta As String = "Select Numero, Comprobante, Fecha, Operacion, 'Salida'=DepositoSalida, 'Entrada'=DepositoEntrada, Observacion, Total, Anulado, Usuario, IDTransaccion From VMovimiento Where IDEntidad=@IDEntidad"
    Protected ColumnaAncha As String = "Observacion"
    Protected ConsultaDetalle As String = "Select CodigoBarra, Producto, Cantidad, 'Costo Uni.'=PrecioUnitario, Total From VDetalleMovimiento Where IDEntidad=@IDEntidad And IDTransaccion=@IDTransaccion"
    Protected ColumnaAnchaDetalle As String = "Producto"

    ''' <summary>
    ''' In: the document shown by the caller. Out: the one chosen with Seleccionar (Procesado), or the
    ''' same one when the form is closed without choosing.
    ''' </summary>
    Public Property IDTransaccion As Integer
    Public Property Procesado As Boolean

    ''' <summary>
    ''' Sets the defaults a fresh search starts from: both dates are today and annulled movements
    ''' are included. KeyPreview lets the form's KeyUp handler see Enter, F8 and Escape whichever
    ''' control has focus.
    ''' </summary>
    Public Sub Inicializar()

        Me.KeyPreview = True

        dtpDesde.EditValue = Date.Today
        dtpHasta.EditValue = Date.Today
        chkIncluirAnulados.Checked = True

        CSistema.DataGridFormat(dgvOperacion, CSistema.NUMFormatoGrilla.ABM)
        CSistema.DataGridFormat(dgvDetalle, CSistema.NUMFormatoGrilla.ABM)

    End Sub

    Sub ListarOperaciones(ByVal Desde As Date, ByVal Hasta As Date, Optional ByVal Numero As Integer = 0)

        ' Consulta must end inside a Where clause and return Numero, Fecha, Anulado, Total and
        ' IDTransaccion, because every filter appended below starts with And and the grid setup
        ' and row reading name those columns.
        Dim SQL As String = Consulta

        ' All four parameters are always sent, while the query text names only the ones its
        ' filters use. Hasta is moved to the last second of its day, so a Hasta of the 5th at any
        ' hour becomes 23:59:59 on the 5th and Between still takes every movement stamped during
        ' that day.
        Dim param() As SqlClient.SqlParameter = {New SqlClient.SqlParameter("@IDEntidad", SqlDbType.Int) With {.Value = vgIDEntidad},
                                                New SqlClient.SqlParameter("@Desde", SqlDbType.DateTime) With {.Value = Desde.Date},
                                                New SqlClient.SqlParameter("@Hasta", SqlDbType.DateTime) With {.Value = Hasta.Date.AddDays(1).AddSeconds(-1)},
                                                New SqlClient.SqlParameter("@Numero", SqlDbType.Int) With {.Value = Numero}}

        ' A number searches every date; otherwise the range is listed.
        If Numero > 0 Then
            SQL = SQL & " And Numero=@Numero"
        Else
            SQL = SQL & " And Fecha Between @Desde And @Hasta"
        End If

        ' Unticking the box keeps only movements with Anulado=0.
        If chkIncluirAnulados.Checked = False Then
            SQL = SQL & " And Anulado=0"
        End If

        ' Order By is appended only after every filter, so it always closes the statement.
        CSistema.dtToGrid(dgvOperacion, CSistema.ExecuteToDataTable(SQL & " Order By Numero", param))
        ' IDTransaccion is hidden but still read from the focused row by ListarDetalle and
        ' SeleccionarRegistro.
        CSistema.DataGridColumnasOculas(dgvOperacion, {"IDTransaccion"})
        CSistema.DataGridColumnasNumericas(dgvOperacion, {"Total"}, False, 2)
        CSistema.DataGridColumnasBestFill(dgvOperacion, {ColumnaAncha})

        ' The lines are reloaded after each listing so they match the newly focused row, or stay
        ' empty when the list came back empty.
        ListarDetalle()

    End Sub

    ''' <summary>
    ''' Shows the lines of the focused movement. The grid is cleared first, so with no row selected
    ''' it stays empty rather than keeping the previous movement's lines.
    ''' </summary>
    Sub ListarDetalle()

        GridDetalle.DataSource = Nothing

        If dgvOperacion.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)
        ' The focused row decides which movement's lines are read, and the same row is the one
        ' SeleccionarRegistro returns.
        CSistema.SetSQLParameter(param, "@IDTransaccion", CStr(dgvOperacion.GetRowCellValue(dgvOperacion.FocusedRowHandle, "IDTransaccion")))

        CSistema.dtToGrid(dgvDetalle, CSistema.ExecuteToDataTable(ConsultaDetalle, param))
        CSistema.DataGridColumnasNumericas(dgvDetalle, {"Cantidad", "Costo Uni.", "Total"}, False, 2)
        CSistema.DataGridColumnasBestFill(dgvDetalle, {ColumnaAnchaDetalle})

    End Sub

    ''' <summary>
    ''' This is the only path that sets Procesado to True. Without a selected row it warns and
    ''' leaves both properties unchanged.
    ''' </summary>
    Sub SeleccionarRegistro()

        If dgvOperacion.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione correctamente un registro!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        IDTransaccion = dgvOperacion.GetRowCellValue(dgvOperacion.FocusedRowHandle, "IDTransaccion")
        Procesado = True
        Me.Close()

    End Sub

    Private Sub frmConsultaMovimiento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
        ' On opening, the whole current year is listed, while the date pickers still show today.
        ListarOperaciones(CSistema.PrimerDiaAño, CSistema.UltimoDiaAño)
    End Sub

    Private Sub btnRegistrosDelDia_Click(sender As Object, e As EventArgs) Handles btnRegistrosDelDia.Click
        ListarOperaciones(Date.Today, Date.Today)
    End Sub

    Private Sub btnRegistrosDelMes_Click(sender As Object, e As EventArgs) Handles btnRegistrosDelMes.Click
        ListarOperaciones(CSistema.PrimerDiaMes, CSistema.UltimoDiaMes)
    End Sub

    Private Sub btnRegistrosAnuales_Click(sender As Object, e As EventArgs) Handles btnRegistrosAnuales.Click
        ListarOperaciones(CSistema.PrimerDiaAño, CSistema.UltimoDiaAño)
    End Sub

    Private Sub btnRegistrosPorFecha_Click(sender As Object, e As EventArgs) Handles btnRegistrosPorFecha.Click

        ' Because of Or, a single invalid date is enough to cancel the search.
        If IsDate(dtpDesde.EditValue) = False Or IsDate(dtpHasta.EditValue) = False Then
            MessageBox.Show("Ingrese un rango de fechas valido!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ListarOperaciones(CDate(dtpDesde.EditValue), CDate(dtpHasta.EditValue))

    End Sub

    ''' <summary>
    ''' Keeps the lines grid in step with whichever movement has focus.
    ''' </summary>
    Private Sub dgvOperacion_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgvOperacion.FocusedRowChanged
        ListarDetalle()
    End Sub

    Private Sub dgvOperacion_DoubleClick(sender As Object, e As EventArgs) Handles dgvOperacion.DoubleClick
        SeleccionarRegistro()
    End Sub

    Private Sub frmConsultaMovimiento_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                If txtNumero.Focused And IsNumeric(txtNumero.Text) Then
                    ' The dates are ignored here because a Numero above zero replaces the range
                    ' filter. A typed "0" fails that test and lists today's range instead.
                    ListarOperaciones(Date.Today, Date.Today, CInt(txtNumero.Text))
                ElseIf GridOperacion.Focused Then
                    ' Enter on the grid chooses the focused movement, the same as F8 or a double
                    ' click.
                    SeleccionarRegistro()
                End If
            Case Keys.F8
                SeleccionarRegistro()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub btnOpciones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnOpciones.ButtonClick
        ' Buttons are matched by caption text, so a renamed caption silently stops its action.
        Select Case e.Button.Properties.Caption
            Case "Seleccionar"
                SeleccionarRegistro()
            Case "Salir"
                Me.Close()
        End Select
    End Sub

End Class
