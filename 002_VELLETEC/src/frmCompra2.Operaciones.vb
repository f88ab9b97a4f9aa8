' Handles the purchase form's record work: saving a purchase, moving between stored purchases, and
' editing the lines before they are saved. Guardar builds one SpCompra call and reads Procesado
' and Mensaje from the first row it returns. On an insert it takes the new IDTransaccion from that
' row, and only then does InsertarDetalle send each line of dtDetalle through SpDetalleCompra, so
' the lines can refer to the new header. After a successful save, Guardar hands the resulting ID
' to CargarOperacion, and so do Navegar and Consultar when they find a record. EliminarProducto
' and MasMenos change dtDetalle in memory, renumber its ID column from zero and relist it.
' BloquearCabecera then locks or unlocks the header depending on whether any lines remain.
Partial Public Class frmCompra2
    Inherits DevExpress.XtraEditors.XtraForm

    Sub Guardar(ByVal Operacion As CSistema.NUMOperacionesRegistro)

        ' Only annulment asks for confirmation, and answering No returns before any SQL is built.
        If Operacion = CSistema.NUMOperacionesRegistro.DEL Then
            If MessageBox.Show("Desea anular el registro?", "Anular", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        'Establecer fechas
        If txtFechaDocumento.EditValue Is Nothing Then
            ' When no document date was typed, the entry date is copied in, so @Fecha and
            ' @FechaEntrada then carry the same date.
            txtFechaDocumento.EditValue = txtFecha.EditValue
        End If

        'Cabecera
        Dim sql As String = "Exec SpCompra "

        'General
        Call CSistema.ConcatenarParametro(sql, "@IDTransaccion", IDTransaccion, False)
        Call CSistema.ConcatenarParametro(sql, "@Numero", txtNro.EditValue, False)
        Call CSistema.ConcatenarParametro(sql, "@Fecha", CSistema.FormatoFechaBaseDatos(txtFechaDocumento.EditValue, True, False), False)
        Call CSistema.ConcatenarParametro(sql, "@FechaEntrada", CSistema.FormatoFechaBaseDatos(txtFecha.EditValue, True, False), False)
        Call CSistema.ConcatenarParametro(sql, "@IDTipoComprobante", cbxTipoComprobante.EditValue, False)
        Call CSistema.ConcatenarParametro(sql, "@NroComprobante", txtComprobante.EditValue, False)
        Call CSistema.ConcatenarParametro(sql, "@Observacion", txtObservacion.EditValue, False)
        ' Totals are read from the text the total controls display and converted by
        ' FormatoMonedaBaseDatos; txtTotal is the field CalcularTotales fills.
        Call CSistema.ConcatenarParametro(sql, "@Total", CSistema.FormatoMonedaBaseDatos(txtTotal.Text, True), False)
        Call CSistema.ConcatenarParametro(sql, "@TotalImpuesto", CSistema.FormatoMonedaBaseDatos(txtTotalIVA.Text, True), False)
        Call CSistema.ConcatenarParametro(sql, "@TotalDiscriminado", CSistema.FormatoMonedaBaseDatos(txtTotalDiscriminado.Text, True), False)
        Call CSistema.ConcatenarParametro(sql, "@Credito", Credito.ToString, False)
        Call CSistema.ConcatenarParametro(sql, "@IDProveedor", cbxProveedor.EditValue, False)
        Call CSistema.ConcatenarParametro(sql, "@IDDepositoOperacion", cbxDeposito.EditValue, False)

        'Timbrado
        Try
            ' The stamp parameters are added inside a Try whose errors are ignored, so a failure
            ' here leaves them out of the call without stopping the save. The expiry is sent only
            ' when it reads as a date.
            Call CSistema.ConcatenarParametro(sql, "@NroTimbrado", txtTimbrado.EditValue, False)
            If IsDate(txtVencimientoTimbrado.EditValue) = True Then
                Call CSistema.ConcatenarParametro(sql, "@VtoTimbrado", CSistema.FormatoFechaBaseDatos(txtVencimientoTimbrado.EditValue, True, False), False)
            End If
        Catch ex As Exception

        End Try

        'Auditoria
        Call CSistema.ConcatenarParametro(sql, "@Operacion", Operacion.ToString, False)
        Call CSistema.ConcatenarParametro(sql, "@IDOperacion", IDOperacion, False)
        Call CSistema.ConcatenarParametro(sql, "@IDUsuario", vgIDUsuario, False)
        Call CSistema.ConcatenarParametro(sql, "@IDSucursal", cbxSucursal.EditValue, False)
        ' @IDDeposito takes the session value vgIDDeposito, while the deposit chosen on the form
        ' goes in @IDDepositoOperacion above.
        Call CSistema.ConcatenarParametro(sql, "@IDDeposito", vgIDDeposito, False)
        Call CSistema.ConcatenarParametro(sql, "@IDTerminal", vgIDTerminal, False)

        'Info
        Dim rDetalle As DataRow = Nothing
        ' The procedure's first result row carries Procesado and Mensaje and, on an insert, the
        ' new IDTransaccion.
        Dim dt As DataTable = Me.CSistema.ExecuteToDataTable(sql, "", 30, True, True, True)

        ' A missing table and an empty one get the same message, and both leave before any ID or
        ' line is touched.
        If dt Is Nothing Then
            MessageBox.Show("No se pudo cargar el registro! Intentelo nuevamente", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            MessageBox.Show("No se pudo cargar el registro! Intentelo nuevamente", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        'Mostramos el error si no se proceso
        rDetalle = dt.Rows(0)

        ' When the procedure reports failure, its own Mensaje is shown and no lines are written.
        If rDetalle("Procesado") = False Then
            MessageBox.Show(rDetalle("Mensaje"), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        'Tomamos el ID, para insertar el detalle
        If Operacion = CSistema.NUMOperacionesRegistro.INS Then
            ' Only an insert replaces IDTransaccion; other operations keep the ID of the record
            ' already loaded.
            IDTransaccion = rDetalle("IDTransaccion")
        End If

        ' Lines are written only for an insert with a positive ID. If any line fails, the method
        ' returns here, so CargarOperacion is not called and the screen keeps what was typed.
        If IDTransaccion > 0 And Operacion = CSistema.NUMOperacionesRegistro.INS Then
            If InsertarDetalle(IDTransaccion, CSistema.NUMOperacionesRegistro.INS) = False Then
                Exit Sub
            End If
        End If

        If True Then
            ' Refreshes the form from the resulting ID once the header, and the lines on an
            ' insert, went through.
            CargarOperacion(IDTransaccion)
        End If

    End Sub

    ''' <summary>
    ''' Sends one SpDetalleCompra call per row of dtDetalle, in table order, and returns False at
    ''' the first row that fails. With no rows it makes no call and returns True. Rows already sent
    ''' before a failure are not reversed by this method.
    ''' </summary>
    Function InsertarDetalle(ByVal IDTransaccion As Integer, ByVal Operacion As CSistema.NUMOperacionesRegistro) As Boolean

        'Iniciar el proceso
        Dim Procesado As Boolean = True

        For Each rw As DataRow In dtDetalle.Rows

            Dim TotalImpuesto As Decimal = rw("TotalImpuesto")
            Dim TotalDiscriminado As Decimal = rw("TotalDiscriminado")

            Dim sql As String = "Exec SpDetalleCompra "

            'Transaccion
            Call CSistema.ConcatenarParametro(sql, "@IDTransaccion", IDTransaccion, False)

            Call CSistema.ConcatenarParametro(sql, "@IDProducto", rw("IdProducto").ToString, False)

            'Referencia, para el IDTransaccionStock
            Call CSistema.ConcatenarParametro(sql, "@ID", IDTransaccionStock, False)

            'Deposito Operacion
            Call CSistema.ConcatenarParametro(sql, "@IDDeposito", cbxDeposito.EditValue, False)

            Call CSistema.ConcatenarParametro(sql, "@IDImpuesto", rw("IDImpuesto").ToString, False)
            ' Quantity is sent through its string form with commas turned into dots, so a quantity
            ' shown as 2,5 goes into the SQL text as 2.5.
            Call CSistema.ConcatenarParametro(sql, "@Cantidad", Replace(rw("Cantidad").ToString, ",", "."), False)
            Call CSistema.ConcatenarParametro(sql, "@PrecioUnitario", CSistema.FormatoMonedaBaseDatos(rw("PrecioUnitario").ToString, False), False)
            Call CSistema.ConcatenarParametro(sql, "@Total", CSistema.FormatoMonedaBaseDatos(rw("Total").ToString, False), False)
            Call CSistema.ConcatenarParametro(sql, "@TotalImpuesto", CSistema.FormatoMonedaBaseDatos(TotalImpuesto, False), False)
            Call CSistema.ConcatenarParametro(sql, "@TotalDiscriminado", CSistema.FormatoMonedaBaseDatos(TotalDiscriminado, False), False)
            ' The sale price comes from the extra PrecioVenta column that the detail table was
            ' created with.
            Call CSistema.ConcatenarParametro(sql, "@PrecioVenta", CSistema.FormatoMonedaBaseDatos(rw("PrecioVenta"), False), False)

            'Auditoria
            Call CSistema.ConcatenarParametro(sql, "@Operacion", "INS", False)
            ' Mensaje and Procesado go in as starting values, and the procedure's reply is checked
            ' below.
            Call CSistema.ConcatenarParametro(sql, "@Mensaje", "", False)
            Call CSistema.ConcatenarParametro(sql, "@Procesado", "False", False)

            'Info
            Dim rDetalle As DataRow = Nothing
            ' rDetalle starts as Nothing and is checked right after this call, so an empty reply
            ' counts as a failed line.
            Me.CSistema.ExecuteToDataTable(rDetalle, sql, "", 30)

            If rDetalle Is Nothing Then
                MessageBox.Show("No se pudo cargar el registro! Intentelo nuevamente", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Procesado = False
                Exit For
            End If

            If rDetalle("Procesado") = False Then
                MessageBox.Show(rDetalle("Mensaje"), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Procesado = False
                Exit For
            End If

        Next

        Return Procesado

    End Function
    ''' <summary>
    ''' Sets every header field read-only when Bloquear is True. The branch selector is inverted and
    ''' is editable only while the header is locked. The detail entry controls follow vNuevo, not
    ''' the argument.
    ''' </summary>
    Sub BloquearCabecera(ByVal Bloquear As Boolean)

        txtFecha.Properties.ReadOnly = Bloquear
        txtComprobante.Properties.ReadOnly = Bloquear
        txtFechaDocumento.Properties.ReadOnly = Bloquear
        txtPlazo.Properties.ReadOnly = Bloquear
        txtObservacion.Properties.ReadOnly = Bloquear
        txtVencimiento.Properties.ReadOnly = Bloquear
        cbxDeposito.Properties.ReadOnly = Bloquear
        cbxTipoComprobante.Properties.ReadOnly = Bloquear
        cbxProveedor.Properties.ReadOnly = Bloquear
        cbxCondicion.Properties.ReadOnly = Bloquear
        txtTimbrado.Properties.ReadOnly = Bloquear
        txtVencimientoTimbrado.Properties.ReadOnly = Bloquear
        ' The inverted branch setting means unlocking the header fixes the branch, and locking the
        ' header frees it.
        cbxSucursal.Properties.ReadOnly = Not Bloquear

        ' A new purchase keeps barcode entry, line options and line fields open; a loaded purchase
        ' makes them read-only.
        If vNuevo = True Then

            OcxCodigoBarra1.SoloLectura = False
            btnOpcionesDetalles.Enabled = True

            'Detalle
            txtCantidad.Properties.ReadOnly = False

            txtCosto.Properties.ReadOnly = False
            txtSubTotal.Properties.ReadOnly = False
            txtPrecioVenta.Properties.ReadOnly = False

        Else

            OcxCodigoBarra1.SoloLectura = True
            btnOpcionesDetalles.Enabled = False

            'Detalle
            txtCantidad.Properties.ReadOnly = True

            txtCosto.Properties.ReadOnly = True
            txtSubTotal.Properties.ReadOnly = True
            txtPrecioVenta.Properties.ReadOnly = True
        End If

    End Sub
    ''' <summary>
    ''' Drops what is on screen by loading the latest purchase of the selected branch. If the branch
    ''' has none, Navegar keeps the current ID and loads nothing.
    ''' </summary>
    Sub Cancelar()

        Call Navegar(ENUMNavegar.Ultimo)

    End Sub
    Sub EliminarProducto()

        ' Nothing is deleted when no grid row is selected.
        If dgvProducto.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione correctamente el registro a eliminar!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Eliminar
        dgvProducto.GetDataRow(dgvProducto.FocusedRowHandle).Delete()

        'Volver a realizar la numeracion
        Dim vID As Integer = 0

        ' Line IDs are renumbered in table order from zero, so three remaining lines get 0, 1 and
        ' 2.
        For Each rw As DataRow In dtDetalle.Rows
            rw("ID") = vID
            vID = vID + 1
        Next

        'Mostrar el resultado
        Call ListarDetalle()

        ' When no lines remain, the header unlocks so the supplier, deposit and the rest can be
        ' changed again; any remaining line keeps it locked.
        If dgvProducto.RowCount < 1 Then
            Call BloquearCabecera(False)
        Else
            Call BloquearCabecera(True)
        End If


    End Sub
    ''' <summary>
    ''' "MAS" adds one to the focused line's quantity. "MENOS" subtracts one only while the quantity
    ''' is above 1, so 1 stays 1 and 0.5 stays 0.5. Any other text changes no quantity, yet still
    ''' renumbers and recomputes the line.
    ''' </summary>
    Sub MasMenos(ByVal vOperacion As String)

        If dgvProducto.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        If vOperacion = "MAS" Then
            ' The grid's focused row handle is used directly as the row index into dtDetalle.
            Dim row As DataRow = dtDetalle(dgvProducto.FocusedRowHandle)
            Dim vCant As Decimal = row("Cantidad")
            vCant = vCant + 1
            row("Cantidad") = vCant

        End If

        If vOperacion = "MENOS" Then
            Dim row As DataRow = dtDetalle(dgvProducto.FocusedRowHandle)
            Dim vCant As Decimal = row("Cantidad")
            If vCant > 1 Then
                vCant = vCant - 1
            End If
            row("Cantidad") = vCant

        End If

        'Volver a realizar la numeracion
        Dim vID As Integer = 0

        For Each rw As DataRow In dtDetalle.Rows
            rw("ID") = vID
            vID = vID + 1
        Next

        'Totales
        Dim row1 As DataRow = dtDetalle(dgvProducto.FocusedRowHandle)
        ' Only the focused line is recomputed. For example, quantity 3 at 1100 gives a Total of
        ' 3300; with factordiscriminado 1.1 the net is 3000 and the tax 300.
        row1("Total") = row1("cantidad") * row1("PrecioUnitario")
        row1("TotalDiscriminado") = row1("Total") / row1("factordiscriminado")
        row1("TotalImpuesto") = row1("Total") - row1("TotalDiscriminado")

        'Mostrar el resultado
        Call ListarDetalle()

    End Sub
    ''' <summary>
    ''' Looks up a purchase within the entity and the selected branch. Primero and Ultimo take the
    ''' lowest and highest IDTransaccion. Anterior and Siguiente take the nearest Numero below or
    ''' above txtNro: with 15 shown and numbers 12 and 18 stored, they pick 12 and 18.
    ''' </summary>
    Sub Navegar(ByVal IrA As ENUMNavegar)

        Dim vIDTransaccionActual As Integer = IDTransaccion
        IDTransaccion = 0

        ' A non-numeric branch is replaced by the session branch, because the value is
        ' concatenated into each query.
        If IsNumeric(cbxSucursal.EditValue) = False Then
            cbxSucursal.EditValue = vgIDSucursal
        End If

        Select Case IrA
            Case ENUMNavegar.Primero
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull(Min(IDTransaccion), 0) From VCompra Where IDEntidad=" & vgIDEntidad & " And IDSucursalOperacion=" & cbxSucursal.EditValue & " ", "", 10, True, True)
            Case ENUMNavegar.Anterior
                ' Val gives 0 for non-numeric text, so Anterior then finds nothing and Siguiente
                ' finds the lowest number.
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VCompra Where IDEntidad=" & vgIDEntidad & " And IDSucursalOperacion=" & cbxSucursal.EditValue & " And Numero<" & Val(txtNro.EditValue) & " Order By Numero Desc), 0)", "", 10, True, True)
            Case ENUMNavegar.Siguiente
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VCompra Where IDEntidad=" & vgIDEntidad & " And IDSucursalOperacion=" & cbxSucursal.EditValue & " And Numero>" & Val(txtNro.EditValue) & " Order By Numero Asc), 0)", "", 10, True, True)
            Case ENUMNavegar.Ultimo
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull(Max(IDTransaccion), 0) From VCompra Where IDEntidad=" & vgIDEntidad & " And IDSucursalOperacion=" & cbxSucursal.EditValue & " ", "", 10, True, True)
        End Select

        ' Zero means no match, so the previous ID is restored and the screen is left as it was.
        If IDTransaccion = 0 Then
            IDTransaccion = vIDTransaccionActual
            Exit Sub
        End If

        Call CargarOperacion(IDTransaccion)

    End Sub
    ''' <summary>
    ''' The lookup form starts from the current ID. Only when it reports Procesado does its chosen
    ''' ID replace the current one and get loaded.
    ''' </summary>
    Sub Consultar()

        Dim frm As New frmConsultaCompra

        frm.IDTransaccion = IDTransaccion
        frm.Inicializar()

        FGMostrarFormulario(Me, frm, "Compra", FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, True, False)

        If frm.Procesado = False Then
            Exit Sub
        End If

        IDTransaccion = frm.IDTransaccion

        Call CargarOperacion(IDTransaccion)

    End Sub
    Sub Imprimir()


    End Sub
    Sub AdministrarTipoComprobante()

        Dim frm As New frmTipoComprobante

        FGMostrarFormulario(Me, frm, "Tipos de Comprobantes", FormBorderStyle.FixedToolWindow, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

        ' Queries the voucher types again after the maintenance form, so added or edited types
        ' appear in the list.
        Call CSistema.SqlToComboBox(cbxTipoComprobante, "Select ID, Codigo From VTipoComprobante Where IDEntidad=" & vgIDEntidad & " And IDOperacion=" & IDOperacion, "", True)

    End Sub
    Sub CalcularTotales()

        Dim vTotal As String = CSistema.FormatoMoneda(CSistema.gridSumColumn(dgvProducto, "Total"), True)
        Dim vTotalDescuento As Decimal
        Dim vTotalImpuesto As String = CSistema.FormatoMoneda(CSistema.gridSumColumn(dgvProducto, "TotalImpuesto"), True)

        vTotalDescuento = CSistema.gridSumColumn(dgvProducto, "TotalDescuento")
        Dim vTotalNeto As Decimal = CSistema.gridSumColumn(dgvProducto, "Total") - vTotalDescuento

        CSistema.CargarValorEnControl(vTotal, txtTotal)

    End Sub
    ''' <summary>
    ''' Hands the label data held in the form's members to the barcode print dialog and waits until
    ''' it closes.
    ''' </summary>
    Sub ImprimirCodigoBarras()

        Dim frm As New frmCodigoBarrasImprimir

        frm.Descripcion = Descripcion
        frm.CodigoBarras = CodigoBarras
        frm.Precio = Precio
        frm.Cantidad = Cantidad

        frm.ShowDialog()

    End Sub
    ''' <summary>
    ''' Keeps the term and the due date in step, depending on which field has focus. A term of 30
    ''' sets the due date 30 days after the document date, and a non-numeric term copies the
    ''' document date. A valid due date sets the term to the day difference, negative if it falls
    ''' before the document date, and an invalid one sets the term to 0.
    ''' </summary>
    Sub CalcularVencimiento()

        If txtPlazo.Focused = True Then
            If IsNumeric(txtPlazo.EditValue) = True Then
                txtVencimiento.EditValue = txtFechaDocumento.DateTime.AddDays(txtPlazo.EditValue)
            Else
                txtVencimiento.EditValue = txtFechaDocumento.EditValue
            End If
        End If

        If txtVencimiento.Focused = True Then
            If IsDate(txtVencimiento.EditValue) = True Then
                txtPlazo.EditValue = DateDiff(DateInterval.Day, txtFechaDocumento.DateTime, txtVencimiento.DateTime)
            Else
                txtPlazo.EditValue = 0
            End If
        End If

    End Sub
    ''' <summary>
    ''' Enter reloads through CargarOperacion(0). Up and Down step txtNro by one and reload, while
    ''' non-numeric text makes them do nothing. The configured new-record key starts a new line.
    ''' </summary>
    Sub ManejarTecla(ByVal e As KeyEventArgs)

        If e.KeyCode = Keys.Enter Then
            Call CargarOperacion(0)
        End If

        If e.KeyCode = Keys.Up Then
            Dim vTexto As String = txtNro.Text
            If IsNumeric(vTexto) = False Then
                Exit Sub
            End If
            ' The text is converted, raised by one and written back, so 7 becomes 8 and is
            ' selected for further typing.
            vTexto = CInt(vTexto) + 1
            txtNro.Text = vTexto
            txtNro.SelectAll()
            Call CargarOperacion(0)
        End If

        If e.KeyCode = Keys.Down Then
            Dim vTexto As String = txtNro.Text
            If IsNumeric(vTexto) = False Then
                Exit Sub
            End If
            ' Down stops at number 1, so the number never goes to zero or below through this key.
            If CInt(vTexto) = 1 Then
                Exit Sub
            End If
            vTexto = CInt(vTexto) - 1
            txtNro.Text = vTexto
            txtNro.SelectAll()
            Call CargarOperacion(0)
        End If

        If e.KeyCode = vgKeyNuevoRegistro Then
            Call NuevoDetalle()
        End If

    End Sub

End Class
