Public Class frmTicketPresupuesto

    'CLASES
    Dim CSistema As New CSistema

    'VARIABLES
    Private _IDTransaccion As Integer
    ''' <summary>
    ''' Holds the ID of the new ticket that SpTicketGenerar returns; Seleccionar sets it before the
    ''' GENERAR call.
    ''' </summary>
    Public Property IDTransaccion() As Integer
        Get
            Return _IDTransaccion
        End Get
        Set(ByVal value As Integer)
            _IDTransaccion = value
        End Set
    End Property

    Private _IDTransaccionPresupuesto As Integer
    ''' <summary>
    ''' ID of the budget that was copied, read from the hidden IDTransaccion column of the focused
    ''' grid row.
    ''' </summary>
    Public Property IDTransaccionPresupuesto() As Integer
        Get
            Return _IDTransaccionPresupuesto
        End Get
        Set(ByVal value As Integer)
            _IDTransaccionPresupuesto = value
        End Set
    End Property

    Private _IDTransaccionCaja As Integer
    Public Property IDTransaccionCaja() As Integer
        Get
            Return _IDTransaccionCaja
        End Get
        Set(ByVal value As Integer)
            _IDTransaccionCaja = value
        End Set
    End Property

    Dim _Procesado As Boolean
    ''' <summary>
    ''' Set to True only after SpTicketGenerar and the GENERAR step both report Procesado; every
    ''' early exit leaves it unchanged.
    ''' </summary>
    Public Property Procesado() As Boolean
        Get
            Return _Procesado
        End Get
        Set(ByVal value As Boolean)
            _Procesado = value
        End Set
    End Property

    'FUNCIONES
    Sub Inicializar()

        'Formato de Grilla
        CSistema.DataGridFormat(dgvPresupuesto, CSistema.NUMFormatoGrilla.REPORTE)
        CSistema.DataGridFormat(dgvDetalle, CSistema.NUMFormatoGrilla.REPORTE)

        ' The range defaults to the whole current month; Listar passes different Boolean flags for
        ' the start and end dates when formatting them for the database.
        txtDesde.EditValue = CSistema.PrimerDiaMes()
        txtHasta.EditValue = CSistema.UltimoDiaMes()

        'Listar el mes actual
        Call Listar()

    End Sub

    ''' <summary>
    ''' Builds one Exec string by appending named parameters; Numero 0 and an empty RUC add no
    ''' filter, so a bare call lists only by dates and the checkbox.
    ''' </summary>
    Sub Listar(Optional ByVal Numero As Integer = 0, Optional ByVal RUC As String = "")

        'Filtros de Resumen
        Dim Where As String = "Exec SpViewTicketPresupuesto"

        CSistema.ConcatenarParametro(Where, "@Desde", CSistema.FormatoFechaDesdeHastaBaseDatos(txtDesde.EditValue, True, False))
        CSistema.ConcatenarParametro(Where, "@Hasta", CSistema.FormatoFechaDesdeHastaBaseDatos(txtHasta.EditValue, False, True))

        If Numero > 0 Then
            CSistema.ConcatenarParametro(Where, "@Numero", Numero)
        End If

        If RUC <> "" Then
            CSistema.ConcatenarParametro(Where, "@RUC", RUC)
        End If

        ' The checkbox state is sent as the text "True" or "False".
        CSistema.ConcatenarParametro(Where, "@SoloPresupuesto", chkSoloPedidos.Checked.ToString)

        CSistema.ConcatenarParametro(Where, "@Reporte", "TICKET")

        ' Replaces the grid contents; the IDTransaccion column is hidden next but stays readable
        ' for ListarDetalle, Seleccionar and printing.
        CSistema.SqlToDataGrid(dgvPresupuesto, Where)

        'Ocultar Columnas
        CSistema.DataGridColumnasOculas(dgvPresupuesto, {"IDTransaccion"})

        'Formato de Grilla
        CSistema.DataGridColumnasNumericas(dgvPresupuesto, {"Total"}, False, 2)
        CSistema.DataGridColumnasCentradas(dgvPresupuesto, {"Suc", "Numero", "Fecha", "Hora", "RUC", "Usuario", "Vendedor"})

        'AutoAjustar el tamaño de la columna
        dgvPresupuesto.BestFitColumns()

        ' Shows how many rows the query returned.
        txtCantidad.EditValue = dgvPresupuesto.RowCount

    End Sub

    Sub ListarDetalle()

        ' With no row selected the detail grid keeps whatever it showed before.
        If dgvPresupuesto.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        ' Takes the focused row's ID from the hidden column and queries its lines with @Reporte
        ' DETALLE.
        Dim IDTransaccion As Integer = CSistema.DataGridGetCellValue(dgvPresupuesto, "IDTransaccion")

        'Filtros de Resumen
        Dim Where As String = "Exec SpViewTicketPresupuesto"

        CSistema.ConcatenarParametro(Where, "@IDTransaccion", IDTransaccion)

        CSistema.ConcatenarParametro(Where, "@Reporte", "DETALLE")

        CSistema.SqlToDataGrid(dgvDetalle, Where)

        'Ocultar Columnas
        CSistema.DataGridColumnasOculas(dgvDetalle, {})

        'Formato de Grilla
        CSistema.DataGridColumnasNumericas(dgvDetalle, {"Total", "Cantidad", "PrecioUnitario", "TotalDescuento", "Total", ""}, False, 2)
        CSistema.DataGridColumnasCentradas(dgvDetalle, {"CodigoBarra", "Codigo", "Impuesto"})

        dgvDetalle.BestFitColumns()

    End Sub

    Sub Seleccionar()

        If dgvPresupuesto.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        ' Any answer other than Yes cancels before anything is written.
        If MessageBox.Show("Desea generar el Presupuesto en nuevo Ticket?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        'Generamos el Ticket y comprobamos
        Dim Where As String = "Exec SpTicketGenerar "

        CSistema.ConcatenarParametro(Where, "@IDSucursalOperacion", vgIDSucursal)
        CSistema.ConcatenarParametro(Where, "@IDTransaccionCaja", IDTransaccionCaja)
        CSistema.ConcatenarParametro(Where, "@IDDepositoOperacion", vgIDDeposito)
        ' The operation ID is looked up under frmTicket's name, so the new ticket is registered as
        ' a TICKET operation rather than under this form.
        CSistema.ConcatenarParametro(Where, "@IDOperacion", CSistema.ObtenerIDOperacion(frmTicket.Name.ToString, "TICKET", "TIC"))
        CSistema.ConcatenarParametro(Where, "@IDUsuario", vgIDUsuario)
        CSistema.ConcatenarParametro(Where, "@IDSucursal", vgIDSucursal)
        CSistema.ConcatenarParametro(Where, "@IDDeposito", vgIDDeposito)
        CSistema.ConcatenarParametro(Where, "@IDTerminal", vgIDTerminal)

        Dim dtRetorno As DataRow = Nothing
        ' This overload fills a single DataRow by reference; a False result ends the method with
        ' no message of its own.
        If CSistema.ExecuteToDataTable(dtRetorno, Where) = False Then
            Exit Sub
        End If

        ' The procedure reports success through a Procesado column and explains failures in
        ' Mensaje.
        If CBool(dtRetorno("Procesado")) = False Then
            MessageBox.Show(dtRetorno("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        'Obtenemos los valores
        IDTransaccion = CInt(dtRetorno("IDTransaccion"))
        ' The budget ID is read after the ticket exists, from whichever row has focus at that
        ' moment.
        IDTransaccionPresupuesto = CSistema.DataGridGetCellValue(dgvPresupuesto, "IDTransaccion")

        'Actualizamos la Informacion desde el Viejo al Nuevo
        Where = "Exec SpViewTicketPresupuesto"
        ' GENERAR passes both IDs so the procedure can copy the budget into the new ticket. If
        ' this step fails, the ticket made above already exists and Procesado stays False.
        CSistema.ConcatenarParametro(Where, "@IDTransaccion", IDTransaccion)
        CSistema.ConcatenarParametro(Where, "@IDTransaccionPresupuesto", IDTransaccionPresupuesto)
        CSistema.ConcatenarParametro(Where, "@Reporte", "GENERAR")

        Dim dt As DataTable = CSistema.ExecuteToDataTable(Where)
        ' A null or empty result closes nothing and shows no message.
        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim dRow As DataRow = dt.Rows(0)

        If dRow("Procesado") = False Then
            MessageBox.Show(dRow("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Set before closing so it can be read once the form is gone.
        Procesado = True
        Me.Close()
    End Sub

    Sub Salir()

        Me.Close()

    End Sub

    'EVENTOS
    Private Sub btnEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnviar.Click
        Seleccionar()
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Salir()
    End Sub

    Private Sub frmTicketPresupuesto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub txtComprobante_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtComprobante.KeyUp

        If e.KeyCode <> Keys.Enter Then
            Exit Sub
        End If

        ' Searching needs at least three characters that form a number; for example "12" is
        ' ignored, while "123" lists budget number 123.
        If txtComprobante.EditValue Is Nothing OrElse txtComprobante.EditValue.ToString.Length < 3 Then
            Exit Sub
        End If

        If IsNumeric(txtComprobante.EditValue) = False Then
            Exit Sub
        End If

        ' The text is converted to the Integer parameter Numero by implicit conversion, which is
        ' why IsNumeric is checked first.
        Listar(txtComprobante.EditValue.ToString)

    End Sub

    Private Sub dgvPresupuesto_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgvPresupuesto.FocusedRowChanged
        ' Each focus change runs a new detail query.
        ListarDetalle()
    End Sub

    Private Sub btnActualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActualizar.Click
        Listar()
    End Sub

    Private Sub btnBuscarComprobante_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarComprobante.Click

        If txtComprobante.EditValue Is Nothing OrElse txtComprobante.EditValue.ToString.Length < 3 Then
            Exit Sub
        End If

        If IsNumeric(txtComprobante.EditValue) = False Then
            Exit Sub
        End If

        Listar(txtComprobante.EditValue.ToString)

    End Sub

    Private Sub txtRUC_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRUC.KeyUp

        If e.KeyCode <> Keys.Enter Then
            Exit Sub
        End If

        ' RUC is passed as text and needs three or more characters; unlike the number search, it
        ' does not have to be numeric.
        If txtRUC.EditValue.ToString.Length < 3 Then
            Exit Sub
        End If

        Listar(0, txtRUC.EditValue.ToString)

    End Sub

    Private Sub btnBuscarRUC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuscarRUC.Click

        If txtRUC.EditValue.ToString.Length < 3 Then
            Exit Sub
        End If

        Listar(0, txtRUC.EditValue.ToString)

    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click

        If dgvPresupuesto.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        Dim oCImpresionTicket As New CImpresionTicket

        ' Prints the focused budget as a sales ticket, using the same hidden IDTransaccion column.
        oCImpresionTicket.IDTransaccion = CSistema.DataGridGetCellValue(dgvPresupuesto, "IDTransaccion")
        oCImpresionTicket.ImprimirTicketVenta()

    End Sub

End Class
