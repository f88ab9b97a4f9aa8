' Drives the purchase-entry form: header fields are checked before product lookup is allowed, then
' cost, quantity, line subtotal, sale price and margin are kept in step as each field changes.
' Cost and subtotal update each other through CalcularImporte, and the direction depends on which
' editor has focus, so the two EditValueChanged handlers never feed back into each other. Price
' and margin refresh through CalcularUtilidad whenever cost or sale price changes, including when
' InformacionProducto loads a product's data. Enter keys move the cursor from cost to subtotal to
' sale price and finally call CargarProducto. Toolbar buttons, txtNro keys and link labels pass
' control to Navegar, Nuevo, Guardar and helper forms, then reload the combos those forms can
' change.
Partial Public Class frmCompra2
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Constructor"

    'CLASES

    'TABLAS

    'VARIABLES

    Enum ENUMNavegar
        ''' <summary>
        ''' Values passed to Navegar; txtNro_KeyUp and the navigation buttons choose among them.
        ''' </summary>
        Primero = 1
        Anterior = 2
        Siguiente = 3
        Ultimo = 4
    End Enum

    ''' <summary>
    ''' Signature for a product handoff that carries reference, description, quantity and cost
    ''' together.
    ''' </summary>
    Public Delegate Sub ProductoSeleccionadoEventHandler(ByVal Referencia As Integer, ByVal Descripcion As String, ByVal Cantidad As Decimal, ByVal Costo As Decimal)

#End Region

#Region "METODOS"

    ''' <summary>
    ''' Reads the entity's cost for the product chosen in OcxCodigoBarra1 from the database function
    ''' and puts it in txtCosto; it runs when '*' is pressed in txtCosto.
    ''' </summary>
    Sub ObtenerCosto()

        ' A non-numeric or zero ID means no product has been chosen, so no query is sent and
        ' txtCosto keeps its value.
        If IsNumeric(OcxCodigoBarra1.IDProducto) = False Then
            Exit Sub
        End If

        If OcxCodigoBarra1.IDProducto = 0 Then
            Exit Sub
        End If

        Dim Consulta As String = "Select dbo.FObtenerCostoProducto(" & vgIDEntidad & ", " & OcxCodigoBarra1.IDProducto & ")"
        Dim vCosto As Decimal = CSistema.ExecuteScalar(Consulta, "", 10, True, True)

        ' This assignment raises txtCosto_EditValueChanged, which recomputes the subtotal and the
        ' margin.
        txtCosto.EditValue = vCosto

    End Sub
    ''' <summary>
    ''' Keeps cost × quantity = subtotal. With PorTotal True it works back from the subtotal (1000 /
    ''' 4 = 250 cost); with False it works forward from the cost (250 × 4 = 1000 subtotal).
    ''' </summary>
    Sub CalcularImporte(ByVal PorTotal As Boolean)

        Dim CantidadAux As Decimal = txtCantidad.EditValue

        ' A zero quantity stops here, which also prevents a division by zero in the PorTotal
        ' branch.
        If CantidadAux = 0 Then
            Exit Sub
        End If

        'Solo el Importe
        If PorTotal = True Then

            'Costo Promedio
            Dim Costo As Decimal = txtSubTotal.EditValue / CantidadAux

            ' Setting txtCosto raises txtCosto_EditValueChanged, which leaves txtSubTotal alone
            ' while the user is typing in it.
            txtCosto.EditValue = Costo

        Else

            'SubTotal
            Dim Total As Decimal = txtCosto.EditValue * CantidadAux

            ' Setting the subtotal from code does not loop back, because
            ' txtSubTotal_EditValueChanged only acts while txtSubTotal has focus.
            txtSubTotal.EditValue = Total

        End If


    End Sub
    ''' <summary>
    ''' Loads the selected product's current price and last cost from SpInformacionProducto. The
    ''' fields are zeroed first, so an unselected product, a null result or an empty result leaves
    ''' zeros instead of the previous product's figures.
    ''' </summary>
    Sub InformacionProducto()

        txtPrecioVenta.EditValue = 0
        txtUltimoCosto.EditValue = 0
        txtPrecioActual.EditValue = 0
        txtPrecioPromedio.EditValue = 0
        txtUtilidad.EditValue = 0

        If OcxCodigoBarra1.Seleccionado = False Then
            Exit Sub
        End If

        ' Only the first row returned by the procedure is used.
        Dim IDProducto As Integer = OcxCodigoBarra1.Registro("ID")

        Dim dtInformacionProducto As DataTable = CSistema.ExecuteToDataTable("Exec SpInformacionProducto @IDEntidad=" & vgIDEntidad & ", @IDProducto=" & IDProducto, "", 30, True, True, True)

        If dtInformacionProducto Is Nothing Then
            Exit Sub
        End If

        If dtInformacionProducto.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim vRow = dtInformacionProducto.Rows(0)

        txtPrecioVenta.EditValue = 0
        txtUltimoCosto.EditValue = 0
        txtPrecioActual.EditValue = 0
        txtPrecioPromedio.EditValue = 0
        txtUtilidad.EditValue = 0

        txtPrecioActual.EditValue = vRow("Precio")
        ' The sale price starts out equal to the current price; setting it raises
        ' txtPrecioVenta_EditValueChanged, which overwrites txtUtilidad through CalcularUtilidad.
        txtPrecioVenta.EditValue = vRow("Precio")
        txtUltimoCosto.EditValue = vRow("UltimoCosto")

    End Sub
    ''' <summary>
    ''' Shows the margin as "amount - percent%". Sale price 150 and cost 100 give an amount of 50,
    ''' and 50 / 150 × 100 = 33.33 becomes 33 because the percentage is stored in an Integer.
    ''' </summary>
    Sub CalcularUtilidad()

        Dim vUtilidadPorcentaje As Integer = 0
        Dim vUtilidadCalculada As Decimal
        Dim Resultado As String = "0 - 0%"

        vUtilidadCalculada = txtPrecioVenta.EditValue - txtCosto.EditValue

        ' With a sale price of zero or less the percentage stays 0, which avoids dividing by zero.
        If txtPrecioVenta.EditValue > 0 Then
            vUtilidadPorcentaje = (vUtilidadCalculada / txtPrecioVenta.EditValue) * 100
        End If

        Resultado = CSistema.FormatoNumero(vUtilidadCalculada, False, 2) & " - " & vUtilidadPorcentaje.ToString & "%"

        txtUtilidad.EditValue = Resultado

    End Sub

