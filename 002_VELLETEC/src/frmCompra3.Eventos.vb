' Runs the event side of a purchase-entry form. It keeps the term and due date in step and derives
' a line's subtotal from cost and quantity, or the cost from the subtotal. It also shows the
' margin against the sale price and enables the toolbar buttons from the status label. Choosing a
' product in OcxCodigoBarra1 fills the price fields through InformacionProducto. Edits to cost,
' subtotal or sale price then chain through CalcularImporte and CalcularUtilidad until Enter hands
' off to CargarProducto. The text of lblEstado is shared state that drives both the label colour
' and ComportamientoBotones, and focus checks decide which of two linked fields may overwrite the
' other.
Imports ERP.Reporte
Imports VELLETEC.Reporte
Imports VELLETEC.Formulario
Partial Public Class frmCompra3
    Inherits DevExpress.XtraEditors.XtraForm

#Region "declaraciones"

    ''' <summary>
    ''' Directions passed to Navegar by the navigation buttons and by the Home, End, Up and Down
    ''' keys in txtNro.
    ''' </summary>
    Public Enum ENUMNavegar
        Primero = 1
        Anterior = 2
        Siguiente = 3
        Ultimo = 4
    End Enum

    ''' <summary>
    ''' Signature for a product-selection callback carrying reference, description, quantity and
    ''' unit cost.
    ''' </summary>
    Public Delegate Sub ProductoSeleccionadoEventHandler(ByVal Referencia As Integer, ByVal Descripcion As String, ByVal Cantidad As Decimal, ByVal Costo As Decimal)

#End Region

