' Saves, voids and processes purchases by building an "Exec SpCompra2" text one parameter at a
' time and reading the first result row's Procesado and Mensaje columns. After each successful
' call the record is reloaded with CargarOperacion. Guardar writes the header first and only then
' sends each row of dtDetalle through SpDetalleCompra2 under the same IDTransaccion. Navegar,
' Consultar and Cancelar choose which IDTransaccion is loaded, and BloquearCabecera, Modificar and
' EliminarProducto decide which header and detail inputs are editable, partly from vNuevo.
Imports System.Windows.Forms


Partial Public Class frmCompra3
    Inherits DevExpress.XtraEditors.XtraForm

#Region "METODOS"

    ''' <summary>
    ''' An existing record can only be saved while EstadoCompra is PENDIENTE; new records skip this
    ''' check.
    ''' </summary>
    Sub Guardar()

        'Si no es Nuevo Registro, verificar si se puede o no modificar
        If vNuevo = False Then
            If EstadoCompra <> "PENDIENTE" Then
                MessageBox.Show("El registro no esta habilitado para su modificacion!", "Editar", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
        End If

        ' When no document date was entered, the entry date is copied in, so both date parameters
        ' below come from a filled field.
        If txtFechaDocumento.EditValue Is Nothing Then
            txtFechaDocumento.EditValue = txtFecha.EditValue
        End If

        Dim SQL As String = "Exec SpCompra2 "
        'Pk
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion)

        ''Cabecera
        CSistema.ConcatenarParametro(SQL, "@Fecha", CSistema.FormatoFechaBaseDatos(txtFechaDocumento.EditValue, True, False))
        ' @Fecha above carries the document date, while @FechaEntrada carries the entry date typed
        ' in txtFecha.
        CSistema.ConcatenarParametro(SQL, "@FechaEntrada", CSistema.FormatoFechaBaseDatos(txtFecha.EditValue, True, False))
        CSistema.ConcatenarParametro(SQL, "@IDTipoComprobante", cbxTipoComprobante.EditValue)
        CSistema.ConcatenarParametro(SQL, "@NroComprobante", txtComprobante.EditValue)
        CSistema.ConcatenarParametro(SQL, "@Observacion", txtObservacion.EditValue)

        CSistema.ConcatenarParametro(SQL, "@Credito", Credito.ToString)
        CSistema.ConcatenarParametro(SQL, "@IDProveedor", cbxProveedor.EditValue)
        CSistema.ConcatenarParametro(SQL, "@IDDepositoOperacion", cbxDeposito.EditValue)

        ' Any exception while adding the stamp parameters is caught and ignored. The expiry date
        ' is only sent when IsDate accepts it, so an empty or invalid expiry leaves @VtoTimbrado
        ' out of the call.
        Try
            CSistema.ConcatenarParametro(SQL, "@NroTimbrado", txtTimbrado.EditValue)
            If IsDate(txtVencimientoTimbrado.EditValue) = True Then
                CSistema.ConcatenarParametro(SQL, "@VtoTimbrado", CSistema.FormatoFechaBaseDatos(txtVencimientoTimbrado.EditValue, True, False))
            End If

        Catch ex As Exception

        End Try

        ''Audidatos
        CSistema.ConcatenarParametro(SQL, "@Operacion", "GUARDAR")
        CSistema.ConcatenarParametro(SQL, "@IDOperacion", IDOperacion)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", cbxSucursal.EditValue)
        ' @IDDeposito is the global vgIDDeposito, while the warehouse picked on screen travels as
        ' @IDDepositoOperacion above.
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal)

        'Resultado del SQL
        Dim oRow As DataRow = Nothing
        ' A null or empty result ends the save without a message, and no detail rows are sent.
        Dim res As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30)

        If res Is Nothing Then
            Exit Sub
        End If
        If res.Rows.Count = 0 Then
            Exit Sub
        End If

        oRow = res.Rows(0)
        ' A failed header shows the procedure's Mensaje and returns before InsertarDetalle, so no
        ' detail is written for a rejected header.
        If oRow("Procesado") = False Then
            MessageBox.Show(oRow("Mensaje"), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        'Guardar Detalle
        InsertarDetalle()

        'Cargar el Registro
        CargarOperacion(IDTransaccion)

    End Sub

    ''' <summary>
    ''' Only a No answer cancels. Only the key and audit values are sent with ANULAR, and the record
    ''' is reloaded so the form shows its new state.
    ''' </summary>
    Sub Anular()

        If MessageBox.Show("Desea anular el registro?", "Anular", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        'Cabecera
        Dim SQL As String = "Exec SpCompra2 "
        'Pk
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion)

        ''Audidatos
        CSistema.ConcatenarParametro(SQL, "@Operacion", "ANULAR")
        CSistema.ConcatenarParametro(SQL, "@IDOperacion", IDOperacion)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", cbxSucursal.EditValue)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal)

        'Resultado del SQL
        Dim oRow As DataRow = Nothing
        Dim res As DataTable = CSistema.ExecuteToDataTable(SQL, , 30)

        If res Is Nothing Then
            Exit Sub
        End If
        If res.Rows.Count = 0 Then
            Exit Sub
        End If

        oRow = res.Rows(0)
        If oRow("Procesado") = False Then
            MessageBox.Show(oRow("Mensaje"), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        'Cargar el Registro
        CargarOperacion(IDTransaccion)

    End Sub

    ''' <summary>
    ''' No client-side state check is made here; whether the record can be processed is left to
    ''' SpCompra2, whose Mensaje is shown when Procesado comes back false.
    ''' </summary>
    Sub Procesar()

        If MessageBox.Show("Desea procesar el registro?", "Procesar", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        'Cabecera
        Dim SQL As String = "Exec SpCompra2 "
        'Pk
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion)

        ''Audidatos
        CSistema.ConcatenarParametro(SQL, "@Operacion", "PROCESAR")
        CSistema.ConcatenarParametro(SQL, "@IDOperacion", IDOperacion)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", cbxSucursal.EditValue)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal)

        'Resultado del SQL
        Dim oRow As DataRow = Nothing
        Dim res As DataTable = CSistema.ExecuteToDataTable(SQL, , 30)

        If res Is Nothing Then
            Exit Sub
        End If
        If res.Rows.Count = 0 Then
            Exit Sub
        End If

        oRow = res.Rows(0)
        If oRow("Procesado") = False Then
            MessageBox.Show(oRow("Mensaje"), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        'Cargar el Registro
        CargarOperacion(IDTransaccion)

    End Sub

    ''' <summary>
    ''' Opens an existing PENDIENTE purchase for editing. It unlocks the header and the detail
    ''' inputs, sets the EDITANDO label, and then lets ComportamientoBotones refresh the buttons.
    ''' </summary>
    Sub Modificar()

        'Verificar si se puede o no modificar el registro
        If EstadoCompra <> "PENDIENTE" Then
            MessageBox.Show("El registro no esta habilitado para su modificacion!", "Editar", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        BloquearCabecera(False)
        ' BloquearCabecera locks the detail inputs whenever vNuevo is False, so these lines must
        ' run after it to reopen them.
        OcxCodigoBarra1.SoloLectura = False
        btnOpcionesDetalles.Enabled = True
        '==============================================================
        txtCantidad.Properties.ReadOnly = False
        txtCosto.Properties.ReadOnly = False
        txtSubTotal.Properties.ReadOnly = False
        txtPrecioVenta.Properties.ReadOnly = False

        OcxCodigoBarra1.Enabled = True
        txtCantidad.Enabled = True
        txtCosto.Enabled = True
        txtSubTotal.Enabled = True
        '==============================================================
        lblEstado.Text = "EDITANDO"

        ComportamientoBotones()

    End Sub

    ''' <summary>
    ''' Sends one SpDetalleCompra2 INS call per row in dtDetalle, all under the current
    ''' IDTransaccion.
    ''' </summary>
    Sub InsertarDetalle()


        For Each oRow As DataRow In dtDetalle.Rows

            Dim SQL As String = "Exec SpDetalleCompra2 "

            CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion)

            CSistema.ConcatenarParametro(SQL, "@IDProducto", oRow("IdProducto").ToString)
            ' Decimal commas become dots for the SQL text, e.g. a quantity of "2,5" is sent as
            ' "2.5".
            CSistema.ConcatenarParametro(SQL, "@Cantidad", Replace(oRow("Cantidad").ToString, ",", "."))
            CSistema.ConcatenarParametro(SQL, "@Total", CSistema.FormatoMonedaBaseDatos(oRow("Total").ToString))
            CSistema.ConcatenarParametro(SQL, "@PrecioVenta", CSistema.FormatoMonedaBaseDatos(oRow("PrecioVenta")))

            CSistema.ConcatenarParametro(SQL, "@Operacion", "INS")

            Dim res As DataTable = CSistema.ExecuteToDataTable(SQL, , 30)

            ' A failed row shows a message and the loop moves on to the next row, so rows already
            ' inserted remain.
            If res Is Nothing OrElse res.Rows.Count = 0 Then
                MessageBox.Show("No se pudo guardar el detalle del producto " & oRow("IdProducto").ToString & "!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Continue For
            End If
            ' A result without a Procesado column is treated as success.
            If res.Columns.Contains("Procesado") AndAlso res.Rows(0)("Procesado") = False Then
                MessageBox.Show("No se pudo guardar el detalle del producto " & oRow("IdProducto").ToString & "!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Continue For
            End If

        Next

    End Sub

    ''' <summary>
    ''' Bloquear applies to the header fields only. The detail inputs follow vNuevo instead: a new
    ''' record keeps them editable, and an existing one locks them.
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

        ' The branch combo is inverted: it becomes editable exactly when the header is locked, and
        ' read-only when the header is open.
        cbxSucursal.Properties.ReadOnly = Not Bloquear

        If vNuevo = True Then
            OcxCodigoBarra1.SoloLectura = False
            btnOpcionesDetalles.Enabled = True
            '==============================================================
            txtCantidad.Properties.ReadOnly = False
            txtCosto.Properties.ReadOnly = False
            txtSubTotal.Properties.ReadOnly = False
            txtPrecioVenta.Properties.ReadOnly = False

        Else
            OcxCodigoBarra1.SoloLectura = True
            btnOpcionesDetalles.Enabled = False
            '==============================================================
            txtCantidad.Properties.ReadOnly = True
            txtCosto.Properties.ReadOnly = True
            txtSubTotal.Properties.ReadOnly = True
            txtPrecioVenta.Properties.ReadOnly = True
        End If

    End Sub

    ''' <summary>
    ''' Discards the screen by loading the branch's last purchase. If the branch has none, Navegar
    ''' leaves the form as it is.
    ''' </summary>
    Sub Cancelar()

        Navegar(ENUMNavegar.Ultimo)

    End Sub

    ''' <summary>
    ''' Removes the focused detail row and renumbers ID from 0 in table order. It then refreshes the
    ''' list and locks the header while any rows remain.
    ''' </summary>
    Sub EliminarProducto()

        'Verificar si hay al menos un registro seleccionado
        If dgvProducto.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione correctamente el registro a eliminar!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        '' Anular el Producto
        dgvProducto.GetDataRow(dgvProducto.FocusedRowHandle).Delete()

        Dim Contador As Integer = 0
        For Each oRow As DataRow In dtDetalle.Rows


            oRow("ID") = Contador
            Contador = Contador + 1

        Next

        ''El Total
        ListarDetalle()
        ''Bloquear Cabecera, muy importante sino altera el precio
        If dgvProducto.RowCount < 1 Then
            ' With the grid empty, the header is unlocked again.
            BloquearCabecera(False)
        Else
            BloquearCabecera(True)
        End If

    End Sub

    ''' <summary>
    ''' Changes the focused row's quantity by one and recomputes its amounts. FocusedRowHandle is
    ''' used directly as an index into dtDetalle, so grid order and table order must match.
    ''' </summary>
    Sub MasMenos(ByVal vOperacion As String)

        If dgvProducto.SelectedRowsCount = 0 Then
            Return
        End If


        If vOperacion = "MAS" Then
            Dim Cant As DataRow = dtDetalle(dgvProducto.FocusedRowHandle)
            'Traer el Precio y guardar
            Dim vCantidad As Decimal
            vCantidad = CDec(Cant("Cantidad"))
            vCantidad = vCantidad + 1
            Cant("Cantidad") = vCantidad
        End If

        If vOperacion = "MENOS" Then
            Dim Cant As DataRow = dtDetalle(dgvProducto.FocusedRowHandle)
            'Traer el Precio y guardar
            Dim vCantidad As Decimal
            vCantidad = CDec(Cant("Cantidad"))
            ' Quantity cannot drop below 1 here; at 1 or less the method returns before any
            ' renumbering or recalculation.
            If vCantidad <= 1 Then
                Return
            End If
            vCantidad = vCantidad - 1
            Cant("Cantidad") = vCantidad
        End If


        Dim Contador As Integer = 0
        For Each oRow As DataRow In dtDetalle.Rows

            oRow("ID") = Contador
            Contador = Contador + 1

        Next
        ' Total is quantity times unit price, the net amount is Total divided by
        ' factordiscriminado, and the tax is the difference. For example, 3 × 11000 = 33000; with
        ' a factor of 1.1 the net is 30000 and the tax is 3000.
        Dim fila As DataRow = dtDetalle(dgvProducto.FocusedRowHandle)
        fila("Total") = fila("cantidad") * fila("PrecioUnitario")
        fila("TotalDiscriminado") = fila("Total") / fila("factordiscriminado")
        fila("TotalImpuesto") = fila("Total") - fila("TotalDiscriminado")

        ListarDetalle()

    End Sub

    ''' <summary>
    ''' Primero and Ultimo take the lowest and highest IDTransaccion of the branch, while Anterior
    ''' and Siguiente step by Numero from txtNro. With numbers 5, 8 and 12 on screen at 8, Anterior
    ''' loads 5 and Siguiente loads 12; at 12, Siguiente finds nothing.
    ''' </summary>
    Sub Navegar(ByVal IrA As ENUMNavegar)


        Dim IDTransaccionAnterior = IDTransaccion
        IDTransaccion = 0

        ' A non-numeric branch value would break the SQL text, so the user's default branch is
        ' used instead.
        If IsNumeric(cbxSucursal.EditValue) = False Then
            cbxSucursal.EditValue = vgIDSucursal
        End If

        Select Case IrA

            Case ENUMNavegar.Primero
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull(Min(IDTransaccion), 0) From VCompra Where IDEntidad=" & vgIDEntidad & " And IDSucursalOperacion=" & cbxSucursal.EditValue & " ")

            Case ENUMNavegar.Anterior
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VCompra Where IDEntidad=" & vgIDEntidad & " And IDSucursalOperacion=" & cbxSucursal.EditValue & " And Numero<" & CLng(Val(txtNro.EditValue)) & " Order By Numero Desc), 0)")

            Case ENUMNavegar.Siguiente
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VCompra Where IDEntidad=" & vgIDEntidad & " And IDSucursalOperacion=" & cbxSucursal.EditValue & " And Numero>" & CLng(Val(txtNro.EditValue)) & " Order By Numero Asc), 0)")

            Case ENUMNavegar.Ultimo
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull(Max(IDTransaccion), 0) From VCompra Where IDEntidad=" & vgIDEntidad & " And IDSucursalOperacion=" & cbxSucursal.EditValue & " ")

        End Select

        ' A result of 0 means no matching purchase, so the previous IDTransaccion is restored and
        ' nothing is reloaded.
        If IDTransaccion = 0 Then
            IDTransaccion = IDTransaccionAnterior
            Exit Sub
        End If

        CargarOperacion(IDTransaccion)

    End Sub

    ''' <summary>
    ''' The query form starts on the current record, and its chosen IDTransaccion is loaded only
    ''' when it reports Procesado.
    ''' </summary>
    Sub Consultar()

        Dim frm As New frmConsultaCompra
        frm.IDTransaccion = IDTransaccion
        frm.Inicializar()

        FGMostrarFormulario(Me, frm, "Compra", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, True)

        If frm.Procesado = False Then
            Exit Sub
        End If

        IDTransaccion = frm.IDTransaccion

        CargarOperacion(IDTransaccion)

    End Sub

    Sub Imprimir()

    End Sub

    ''' <summary>
    ''' The combo is reloaded after the maintenance window closes, so types added or changed there
    ''' appear in the list.
    ''' </summary>
    Sub AdministrarTipoComprobante()

        Dim frm As New frmTipoComprobante

        FGMostrarFormulario(Me, frm, "Tipos de Comprobantes", FormBorderStyle.FixedToolWindow, FormStartPosition.CenterScreen, True, False, False, True)

        CSistema.SqlToComboBox(cbxTipoComprobante, "Select ID, Codigo From VTipoComprobante Where IDEntidad=" & vgIDEntidad & " And IDOperacion=" & IDOperacion, "")

    End Sub

    ''' <summary>
    ''' The sum of the grid's Total column is formatted as currency and written into txtTotal.
    ''' </summary>
    Sub CalcularTotales()

        Dim TotalVentas As String = CSistema.FormatoMoneda(CSistema.gridSumColumn(dgvProducto, "Total"))
        Dim Impuesto As String = CSistema.FormatoMoneda(CSistema.gridSumColumn(dgvProducto, "TotalImpuesto"))
        Dim TotalDescuento = CSistema.gridSumColumn(dgvProducto, "TotalDescuento")
        Dim VentasGravadas As Decimal = CSistema.gridSumColumn(dgvProducto, "Total") - TotalDescuento

        CSistema.CargarValorEnControl(TotalVentas, txtTotal)

    End Sub

    ''' <summary>
    ''' Copies the current Descripcion, CodigoBarras, Precio and Cantidad into the label printing
    ''' form and shows it modally.
    ''' </summary>
    Sub ImprimirCodigoBarras()

        Dim frm As New frmCodigoBarrasImprimir

        frm.Descripcion = Descripcion
        frm.CodigoBarras = CodigoBarras
        frm.Precio = Precio
        frm.Cantidad = Cantidad

        frm.ShowDialog()

    End Sub

#End Region

End Class