#End Region

    ''' <summary>
    ''' Enter-style focus advance for the whole form, except in txtNro and txtSubTotal, whose own
    ''' KeyUp handlers use those keys for navigation and for adding the line.
    ''' </summary>
    Private Sub frmCompra2_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        'Si estamos insertando en los detalles
        If txtNro.Focused = True Then
            Exit Sub
        End If

        If txtSubTotal.Focused = True Then
            Exit Sub
        End If

        CSistema.SelectNextControl(Me, Keys.ControlKey)

    End Sub
    Private Sub txtCosto_EditValueChanging(sender As System.Object, e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles txtCosto.EditValueChanging

    End Sub
    ''' <summary>
    ''' '*' fetches the stored cost; Enter moves the user to the first of cost or quantity that is
    ''' still zero, or on to the subtotal once both are filled.
    ''' </summary>
    Private Sub txtCosto_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtCosto.KeyUp

        'Si presiona la tecla *
        If e.KeyCode = Keys.Multiply Then
            ObtenerCosto()
        End If

        'o solo con el enter agregarmos
        If e.KeyCode = Keys.Enter Then

            If txtCosto.EditValue = 0 Then
                txtCosto.Focus()
                Exit Sub
            End If

            If txtCantidad.EditValue = 0 Then
                txtCantidad.Focus()
                Exit Sub
            End If

            txtSubTotal.Focus()

            Exit Sub

        End If

    End Sub
    Private Sub txtSubTotal_EditValueChanging(sender As Object, e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles txtSubTotal.EditValueChanging

        If txtSubTotal.Focused = False Then
            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Enter adds the line only when cost, quantity and sale price are nonzero. A missing sale
    ''' price sends focus there, while a missing cost or quantity does nothing.
    ''' </summary>
    Private Sub txtSubTotal_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtSubTotal.KeyUp

        'SI INTRODUCE ALGUN VALOR
        If e.KeyCode = Keys.Enter Then

            If txtCosto.EditValue = 0 Then
                Exit Sub
            End If

            If txtCantidad.EditValue = 0 Then
                Exit Sub
            End If

            If txtPrecioVenta.EditValue = 0 Then
                txtPrecioVenta.Focus()
                Exit Sub
            End If

            'Colocamos en el grid y limpiamos
            CargarProducto()

        End If

    End Sub
    ''' <summary>
    ''' Class setup happens in Inicializar when the form loads.
    ''' </summary>
    Private Sub frmCompra2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        'Inicializamos clases
        Inicializar()

    End Sub
    Private Sub txtNro_KeyUp(sender As Object, e As KeyEventArgs) Handles txtNro.KeyUp

        ' Home/End go to the first/last record, Down goes to the previous record, Up goes to the
        ' next one, and numeric-keypad '+' starts a new one.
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
    Private Sub btnAnterior_Click(sender As System.Object, e As System.EventArgs) Handles btnAnterior.Click
        Navegar(ENUMNavegar.Anterior)
    End Sub
    Private Sub btnSiguiente_Click(sender As System.Object, e As System.EventArgs) Handles btnSiguiente.Click
        Navegar(ENUMNavegar.Siguiente)
    End Sub
    Private Sub btnUltimo_Click(sender As System.Object, e As System.EventArgs) Handles btnUltimo.Click
        Navegar(ENUMNavegar.Ultimo)
    End Sub
    ''' <summary>
    ''' Focus goes to the supplier combo after Nuevo so header entry starts with the supplier.
    ''' </summary>
    Private Sub btnNuevo_Click(sender As System.Object, e As System.EventArgs) Handles btnNuevo.Click
        Nuevo()
        cbxProveedor.Focus()
    End Sub
    Private Sub btnCancelar_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelar.Click
        Cancelar()
    End Sub
    Private Sub btnAnular_Click(sender As System.Object, e As System.EventArgs) Handles btnAnular.Click
        ' Voiding a purchase is saved as a DEL operation.
        Guardar(CSistema.NUMOperacionesRegistro.DEL)
    End Sub
    Private Sub btnOpcionesDetalles_ButtonClick(sender As System.Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnOpcionesDetalles.ButtonClick

        ' The detail toolbar acts on the caption of the button that was pressed, so the captions
        ' must match these strings exactly.
        Select Case e.Button.Properties.Caption

            Case "ELIMINAR"
                EliminarProducto()

            Case "MAS"
                MasMenos("MAS")

            Case "MENOS"
                MasMenos("MENOS")

        End Select

        Exit Sub

    End Sub
    Private Sub btnMovimientoStock_Click(sender As System.Object, e As System.EventArgs) Handles btnMovimientoStock.Click
        Consultar()
    End Sub
    ''' <summary>
    ''' A new record is saved with INS, followed by a confirmation message; an existing one is saved
    ''' with UPD.
    ''' </summary>
    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click

        If vNuevo = True Then
            Guardar(CSistema.NUMOperacionesRegistro.INS)
            MessageBox.Show("La compra se ha cargado correctamente", "Compra", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Guardar(CSistema.NUMOperacionesRegistro.UPD)

    End Sub
    Private Sub btnSalir_Click(sender As System.Object, e As System.EventArgs) Handles btnSalir.Click

        'Confirmamos
        If vNuevo = True And dtDetalle.Rows.Count > 0 Then
            If MessageBox.Show("Desea cerrar el Formulario?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        Me.Close()

    End Sub
    ''' <summary>
    ''' Caches the focused detail row's description, barcode and quantity in form fields and resets
    ''' Precio to 0; RowClick does the same, so clicking a row that already has focus also refreshes
    ''' them.
    ''' </summary>
    Private Sub dgvProducto_FocusedRowChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgvProducto.FocusedRowChanged
        Descripcion = dgvProducto.GetRowCellValue(e.FocusedRowHandle, "Descripcion")
        CodigoBarras = dgvProducto.GetRowCellValue(e.FocusedRowHandle, "CodigoBarra")
        Precio = 0
        Cantidad = dgvProducto.GetRowCellValue(e.FocusedRowHandle, "Cantidad")
    End Sub
    Private Sub dgvProducto_RowClick(sender As System.Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles dgvProducto.RowClick
        Descripcion = dgvProducto.GetRowCellValue(e.RowHandle, "Descripcion")
        CodigoBarras = dgvProducto.GetRowCellValue(e.RowHandle, "CodigoBarra")
        Precio = 0
        Cantidad = dgvProducto.GetRowCellValue(e.RowHandle, "Cantidad")
    End Sub
    Private Sub ImprimirCodigoBarrasToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ImprimirCodigoBarrasToolStripMenuItem.Click
        ImprimirCodigoBarras()
    End Sub
    ''' <summary>
    ''' Before a product can be entered, the header is checked in this order: deposit, voucher type,
    ''' voucher number, document date, condition. The first empty field gets focus and a warning,
    ''' and only a complete header enables the control's administrator mode and Accept button.
    ''' </summary>
    Private Sub OcxCodigoBarra1_Foco() Handles OcxCodigoBarra1.Foco

        If cbxDeposito.EditValue Is Nothing = True Then
            cbxDeposito.Focus()
            MessageBox.Show("Seleccione un Deposito de Entrada", "Atencion:", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If cbxTipoComprobante.EditValue Is Nothing = True Then
            cbxTipoComprobante.Focus()
            MessageBox.Show("Seleccione un Tipo de Comprobante", "Atencion:", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If txtComprobante.EditValue Is Nothing = True Then
            txtComprobante.Focus()
            MessageBox.Show("Ingrese un Numero de Comprobante", "Atencion:", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If txtFechaDocumento.EditValue Is Nothing = True Then
            txtFechaDocumento.Focus()
            MessageBox.Show("Ingrese una Fecha de Documento", "Atencion:", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If cbxCondicion.EditValue Is Nothing = True Then
            cbxCondicion.Focus()
            MessageBox.Show("Ingrese una Condicion", "Atencion:", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        OcxCodigoBarra1.Administrador = True
        OcxCodigoBarra1.btnAceptarVisible = True

    End Sub
    Private Sub cbxDeposito_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbxDeposito.EditValueChanged

        If cbxDeposito.EditValue Is Nothing = True Then
            Exit Sub
        End If

        ' The control needs the receiving deposit so it can work against it; a cleared combo
        ' leaves the last deposit in place.
        OcxCodigoBarra1.DepositoEntrada = cbxDeposito.EditValue

    End Sub
    Private Sub cbxCondicion_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles cbxCondicion.SelectedIndexChanged

        ' Only "CONTADO" counts as cash. It clears and locks the term and due-date fields and sets
        ' Credito to False; any other condition unlocks them for credit.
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
    ''' <summary>
    ''' After the voucher-type form returns, the combo is reloaded for this entity and operation so
    ''' a newly created type is present before it is selected.
    ''' </summary>
    Private Sub lkComprobante_OpenLink(sender As System.Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles lkComprobante.OpenLink

        Dim frm As New frmTipoComprobante
        frm.vIDOperacion = IDOperacion
        FGMostrarFormulario(Me, frm, "TipoComprobante ", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)
        CSistema.SqlToComboBox(cbxTipoComprobante, "Select ID, Codigo From VTipoComprobante Where IDEntidad=" & vgIDEntidad & " And IDOperacion=" & IDOperacion, "", True)
        CSistema.CargarValorEnControl(frm.IDTipoComprobante, cbxTipoComprobante)

    End Sub
    Private Sub lklProveedor_OpenLink(sender As System.Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles lklProveedor.OpenLink

        ' Opens the supplier form in new mode. The combo is then reloaded, showing "name (RUC)"
        ' sorted by that text, and the supplier ID from the form is selected.
        Dim frm As New frmProveedor
        frm.Nuevo = True
        FGMostrarFormulario(Me, frm, "Proveedor", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)
        CSistema.SqlToComboBox(cbxProveedor, "Select ID, 'Proveedor'= RazonSocial + ' (' + RUC + ')' From VProveedor Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)
        CSistema.CargarValorEnControl(frm.IDProveedor, cbxProveedor)

    End Sub
    ''' <summary>
    ''' The due-date recalculation runs only for user edits in the focused field, so values that
    ''' code sets in an unfocused editor do not re-enter CalcularVencimiento.
    ''' </summary>
    Private Sub txtPlazo_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtPlazo.EditValueChanged
        If txtPlazo.Focused = True Then
            CalcularVencimiento()
        End If
    End Sub
    Private Sub txtVencimiento_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtVencimiento.EditValueChanged
        If txtVencimiento.Focused = True Then
            CalcularVencimiento()
        End If
    End Sub
    Private Sub txtVencimientoTimbrado_PreviewKeyDown(sender As Object, e As PreviewKeyDownEventArgs) Handles txtVencimientoTimbrado.PreviewKeyDown

        ' Tab or Enter in the stamp expiry field jumps straight to the barcode input and skips the
        ' rest of the tab order.
        Select Case e.KeyCode
            Case Keys.Tab
                OcxCodigoBarra1.txtCodigo.Focus()
            Case Keys.Enter
                OcxCodigoBarra1.txtCodigo.Focus()
        End Select

    End Sub
    ''' <summary>
    ''' A cost change rewrites the subtotal unless the user is typing in the subtotal, in which case
    ''' the subtotal is driving the cost; the margin is refreshed in both cases.
    ''' </summary>
    Private Sub txtCosto_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtCosto.EditValueChanged
        If txtSubTotal.Focused = False Then
            CalcularImporte(False)
        End If
        CalcularUtilidad()
    End Sub
    ''' <summary>
    ''' Only user typing in the subtotal is turned back into a unit cost.
    ''' </summary>
    Private Sub txtSubTotal_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtSubTotal.EditValueChanged
        If txtSubTotal.Focused = True Then
            CalcularImporte(True)
        End If
    End Sub
    Private Sub txtPrecioVenta_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtPrecioVenta.EditValueChanged
        CalcularUtilidad()
    End Sub
    ''' <summary>
    ''' Each product chosen in the barcode control reloads its price information.
    ''' </summary>
    Private Sub OcxCodigoBarra1_ProductoSeleccionado(IDProducto As Integer) Handles OcxCodigoBarra1.ProductoSeleccionado
        InformacionProducto()
    End Sub
    Private Sub lklVerHistorial_OpenLink(sender As System.Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles lklVerHistorial.OpenLink

        ' The history form needs a selected product; its ID, code and description are taken from
        ' the barcode control.
        If OcxCodigoBarra1.Seleccionado = False Then
            Exit Sub
        End If

        Dim frm As New frmHistoricoProductoPrecio
        frm.IDProducto = OcxCodigoBarra1.IDProducto
        frm.CodigoBarra = OcxCodigoBarra1.txtCodigo.Text
        frm.Producto = OcxCodigoBarra1.txtDescripcion.Text
        FGMostrarFormulario(Me, frm, "Historico de Producto", FormBorderStyle.SizableToolWindow, FormStartPosition.CenterScreen, True, True, False, True)

    End Sub
    ''' <summary>
    ''' Enter on the sale price adds the line at once, without the zero checks that
    ''' txtSubTotal_KeyUp applies.
    ''' </summary>
    Private Sub txtPrecioVenta_KeyUp(sender As Object, e As KeyEventArgs) Handles txtPrecioVenta.KeyUp

        'Colocamos en el grid y limpiamos
        If e.KeyCode = Keys.Enter Then
            CargarProducto()
        End If

    End Sub
    ''' <summary>
    ''' Leaving a field recomputes in that field's direction: leaving cost recalculates the
    ''' subtotal, and leaving the subtotal recalculates the cost.
    ''' </summary>
    Private Sub txtCosto_Leave(sender As System.Object, e As System.EventArgs) Handles txtCosto.Leave
        CalcularImporte(False)
    End Sub
    Private Sub txtSubTotal_Leave(sender As System.Object, e As System.EventArgs) Handles txtSubTotal.Leave
        CalcularImporte(True)
    End Sub
    ''' <summary>
    ''' For a new purchase only, an empty voucher number is filled from the branch and the record
    ''' number through CSistema's three- and five-digit formatters, joined by '-'.
    ''' </summary>
    Private Sub txtComprobante_Leave(sender As System.Object, e As System.EventArgs) Handles txtComprobante.Leave

        If vNuevo = False Then
            Exit Sub
        End If

        'Si estamos agregando
        If txtComprobante.Text.Length = 0 Then
            txtComprobante.Text = CSistema.FormatTresDigito(cbxSucursal.EditValue.ToString) & "-" & CSistema.FormatCincoDigito(txtNro.EditValue.ToString)
        End If

    End Sub

End Class
