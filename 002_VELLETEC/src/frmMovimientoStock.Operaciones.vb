' Runs the stock-movement screen: it locks or opens the header and detail controls, edits the
' detail lines held in dtDetalle through the dgvProducto grid, moves between stored movements by
' querying VMovimiento, and routes buttons, keys and combo changes to these routines.
' IDTransaccion is the shared state: navigation, search, cancel and printing all read or set it,
' and loading a movement always goes through CargarOperacion. vNuevo decides whether depots,
' defaults and detail entry can be edited. After each detail edit the ID column is renumbered and
' ListarDetalle refreshes the grid. The depots chosen in the combos are passed to OcxCodigoBarra2.
Partial Public Class frmMovimientoStock
    Inherits DevExpress.XtraEditors.XtraForm

    'CLASES

    'VARIABLES

    'CONTROL DEL PRODUCTO SELECCIONADO

    Sub BloquearCabecera(ByVal Bloquear As Boolean)
        ' The header fields follow Bloquear directly, but the branch combo is inverted: it can be
        ' edited only while the header is locked, and it is locked while the header is open.
        txtFecha.Properties.ReadOnly = Bloquear
        cbxDepositoSalida.Properties.ReadOnly = Bloquear
        cbxTipoOperacion.Properties.ReadOnly = Bloquear
        cbxDepositoEntrada.Properties.ReadOnly = Bloquear
        txtObservacion.Properties.ReadOnly = Bloquear
        cbxTipoComprobante.Properties.ReadOnly = Bloquear
        txtComprobante.Properties.ReadOnly = Bloquear
        cbxSucursal.Properties.ReadOnly = Not Bloquear
        ' Detail entry follows vNuevo rather than Bloquear, so a saved movement shown with an
        ' unlocked header still cannot take new lines, quantity or cost.
        If vNuevo = True Then
            OcxCodigoBarra2.SoloLectura = False
            btnOpcionesDetalles.Enabled = True
            txtCantidad.Properties.ReadOnly = False
            txtCosto.Properties.ReadOnly = False
        Else
            OcxCodigoBarra2.SoloLectura = True
            btnOpcionesDetalles.Enabled = False
            txtCantidad.Properties.ReadOnly = True
            txtCosto.Properties.ReadOnly = True
        End If
    End Sub

    Sub Cancelar()

        ' Cancelling throws away the screen and reloads the movement with the highest
        ' IDTransaccion for the branch; if the branch has none, Navegar leaves the screen as it
        ' is.
        Navegar(ENUMNavegar.Ultimo)

    End Sub


    Sub EliminarProducto()

        Dim Mensaje As String = "Seleccione correctamente el registro a eliminar!"
        Dim Titulo As String = "Atención"

        'Validar
        'Filas Seleccionadas
        If dgvProducto.SelectedRowsCount = 0 Then
            MessageBox.Show(Mensaje, Titulo, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Si todas las validaciones pasaron
        'Eliminar detalle, reordenar, listar nuevamente
        dgvProducto.GetDataRow(dgvProducto.FocusedRowHandle).Delete()
        ' The remaining rows are renumbered from 0 in table order so that ID stays a continuous
        ' sequence; for example, a table left with IDs 0 and 2 ends up with 0 and 1.
        Dim i As Integer = 0
        For Each Fila As DataRow In dtDetalle.Rows
            Fila("ID") = i
            i = i + 1
        Next

        'Listar Detalle
        ListarDetalle()

        'Si no hay detalle, desbloquear cabecera
        If dgvProducto.RowCount < 1 Then
            BloquearCabecera(False)
        Else
            BloquearCabecera(True)
        End If
    End Sub

    ''' <summary>
    ''' "MAS" adds one to the quantity of the focused line and "MENOS" takes one away. Any other
    ''' text changes no quantity, but IDs are still renumbered and Total is still recomputed.
    ''' </summary>
    Sub MasMenos(ByVal vOperacion As String)

        'Si no hay elemento, salir
        If dgvProducto.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        'Si no eliminar
        If vOperacion = "MAS" Then
            ' The focused grid row is resolved to its underlying row in dtDetalle.
            Dim Fila As DataRow = dgvProducto.GetDataRow(dgvProducto.FocusedRowHandle)
            Dim Cantidad As Decimal = Fila("Cantidad")
            Cantidad = Cantidad + 1
            Fila("Cantidad") = Cantidad
        End If

        'Si no eliminar
        If vOperacion = "MENOS" Then
            Dim Fila As DataRow = dgvProducto.GetDataRow(dgvProducto.FocusedRowHandle)
            Dim Cantidad As Decimal = Fila("Cantidad")
            ' The quantity never goes below 1: a line at 1 stays at 1, and a line at 3 becomes 2.
            If Cantidad > 1 Then
                Cantidad = Cantidad - 1
            End If
            Fila("Cantidad") = Cantidad
        End If

        'Reordenar ID
        Dim i As Integer = 0
        ' Renumbered in the same way as in EliminarProducto, so IDs stay sequential from 0.
        For Each Fila As DataRow In dtDetalle.Rows
            Fila("ID") = i
            i = i + 1
        Next

        'Calcular subtotal
        Dim FilaSeleccionada As DataRow = dgvProducto.GetDataRow(dgvProducto.FocusedRowHandle)
        ' Only the focused line's Total is recomputed, as quantity times PrecioUnitario; for
        ' example, 3 × 150 gives 450. The lower-case "cantidad" resolves to the Cantidad column
        ' because DataRow column lookup ignores case when there is only one match.
        FilaSeleccionada("Total") = FilaSeleccionada("cantidad") * FilaSeleccionada("PrecioUnitario")

        ListarDetalle()

    End Sub

    Sub Consultar()

        ' The search form starts from the current movement. Whatever IDTransaccion it holds when
        ' FGMostrarFormulario returns is loaded, even if it was not changed.
        Dim frm As New frmConsultaMovimiento
        frm.IDTransaccion = IDTransaccion
        frm.Inicializar()
        FGMostrarFormulario(Me, frm, "Stock", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, True, True)
        IDTransaccion = frm.IDTransaccion

        'Cargar
        CargarOperacion(IDTransaccion)
    End Sub

    Sub Navegar(ByVal IrA As ENUMNavegar)

        ' A search that finds nothing gives 0: the method exits without loading and keeps the movement on screen.
        Dim IDTransaccionAnterior As Integer = IDTransaccion

        'Verificar si tiene un valor seleccionado
        Dim Sucursal As String = ""

        ' This fallback to vgIDSucursal is used only by Primero and Ultimo. Anterior and Siguiente
        ' read the branch combo directly through Val.
        If IsNumeric(cbxSucursal.EditValue) = True Then
            Sucursal = cbxSucursal.EditValue.ToString
        Else
            Sucursal = vgIDSucursal
        End If

        Select Case IrA
            Case ENUMNavegar.Primero
                ' With no movements, Primero and Ultimo return 0, and Anterior and Siguiente
                ' return 0 at either end, which stops navigation.
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull(Min(IDTransaccion), 0) From VMovimiento Where IDEntidad=" & vgIDEntidad & " And IDSucursal=" & Sucursal & "", "", 10, True, True)
            Case ENUMNavegar.Anterior
                ' Primero and Ultimo order by IDTransaccion, but Anterior and Siguiente order by
                ' Numero starting from the number in txtNro. For example, with number 15 on screen
                ' and stored numbers 12 and 14, Anterior loads 14.
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VMovimiento Where IDEntidad=" & vgIDEntidad & " And Numero<" & Val(txtNro.EditValue) & " and IDSucursal = " & Val(cbxSucursal.EditValue) & " Order By Numero Desc), 0)", "", 10, True, True)
            Case ENUMNavegar.Siguiente
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VMovimiento Where IDEntidad=" & vgIDEntidad & " And Numero>" & Val(txtNro.EditValue) & " and IDSucursal = " & Val(cbxSucursal.EditValue) & " Order By Numero Asc), 0)", "", 10, True, True)
            Case ENUMNavegar.Ultimo
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull(Max(IDTransaccion), 0) From VMovimiento Where IDEntidad=" & vgIDEntidad & " And IDSucursal=" & Sucursal & "", "", 10, True, True)
        End Select

        ' The previous ID is put back so that a failed move leaves IDTransaccion matching the
        ' movement still shown.
        If IDTransaccion = 0 Then
            IDTransaccion = IDTransaccionAnterior
            Exit Sub
        End If

        CargarOperacion(IDTransaccion)


    End Sub

    Sub Administrar()

    End Sub

    Sub Imprimir()
        Dim VarImprimir As New CImpresionTicket
        ' The ticket printer gets the current movement's ID and this form as its parent, so it
        ' prints the movement that was last loaded or saved.
        VarImprimir.IDTransaccion = IDTransaccion
        VarImprimir.FormPadre = Me
        VarImprimir.ImprimirMovimientoStock()

    End Sub

    Sub AdministrarTipoComprobante()

        Dim frm As New frmTipoComprobante
        ' Once the maintenance form returns, the type combo is reloaded for this entity and
        ' IDOperacion so that new or edited types show up.
        FGMostrarFormulario(Me, frm, "Tipos de Comprobantes", FormBorderStyle.FixedToolWindow, FormStartPosition.CenterScreen, True, False, False, True)

        'Recargamos los tipos de comprobantes
        CSistema.SqlToComboBox(cbxTipoComprobante, "Select ID, Codigo From VTipoComprobante Where IDEntidad=" & vgIDEntidad & " And IDOperacion=" & IDOperacion, "", True)
    End Sub

    Sub CalcularTotales()

        'Importe total factura
        Dim Gravado10 As String = CSistema.FormatoMoneda(CSistema.gridSumColumn(dgvProducto, "Total"), True)
        Dim Iva10 As String = CSistema.FormatoMoneda(CSistema.gridSumColumn(dgvProducto, "TotalImpuesto"), True)
        Dim Descuento As Decimal = CSistema.gridSumColumn(dgvProducto, "TotalDescuento")
        Dim TotalPagar As Decimal = CSistema.gridSumColumn(dgvProducto, "Total") - Descuento

        ' Only the formatted sum of the grid's Total column is written to txtTotal; for example,
        ' lines of 450 and 200 show 650 after formatting.
        CSistema.CargarValorEnControl(Gravado10, txtTotal)

    End Sub
    Sub ImprimirCodigoBarras()
        Dim frm As New frmCodigoBarrasImprimir
        ' These values come from the grid's focus and click handlers, which always set Precio to 0
        ' before the label form opens.
        frm.Descripcion = Descripcion
        frm.CodigoBarras = CodigoBarras
        frm.Precio = Precio
        frm.Cantidad = Cantidad
        frm.ShowDialog()
    End Sub


    Sub ManejarTecla(ByVal e As System.Windows.Forms.KeyEventArgs)

        ' Enter, Up and Down all call CargarOperacion with 0 instead of an ID, after any change
        ' has been written to txtNro.
        If e.KeyCode = Keys.Enter Then
            CargarOperacion(0)
        End If

        If e.KeyCode = Keys.Up Then

            Dim NumeroFactura As String = txtNro.Text
            If IsNumeric(NumeroFactura) = False Then
                Exit Sub
            End If

            ' The number is converted to an integer and back to text; for example, 7 becomes 8.
            ' Text that is not numeric stops earlier and loads nothing.
            NumeroFactura = CInt(NumeroFactura) + 1
            txtNro.Text = NumeroFactura
            txtNro.SelectAll()
            CargarOperacion(0)

        End If

        If e.KeyCode = Keys.Down Then

            Dim NumeroFactura As String = txtNro.Text
            If IsNumeric(NumeroFactura) = False Then
                Exit Sub
            End If

            ' Down stops at number 1, so the number never goes below 1.
            If CInt(NumeroFactura) = 1 Then
                Exit Sub
            End If

            NumeroFactura = CInt(NumeroFactura) - 1
            txtNro.Text = NumeroFactura
            txtNro.SelectAll()
            CargarOperacion(0)


        End If

        If e.KeyCode = vgKeyNuevoRegistro Then
            NuevoDetalle()
        End If


    End Sub

    Sub ControlDatos(ByVal Control As String)

        ' Defaults are filled in only while creating a movement; a loaded movement is never
        ' changed here.
        If vNuevo = False Then
            Exit Sub
        End If

        Select Case Control
            Case "Fecha"
                If Not IsDate(txtFecha.EditValue) Then
                    txtFecha.EditValue = Now
                End If
            Case "TipoOperacion"
                If IsNumeric(cbxTipoOperacion.EditValue) = False Then
                    cbxTipoOperacion.ItemIndex = 0
                End If
            Case "TipoComprobante"
                If IsNumeric(cbxTipoComprobante.EditValue) = False Then
                    cbxTipoComprobante.ItemIndex = 0
                End If
            Case "DepositoSalida"
                ' A depot gets the default vgIDDeposito only if its combo can currently be edited,
                ' so the side locked by the operation type stays empty.
                If cbxDepositoSalida.Properties.ReadOnly = False Then
                    If IsNumeric(cbxDepositoSalida.EditValue) = False Then
                        cbxDepositoSalida.EditValue = vgIDDeposito
                    End If
                End If
            Case "DepositoEntrada"
                If cbxDepositoEntrada.Properties.ReadOnly = False Then
                    If IsNumeric(cbxDepositoEntrada.EditValue) = False Then
                        cbxDepositoEntrada.EditValue = vgIDDeposito
                    End If
                End If
        End Select

    End Sub

    Private Sub frmMovimientoStock_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        If txtNro.Focused = True Then Exit Sub

    End Sub

    Private Sub txtCantidad_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCantidad.KeyUp, txtCosto.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Enter in either the quantity or the cost field adds the product through
            ' CargarProducto. A negative cost sends focus back to the cost field instead, while a
            ' zero cost is accepted.
            If txtCosto.EditValue < 0 Then

                txtCosto.Focus()
                Exit Sub
            End If

            CargarProducto()
        End If
    End Sub

    Private Sub frmMovimientoStock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub frmMovimientoStock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        Administrar()
    End Sub

    Private Sub txtNro_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNro.KeyUp
        ' Home goes to the first movement, Down to the previous one, Up to the next one and End to
        ' the last one, and the keypad plus key starts a new movement.
        Select Case e.KeyCode
            Case Keys.Home
                Navegar(ENUMNavegar.Primero)
            Case Keys.Down
                Navegar(ENUMNavegar.Anterior)
            Case Keys.Up
                Navegar(ENUMNavegar.Siguiente)
            Case Keys.End
                Navegar(ENUMNavegar.Ultimo)
            Case Keys.Add
                Nuevo()
        End Select
    End Sub

    Private Sub btnAnterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnterior.Click
        Navegar(ENUMNavegar.Anterior)
    End Sub

    Private Sub btnSiguiente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSiguiente.Click
        Navegar(ENUMNavegar.Siguiente)
    End Sub

    Private Sub btnUltimo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUltimo.Click
        Navegar(ENUMNavegar.Ultimo)
    End Sub

    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        ' Focus moves to the date after Nuevo, so data entry starts at the header.
        Nuevo()
        txtFecha.Focus()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Cancelar()
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Imprimir()
    End Sub


    Private Sub btnAnular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnular.Click
        ' Cancelling a movement goes through Guardar with the ANULAR operation rather than through
        ' its own routine.
        Guardar(CSistema.NUMOperacionesRegistro.ANULAR)
    End Sub

    Private Sub txtComprobante_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtComprobante.GotFocus
        ' An empty voucher number is filled from the movement number the first time the field gets
        ' focus.
        If txtComprobante.EditValue Is Nothing Then
            txtComprobante.EditValue = txtNro.EditValue
        End If
    End Sub

    Private Sub btnOpcionesDetalles_ButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnOpcionesDetalles.ButtonClick
        ' The action is chosen by the button caption, so captions must stay exactly ELIMINAR, MAS
        ' and MENOS or the click does nothing.
        Dim Operacion As String = e.Button.Properties.Caption

        Select Case Operacion
            Case "ELIMINAR"
                EliminarProducto()
            Case "MAS"
                MasMenos("MAS")
            Case "MENOS"
                MasMenos("MENOS")
        End Select
    End Sub

    Private Sub btnMovimientoStock_Click(sender As System.Object, e As System.EventArgs) Handles btnMovimientoStock.Click
        Consultar()
    End Sub

    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click
        ' A new movement is inserted and a loaded one is updated.
        If vNuevo = True Then
            Guardar(CSistema.NUMOperacionesRegistro.INS)
        Else
            Guardar(CSistema.NUMOperacionesRegistro.UPD)
        End If
    End Sub

    Private Sub btnSalir_Click(sender As System.Object, e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub dgvProducto_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgvProducto.FocusedRowChanged
        ' The focused line's description, barcode and quantity are kept in form fields for barcode
        ' printing.
        Descripcion = dgvProducto.GetRowCellValue(e.FocusedRowHandle, "Descripcion")
        CodigoBarras = dgvProducto.GetRowCellValue(e.FocusedRowHandle, "CodigoBarra")
        Precio = 0
        Cantidad = dgvProducto.GetRowCellValue(e.FocusedRowHandle, "Cantidad")
    End Sub

    Private Sub dgvProducto_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles dgvProducto.RowClick
        ' Row clicks repeat the same capture, so clicking the line that already has focus still
        ' refreshes the values.
        Descripcion = dgvProducto.GetRowCellValue(e.RowHandle, "Descripcion")
        CodigoBarras = dgvProducto.GetRowCellValue(e.RowHandle, "CodigoBarra")
        Precio = 0
        Cantidad = dgvProducto.GetRowCellValue(e.RowHandle, "Cantidad")
    End Sub

    Private Sub ImprimirCodigoBarrasToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ImprimirCodigoBarrasToolStripMenuItem.Click
        ImprimirCodigoBarras()
    End Sub

    Private Sub cbxTipoOperacion_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbxTipoOperacion.EditValueChanged

        'Activar o desactivar deposito salida o entrada
        If vNuevo = False Then
            Exit Sub
        End If


        ' Type "1" (Entrada) allows only an entry depot and clears the exit depot. Type "2" does
        ' the opposite. Type "3" opens both and clears neither. Any other value leaves the combos
        ' unchanged.
        If cbxTipoOperacion.EditValue = "1" Then '("1", 'Entrada')
            cbxDepositoSalida.Properties.ReadOnly = True
            cbxDepositoEntrada.Properties.ReadOnly = False
            cbxDepositoSalida.EditValue = Nothing
            Exit Sub
        End If

        If cbxTipoOperacion.EditValue = "2" Then
            cbxDepositoEntrada.Properties.ReadOnly = True
            cbxDepositoSalida.Properties.ReadOnly = False
            cbxDepositoEntrada.EditValue = Nothing
            Exit Sub
        End If

        If cbxTipoOperacion.EditValue = "3" Then
            cbxDepositoEntrada.Properties.ReadOnly = False
            cbxDepositoSalida.Properties.ReadOnly = False
            Exit Sub
        End If
    End Sub

    Private Sub OcxCodigoBarra2_Foco() Handles OcxCodigoBarra2.Foco
        ' The warning appears only when both depots are empty; one depot of either kind is enough.
        If cbxDepositoEntrada.EditValue Is Nothing Then
            If cbxDepositoSalida.EditValue Is Nothing Then
                cbxTipoOperacion.Focus()
                MessageBox.Show("Seleccione un deposito de entrada o de salida", "Atencion:", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
        End If

        ' The voucher number is checked after the depots, so only the first missing item is
        ' reported. These checks warn and move focus but do not cancel the barcode control's own
        ' action.
        If txtComprobante.EditValue Is Nothing Then
            txtComprobante.Focus()
            MessageBox.Show("Ingrese un Numero de Comprobante", "Atencion:", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

    End Sub

    Private Sub OcxCodigoBarra2_ProductoSeleccionado(ByVal IDProducto As Integer) Handles OcxCodigoBarra2.ProductoSeleccionado
        Dim CostoPromedio As Decimal = 0
        ' A positive average cost for the product fills the cost field and locks it. A zero or
        ' missing cost leaves the field editable for manual entry until BloquearCabecera resets
        ' it.
        CostoPromedio = CSistema.ExecuteScalar("Select(Isnull((Select CostoPromedio from Producto where IDEntidad=" & vgIDEntidad & " And ID = '" & IDProducto & "'),0))", "", 10, True, True)
        If CostoPromedio > 0 Then
            txtCosto.EditValue = CostoPromedio
            txtCosto.Properties.ReadOnly = True
        End If

        txtCantidad.Focus()
    End Sub

    Private Sub cbxDepositoSalida_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbxDepositoSalida.EditValueChanged
        ' A cleared combo is skipped so that CInt is never given Nothing, and the barcode control
        ' keeps the depot it had before.
        If cbxDepositoSalida.EditValue Is Nothing Then Exit Sub

        OcxCodigoBarra2.DepositoSalida = CInt(cbxDepositoSalida.EditValue)

    End Sub

    Private Sub cbxDepositoEntrada_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbxDepositoEntrada.EditValueChanged
        If cbxDepositoEntrada.EditValue Is Nothing Then Exit Sub

        OcxCodigoBarra2.DepositoEntrada = CInt(cbxDepositoEntrada.EditValue)
    End Sub

    Private Sub cbxDepositoEntrada_Click(sender As System.Object, e As System.EventArgs) Handles cbxDepositoEntrada.GotFocus, cbxDepositoEntrada.Click
        ' When no depot is selected and the type allows entries (1 or 3), the item at position
        ' vgIDDeposito - 1 is selected. This picks by position, so vgIDDeposito 2 selects the
        ' second item, whatever its ID.
        If cbxDepositoEntrada.EditValue > 0 Then Exit Sub

        If cbxTipoOperacion.EditValue = 1 Or cbxTipoOperacion.EditValue = 3 Then
            cbxDepositoEntrada.ItemIndex = vgIDDeposito - 1
        End If
    End Sub

    Private Sub cbxDepositoSalida_Click(sender As System.Object, e As System.EventArgs) Handles cbxDepositoSalida.GotFocus, cbxDepositoSalida.Click
        ' This mirrors the entry combo for types 2 and 3 and selects the exit depot by position in
        ' the same way.
        If cbxDepositoSalida.EditValue > 0 Then Exit Sub

        If cbxTipoOperacion.EditValue = 2 Or cbxTipoOperacion.EditValue = 3 Then
            cbxDepositoSalida.ItemIndex = vgIDDeposito - 1
        End If
    End Sub

End Class
