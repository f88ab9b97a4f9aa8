' Loads one purchase record into this form and saves it back through the SpCompra stored
' procedure. CargarOperacion reads the header row from VCompra into the controls and the detail
' lines from VDetalleCompra into dtDetalle. ListarDetalle then binds dtDetalle to the grid and
' recomputes the header totals from it. Guardar sends the header to SpCompra and inserts the
' detail through InsertarDetalle when the operation is an insert. It finally calls CargarOperacion
' again, so the screen always shows what was stored. The form-level IDTransaccion, dtDetalle and
' vNuevo carry state between these steps.
Partial Public Class frmCompra
    Inherits DevExpress.XtraEditors.XtraForm

    'CLASES

    'DATATABLE

    'VARIABLES
    Dim vNuevo As Boolean
    Dim Descripcion As String
    Dim Cantidad As Integer

    'PROPIEDADES
    ''' <summary>
    ''' Sent with the user, branch, depot and terminal as audit data for SpCompra.
    ''' </summary>
    Property IDOperacion As Integer

    ''' <summary>
    ''' Looks the record up by IDTransaccion when one is passed. Otherwise it uses the number typed
    ''' in txtNro. Both queries are restricted to vgIDEntidad.
    ''' </summary>
    Sub CargarOperacion(Optional ByVal IDTransaccion As Integer = 0)

        Dim SQL As String = ""

        If IDTransaccion > 0 Then
            SQL = "Select * From VCompra Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion
        Else
            Dim Numero As Integer = 0
            ' If the text is empty or not numeric, TryParse leaves Numero at 0, so the query
            ' searches for Numero=0. For example, "15" searches Numero=15 and "abc" searches
            ' Numero=0.
            Integer.TryParse(Convert.ToString(txtNro.EditValue), Numero)
            SQL = "Select * From VCompra Where IDEntidad=" & vgIDEntidad & " And Numero=" & Numero
        End If

        ' A Nothing result ends the load without a message, while an empty result warns the user.
        Dim dt As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            MessageBox.Show("No se encontraron registros", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Only the first row is used, so if several rows share the same number, the first one
        ' returned is loaded.
        Dim oRow As DataRow = dt.Rows(0)

        'RECUPERAMOS EL IDTRANSACCION PARA CONTROLAR EL DOBLE CLIC
        IDTransaccion = oRow("IDTransaccion")
        ' Kept on the form so that a later Guardar sends this record's ID as @IDTransaccion.
        Me.IDTransaccion = IDTransaccion

        'CABECERA
        CSistema.CargarRowEnControl(oRow, "IDSucursal", Me.cbxSucursal, False)
        CSistema.CargarRowEnControl(oRow, "Numero", Me.txtNro, False)
        CSistema.CargarRowEnControl(oRow, "Fecha", Me.txtFechaDocumento, False)
        CSistema.CargarRowEnControl(oRow, "FechaEntrada", Me.txtFecha, False)
        CSistema.CargarRowEnControl(oRow, "IDDeposito", Me.cbxDeposito, False)
        CSistema.CargarRowEnControl(oRow, "IDTipoComprobante", Me.cbxTipoComprobante, False)
        CSistema.CargarRowEnControl(oRow, "Comprobante", Me.txtComprobante, False)
        CSistema.CargarRowEnControl(oRow, "Observacion", Me.txtObservacion, False)
        CSistema.CargarRowEnControl(oRow, "Total", Me.txtTotal, False)
        CSistema.CargarRowEnControl(oRow, "TotalDiscriminado", Me.txtTotalDiscriminado, False)
        CSistema.CargarRowEnControl(oRow, "TotalImpuesto", Me.txtTotalIVA, False)
        CSistema.CargarRowEnControl(oRow, "IDProveedor", Me.cbxProveedor, False)
        CSistema.CargarRowEnControl(oRow, "Timbrado", Me.txtTimbrado, False)
        CSistema.CargarRowEnControl(oRow, "FechaVencimientoTimbrado", Me.txtVencimientoTimbrado, False)

        ' CargarRowEnControl writes the raw values, so the totals are reformatted as currency
        ' here. ListarDetalle later overwrites all three with sums taken from the detail.
        txtTotal.Text = CSistema.FormatoMoneda(txtTotal.Text, False)
        txtTotalDiscriminado.Text = CSistema.FormatoMoneda(txtTotalDiscriminado.Text, False)
        txtTotalIVA.Text = CSistema.FormatoMoneda(txtTotalIVA.Text, False)

        'FORMATO DE AUDITORIA
        Dim Reg As String = oRow("Usuario") & " - " & CDate(oRow("FechaTransaccion")).ToShortDateString & " " & CDate(oRow("FechaTransaccion")).ToShortTimeString
        lblRegistro.Text = Reg
        lblRegistro.Visible = True

        'SI EL REGISTRO ESTA ANULADO, LO INDICAMOS...
        If oRow("Eliminado") Then

            Dim RegAnulacion As String = oRow("UsuarioEliminado") & " - " & CDate(oRow("FechaEliminado")).ToShortDateString & " " & CDate(oRow("FechaEliminado")).ToShortTimeString

            lblRegistroAnulacion.Text = RegAnulacion
            lblRegistroAnulacion.Visible = True

            lblAnulado.Visible = True

        Else

            ' Hiding the labels here matters when the form is reused. Otherwise labels left over
            ' from a previously loaded annulled record would stay on screen.
            lblRegistroAnulacion.Visible = False
            lblAnulado.Visible = False

        End If

        'DETALLE
        Dim SQLDetalle As String = ""

        'Cargamos el Detalle
        If IDTransaccion > 0 Then
            ' IDTransaccion now holds the value read from the header row, so the detail belongs to
            ' the record just loaded.
            SQLDetalle = "Select * From VDetalleCompra Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion
        End If

        BloquearCabecera(True)

        ' Cleared first, so that if the query returns Nothing the grid is bound to no table rather
        ' than to the previous record's lines.
        dtDetalle = Nothing

        dtDetalle = CSistema.ExecuteToDataTable(SQLDetalle, "", 30, True, True, True)

        ListarDetalle()

        vNuevo = False

        ' Locked again because ListarDetalle ran while vNuevo could still be True from a new
        ' entry, and in that case it unlocks the header.
        BloquearCabecera(True)

    End Sub

    ''' <summary>
    ''' Binds dtDetalle to the grid and shows only eight columns, with fixed widths, order, captions
    ''' and number formats. It sums tax and net amount from the grid rows and the total from
    ''' dtDetalle, then writes them to the header boxes. The header is unlocked only while vNuevo is
    ''' True.
    ''' </summary>
    Sub ListarDetalle()

        'Inicializamos
        Dim i As Integer = 0
        Dim Total As Integer = 0

        'Formateamos el grid
        CSistema.dtToGrid(dgvProducto, dtDetalle)

        'Ocultamos todas las columnas
        For i = 0 To dgvProducto.Columns.Count - 1
            ' Every column is hidden first, so any extra column the view returns stays hidden and
            ' only the listed ones are shown.
            dgvProducto.Columns(i).Visible = False
        Next

        'Mostramos solo las necesarias
        dgvProducto.Columns("Total").Visible = True
        dgvProducto.Columns("TotalDiscriminado").Visible = True
        dgvProducto.Columns("TotalImpuesto").Visible = True
        dgvProducto.Columns("PrecioUnitario").Visible = True
        dgvProducto.Columns("Cantidad").Visible = True
        dgvProducto.Columns("Descripcion").Visible = True
        dgvProducto.Columns("Referencia").Visible = True
        dgvProducto.Columns("CodigoBarra").Visible = True

        dgvProducto.Columns("CodigoBarra").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("CodigoBarra").Width = 130
        dgvProducto.Columns("Referencia").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("Referencia").Width = 130
        dgvProducto.Columns("Cantidad").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("Cantidad").Width = 90
        dgvProducto.Columns("PrecioUnitario").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("PrecioUnitario").Width = 120
        dgvProducto.Columns("TotalImpuesto").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("TotalImpuesto").Width = 120
        dgvProducto.Columns("TotalDiscriminado").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("TotalDiscriminado").Width = 120
        dgvProducto.Columns("Total").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("Total").Width = 120

        dgvProducto.Columns("CodigoBarra").VisibleIndex = 1
        dgvProducto.Columns("Referencia").VisibleIndex = 2
        dgvProducto.Columns("Descripcion").VisibleIndex = 3
        dgvProducto.Columns("Cantidad").VisibleIndex = 4
        dgvProducto.Columns("PrecioUnitario").VisibleIndex = 5
        dgvProducto.Columns("TotalImpuesto").VisibleIndex = 6
        dgvProducto.Columns("TotalDiscriminado").VisibleIndex = 7
        dgvProducto.Columns("Total").VisibleIndex = 8

        dgvProducto.Columns("PrecioUnitario").Caption = "Costo Unitario"
        dgvProducto.Columns("CodigoBarra").Caption = "Codigo de Barras"
        dgvProducto.Columns("TotalImpuesto").Caption = "Impuesto"
        dgvProducto.Columns("TotalDiscriminado").Caption = "Discriminado"

        Total = CInt(CSistema.dtSumColumn(dtDetalle, "Total"))

        CSistema.DataGridColumnasVisibles(dgvProducto, {"Total", "TotalDiscriminado", "TotalImpuesto", "PrecioUnitario", "Cantidad", "Descripcion", "CodigoBarra", "Referencia"})
        ' All numeric columns get two decimals. The next block switches Cantidad to three decimals
        ' when the terminal configuration allows fractional quantities.
        CSistema.DataGridColumnasNumericas(dgvProducto, {"Cantidad", "CodigoBarra", "PrecioUnitario", "TotalDiscriminado", "TotalImpuesto", "Total"}, False, 2)

        If CBool(vgConfiguracionesTPV("CantidadesconDecimales")) = True Then
            CSistema.DataGridColumnasNumericas(dgvProducto, {"Cantidad"}, True, 3)
        End If

        'Contabilizamos los registros
        Dim Cantidad As Integer = dgvProducto.RowCount

        ' Scrolls to the last detail line and focuses it.
        With dgvProducto
            .MakeRowVisible(dgvProducto.RowCount - 1)
            .FocusedRowHandle = dgvProducto.RowCount - 1
        End With

        ' Cantidad above is the number of grid rows, not the sum of quantities. Lines with
        ' quantities 2, 5 and 1 show 3 in txtCantidadTotal.
        Dim Iva As Decimal = 0
        Dim Discriminado As Decimal = 0

        ' Adds up each row's tax and net amount. Rows with TotalImpuesto 100 and 50 give Iva 150.
        For i = 0 To dgvProducto.RowCount - 1

            Iva = Iva + dgvProducto.GetRowCellValue(i, "TotalImpuesto")
            Discriminado = Discriminado + dgvProducto.GetRowCellValue(i, "TotalDiscriminado")

        Next

        'Calculamos los totales y ponemos los totales
        txtCantidadTotal.Text = Cantidad
        txtTotal.Text = CSistema.FormatoMoneda(CSistema.dtSumColumn(dtDetalle, "Total"), False)
        txtTotalDiscriminado.Text = CSistema.FormatoMoneda(Discriminado, False)
        txtTotalIVA.Text = CSistema.FormatoMoneda(Iva, False)

        ' Sorting by value keeps numeric columns in numeric order even though they are displayed
        ' with formatting.
        For i = 0 To dgvProducto.Columns.Count - 1
            dgvProducto.Columns(i).SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Next

        If vNuevo = True Then
            BloquearCabecera(False)
        End If

    End Sub

    ''' <summary>
    ''' Builds an Exec SpCompra call from the header controls plus the user, branch, depot and
    ''' terminal for audit, and runs it. It checks the returned row, inserts the detail on insert,
    ''' and reloads the record.
    ''' </summary>
    Sub Guardar(Operacion As CSistema.NUMOperacionesRegistro)

        'Si es eliminar
        If Operacion = CSistema.NUMOperacionesRegistro.DEL Then
            ' Only annulment asks for confirmation. Answering No leaves both the database and the
            ' form unchanged.
            If MessageBox.Show("Desea anular el registro?", "Anular", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        'Si no hay fecha de documento
        If txtFechaDocumento.EditValue Is Nothing Then
            ' An empty document date takes the entry date, so @Fecha is always filled from one of
            ' the two.
            txtFechaDocumento.EditValue = txtFecha.EditValue
        End If

        'Stored procedure para insertar/actualizar/eliminar
        Dim SQL As String = "Exec SpCompra "
        ' On an insert, the current IDTransaccion is sent as well. The stored procedure returns
        ' the new ID in its result row.
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion, False)
        CSistema.ConcatenarParametro(SQL, "@Numero", txtNro.EditValue, False)
        CSistema.ConcatenarParametro(SQL, "@Fecha", CSistema.FormatoFechaBaseDatos(txtFechaDocumento.EditValue, True, False), False)
        CSistema.ConcatenarParametro(SQL, "@FechaEntrada", CSistema.FormatoFechaBaseDatos(txtFecha.EditValue, True, False), False)
        CSistema.ConcatenarParametro(SQL, "@IDTipoComprobante", cbxTipoComprobante.EditValue, False)
        CSistema.ConcatenarParametro(SQL, "@NroComprobante", txtComprobante.EditValue, False)
        CSistema.ConcatenarParametro(SQL, "@Observacion", txtObservacion.EditValue, False)
        ' The totals come from the formatted text boxes converted back to database format, so they
        ' are the values ListarDetalle last computed.
        CSistema.ConcatenarParametro(SQL, "@Total", CSistema.FormatoMonedaBaseDatos(txtTotal.Text, True), False)
        CSistema.ConcatenarParametro(SQL, "@TotalImpuesto", CSistema.FormatoMonedaBaseDatos(txtTotalIVA.Text, True), False)
        CSistema.ConcatenarParametro(SQL, "@TotalDiscriminado", CSistema.FormatoMonedaBaseDatos(txtTotalDiscriminado.Text, True), False)
        CSistema.ConcatenarParametro(SQL, "@Credito", Credito.ToString, False)
        CSistema.ConcatenarParametro(SQL, "@IDProveedor", cbxProveedor.EditValue, False)
        CSistema.ConcatenarParametro(SQL, "@IDSucursalOperacion", cbxSucursal.EditValue, False)
        CSistema.ConcatenarParametro(SQL, "@IDDepositoOperacion", cbxDeposito.EditValue, False)

        Try
            ' Any exception while adding the stamp parameters is caught and ignored, and the save
            ' continues without them. @VtoTimbrado is added only when the editor holds a valid
            ' date.
            CSistema.ConcatenarParametro(SQL, "@NroTimbrado", txtTimbrado.EditValue, False)
            If IsDate(txtVencimientoTimbrado.EditValue) = True Then
                CSistema.ConcatenarParametro(SQL, "@VtoTimbrado", CSistema.FormatoFechaBaseDatos(txtVencimientoTimbrado.EditValue, True, False), False)
            End If

        Catch ex As Exception

        End Try

        CSistema.ConcatenarParametro(SQL, "@Operacion", Operacion.ToString, False)

        'Auditoria
        CSistema.ConcatenarParametro(SQL, "@IDOperacion", IDOperacion, False)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal, False)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito, False)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal, False)

        Dim oRow As DataRow = Nothing

        ' The result row is expected to carry Procesado and Mensaje, plus IDTransaccion on insert.
        Dim dt As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

        If dt Is Nothing Then
            MessageBox.Show("No se pudo cargar el registro! Intentelo nuevamente", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            MessageBox.Show("No se pudo cargar el registro! Intentelo nuevamente", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        oRow = dt.Rows(0)

        ' When the procedure rejects the operation, its own message is shown and the form keeps
        ' the user's entries.
        If oRow("Procesado") = False Then
            MessageBox.Show(oRow("Mensaje"), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        'Si es Insertar y proceso correcto, recuperamos el idventa del insertado para cargar
        If Operacion = CSistema.NUMOperacionesRegistro.INS Then
            ' The new ID replaces the form's IDTransaccion, so the detail insert and the reload
            ' use the stored record.
            IDTransaccion = oRow("IDTransaccion")
        End If

        'Si es Insertar
        If IDTransaccion > 0 And Operacion = CSistema.NUMOperacionesRegistro.INS Then

            ' Detail lines are written only on insert. If InsertarDetalle returns False, the
            ' method stops before reloading, although the header has already been saved by then.
            If InsertarDetalle(IDTransaccion, CSistema.NUMOperacionesRegistro.INS) = False Then
                Exit Sub
            End If

        End If

        'Completamos y recargamos todos los datos
        If True Then
            ' Reloads from the database so the form shows the stored values. After an annulment
            ' this also brings up the annulment labels.
            CargarOperacion(IDTransaccion)
        End If

    End Sub

End Class
