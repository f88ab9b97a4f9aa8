' Loads, shows and saves stock movements. CargarOperacion reads one header row from VMovimiento,
' either by transaction ID or by number and branch, and fills the controls. It then queries the
' detail into dtDetalleMovimiento, which DetalleMovimiento puts in the product grid and then
' clears. ListarDetalle shows the detail being entered from dtDetalle instead, and locks or
' unlocks the header depending on whether the grid has rows. Guardar sends the header to
' SpMovimientoTPV. On insert it then calls InsertarDetalle, which sends each dtDetalle row to
' SpDetalleMovimientoTPV, and finally reloads the saved movement through CargarOperacion.
Partial Public Class frmMovimientoStock
    Inherits DevExpress.XtraEditors.XtraForm

    'CLASES
    'VARIABLES

    Public Sub ListarDetalle()

        Dim Filas As Integer = 0
        Dim Total As Integer = 0

        ' The grid is rebound from dtDetalle on every call, so every column setting below is
        ' applied again each time.
        CSistema.dtToGrid(dgvProducto, dtDetalle)

        'Ocultar Columnas
        For i = 0 To dgvProducto.Columns.Count - 1
            dgvProducto.Columns(i).Visible = False
        Next

        dgvProducto.Columns("Total").Visible = True
        dgvProducto.Columns("PrecioUnitario").Visible = True
        dgvProducto.Columns("Cantidad").Visible = True
        dgvProducto.Columns("Descripcion").Visible = True
        dgvProducto.Columns("Ref").Visible = True
        dgvProducto.Columns("CodigoBarra").Visible = True

        dgvProducto.Columns("CodigoBarra").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("CodigoBarra").Width = 130

        dgvProducto.Columns("Ref").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("Ref").Width = 90

        dgvProducto.Columns("Cantidad").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("Cantidad").Width = 90

        dgvProducto.Columns("PrecioUnitario").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("PrecioUnitario").Width = 90

        dgvProducto.Columns("Total").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("Total").Width = 90


        ' Gives the display order Codigo de Barras, Ref, Descripcion, Cantidad, Costo, Total.
        dgvProducto.Columns("CodigoBarra").VisibleIndex = 1
        dgvProducto.Columns("Ref").VisibleIndex = 2
        dgvProducto.Columns("Descripcion").VisibleIndex = 3
        dgvProducto.Columns("Cantidad").VisibleIndex = 4
        dgvProducto.Columns("PrecioUnitario").VisibleIndex = 5
        dgvProducto.Columns("Total").VisibleIndex = 6

        'Cambiamos Etiquetas
        dgvProducto.Columns("PrecioUnitario").Caption = "Costo"
        dgvProducto.Columns("CodigoBarra").Caption = "Codigo de Barras"

        'Sumamos la Columna
        Total = CSistema.dtSumColumn(dtDetalle, "Total")

        'Formato al Grid
        CSistema.DataGridColumnasVisibles(dgvProducto, {"Total", "PrecioUnitario", "Cantidad", "Descripcion", "Ref", "CodigoBarra"})
        CSistema.DataGridColumnasNumericas(dgvProducto, {"CodigoBarra", "Cantidad", "PrecioUnitario", "Total"}, False, 2)
        CSistema.DataGridColumnasNumericas(dgvProducto, {"Cantidad"}, True, 3)

        'Estado del panel de Totales
        Filas = dgvProducto.RowCount

        'Poner el foco abajo
        dgvProducto.MakeRowVisible(dgvProducto.RowCount - 1)
        ' Focus goes to the last row, which keeps the most recently added line visible.
        dgvProducto.FocusedRowHandle = dgvProducto.RowCount - 1

        ' This is the number of rows, not the sum of quantities. For example, three rows with
        ' quantities 2, 5 and 1 show 3.
        txtCantidadTotal.Text = Filas

        txtTotal.Text = CSistema.FormatoMoneda(CSistema.dtSumColumn(dtDetalle, "Total"), False)

        'ORDEN
        For i = 0 To dgvProducto.Columns.Count - 1
            ' Sorting compares the formatted text that is shown, not the underlying values.
            dgvProducto.Columns(i).SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Next

        'PANEL SUPERIOR
        If dgvProducto.RowCount > 0 Then
            ' Any row in the grid locks the header. An empty grid unlocks it again.
            BloquearCabecera(True)
        Else
            BloquearCabecera(False)
        End If


    End Sub

    ''' <summary>
    ''' With an ID above 0 the movement is looked up by transaction. Otherwise it is looked up by
    ''' the number in txtNro and the branch in cbxSucursal. A non-numeric txtNro is searched as
    ''' number 0.
    ''' </summary>
    Public Overloads Sub CargarOperacion(Optional ByVal IDTransaccion As Integer = 0)

        Dim SQL As String = ""
        Dim dt As DataTable = Nothing
        Dim Fecha As String = ""
        Dim SQLDetalle As String = ""

        If IDTransaccion > 0 Then
            SQL = "Select * From VMovimiento Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & ""
        Else
            SQL = "Select * From VMovimiento Where IDEntidad=" & vgIDEntidad & " And Numero=" & IIf(IsNumeric(txtNro.EditValue), txtNro.EditValue, 0) & " And IDSucursal = " & cbxSucursal.EditValue
        End If

        'Selecciona el primer punto de venta
        dt = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)

        ' A missing table returns without a message. An empty table shows "No se encontraron
        ' registros".
        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            MessageBox.Show("No se encontraron registros", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Cargando stays True while the controls are filled and is reset only near the end of this
        ' method.
        Cargando = True

        Dim oRow As DataRow

        oRow = dt.Rows(0)

        ' The parameter is replaced with the row's own ID, so a lookup by number also loads the
        ' detail and the save path by that ID.
        IDTransaccion = oRow("IDTransaccion")

        CSistema.CargarRowEnControl(oRow, "IDSucursal", cbxSucursal, False)
        CSistema.CargarRowEnControl(oRow, "Numero", txtNro, False)
        CSistema.CargarRowEnControl(oRow, "Fecha", txtFecha, False)

        'Tipo de Operacion
        CSistema.CargarRowEnControl(oRow, "IDTipoOperacion", cbxTipoOperacion, False)

        'Depositos
        CSistema.CargarRowEnControl(oRow, "IDDepositoEntrada", cbxDepositoEntrada, False)
        CSistema.CargarRowEnControl(oRow, "IDDepositoSalida", cbxDepositoSalida, False)


        'Comprobante
        CSistema.CargarRowEnControl(oRow, "IDTipoComprobante", cbxTipoComprobante, False)
        CSistema.CargarRowEnControl(oRow, "Comprobante", txtComprobante, False)
        'Observacion
        CSistema.CargarRowEnControl(oRow, "Observacion", txtObservacion, False)

        'Total
        CSistema.CargarRowEnControl(oRow, "Total", txtTotal, False)

        ' The input warehouse is set again directly when the value is numeric. A null value leaves
        ' the combo as CargarRowEnControl left it.
        If IsNumeric(oRow("IDDepositoEntrada")) = True Then
            cbxDepositoEntrada.EditValue = oRow("IDDepositoEntrada")
        End If


        ' The label reads user, then " - ", then the transaction's short date and short time.
        ' CDate throws if FechaTransaccion is null.
        Fecha = oRow("Usuario") & " - " & CDate(oRow("FechaTransaccion")).ToShortDateString & " " & CDate(oRow("FechaTransaccion")).ToShortTimeString
        lblRegistro.Text = Fecha
        lblRegistro.Visible = True

        ' CBool throws on a null Anulado. When the movement is voided, the voiding user and time
        ' are shown as well as the voided label.
        If CBool(oRow("Anulado")) = True Then
            Dim Fecha1 As String = oRow("UsuarioAnulacion") & " - " & CDate(oRow("FechaAnulacion")).ToShortDateString & " " & CDate(oRow("FechaAnulacion")).ToShortTimeString
            lblRegistroAnulacion.Text = Fecha1
            lblRegistroAnulacion.Visible = True
            lblAnulado.Visible = True

        Else
            lblRegistroAnulacion.Visible = False
            lblAnulado.Visible = False

        End If

        'DETALLE
        SQLDetalle = ""
        ' SQLDetalle stays empty unless the ID taken from the row is above 0.
        If IDTransaccion > 0 Then
            SQLDetalle = "Select * From VDetalleMovimiento Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion
        End If

        BloquearCabecera(True)

        ' dtDetalleMovimiento holds data only between this query and DetalleMovimiento, which sets
        ' it back to Nothing.
        dtDetalleMovimiento = Nothing
        dtDetalleMovimiento = CSistema.ExecuteToDataTable(SQLDetalle, "", 30, True, True, True)

        DetalleMovimiento()

        Cargando = False
        ' vNuevo is set to False because the movement on screen was read from the database.
        vNuevo = False

        BloquearCabecera(True)

    End Sub

    ''' <summary>
    ''' Uses the same six columns, widths and order as ListarDetalle. It adds 10-point fonts,
    ''' 30-pixel rows, single selection and no indicator or vertical lines, and it reads
    ''' dtDetalleMovimiento instead of dtDetalle.
    ''' </summary>
    Public Sub DetalleMovimiento()

        Dim Filas As Integer = 0
        Dim Total As Integer = 0

        CSistema.dtToGrid(dgvProducto, dtDetalleMovimiento)

        'Ocultar Columnas
        For i = 0 To dgvProducto.Columns.Count - 1
            dgvProducto.Columns(i).Visible = False
        Next

        dgvProducto.Columns("Total").Visible = True
        dgvProducto.Columns("PrecioUnitario").Visible = True
        dgvProducto.Columns("Cantidad").Visible = True
        dgvProducto.Columns("Descripcion").Visible = True
        dgvProducto.Columns("Ref").Visible = True
        dgvProducto.Columns("CodigoBarra").Visible = True

        dgvProducto.Columns("CodigoBarra").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("CodigoBarra").Width = 130

        dgvProducto.Columns("Ref").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("Ref").Width = 90

        dgvProducto.Columns("Cantidad").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("Cantidad").Width = 90

        dgvProducto.Columns("PrecioUnitario").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("PrecioUnitario").Width = 90

        dgvProducto.Columns("Total").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("Total").Width = 90

        dgvProducto.Columns("CodigoBarra").VisibleIndex = 1
        dgvProducto.Columns("Ref").VisibleIndex = 2
        dgvProducto.Columns("Descripcion").VisibleIndex = 3
        dgvProducto.Columns("Cantidad").VisibleIndex = 4
        dgvProducto.Columns("PrecioUnitario").VisibleIndex = 5
        dgvProducto.Columns("Total").VisibleIndex = 6

        ' Both fonts keep the grid's current row font name. Only the size and style change.
        dgvProducto.Appearance.HeaderPanel.Font = New Font(dgvProducto.Appearance.Row.Font.Name, 10, FontStyle.Bold)
        dgvProducto.Appearance.Row.Font = New Font(dgvProducto.Appearance.Row.Font.Name, 10, FontStyle.Regular)
        dgvProducto.Appearance.Row.ForeColor = System.Drawing.Color.Black
        dgvProducto.Appearance.Row.BackColor = Color.White
        dgvProducto.Appearance.Row.BackColor2 = Color.White

        dgvProducto.RowHeight = 30
        dgvProducto.OptionsSelection.MultiSelect = False
        dgvProducto.OptionsSelection.EnableAppearanceFocusedRow = True
        dgvProducto.OptionsSelection.EnableAppearanceHideSelection = False

        dgvProducto.OptionsView.ShowIndicator = False
        dgvProducto.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.False

        'Cambiamos Etiquetas
        dgvProducto.Columns("PrecioUnitario").Caption = "Costo"
        dgvProducto.Columns("CodigoBarra").Caption = "Codigo de Barras"

        'Formato al Grid
        CSistema.DataGridColumnasVisibles(dgvProducto, {"Total", "PrecioUnitario", "Cantidad", "Descripcion", "Ref", "CodigoBarra"})
        CSistema.DataGridColumnasNumericas(dgvProducto, {"CodigoBarra", "Cantidad", "PrecioUnitario", "Total"}, False, 2)
        CSistema.DataGridColumnasNumericas(dgvProducto, {"Cantidad"}, True, 3)

        'Sumamos la Columna
        Total = CSistema.dtSumColumn(dtDetalle, "Total")
        'Estado del panel de Totales
        Filas = dgvProducto.RowCount
        ' The displayed total is the sum of the Total column of the rows shown in the grid.
        txtTotal.Text = CSistema.FormatoMoneda(CSistema.gridSumColumn(dgvProducto, "Total"), False)
        txtCantidadTotal.Text = Filas

        ' The table is released once it has been bound, and CargarOperacion must query it again
        ' before the next call.
        dtDetalleMovimiento = Nothing


    End Sub

    Public Sub Guardar(ByVal Operacion As CSistema.NUMOperacionesRegistro)

        ' A void asks for confirmation first, and answering No sends nothing.
        If Operacion = CSistema.NUMOperacionesRegistro.ANULAR Then
            If MessageBox.Show("Desea anular el registro?", "Anular", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        If Operacion = CSistema.NUMOperacionesRegistro.INS Then
            ' An insert needs at least one detail row. Other operations are sent even with an
            ' empty detail.
            If dtDetalle.Rows.Count = 0 Then
                MessageBox.Show("El documento no tiene ningun producto cargado en su detalle! Favor revisar.", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        End If

        Dim SQL As String = ""

        'INSERTAR MOVIMIENTO
        SQL = "Exec SpMovimientoTPV "

        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion, False)
        CSistema.ConcatenarParametro(SQL, "@Numero", txtNro.EditValue, False)
        CSistema.ConcatenarParametro(SQL, "@Fecha", CSistema.FormatoFechaBaseDatos(txtFecha.EditValue, True, False), False)

        CSistema.ConcatenarParametro(SQL, "@IDTipoOperacion", cbxTipoOperacion.EditValue, False)
        CSistema.ConcatenarParametro(SQL, "@IDTipoComprobante", cbxTipoComprobante.EditValue, False)
        CSistema.ConcatenarParametro(SQL, "@NroComprobante", txtComprobante.EditValue, False)

        CSistema.ConcatenarParametro(SQL, "@IDDepositoSalida", cbxDepositoSalida.EditValue, False)
        CSistema.ConcatenarParametro(SQL, "@IDDepositoEntrada", cbxDepositoEntrada.EditValue, False)

        CSistema.ConcatenarParametro(SQL, "@Observacion", txtObservacion.Text, False)
        ' Total is taken from the currency-formatted text in txtTotal and converted back for the
        ' database.
        CSistema.ConcatenarParametro(SQL, "@Total", CSistema.FormatoMonedaBaseDatos(txtTotal.Text, True), False)

        ' @Anulado is always sent as False. A void is requested through @Operacion, for example
        ' "ANULAR".
        CSistema.ConcatenarParametro(SQL, "@Anulado", "False", False)

        CSistema.ConcatenarParametro(SQL, "@IDTransaccionStock", IDTransaccionStock, False)
        CSistema.ConcatenarParametro(SQL, "@Operacion", Operacion.ToString(), False)
        CSistema.ConcatenarParametro(SQL, "@IDOperacion", IDOperacion, False)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", cbxSucursal.EditValue, False)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito, False)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal, False)

        Dim Resultado As Boolean = False
        Dim oRow As DataRow = Nothing

        ' This overload fills oRow with the first result row and returns False when execution
        ' fails, in which case nothing more is done here.
        If CSistema.ExecuteToDataTable(oRow, SQL, "", 30) = False Then
            Exit Sub
        Else

            ' The procedure reports its result in Procesado. When that is False, Mensaje is shown
            ' and the form is not reloaded.
            If CBool(oRow("Procesado")) = False Then
                MessageBox.Show(oRow("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            Else

                ' Only an insert takes the new ID from the result. Other operations keep the
                ' IDTransaccion already loaded.
                If Operacion = CSistema.NUMOperacionesRegistro.INS Then
                    IDTransaccion = oRow("IDTransaccion")
                End If

                ' Detail rows are sent only for inserts. If one fails, the header has already been
                ' saved and the form is not reloaded.
                If (IDTransaccion > 0 And Operacion = CSistema.NUMOperacionesRegistro.INS) = True Then
                    If InsertarDetalle(IDTransaccion, CSistema.NUMOperacionesRegistro.INS) = False Then
                        Exit Sub
                    End If
                End If

                ' The movement is read back from the database, so the screen shows the stored
                ' number, the audit labels and the detail.
                CargarOperacion(IDTransaccion)
                Resultado = True

                If Resultado = True Then
                    CargarOperacion(IDTransaccion)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sends one procedure call per dtDetalle row, in table order, and stops at the first failure.
    ''' Rows already sent before that point are not undone. An empty table returns True.
    ''' </summary>
    Public Overloads Function InsertarDetalle(ByVal IDTransaccion As Integer, ByVal Operacion As CSistema.NUMOperacionesRegistro) As Boolean

        'FUNCION PARA GUARDAR EL DETALLE
        Dim Resultado As Boolean = True

        For Each oRow As DataRow In dtDetalle.Rows

            'INSERTAR DETALLE
            Dim SQL As String = "Exec SpDetalleMovimientoTPV "

            CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion, False)
            CSistema.ConcatenarParametro(SQL, "@IDProducto", oRow("IdProducto").ToString, False)
            ' Each row receives the same IDTransaccionStock in @ID.
            CSistema.ConcatenarParametro(SQL, "@ID", IDTransaccionStock, False)

            'Deposito
            CSistema.ConcatenarParametro(SQL, "@IDDepositoSalida", cbxDepositoSalida.EditValue, False)
            CSistema.ConcatenarParametro(SQL, "@IDDepositoEntrada", cbxDepositoEntrada.EditValue, False)

            ' A decimal comma becomes a dot, so a quantity of "2,5" is sent as 2.5.
            CSistema.ConcatenarParametro(SQL, "@Cantidad", Replace(oRow("Cantidad").ToString, ",", "."), False)
            CSistema.ConcatenarParametro(SQL, "@PrecioUnitario", CSistema.FormatoMonedaBaseDatos(oRow("PrecioUnitario").ToString, False), False)
            CSistema.ConcatenarParametro(SQL, "@IDImpuesto", oRow("IDImpuesto").ToString, False)
            CSistema.ConcatenarParametro(SQL, "@Operacion", "INS", False)

            'Ejecutamos y tratamos de obtener ID
            Dim oRow1 As DataRow = Nothing

            ' An execution failure stops the loop without a message here. A Procesado of False
            ' shows the procedure's Mensaje first.
            If CSistema.ExecuteToDataTable(oRow1, SQL, "", 30) = False Then
                Resultado = False
                Exit For
            Else

                If CBool(oRow1("Procesado")) = False Then
                    MessageBox.Show(oRow1("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Resultado = False
                    Exit For
                End If
            End If

        Next

        Return Resultado

    End Function

End Class