#Region "METODOS"

    ''' <summary>
    ''' Only the field that has focus drives the other. Writing txtVencimiento from here raises its
    ''' EditValueChanged, but that handler skips because the field is not focused, so the two never
    ''' recalculate each other in a loop.
    ''' </summary>
    Sub CalcularVencimiento()

        If txtPlazo.Focused = True Then
            If IsNumeric(txtPlazo.EditValue) = True Then
                ' A term of 30 puts the due date 30 days after the document date. Non-numeric text
                ' falls back to the document date itself, which is zero days.
                txtVencimiento.EditValue = txtFechaDocumento.DateTime.AddDays(CDbl(txtPlazo.EditValue))
            Else
                txtVencimiento.EditValue = txtFechaDocumento.EditValue
            End If
        End If

        If txtVencimiento.Focused = True Then
            If IsDate(txtVencimiento.EditValue) = True Then
                ' DateDiff counts whole days, so a due date 45 days after the document gives 45,
                ' and a due date before it gives a negative term.
                txtPlazo.EditValue = DateDiff(DateInterval.Day, txtFechaDocumento.DateTime, txtVencimiento.DateTime)
            Else
                txtPlazo.EditValue = 0
            End If

        End If


    End Sub


    ''' <summary>
    ''' Enter reloads the operation for the number in txtNro. Up and Down step that number by one
    ''' and reload. Each check is a separate If, so more than one branch can run for the same key.
    ''' </summary>
    Sub ManejarTecla(ByVal e As System.Windows.Forms.KeyEventArgs)

        If e.KeyCode = Keys.Enter Then
            CargarOperacion(0)
        End If

        If (e.KeyCode = Keys.Up) Then
            Dim Texto As String = txtNro.Text
            If IsNumeric(Texto) = False Then
                Exit Sub
            End If
            ' The number is converted, incremented and stored back as text, so "7" becomes "8".
            ' Non-numeric text leaves the field untouched.
            Texto = CInt(Texto) + 1
            txtNro.Text = Texto
            txtNro.SelectAll()
            CargarOperacion(0)
        End If

        If (e.KeyCode = Keys.Down) Then
            Dim Texto As String = txtNro.Text
            If IsNumeric(Texto) = False Then
                Exit Sub
            End If
            ' Down stops at 1 so stepping backwards does not go below the first number.
            If CInt(Texto) = 1 Then
                Exit Sub
            End If
            Texto = CInt(Texto) - 1
            txtNro.Text = Texto
            txtNro.SelectAll()
            CargarOperacion(0)
        End If

        If e.KeyCode = vgKeyNuevoRegistro Then
            NuevoDetalle()
        End If

    End Sub

    ''' <summary>
    ''' Fetches the stored cost for the selected product through dbo.FObtenerCostoProducto, scoped
    ''' to the current entity. Writing txtCosto raises txtCosto_EditValueChanged, which recomputes
    ''' the subtotal and the margin.
    ''' </summary>
    Sub ObtenerCosto()

        If IsNumeric(OcxCodigoBarra1.IDProducto) = False Then
            Exit Sub
        End If

        If OcxCodigoBarra1.IDProducto = 0 Then
            Exit Sub
        End If

        Dim vSQL As String = "Select dbo.FObtenerCostoProducto(" & vgIDEntidad & ", " & OcxCodigoBarra1.IDProducto & ")"
        Dim Costo As Decimal = CDec(CSistema.ExecuteScalar(vSQL, "", 10, True, True))

        txtCosto.EditValue = Costo

    End Sub

    ''' <summary>
    ''' Works in two directions. PorTotal recovers the unit cost from the subtotal, and the default
    ''' rebuilds the subtotal from the unit cost. A zero quantity exits before any division and
    ''' leaves both fields as they were.
    ''' </summary>
    Public Sub CalcularImporte(ByVal PorTotal As Boolean)

        'Cantidad
        Dim Cantidad As Decimal = CDec(txtCantidad.EditValue)
        If Cantidad = 0 Then
            Exit Sub
        End If

        ' Si es por Total
        If PorTotal = True Then
            ' Subtotal 1200 over quantity 4 gives a unit cost of 300.
            Dim pu As Decimal = txtSubTotal.EditValue / Cantidad
            ' Setting the cost raises txtCosto_EditValueChanged, which leaves the subtotal alone
            ' while the user is typing in it.
            txtCosto.EditValue = pu
            Exit Sub
        End If


        ' Cost 300 times quantity 4 writes 1200 into the subtotal.
        Dim Importe As Decimal = txtCosto.EditValue * Cantidad
        txtSubTotal.EditValue = Importe

    End Sub

    ''' <summary>
    ''' Clears the price fields first, so a previous product's prices do not linger when nothing is
    ''' selected or the query returns no row.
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

        ' Takes the product key from the row held by the barcode control.
        Dim vIDProducto As Integer = OcxCodigoBarra1.Registro("ID")

        Dim vSql As String = "Exec SpInformacionProducto @IDEntidad=" & vgIDEntidad & ", @IDProducto=" & vIDProducto
        Dim dt As DataTable = CSistema.ExecuteToDataTable(vSql, "", 30, True, True, True)
        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        ' Only the first row of SpInformacionProducto is read.
        Dim oRow As DataRow = dt.Rows(0)

        'Actualizamos la tabla producto
        txtPrecioVenta.EditValue = 0
        txtUltimoCosto.EditValue = 0
        txtPrecioActual.EditValue = 0
        txtPrecioPromedio.EditValue = 0
        txtUtilidad.EditValue = 0

        ' Setting txtPrecioVenta raises txtPrecioVenta_EditValueChanged, so CalcularUtilidad
        ' replaces the zero just written into txtUtilidad. txtPrecioPromedio stays at 0 here.
        txtPrecioActual.EditValue = oRow("Precio")
        txtPrecioVenta.EditValue = oRow("Precio")
        txtUltimoCosto.EditValue = oRow("UltimoCosto")

    End Sub

    ''' <summary>
    ''' Margin is sale price minus cost, shown as an amount and a percentage of the sale price. The
    ''' percentage goes into an Integer, so price 150 and cost 100 give 50 and 33.33 stored as 33. A
    ''' sale price of zero or less keeps the percentage at 0, and a cost above the price gives
    ''' negative values.
    ''' </summary>
    Sub CalcularUtilidad()

        Dim Internos As Integer = 0
        Dim Texto As String = "0 - 0%"
        Dim Utilidad As Decimal = txtPrecioVenta.EditValue - txtCosto.EditValue

        If txtPrecioVenta.EditValue > 0 Then
            Internos = (Utilidad / txtPrecioVenta.EditValue) * 100
        End If

        Texto = CSistema.FormatoNumero(Utilidad, False, 2) & " - " & Internos.ToString & "%"
        txtUtilidad.EditValue = Texto

    End Sub

    ''' <summary>
    ''' The status text is upper-cased and mapped to the five action buttons. PENDIENTE allows edit,
    ''' annul and process. NUEVO and EDITANDO allow cancel and save, and PROCESADO allows only
    ''' annul. NO VALIDO and --- disable all five, and any other text leaves the buttons as they
    ''' were.
    ''' </summary>
    Public Sub ComportamientoBotones()

        Select Case lblEstado.Text.ToUpper

            Case "NO VALIDO"
                btnEditar.Enabled = False
                btnCancelar.Enabled = False
                btnAnular.Enabled = False
                btnProcesar.Enabled = False
                btnGuardar.Enabled = False


            Case "PENDIENTE"

                btnEditar.Enabled = True
                btnCancelar.Enabled = False

                btnAnular.Enabled = True
                btnProcesar.Enabled = True
                btnGuardar.Enabled = False

            Case "EDITANDO"
                btnEditar.Enabled = False
                btnCancelar.Enabled = True
                btnAnular.Enabled = False
                btnProcesar.Enabled = False
                btnGuardar.Enabled = True

            Case "PROCESADO"
                btnEditar.Enabled = False
                btnCancelar.Enabled = False
                btnAnular.Enabled = True
                btnProcesar.Enabled = False
                btnGuardar.Enabled = False

            Case "NUEVO"
                btnEditar.Enabled = False
                btnCancelar.Enabled = True
                btnAnular.Enabled = False
                btnProcesar.Enabled = False
                btnGuardar.Enabled = True

            Case "---"
                btnEditar.Enabled = False
                btnCancelar.Enabled = False
                btnAnular.Enabled = False
                btnProcesar.Enabled = False
                btnGuardar.Enabled = False

        End Select

    End Sub

