' Handles the purchase entry form's actions: moving between saved purchases, editing the line
' items in the detail table, locking the header once products are added, and sending each detail
' row to the database when the purchase is saved. The navigation keys and buttons, the query form
' and the load-by-number path all end in CargarOperacion with an ID. The detail grid's handlers
' keep dtDetalle's ID column and line totals in step. vNuevo decides whether saving inserts or
' updates, and whether the detail entry controls stay editable. Row focus and row clicks record
' the description, barcode and quantity that label printing later reads.
Partial Public Class frmCompra
    Inherits DevExpress.XtraEditors.XtraForm

    'CLASES

    'DATATABLE

    'VARIABLES

    'PROPIEDADES
    Dim CodigoBarras As String
    ''' <summary>
    ''' Both grid row handlers reset this to 0 and ImprimirCodigoBarras passes it on, so the label
    ''' form always receives 0 from this file.
    ''' </summary>
    Dim Precio As Integer

    'CONTROLES

    'FUNCIONES
    Function InsertarDetalle(ByVal IDTransaccion As Integer, ByVal Operacion As CSistema.NUMOperacionesRegistro) As Boolean

        ' Starts as True, so an empty dtDetalle returns True without running any statement.
        Dim vRetorno As Boolean = True
        Dim vTotalImpuesto As Decimal
        Dim vTotalDiscriminado As Decimal
        Dim vMensaje As String

        For Each vRow As DataRow In dtDetalle.Rows

            ' The row's tax and net amounts are already line totals and are sent as they are, e.g.
            ' TotalImpuesto 300 and Cantidad 3 send 300.
            vTotalImpuesto = vRow("TotalImpuesto")
            vTotalDiscriminado = vRow("TotalDiscriminado")

            ' Builds one statement per detail row, and all of them share the same IDTransaccion,
            ' stock ID and deposit.
            vMensaje = "Exec SpDetalleCompra "
            CSistema.ConcatenarParametro(vMensaje, "@IDTransaccion", IDTransaccion, False)
            CSistema.ConcatenarParametro(vMensaje, "@IDProducto", vRow("IdProducto").ToString, False)
            CSistema.ConcatenarParametro(vMensaje, "@ID", IDTransaccionStock, False)
            CSistema.ConcatenarParametro(vMensaje, "@IDDeposito", cbxDeposito.EditValue, False)
            CSistema.ConcatenarParametro(vMensaje, "@IDImpuesto", vRow("IDImpuesto").ToString, False)
            ' The quantity is passed as text with its decimal comma changed to a point, so "2,5"
            ' is sent as 2.5.
            CSistema.ConcatenarParametro(vMensaje, "@Cantidad", Replace(vRow("Cantidad").ToString(), ",", "."), False)
            CSistema.ConcatenarParametro(vMensaje, "@PrecioUnitario", CSistema.FormatoMonedaBaseDatos(vRow("PrecioUnitario").ToString, False), False)
            CSistema.ConcatenarParametro(vMensaje, "@Total", CSistema.FormatoMonedaBaseDatos(vRow("Total").ToString, False), False)
            CSistema.ConcatenarParametro(vMensaje, "@TotalImpuesto", CSistema.FormatoMonedaBaseDatos(vTotalImpuesto, False), False)
            CSistema.ConcatenarParametro(vMensaje, "@TotalDiscriminado", CSistema.FormatoMonedaBaseDatos(vTotalDiscriminado, False), False)
            CSistema.ConcatenarParametro(vMensaje, "@Operacion", "INS", False)
            CSistema.ConcatenarParametro(vMensaje, "@Mensaje", "", False)
            CSistema.ConcatenarParametro(vMensaje, "@Procesado", "False", False)

            Dim vResultado As DataRow = Nothing
            ' vResultado is expected to come back holding the procedure's result row, which
            ' carries Procesado and Mensaje.
            CSistema.ExecuteToDataTable(vResultado, vMensaje, "", 30)

            ' With no result row the loop stops, and rows already sent stay sent, because nothing
            ' here undoes them.
            If vResultado Is Nothing Then
                MessageBox.Show("No se pudo cargar el registro! Intentelo nuevamente", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                vRetorno = False
                Exit For
            End If

            ' The procedure's own message is shown as the error text, and the rest of the rows are
            ' not sent.
            If vResultado("Procesado") = False Then
                MessageBox.Show(vResultado("Mensaje"), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                vRetorno = False
                Exit For
            End If

        Next

        Return vRetorno

    End Function
    ''' <summary>
    ''' The header fields follow the argument, but the detail entry controls follow vNuevo. A loaded
    ''' purchase therefore keeps its detail entry locked even when the header is unlocked.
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
        cbxSucursal.Properties.ReadOnly = Bloquear
        cbxProveedor.Properties.ReadOnly = Bloquear
        cbxCondicion.Properties.ReadOnly = Bloquear
        txtTimbrado.Properties.ReadOnly = Bloquear
        txtVencimientoTimbrado.Properties.ReadOnly = Bloquear


        ' Only a new purchase lets the user scan products, change quantity or cost, or use the
        ' delete, plus and minus buttons.
        If vNuevo = True Then
            OcxCodigoBarra1.SoloLectura = False
            btnOpcionesDetalles.Enabled = True
            txtCantidad.Properties.ReadOnly = False
            txtCosto.Properties.ReadOnly = False

        Else
            OcxCodigoBarra1.SoloLectura = True
            btnOpcionesDetalles.Enabled = False
            txtCantidad.Properties.ReadOnly = True
            txtCosto.Properties.ReadOnly = True
        End If

    End Sub
    ''' <summary>
    ''' Unsaved changes are dropped by reloading the branch's latest saved purchase. If the branch
    ''' has none, Navegar keeps the current ID and loads nothing.
    ''' </summary>
    Sub Cancelar()


        Navegar(ENUMNavegar.Ultimo)
    End Sub
    Sub EliminarProducto()

        ' With no selected grid row, a warning is shown and nothing is deleted.
        If dgvProducto.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione correctamente el registro a eliminar!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        dgvProducto.GetDataRow(dgvProducto.FocusedRowHandle).Delete()
        ' After the delete, the ID column is rewritten in table order starting at 0. This keeps it
        ' a running index.
        Dim i As Integer = 0

        For Each oRow As DataRow In dtDetalle.Rows
            oRow("ID") = i
            i = i + 1
        Next
        ListarDetalle()

        ' Once the last product is removed the header is unlocked so supplier, voucher and deposit
        ' can be changed again. While any row remains, the header stays locked.
        If dgvProducto.RowCount < 1 Then
            BloquearCabecera(False)
        Else
            BloquearCabecera(True)
        End If

    End Sub
    ''' <summary>
    ''' Expects "MAS" or "MENOS". Any other text changes no quantity but still renumbers and
    ''' recalculates the focused row.
    ''' </summary>
    Sub MasMenos(ByVal vOperacion As String)


        'VALIDAR'
        If dgvProducto.SelectedRowsCount = 0 Then
            Return
        End If


        If vOperacion = "MAS" Then
            Dim Fila = dtDetalle(dgvProducto.FocusedRowHandle)
            Dim valor As Decimal
            valor = Fila("Cantidad")
            valor = valor + 1
            Fila("Cantidad") = valor
        End If

        If vOperacion = "MENOS" Then
            Dim Fila = dtDetalle(dgvProducto.FocusedRowHandle)
            Dim valor As Decimal
            valor = Fila("Cantidad")
            ' The quantity never drops below 1 here, so pressing MENOS on a quantity of 1 leaves
            ' it at 1.
            If valor > 1 Then
                valor = valor - 1
            End If
            Fila("Cantidad") = valor
        End If

        Dim i As Integer = 0

        For Each oRow As DataRow In dtDetalle.Rows
            oRow("ID") = i
            i = i + 1
        Next

        ' Calcular Detalle
        Dim vFila As DataRow = dtDetalle(dgvProducto.FocusedRowHandle)
        vFila("Total") = vFila("cantidad") * vFila("PrecioUnitario")
        vFila("TotalDiscriminado") = vFila("Total") / vFila("factordiscriminado")
        vFila("TotalImpuesto") = vFila("Total") - vFila("TotalDiscriminado")

        ' The grid is refreshed after the table changes so it shows the new quantity and totals.
        ListarDetalle()


    End Sub
    Sub Navegar(ByVal IrA As ENUMNavegar)

        ' The current ID is kept so a lookup that finds nothing can put it back.
        Dim vIDTransaccionActual As Integer = IDTransaccion
        IDTransaccion = 0

        Select Case IrA

            ' Min falls back to 0 when the branch has no purchases, so nothing is loaded.
            Case ENUMNavegar.Primero
                'Minimo
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull(Min(IDTransaccion), 0) From VCompra Where IDEntidad=" & vgIDEntidad & " And IDSucursal=" & cbxSucursal.EditValue & "", "", 10, True, True)
            ' Previous and next are chosen by purchase Numero within the entity and branch, not by
            ' IDTransaccion. From Numero 15, Anterior takes the highest Numero below 15.
            Case ENUMNavegar.Anterior
                'Anterior
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VCompra Where IDEntidad=" & vgIDEntidad & " And  Numero<" & Val(txtNro.Text) & "and IDSucursal = " & cbxSucursal.EditValue & " Order By Numero Desc), 0)", "", 10, True, True)
            Case ENUMNavegar.Siguiente
                'Siguiente
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VCompra Where IDEntidad=" & vgIDEntidad & " And  Numero>" & Val(txtNro.Text) & "and IDSucursal = " & cbxSucursal.EditValue & " Order By Numero Asc), 0)", "", 10, True, True)
            Case ENUMNavegar.Ultimo
                'Ultimo
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull(Max(IDTransaccion), 0) From VCompra Where IDEntidad=" & vgIDEntidad & " And IDSucursal=" & cbxSucursal.EditValue & "", "", 10, True, True)
        End Select

        ' A result of 0 means there is no record in that direction. The old ID is restored and the
        ' form is left as it was.
        If IDTransaccion = 0 Then
            IDTransaccion = vIDTransaccionActual
            Exit Sub
        End If

        CargarOperacion(IDTransaccion)

    End Sub
    Sub Consultar()


        ' The query form starts on the current purchase. Only when it reports Procesado is its
        ' chosen ID loaded here.
        Dim ConsultaCompra As New frmConsultaCompra
        ConsultaCompra.IDTransaccion = IDTransaccion
        ConsultaCompra.Inicializar()

        FGMostrarFormulario(Me, ConsultaCompra, "Compra", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, True, False)

        If ConsultaCompra.Procesado = True Then
            IDTransaccion = ConsultaCompra.IDTransaccion
            CargarOperacion(IDTransaccion)
        End If

    End Sub
    Sub Imprimir()

    End Sub
    Sub AdministrarTipoComprobante()

        ' The combo is reloaded after the dialog closes, so voucher types added there appear at
        ' once. The list is filtered by entity and operation.
        Dim vFrm As New frmTipoComprobante
        FGMostrarFormulario(Me, vFrm, "Tipos de Comprobantes", FormBorderStyle.FixedToolWindow, FormStartPosition.CenterScreen, True, False, False, True)

        'CARGAR EL CONTROL CON EL CAMBIO, AGREGAR LOS PARAMETROS QUE CORRESPONDAN
        CSistema.SqlToComboBox(cbxTipoComprobante, "Select ID, Codigo From VTipoComprobante Where IDEntidad=" & vgIDEntidad & " And IDOperacion=" & IDOperacion, "", True)

    End Sub
    Sub CalcularTotales()

        ' Only the grid's Total sum is shown. The tax and discount sums are computed but not
        ' displayed.
        Dim totalTexto As String = CSistema.FormatoMoneda(CSistema.gridSumColumn(dgvProducto, "Total"), True)
        Dim totalImpuestoTexto As String = CSistema.FormatoMoneda(CSistema.gridSumColumn(dgvProducto, "TotalImpuesto"), True)
        Dim totalDescuento As Decimal = CSistema.gridSumColumn(dgvProducto, "TotalDescuento")
        Dim totalGs As Decimal = CSistema.gridSumColumn(dgvProducto, "Total") - totalDescuento

        'TOTALES
        CSistema.CargarValorEnControl(totalTexto, txtTotal)

    End Sub
    Sub ImprimirCodigoBarras()

        ' Sends the values last stored by the grid's row-focus and row-click handlers, so it
        ' prints whichever product was focused or clicked last.
        Dim frm As New frmCodigoBarrasImprimir

        frm.Descripcion = Descripcion
        frm.CodigoBarras = CodigoBarras
        frm.Precio = Precio
        frm.Cantidad = Cantidad

        frm.ShowDialog()


    End Sub
    Sub CalcularVencimiento()

        ' The direction of the sync depends on which field has focus. Editing the term sets the
        ' due date, and editing the due date sets the term.
        If txtPlazo.Focused = True Then

            If IsNumeric(txtPlazo.EditValue) = True Then
                ' The due date is the document date plus the term in days. A document date of 1
                ' March with a term of 30 gives 31 March.
                txtVencimiento.EditValue = txtFechaDocumento.DateTime.AddDays(txtPlazo.EditValue)
            Else
                ' A term that is not a number makes the due date equal to the document date.
                txtVencimiento.EditValue = txtFechaDocumento.EditValue
            End If
        End If
        If txtVencimiento.Focused = True Then


            If IsDate(txtVencimiento.EditValue) = True Then
                ' The term becomes the whole-day difference between the two dates. A due date
                ' before the document date gives a negative term.
                txtPlazo.EditValue = DateDiff(DateInterval.Day, txtFechaDocumento.DateTime, txtVencimiento.DateTime)
            Else
                txtPlazo.EditValue = 0
            End If

        End If

    End Sub
    Sub ManejarTecla(ByVal e As KeyEventArgs)

        'CARGAR EL REGISTRO
        If e.KeyCode = Keys.Enter Then
            ' CargarOperacion(0) is used here instead of an ID, and the Up and Down branches below
            ' call it the same way after changing txtNro.
            CargarOperacion(0)
        End If

        'MOVERSE EN LOS REGISTROS
        If e.KeyCode = Keys.Up Then
            Dim Nro As String = txtNro.Text

            If IsNumeric(Nro) = False Then
                Exit Sub
            End If

            ' Up moves to the next number, so "7" becomes 8. Non-numeric text exits before any
            ' change.
            Nro = CInt(Nro) + 1

            txtNro.Text = Nro
            txtNro.SelectAll()
            CargarOperacion(0)
        End If

        If e.KeyCode = Keys.Down Then
            Dim Nro As String = txtNro.Text

            If IsNumeric(Nro) = False Then
                Exit Sub
            End If

            ' Down stops at 1, so the number never goes below 1 through this key.
            If CInt(Nro) = 1 Then
                Exit Sub
            End If

            Nro = CInt(Nro) - 1

            txtNro.Text = Nro
            txtNro.SelectAll()
            CargarOperacion(0)
        End If

        'NUEVO REGISTRO
        If e.KeyCode = vgKeyNuevoRegistro Then
            NuevoDetalle()
        End If


    End Sub
    Sub ObtenerCosto()

        Dim vCosto As Decimal
        Dim vSql As String

        ' Exits without touching txtCosto when the scanner has no numeric product ID or the ID is
        ' 0.
        If IsNumeric(OcxCodigoBarra1.IDProducto) = False Then
            Exit Sub
        End If

        If OcxCodigoBarra1.IDProducto = 0 Then
            Exit Sub
        End If

        'Obtener Costo del Producto
        vSql = "Select dbo.FObtenerCostoProducto(" & vgIDEntidad & ", " & OcxCodigoBarra1.IDProducto & ")"
        ' The cost comes from a database function given the entity and product, and it overwrites
        ' whatever cost was typed.
        vCosto = CSistema.ExecuteScalar(vSql, "", 10, True, True)
        txtCosto.EditValue = vCosto

    End Sub

    'EVENTOS
    Private Sub frmCompra_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp

        ' txtNro is skipped because its own KeyUp handler uses arrow and Home/End keys to
        ' navigate.
        If txtNro.Focused = True Then
            Exit Sub
        End If

        CSistema.SelectNextControl(Me, Keys.ControlKey)

    End Sub
    Private Sub txtCosto_KeyUp(sender As Object, e As KeyEventArgs) Handles txtCosto.KeyUp

        ' The numeric keypad's multiply key fills in the product's stored cost.
        If e.KeyCode = Keys.Multiply Then
            ObtenerCosto()
        End If

        ' Enter only adds the product when both cost and quantity are non-zero. Otherwise focus
        ' goes to the field still at zero.
        If e.KeyCode = Keys.Enter Then
            If txtCosto.EditValue = 0 Then
                txtCosto.Focus()
                Exit Sub
            End If

            If txtCantidad.EditValue = 0 Then
                txtCantidad.Focus()
                Exit Sub
            End If

            CargarProducto()

        End If

    End Sub
    Private Sub frmCompra_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub
    Private Sub txtNro_KeyUp(sender As Object, e As KeyEventArgs) Handles txtNro.KeyUp


        ' Down goes to the previous purchase and Up to the next, matching Navegar's Anterior and
        ' Siguiente.
        Select Case e.KeyCode

            Case Is = Windows.Forms.Keys.Home 'primer registro
                Navegar(ENUMNavegar.Primero)

            Case Is = Windows.Forms.Keys.Down 'registro anterior
                Navegar(ENUMNavegar.Anterior)

            Case Is = Windows.Forms.Keys.Up 'registro siguiente
                Navegar(ENUMNavegar.Siguiente)

            Case Is = Windows.Forms.Keys.End 'ultimo registro
                Navegar(ENUMNavegar.Ultimo)

            Case Is = Windows.Forms.Keys.Add 'Nuevo registro
                Nuevo()
        End Select

    End Sub
    Private Sub btnAnterior_Click(sender As Object, e As EventArgs) Handles btnAnterior.Click
        Navegar(ENUMNavegar.Anterior)
    End Sub
    Private Sub btnSiguiente_Click(sender As Object, e As EventArgs) Handles btnSiguiente.Click
        Navegar(ENUMNavegar.Siguiente)
    End Sub
    Private Sub btnUltimo_Click(sender As Object, e As EventArgs) Handles btnUltimo.Click
        Navegar(ENUMNavegar.Ultimo)
    End Sub
    ''' <summary>
    ''' After a new purchase is started, focus moves to the supplier so entry begins there.
    ''' </summary>
    Private Sub btnNuevo_Click(sender As Object, e As EventArgs) Handles btnNuevo.Click
        Nuevo()

        cbxProveedor.Focus()
    End Sub
    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Cancelar()
    End Sub
    ''' <summary>
    ''' Voiding is done through Guardar with the DEL operation.
    ''' </summary>
    Private Sub btnAnular_Click(sender As Object, e As EventArgs) Handles btnAnular.Click
        Guardar(CSistema.NUMOperacionesRegistro.DEL)
    End Sub
    Private Sub btnOpcionesDetalles_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnOpcionesDetalles.ButtonClick

        Select Case e.Button.Properties.Caption
            Case "ELIMINAR"
                EliminarProducto()
            Case "MAS"
                MasMenos("MAS")
            Case "MENOS"
                MasMenos("MENOS")
        End Select

    End Sub
    Private Sub btnMovimientoStock_Click(sender As Object, e As EventArgs) Handles btnMovimientoStock.Click
        Consultar()
    End Sub
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click

        ' vNuevo decides between insert and update for the whole purchase.
        If vNuevo = True Then
            Guardar(CSistema.NUMOperacionesRegistro.INS)
        Else
            Guardar(CSistema.NUMOperacionesRegistro.UPD)
        End If

    End Sub
    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        ' Confirmation is asked only for a new purchase that already has product rows. No is the
        ' default button, so pressing Enter keeps the form open.
        If vNuevo = True And dtDetalle.Rows.Count > 0 Then
            If MessageBox.Show("Desea cerrar el Formulario?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

        End If

        Me.Close()

    End Sub
    Private Sub dgvProducto_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgvProducto.FocusedRowChanged

        ' Keeps the focused row's values for barcode label printing. The price is always reset to
        ' 0.
        Descripcion = dgvProducto.GetRowCellValue(e.FocusedRowHandle, "Descripcion")
        CodigoBarras = dgvProducto.GetRowCellValue(e.FocusedRowHandle, "CodigoBarra")
        Precio = 0
        Cantidad = dgvProducto.GetRowCellValue(e.FocusedRowHandle, "Cantidad")

    End Sub
    Private Sub dgvProducto_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles dgvProducto.RowClick

        Descripcion = dgvProducto.GetRowCellValue(e.RowHandle, "Descripcion")
        CodigoBarras = dgvProducto.GetRowCellValue(e.RowHandle, "CodigoBarra")
        Precio = 0
        Cantidad = dgvProducto.GetRowCellValue(e.RowHandle, "Cantidad")

    End Sub
    Private Sub ImprimirCodigoBarrasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImprimirCodigoBarrasToolStripMenuItem.Click
        ImprimirCodigoBarras()
    End Sub
    ''' <summary>
    ''' The header fields are checked in order. The first empty one gets focus and a warning, and
    ''' the scanner is enabled only when all of them have values.
    ''' </summary>
    Private Sub OcxCodigoBarra1_Foco() Handles OcxCodigoBarra1.Foco

        If cbxDeposito.EditValue Is Nothing Then
            cbxDeposito.Focus()
            MessageBox.Show("Seleccione un Deposito de Entrada", "Atencion:", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If cbxTipoComprobante.EditValue Is Nothing Then
            cbxTipoComprobante.Focus()
            MessageBox.Show("Seleccione un Tipo de Comprobante", "Atencion:", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If txtComprobante.EditValue Is Nothing Then
            txtComprobante.Focus()
            MessageBox.Show("Ingrese un Numero de Comprobante", "Atencion:", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If txtFechaDocumento.EditValue Is Nothing Then
            txtFechaDocumento.Focus()
            MessageBox.Show("Ingrese una Fecha de Documento", "Atencion:", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If


        If cbxCondicion.EditValue Is Nothing Then
            cbxCondicion.Focus()
            MessageBox.Show("Ingrese una Condicion", "Atencion:", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        OcxCodigoBarra1.Administrador = True
        OcxCodigoBarra1.btnAceptarVisible = True

    End Sub
    Private Sub cbxDeposito_EditValueChanged(sender As Object, e As EventArgs) Handles cbxDeposito.EditValueChanged

        If cbxDeposito.EditValue Is Nothing Then
            Exit Sub
        End If

        ' The scanner control receives the chosen deposit as its incoming deposit. A cleared combo
        ' leaves the previous value in place.
        OcxCodigoBarra1.DepositoEntrada = cbxDeposito.EditValue

    End Sub
    Private Sub cbxCondicion_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbxCondicion.SelectedIndexChanged

        ' A cash purchase has no term or due date, so both are cleared and locked. Any other
        ' condition unlocks them and marks the purchase as credit.
        If cbxCondicion.EditValue = "CONTADO" Then

            txtPlazo.EditValue = Nothing
            txtVencimiento.EditValue = Nothing

            txtPlazo.Properties.ReadOnly = True
            txtVencimiento.Properties.ReadOnly = True

            Credito = False


        Else
            txtPlazo.Properties.ReadOnly = False
            txtVencimiento.Properties.ReadOnly = False
            Credito = True
        End If


    End Sub

End Class
