Public Class frmDevolucion
    'CLASES
    Dim CSistema As New CSistema
    'DELEGADOS
    Public Event ProductoSeleccionado(IDProducto As Integer, Cantidad As Decimal, Precio As Decimal)
    Public Event DevolucionTicketCargado()

    'Propiedades
    Public Property IDTransaccion As Integer
    Public Property IDTransaccionFactura As Integer
    Public Property IDTransaccionTicket As Integer
    Public Property IDOperacion As Integer
    Public Property Procesado As Boolean
    Public Property Total As Decimal

    Public Property dt As DataTable

    Public Property dtComprobanteNCR() As DataTable
        Get
            Return _dtComprobanteNCR
        End Get
        Set(ByVal value As DataTable)
            _dtComprobanteNCR = value
        End Set
    End Property
    Private _dtComprobanteNCR As DataTable

    Public Property dtProducto As DataTable
    Public Sub Inicializar()

        'INICIAR COntroles
        Me.KeyPreview = True
        ' A button that is not on the form becomes the accept button, so Enter presses none of the
        ' form's buttons. frmDevolucion_KeyUp uses Enter to move to the next control.
        Me.AcceptButton = New System.Windows.Forms.Button
        txtTotal.Text = CSistema.FormatoMoneda(Total)

        'TABLAS
        CargarInformacion()

        'GRID
        CSistema.DataGridFormat(dgvProducto)

        'FOCUS
        Me.ActiveControl = OcxCliente1
        OcxCliente1.txtRUC.Focus()


    End Sub

    Sub CargarInformacion()

        'Comprobantes NCC
        'STOCK DE FACTURAS SIN NOTA DE CREDITO, cargado en el metodo AgregarComprobante
        dtComprobanteNCR = CSistema.ExecuteToDataTable("Select Top(0) *, Importe = 0 From VTicket Where IDEntidad=" & vgIDEntidad).Clone

        'DETALLE NCR
        dt = CSistema.ExecuteToDataTable("Select 'IDProducto'=0, 'Cantidad'=0, 'Precio'=0 ", "", 30, False).Clone

    End Sub

    Function AgregarComprobante()

        ' A customer must be chosen first, because the invoice picker lists only that customer's
        ' invoices.
        If OcxCliente1.txtRUC.EditValue Is Nothing Then
            MessageBox.Show("Ingrese un cliente!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            OcxCliente1.txtRUC.Focus()
            Return False
        End If

        Dim f As New frmNotaCreditoSeleccionarFactura
        f.IDCliente = OcxCliente1.IDCliente
        FGMostrarFormulario(Me, f, "FACTURAS NOTA DE CREDITO", Windows.Forms.FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, True, True)

        ' This runs before the check below, so it is overwritten even when no invoice was picked.
        IDTransaccionFactura = f.IDTransaccion

        'Solo si se seleeciono un Comprobante
        If f.dtFacturaNCR Is Nothing Then
            Return False
        End If

        ' Clearing first leaves only the newly chosen invoice. ListarComprobante and Guardar read
        ' Rows(0).
        dtComprobanteNCR.Clear()

        'Con el Stock de Facturas le Hacemos una Variante
        'Si se cancelo el comprobante para seleccionar no hacemos nada
        'pero si selecciono hacemos un Clear del compobante de NCR para que quede solo uno
        For i As Integer = 0 To f.dtFacturaNCR.Rows.Count - 1
            If f.dtFacturaNCR.Rows.Count > 0 Then dtComprobanteNCR.ImportRow(f.dtFacturaNCR.Rows(i))
        Next

        ListarComprobante()

        Return True

    End Function

    Sub ListarComprobante()

        ' Only the first row is shown, and at least one row must be present.
        Dim oRow As DataRow = dtComprobanteNCR.Rows(0)
        CSistema.CargarRowEnControl(oRow, "ComprobanteVenta", txtComprobanteFactura)

        CSistema.CargarRowEnControl(oRow, "Fecha", txtFechaFactura)
        CSistema.CargarRowEnControl(oRow, "Total", txtTotalFactura)

        CSistema.FormatoMoneda(txtTotal.Text)

        'Detalle
        ListarProductos()

    End Sub

    Sub ListarProductos()

        'Obtener
        dtProducto = CSistema.ExecuteToDataTable("SELECT IDProducto, CodigoBarra, Producto, Cantidad, PrecioUnitario ,Total ,'Sel'= CAST(0 AS BIT),'Cant. Devolver'= null FROM VDetalleTicket where IDEntidad=" & vgIDEntidad & " And IDTransaccion = " & IDTransaccionFactura)

        'Listar
        CSistema.dtToGrid(dgvProducto, dtProducto)

        'Formato
        CSistema.DataGridFormat(dgvProducto)
        CSistema.DataGridColumnasBestFill(dgvProducto, {"Producto"})
        CSistema.DataGridColumnasNumericas(dgvProducto, {"Cantidad", "PrecioUnitario", "Total"})

        dgvProducto.Columns("Sel").Width = 35
        dgvProducto.Columns("Cant. Devolver").Width = 100

        ' The column is hidden but stays in dtProducto, because Guardar reads it.
        dgvProducto.Columns("IDProducto").Visible = False

    End Sub

    Sub Guardar()

        'Nuevo Control para guardar el Primer Batch, que es el detalle de Nota de travesta
        Dim IDProducto As Integer
        Dim Cantidad As Decimal
        Dim Precio As Decimal
        Dim oRowNCR As DataRow
        Dim oRow As DataRow

        If dtProducto Is Nothing Then
            MessageBox.Show("Debe seleccionar al menos un producto!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        For Each oRow In dtProducto.Rows

            oRowNCR = dt.NewRow
            'Cargamos el producto
            If oRow("Sel") = True Then

                'Obtenemos el id del ppto
                oRowNCR("IDProducto") = oRow("IDProducto")

                ' Blank Cant. Devolver returns the full line quantity. Quantities are stored
                ' negative: bought 3 and typed 2 gives -2, left blank gives -3.
                If oRow("Cant. Devolver").ToString <> "" Then
                    oRowNCR("Cantidad") = -oRow("Cant. Devolver")
                Else
                    oRowNCR("Cantidad") = -oRow("Cantidad")
                End If
                oRowNCR("Precio") = oRow("PrecioUnitario")

                'Add
                dt.Rows.Add(oRowNCR)

            End If

        Next

        'Controlar que almenos hay un producto cargado
        If dt.Rows.Count = 0 Then
            MessageBox.Show("Debe seleccionar al menos un producto!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If


        'Ahora si, hacemos el ciclo para aumentar los proudtos con devolucion en el detalle Ticket y restar los productos devueltos en
        'su detalle Ticket original de donde se devolvieron los productos

        Dim IDTransaccion As Integer = dtComprobanteNCR.Rows(0)("IDTransaccion") 'Obtenemos el id de transaccion de la devolucion ya que hemos cargado anteriormente el comprobante de nota de credito
        ' Holds one result row per product. It is reset before each call so a previous product's
        ' result is never reused.
        Dim dtResultdelBatch As DataRow

        For Each oRowNCR In dt.Rows

            IDProducto = oRowNCR("IDProducto")
            Cantidad = oRowNCR("Cantidad")
            Precio = oRowNCR("Precio")

            Dim SQL As String
            SQL = "Exec SpDevolucionProducto "

            CSistema.ConcatenarParametro(SQL, "@IDTransaccionTicket", IDTransaccionTicket)
            CSistema.ConcatenarParametro(SQL, "@IDTransaccionTicketDevolucion", IDTransaccion)
            CSistema.ConcatenarParametro(SQL, "@IDProducto", IDProducto)
            ' Flips the quantity back to positive for the procedure, so -2 is sent as 2.
            CSistema.ConcatenarParametro(SQL, "@Cantidad", CSistema.FormatoNumeroBaseDatos(Cantidad * -1, True))
            CSistema.ConcatenarParametro(SQL, "@Operacion", "INS")
            CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario)
            CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal)

            dtResultdelBatch = Nothing

            ' When this returns False a message is shown, and the loop goes on with the next
            ' product.
            If CSistema.ExecuteToDataTable(dtResultdelBatch, SQL) = False Then

                'Error, debido a un error en la base de datos
                MessageBox.Show("Error en la base de datos, el producto no fue devuelto!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Else

                'Hacemos el detalle Ticket
                If dtResultdelBatch("Procesado") = False Then ' si se devolvio algun producto en mayor cantidad al que se compro se genera el error
                    ' The database refused this product, for example a quantity above what was
                    ' bought. It is not added to the ticket, and the other products still run.
                    MessageBox.Show(dtResultdelBatch("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    ' The target ticket must be set before Insert.
                    frmTicket.OcxTicketDetalle1.IDTransaccionTicket = Me.IDTransaccionTicket

                    ' The negative quantity is passed on, so the ticket line subtracts the
                    ' returned goods.
                    frmTicket.OcxTicketDetalle1.Insertar(IDProducto, Cantidad, Precio, "Devolucion de Mercaderias", 0, 0, 0, 0, 0, 0)
                End If

            End If

        Next

        ' The form closes after the loop even if some products were refused.
        Me.Close()

    End Sub

    Sub CalcularTotales()
        ' Sums the Total column of every row in the view, ticked or not.
        Dim TotalMonto As String = CSistema.FormatoMoneda(CSistema.gridSumColumn(dgvProducto, "Total"), True)
        Dim Seleccionados As Integer = 0
        Dim i As Integer

        ' Counts ticked lines, not units.
        For i = 0 To Me.dgvProducto.RowCount - 1
            If dgvProducto.GetRowCellValue(i, "Sel") = True Then
                Seleccionados = Seleccionados + 1
            End If
        Next

        CSistema.CargarValorEnControl(TotalMonto, txtTotal)
        CSistema.CargarValorEnControl(Seleccionados, txtCantidadTotal)

    End Sub

    'EVENTOS
    Private Sub btnAceptar_Click(sender As System.Object, e As System.EventArgs) Handles btnAceptar.Click
        Guardar()
    End Sub
    Private Sub btnCancelar_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub
    Private Sub frmDevolucion_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub txtComprobanteFactura_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtComprobanteFactura.EditValueChanged
        'Metodo para hacer que se pueda modificar el cliente del ticket a devolver solo cuando no haya comprobante seleccionado
        If txtComprobanteFactura.EditValue Is Nothing = False Then
            ' Once an invoice is shown, the customer is locked so it cannot change under the
            ' loaded invoice.
            OcxCliente1.txtRUC.Properties.ReadOnly = True
            OcxCliente1.txtRazonSocial.Properties.ReadOnly = True
        Else
            OcxCliente1.txtRUC.Properties.ReadOnly = False
            OcxCliente1.txtRazonSocial.Properties.ReadOnly = False
        End If

    End Sub

    Private Sub frmDevolucion_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

        Select Case e.KeyCode
            Case Keys.Enter
                CSistema.SelectNextControl(Me, e.KeyCode)
            Case Keys.Escape
                Me.Close()
        End Select

    End Sub

    Private Sub btnSeleccionarFactura_Click(sender As System.Object, e As System.EventArgs) Handles btnSeleccionarFactura.Click

        AgregarComprobante()

    End Sub

    'EVENTOS PARA CONTROLAR EL KEY ENTER o TAB COMO EDITOR EN EL GRID
    Private Sub dgvProducto_FocusedColumnChanged(sender As System.Object, e As System.EventArgs) Handles dgvProducto.FocusedColumnChanged
        'Le da poder escribir en las columnas de Sel y Cant. Devolver solamente
        If dgvProducto.FocusedColumn.ToString = "Sel" Or dgvProducto.FocusedColumn.ToString = "Cant. Devolver" Then
            ' Only Sel and Cant. Devolver can be edited. Every other column is read-only.
            dgvProducto.OptionsBehavior.Editable = True
        Else
            dgvProducto.OptionsBehavior.Editable = False
        End If

    End Sub

    ''' <summary>
    ''' Runs while a value is still being changed, so the totals follow every tick.
    ''' </summary>
    Private Sub dgvProducto_CellValueChanging(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvProducto.CellValueChanging
        CalcularTotales()
    End Sub

    ''' <summary>
    ''' After Sel is ticked, focus jumps to Cant. Devolver so the quantity can be typed next.
    ''' </summary>
    Private Sub dgvProducto_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgvProducto.CellValueChanged
        ' When End Editing then test cell:
        If dgvProducto.FocusedColumn.VisibleIndex = dgvProducto.Columns("Sel").VisibleIndex Then
            'Esto mueve el foco a la columna cantidad a devolver si el celEndEdit es en la columna Sel
            dgvProducto.FocusedColumn = dgvProducto.Columns("Cant. Devolver")
        End If
        CalcularTotales()
    End Sub

End Class