#End Region

#Region "EVENTOS FORMULARIO PRINCIPAL"

    ''' <summary>
    ''' txtNro and txtSubTotal are excluded because their own KeyUp handlers use these keys, for
    ''' record navigation and for CargarProducto. Every other key release is passed to
    ''' CSistema.SelectNextControl.
    ''' </summary>
    Private Sub frmCompra3_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        If txtNro.Focused = True Then
            Exit Sub
        End If


        If txtSubTotal.Focused = True Then
            Exit Sub
        End If

        Me.CSistema.SelectNextControl(Me, Keys.ControlKey)

    End Sub

    Private Sub txtCosto_EditValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles txtCosto.EditValueChanging

    End Sub

    ''' <summary>
    ''' The numeric-keypad multiply key pulls the stored cost. Enter sends focus to whichever of
    ''' cost or quantity is still zero, and to the subtotal only once both are set.
    ''' </summary>
    Private Sub txtCosto_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCosto.KeyUp

        If e.KeyCode = Keys.Multiply Then
            ObtenerCosto()
        End If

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


        End If

    End Sub

    Private Sub txtSubTotal_EditValueChanging(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles txtSubTotal.EditValueChanging

        If txtSubTotal.Focused = False Then
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Enter adds the line only when cost and quantity are non-zero. A zero sale price moves focus
    ''' there instead, and Enter in txtPrecioVenta then calls CargarProducto.
    ''' </summary>
    Private Sub txtSubTotal_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSubTotal.KeyUp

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

            CargarProducto()

        End If

    End Sub

#End Region

#Region "EVENTOS DE CONTROLES"

    ''' <summary>
    ''' All setup is delegated to Inicializar when the form loads.
    ''' </summary>
    Private Sub frmCompra3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicializar()


    End Sub

    ''' <summary>
    ''' Home and End jump to the first and last record, Down and Up step back and forward, and the
    ''' numeric-keypad plus key starts a new record.
    ''' </summary>
    Private Sub txtNro_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNro.KeyUp

        Select Case e.KeyCode
            Case Keys.Home : Navegar(ENUMNavegar.Primero)
            Case Keys.Down : Navegar(ENUMNavegar.Anterior)
            Case Keys.Up : Navegar(ENUMNavegar.Siguiente)
            Case Keys.End : Navegar(ENUMNavegar.Ultimo)
            Case Keys.Add : Nuevo()
        End Select

    End Sub

#Region "BOTONES"

    Private Sub btnAnterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnterior.Click
        Navegar(ENUMNavegar.Anterior)
    End Sub

    Private Sub btnSiguiente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSiguiente.Click
        Navegar(ENUMNavegar.Siguiente)
    End Sub

    Private Sub btnUltimo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUltimo.Click
        Navegar(ENUMNavegar.Ultimo)
    End Sub

    ''' <summary>
    ''' After the new record is set up, focus goes to the supplier, the first header field to fill.
    ''' </summary>
    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        Nuevo()
        cbxProveedor.Focus()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Cancelar()
    End Sub

    Private Sub btnAnular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnular.Click
        Anular()
    End Sub

#End Region

#Region "BOTONES DE LAS PESTAÑAS"

    ''' <summary>
    ''' Dispatch uses the button caption text, so renaming a caption stops its action from running.
    ''' </summary>
    Private Sub btnOpcionesDetalles_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnOpcionesDetalles.ButtonClick
        Select Case e.Button.Properties.Caption
            Case "ELIMINAR"
                EliminarProducto()
            Case "MAS"
                MasMenos("MAS")
            Case "MENOS"
                MasMenos("MENOS")
        End Select
    End Sub

    Private Sub btnMovimientoStock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMovimientoStock.Click
        Consultar()

    End Sub


    Private Sub btnGuardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGuardar.Click
        Guardar()

    End Sub

    ''' <summary>
    ''' The user is asked to confirm only when detail rows exist on a new or edited purchase.
    ''' Button2 (No) is the default, so pressing Enter keeps the form open.
    ''' </summary>
    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click

        If vNuevo = True And dtDetalle.Rows.Count >= 1 Then
            If MessageBox.Show("Desea cerrar el Formulario?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

        End If

        'Si es una Edicion
        If lblEstado.Text = "EDITANDO" And dtDetalle.Rows.Count >= 1 Then
            If MessageBox.Show("Desea cerrar el Formulario?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

        End If

        Me.Close()
    End Sub

#End Region

#Region "GRILLA DETALLE"

    ''' <summary>
    ''' Keyboard moves through the grid copy the focused row's description, barcode and quantity
    ''' into the form fields, and reset Precio to 0.
    ''' </summary>
    Private Sub dgvProducto_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgvProducto.FocusedRowChanged
        Descripcion = dgvProducto.GetRowCellValue(e.FocusedRowHandle, "Descripcion")
        CodigoBarras = dgvProducto.GetRowCellValue(e.FocusedRowHandle, "CodigoBarra")
        Precio = 0
        Cantidad = dgvProducto.GetRowCellValue(e.FocusedRowHandle, "Cantidad")
    End Sub

    ''' <summary>
    ''' Clicking the row that already has focus raises no FocusedRowChanged, so the same values are
    ''' copied here as well.
    ''' </summary>
    Private Sub dgvProducto_RowClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles dgvProducto.RowClick
        Descripcion = dgvProducto.GetRowCellValue(e.RowHandle, "Descripcion")
        CodigoBarras = dgvProducto.GetRowCellValue(e.RowHandle, "CodigoBarra")
        Precio = 0
        Cantidad = dgvProducto.GetRowCellValue(e.RowHandle, "Cantidad")
    End Sub

#End Region

#Region "MENU CONTEXTUAL"

    Private Sub ImprimirCodigoBarrasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirCodigoBarrasToolStripMenuItem.Click
        ImprimirCodigoBarras()
    End Sub

#End Region

#Region "OPCIONES PARA CARGAR PRODUCTOS"

    ''' <summary>
    ''' Header fields are checked in a fixed order: deposit, voucher type, voucher number, document
    ''' date, condition. The first empty one gets focus and a warning. Only when all are filled are
    ''' Administrador and the accept button switched on for the barcode control.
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

    ''' <summary>
    ''' A cleared deposit is ignored, so the barcode control keeps the last deposit it was given.
    ''' </summary>
    Private Sub cbxDeposito_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxDeposito.EditValueChanged
        If cbxDeposito.EditValue Is Nothing = True Then
            Exit Sub
        End If


        OcxCodigoBarra1.DepositoEntrada = cbxDeposito.EditValue

    End Sub

#End Region

#Region "OPCIONES PARA LOS CONTROLES"

    ''' <summary>
    ''' CONTADO clears and locks term and due date and sets Credito to False. Any other condition
    ''' unlocks both and sets Credito to True. Clearing them does not recalculate, because neither
    ''' field has focus.
    ''' </summary>
    Private Sub cbxCondicion_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbxCondicion.SelectedIndexChanged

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
    ''' Opens the voucher-type form for this operation. After FGMostrarFormulario returns, it
    ''' reloads the combo filtered by entity and operation and selects frm.IDTipoComprobante in it.
    ''' </summary>
    Private Sub lkComprobante_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles lkComprobante.OpenLink

        Dim frm As New frmTipoComprobante
        frm.vIDOperacion = IDOperacion

        FGMostrarFormulario(Me, frm, "TipoComprobante ", Windows.Forms.FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, True, False, True)
        Me.CSistema.SqlToComboBox(cbxTipoComprobante, "Select ID, Codigo From VTipoComprobante Where IDEntidad=" & vgIDEntidad & " And IDOperacion=" & IDOperacion, "", True)
        Me.CSistema.CargarValorEnControl(frm.IDTipoComprobante, cbxTipoComprobante)

    End Sub

    ''' <summary>
    ''' The list is reloaded after the supplier form returns. Each entry reads "RazonSocial (RUC)"
    ''' and is sorted by that text, then frm.IDProveedor is selected.
    ''' </summary>
    Private Sub lklProveedor_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles lklProveedor.OpenLink
        Dim frm As New frmProveedor
        frm.Nuevo = True
        FGMostrarFormulario(Me, frm, "Proveedor", Windows.Forms.FormBorderStyle.None, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)
        Me.CSistema.SqlToComboBox(cbxProveedor, "Select ID, 'Proveedor'= RazonSocial + ' (' + RUC + ')' From VProveedor Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)
        Me.CSistema.CargarValorEnControl(frm.IDProveedor, cbxProveedor)
    End Sub

    ''' <summary>
    ''' Only a user edit, with the field focused, recalculates, so programmatic writes from
    ''' CalcularVencimiento do not bounce back.
    ''' </summary>
    Private Sub txtPlazo_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPlazo.EditValueChanged
        If txtPlazo.Focused = True Then
            CalcularVencimiento()
        End If
    End Sub

    Private Sub txtVencimiento_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVencimiento.EditValueChanged
        If txtVencimiento.Focused = True Then
            CalcularVencimiento()
        End If
    End Sub

    ''' <summary>
    ''' Enter or Tab here jumps straight to the barcode input, where line entry begins.
    ''' </summary>
    Private Sub txtVencimientoTimbrado_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtVencimientoTimbrado.PreviewKeyDown

        Select Case e.KeyCode
            Case Keys.Enter, Keys.Tab
                OcxCodigoBarra1.txtCodigo.Focus()
        End Select

    End Sub

#End Region

#Region " OPCIONES PARA LOS DETALLES"

    ''' <summary>
    ''' Rebuilding the subtotal while the user types in it would overwrite their figure with a
    ''' rounded one. For example, subtotal 1000 with quantity 3 gives cost 333.333…, and times 3
    ''' that is 999.999…. The margin is refreshed on every cost change.
    ''' </summary>
    Private Sub txtCosto_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCosto.EditValueChanged
        If txtSubTotal.Focused = False Then
            CalcularImporte(False)
        End If
        CalcularUtilidad()
    End Sub

    ''' <summary>
    ''' Every subtotal change, including writes from CalcularImporte(False), recomputes the unit
    ''' cost from it.
    ''' </summary>
    Private Sub txtSubTotal_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSubTotal.EditValueChanged
        CalcularImporte(True)
    End Sub

    Private Sub txtPrecioVenta_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPrecioVenta.EditValueChanged
        CalcularUtilidad()
    End Sub

#End Region

#Region "EVENTOS PERSONALIZADOS"

    ''' <summary>
    ''' A product chosen in the barcode control refreshes the price fields.
    ''' </summary>
    Private Sub OcxCodigoBarra1_ProductoSeleccionado(ByVal IDProducto As Integer) Handles OcxCodigoBarra1.ProductoSeleccionado
        InformacionProducto()
    End Sub

#End Region

#Region "BOTONES DE EDICION"

    ''' <summary>
    ''' Opens the price history only when a product is selected, passing its ID, barcode text and
    ''' description.
    ''' </summary>
    Private Sub lklVerHistorial_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles lklVerHistorial.OpenLink
        If OcxCodigoBarra1.Seleccionado = False Then
            Exit Sub
        End If

        Dim frm As New frmHistoricoProductoPrecio
        frm.IDProducto = OcxCodigoBarra1.IDProducto
        frm.CodigoBarra = OcxCodigoBarra1.txtCodigo.Text
        frm.Producto = OcxCodigoBarra1.txtDescripcion.Text
        FGMostrarFormulario(Me, frm, "Historico de Producto", Windows.Forms.FormBorderStyle.SizableToolWindow, Windows.Forms.FormStartPosition.CenterScreen, True, True, False, True)
    End Sub

    ''' <summary>
    ''' Enter here calls CargarProducto directly, without the cost and quantity checks made in
    ''' txtSubTotal_KeyUp.
    ''' </summary>
    Private Sub txtPrecioVenta_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPrecioVenta.KeyUp
        If e.KeyCode = Keys.Enter Then
            CargarProducto()

        End If
    End Sub

    ''' <summary>
    ''' Leaving the cost field settles the subtotal from the final cost.
    ''' </summary>
    Private Sub txtCosto_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCosto.Leave

        CalcularImporte(False)

    End Sub

    ''' <summary>
    ''' Leaving the subtotal field settles the unit cost from the final subtotal.
    ''' </summary>
    Private Sub txtSubTotal_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubTotal.Leave

        CalcularImporte(True)
    End Sub

#End Region

#Region "LABELS"

    ''' <summary>
    ''' Clicking the status label reapplies the button states for its current text.
    ''' </summary>
    Private Sub lblEstado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEstado.Click
        ComportamientoBotones()

    End Sub

    ''' <summary>
    ''' Matching is exact and case-sensitive, unlike ComportamientoBotones, which upper-cases first.
    ''' NUEVO and any unlisted text take the Case Else colour.
    ''' </summary>
    Private Sub lblEstado_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEstado.TextChanged

        Select Case lblEstado.Text

            Case "---"
                lblEstado.ForeColor = Color.WhiteSmoke

            Case "PENDIENTE"
                lblEstado.ForeColor = Color.Yellow

            Case "PROCESADO"
                lblEstado.ForeColor = Color.Chartreuse

            Case "NO VALIDO"
                lblEstado.ForeColor = Color.Red

            Case "EDITANDO"
                lblEstado.ForeColor = Color.Orange

            Case Else
                lblEstado.ForeColor = Color.WhiteSmoke

        End Select

    End Sub

#End Region

    Private Sub btnEditar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditar.Click
        Modificar()


    End Sub

    Private Sub btnProcesar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcesar.Click
        Procesar()

    End Sub

    ''' <summary>
    ''' On a new or pending purchase, an empty voucher number is filled on leave with the branch and
    ''' the record number. They are joined by a dash after formatting through
    ''' CSistema.FormatTresDigito and FormatCincoDigito.
    ''' </summary>
    Private Sub txtComprobante_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtComprobante.Leave
        If vNuevo = True Or EstadoCompra = "PENDIENTE" Then

            If txtComprobante.Text.Length = 0 Then
                txtComprobante.Text = Me.CSistema.FormatTresDigito(cbxSucursal.EditValue.ToString) & "-" & Me.CSistema.FormatCincoDigito(txtNro.EditValue.ToString)
            End If

        End If
    End Sub

#End Region

End Class
