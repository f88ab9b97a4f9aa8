' Manages the screen operations of a supplier credit note: saving its detail lines, locking header
' fields, editing quantities in the line grid, moving between saved notes, and wiring the buttons,
' keys and links. Detail lines live in dtDetalle and are shown through ListarDetalle in
' dgvProducto. Every edit renumbers the ID column from 0 so that it follows row order, which
' InsertarDetalle then writes as each line's ID. Navigation works out an IDTransaccion within the
' selected branch and passes it to CargarOperacion. vNuevo decides whether the detail editing
' controls are open and whether saving inserts or updates.
Imports ClaseImpresion
Imports Newtonsoft.Json
Imports System.Windows.Forms
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports VELLETEC.CProveedor

Partial Public Class frmNotaCreditoProveedor
    Inherits DevExpress.XtraEditors.XtraForm

    'CLASES

    'DATOS PARA DETALLE

    'FUNCIONES
    Function InsertarDetalle(ByVal IDTransaccion As Integer, ByVal Operacion As CSistema.NUMOperacionesRegistro) As Boolean

        ' The result stays False unless the loop finishes with at least one line written, so any
        ' early Exit Function reports failure to the caller.
        InsertarDetalle = False

        ' Id counts lines written and becomes the ID of each NotaCreditoProveedorCompra row,
        ' numbered 0, 1, 2 in table order. It matches the detail rows only because their ID column
        ' is kept 0-based and contiguous by EliminarProducto and MasMenos.
        Dim Id As Integer = 0
        For Each oRow As DataRow In dtDetalle.Rows

            Dim SQL As String = ""
            Dim SQLCompra As String = ""

            ' Single quotes in the description are doubled so an apostrophe stays inside the SQL
            ' literal. Cantidad is written twice: with 3 decimals as Cantidad and with 2 as
            ' CantidadCaja. IDTransaccionCompra and the depot come from form state, so every line
            ' gets the same purchase and depot.
            SQL = "Insert Into DetalleNotaCreditoProveedor (IDEntidad, IDTransaccion, IDProducto, ID, IDTransaccionCompra, IDDeposito, Observacion, IDImpuesto, Cantidad, PrecioUnitario, CostoUnitario, DescuentoUnitario, PorcentajeDescuento, Total, TotalImpuesto, TotalCostoImpuesto, TotalCosto,  TotalDiscriminado, TotalCostoDiscriminado, Caja, CantidadCaja) Values(" & vgIDEntidad & ", " & IDTransaccion & "," & oRow("IDProducto").ToString & ", " & oRow("ID").ToString & "," & IDTransaccionCompra & "," & cbxDeposito.EditValue & ",'" & oRow("Descripcion").ToString.Replace("'", "''") & "'," & oRow("IDImpuesto").ToString & "," & CSistema.FormatoNumeroBaseDatos(oRow("Cantidad").ToString, True, 3) & "," & CSistema.FormatoMonedaBaseDatos(oRow("PrecioUnitario").ToString, False) & "," & CSistema.FormatoMonedaBaseDatos(oRow("CostoUnitario").ToString, False) & "," & CSistema.FormatoMonedaBaseDatos(oRow("DescuentoUnitario").ToString, False) & "," & CSistema.FormatoMonedaBaseDatos(oRow("PorcentajeDescuento").ToString, False) & "," & CSistema.FormatoMonedaBaseDatos(oRow("Total").ToString, False) & "," & CSistema.FormatoMonedaBaseDatos(oRow("TotalImpuesto").ToString, False) & "," & CSistema.FormatoMonedaBaseDatos(oRow("TotalCostoImpuesto").ToString, False) & "," & CSistema.FormatoMonedaBaseDatos(oRow("TotalCosto").ToString, False) & "," & CSistema.FormatoMonedaBaseDatos(oRow("TotalDiscriminado").ToString, False) & "," & CSistema.FormatoMonedaBaseDatos(oRow("TotalCostoDiscriminado").ToString, False) & ", 'False'," & CSistema.FormatoNumeroBaseDatos(oRow("Cantidad").ToString, False, 2) & " )"


            ' The line's Total becomes Importe, and Cobrado, Descontado and Saldo all start at 0.
            SQLCompra = "Insert Into NotaCreditoProveedorCompra (IDEntidad, IDTransaccionNotaCreditoProveedor, ID,  IDTransaccionEgreso, Importe, Cobrado, Descontado, Saldo) Values (" & vgIDEntidad & ", " & IDTransaccion & "," & Id & "," & IDTransaccionCompra & "," & CSistema.FormatoMonedaBaseDatos(oRow("Total").ToString, False) & ", 0,0,0) "

            ' A statement that affects no rows counts as a failure and ends the loop, so later
            ' lines are not attempted.
            If CSistema.ExecuteNonQuery(SQL, "", 10, True) = 0 Then
                Exit Function
            End If

            If CSistema.ExecuteNonQuery(SQLCompra, "", 10, True) = 0 Then
                Exit Function
            End If

            Id = Id + 1

        Next

        ' An empty dtDetalle returns False even though no statement failed, so a note without
        ' lines is not reported as saved.
        If Id > 0 Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Header fields follow Bloquear, but the detail editing controls follow vNuevo. A saved note
    ''' therefore keeps barcode entry, quantity and cost read-only even when the header is unlocked.
    ''' </summary>
    Public Sub BloquearCabecera(Bloquear As Boolean)


        txtFecha.Properties.ReadOnly = Bloquear
        txtComprobante.Properties.ReadOnly = Bloquear
        txtObservacion.Properties.ReadOnly = Bloquear
        cbxDeposito.Properties.ReadOnly = Bloquear
        cbxTipoComprobante.Properties.ReadOnly = Bloquear
        cbxSucursal.Properties.ReadOnly = Bloquear
        cbxProveedor.Properties.ReadOnly = Bloquear
        chkTipo.Properties.ReadOnly = Bloquear

        If vNuevo = True Then
            'OCX
            OcxCodigoBarra1.SoloLectura = False

            btnOpcionesDetalles.Enabled = True
            txtCantidad.Properties.ReadOnly = False
            txtCosto.Properties.ReadOnly = False

        Else
            'OCX
            OcxCodigoBarra1.SoloLectura = True

            btnOpcionesDetalles.Enabled = False
            txtCantidad.Properties.ReadOnly = True
            txtCosto.Properties.ReadOnly = True
        End If

    End Sub

    ''' <summary>
    ''' Cancelling reloads the branch's highest IDTransaccion. When the branch has no notes, Navegar
    ''' leaves the current screen as it is.
    ''' </summary>
    Public Sub Cancelar()

        Navegar(ENUMNavegar.Ultimo)

    End Sub

    Sub EliminarProducto()

        ' Without a selected grid row, nothing is deleted and the user is warned.
        If dgvProducto.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione correctamente el registro a eliminar!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        dgvProducto.GetDataRow(dgvProducto.FocusedRowHandle).Delete()


        ' Removing a row leaves a gap in the numbering, so IDs are rebuilt from 0. For example,
        ' deleting the middle of 0, 1, 2 leaves 0, 1.
        Dim Id As Integer = 0

        For Each oRow As DataRow In dtDetalle.Rows
            oRow("ID") = Id
            Id = Id + 1

        Next

        ListarDetalle()

        ' Once the grid is empty the header unlocks, so supplier, depot and branch can be chosen
        ' again. While any line remains, the header stays locked.
        If dgvProducto.RowCount < 1 Then
            BloquearCabecera(False)
        Else
            BloquearCabecera(True)
        End If

    End Sub

    ''' <summary>
    ''' The focused grid row handle is used as a position in dtDetalle, so this relies on the grid
    ''' showing rows in table order without sorting or filtering.
    ''' </summary>
    Sub MasMenos(ByVal vOperacion As String)

        If dgvProducto.SelectedRowsCount = 0 Then
            Exit Sub

        End If
        'Se incrementa en +1 
        If vOperacion = "MAS" Then
            ' The quantity is read into a Decimal, so a fractional quantity keeps its decimals
            ' through the step. For example, 2.5 becomes 3.5.
            Dim quewhere As Decimal = dtDetalle.AsEnumerable.ElementAtOrDefault(dgvProducto.FocusedRowHandle).Item("Cantidad")
            quewhere = quewhere + 1

            dtDetalle.AsEnumerable.ElementAtOrDefault(dgvProducto.FocusedRowHandle).Item("Cantidad") = quewhere

        End If
        'SE disminulle uno  "MENOS"
        If vOperacion = "MENOS" Then
            Dim quewhere As Decimal = dtDetalle.AsEnumerable.ElementAtOrDefault(dgvProducto.FocusedRowHandle).Item("Cantidad")
            ' The step is only taken while the result stays above zero. A line at 1 stays at 1.
            If quewhere - 1 > 0 Then
                quewhere = quewhere - 1
            End If

            dtDetalle.AsEnumerable.ElementAtOrDefault(dgvProducto.FocusedRowHandle).Item("Cantidad") = quewhere
        End If

        ' Renumbering keeps the ID column 0-based and contiguous before InsertarDetalle uses it.
        Dim Id As Integer = 0

        For Each oRow As DataRow In dtDetalle.Rows
            oRow("ID") = Id
            Id = Id + 1

        Next
        Dim dr As DataRow = dtDetalle.AsEnumerable.ElementAtOrDefault(dgvProducto.FocusedRowHandle)

        ' Only the focused line is recomputed, for example 3 × 1500 = 4500, with its tax and
        ' discriminated amounts taken from that total.
        dr.Item("Total") = dr.Item("cantidad") * dr.Item("PrecioUnitario")
        ' Both amounts start at 0 and are filled by CalcularIVA from the line's tax code and its
        ' new Total, then copied into the row.
        Dim vTotalDiscriminado As Decimal = 0
        Dim vTotalImpuesto As Decimal = 0
        CSistema.CalcularIVA(dr.Item("IDImpuesto"), dr.Item("Total"), True, False, vTotalDiscriminado, vTotalImpuesto)
        dr.Item("TotalDiscriminado") = vTotalDiscriminado
        dr.Item("TotalImpuesto") = vTotalImpuesto


        ListarDetalle()


    End Sub

    ''' <summary>
    ''' Navigation is limited to the branch in cbxSucursal. The result of each query is handed to
    ''' CargarOperacion.
    ''' </summary>
    Public Sub Navegar(ByVal IrA As ENUMNavegar)

        ' An unparsable number or a missing neighbour keeps the note on screen and its IDTransaccion.
        Dim IDTransaccionAnterior As Integer = IDTransaccion

        Dim vNumero As Long

        Select Case IrA

            Case ENUMNavegar.Primero
                ' First and Last use the lowest and highest IDTransaccion of the branch and fall
                ' back to 0 when the branch has no notes. Previous and Next move by Numero
                ' instead.
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull(Min(IDTransaccion), 0) From VNotaCreditoProveedor Where IDSucursal=" & cbxSucursal.EditValue & "", "", 10, True, True)

            Case ENUMNavegar.Anterior
                If Not Long.TryParse(Convert.ToString(txtNro.EditValue), vNumero) Then
                    Exit Sub
                End If
                ' Previous is the note with the highest Numero below the current one. For example,
                ' with notes 12, 14 and 17 and current 15, it lands on 14.
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VNotaCreditoProveedor Where Numero<" & vNumero & " and IDSucursal = " & cbxSucursal.EditValue & " Order By Numero Desc), 0)", "", 10, True, True)

            Case ENUMNavegar.Siguiente
                If Not Long.TryParse(Convert.ToString(txtNro.EditValue), vNumero) Then
                    Exit Sub
                End If
                ' Next is the lowest Numero above the current one. In the same example, it lands
                ' on 17.
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VNotaCreditoProveedor Where Numero>" & vNumero & " and IDSucursal = " & cbxSucursal.EditValue & " Order By Numero Asc), 0)", "", 10, True, True)

            Case ENUMNavegar.Ultimo
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull(Max(IDTransaccion), 0) From VNotaCreditoProveedor Where IDSucursal=" & cbxSucursal.EditValue & "", "", 10, True, True)

        End Select

        ' A 0 from any query means there is no target, so the earlier IDTransaccion is restored
        ' and nothing is reloaded.
        If IDTransaccion = 0 Then
            IDTransaccion = IDTransaccionAnterior
            Exit Sub
        Else
            CargarOperacion(IDTransaccion)
        End If

    End Sub

    ''' <summary>
    ''' The query form starts at the current note. Whatever IDTransaccion it holds after
    ''' FGMostrarFormulario returns is loaded here.
    ''' </summary>
    Public Sub Consultar()

        Dim frm As frmConsultaNotaCreditoProveedor = New frmConsultaNotaCreditoProveedor
        frm.IDTransaccion = IDTransaccion
        frm.Inicializar()

        FGMostrarFormulario(Me, frm, "NotaCreditoProveedor", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, True, True)
        IDTransaccion = frm.IDTransaccion
        CargarOperacion(IDTransaccion)

    End Sub

    Public Sub Imprimir()

        Dim impresion As CImpresion = New CImpresion

        impresion.IDTransaccion = IDTransaccion

    End Sub

    ''' <summary>
    ''' The type list is reloaded after the maintenance form returns, so types added there appear in
    ''' cbxTipoComprobante for this IDOperacion.
    ''' </summary>
    Public Sub AdministrarTipoComprobante()

        Dim frm As frmTipoComprobante = New frmTipoComprobante

        FGMostrarFormulario(Me, frm, "Tipos de Comprobantes", FormBorderStyle.FixedToolWindow, FormStartPosition.CenterScreen, True, False, False, True)

        CSistema.SqlToComboBox(cbxTipoComprobante, "Select ID, Codigo From VTipoComprobante Where IDOperacion=" & IDOperacion, "", True)

    End Sub

    ''' <summary>
    ''' The sums come from the grid view's columns rather than dtDetalle, so they reflect the rows
    ''' the grid shows. Only the formatted Total reaches txtTotal.
    ''' </summary>
    Public Sub CalcularTotales()

        Dim mTotal As String = CSistema.FormatoMoneda(CSistema.gridSumColumn(dgvProducto, "Total"), True)
        Dim mIVA As String = CSistema.FormatoMoneda(CSistema.gridSumColumn(dgvProducto, "TotalImpuesto"), True)

        Dim vdescuento As Decimal = CSistema.gridSumColumn(dgvProducto, "TotalDescuento")
        Dim vSubTotal As Decimal = CSistema.gridSumColumn(dgvProducto, "Total") - vdescuento

        CSistema.CargarValorEnControl(mTotal, txtTotal)

    End Sub

    ''' <summary>
    ''' The label values are the ones captured by the grid's FocusedRowChanged and RowClick
    ''' handlers, so they belong to the last focused or clicked line.
    ''' </summary>
    Public Sub ImprimirCodigoBarras()

        Dim frm As frmCodigoBarrasImprimir = New frmCodigoBarrasImprimir

        frm.Descripcion = Descripcion
        frm.CodigoBarras = CodigoBarras
        frm.Precio = Precio
        frm.Cantidad = Cantidad
        frm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Enter reloads through CargarOperacion(0). Up and Down first change the number in txtNro by
    ''' one and then reload the same way.
    ''' </summary>
    Sub ManejarTecla(ByVal e As KeyEventArgs)

        If e.KeyCode = Keys.Enter Then
            CargarOperacion(0)
        End If

        If e.KeyCode = Keys.Up Then

            Dim sNumero As String = txtNro.Text
            If Not IsNumeric(sNumero) Then
                Exit Sub
            End If

            ' A numeric text such as "7" becomes 8 and is written back as text before loading.
            sNumero = CInt(sNumero) + 1
            txtNro.Text = sNumero
            txtNro.SelectAll()
            CargarOperacion(0)


        End If

        If e.KeyCode = Keys.Down Then

            Dim sNumero As String = txtNro.Text
            If Not IsNumeric(sNumero) Then
                Exit Sub
            End If

            ' 1 is the lower bound, so Down on note 1 does nothing.
            If (CInt(sNumero) = 1) Then
                Exit Sub
            Else
                sNumero = CInt(sNumero) - 1
                txtNro.Text = sNumero
                txtNro.SelectAll()
                CargarOperacion(0)
            End If

        End If

        ' The key held in vgKeyNuevoRegistro adds a detail line through NuevoDetalle.
        If e.KeyCode = vgKeyNuevoRegistro Then
            NuevoDetalle()
        End If

    End Sub

    'EVENTOS
    Private Sub frmNotaCreditoProveedorStock_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs)

        ' While txtNro has focus its own KeyUp handler deals with keys, so focus is not moved.
        If txtNro.Focused = True Then
            Exit Sub
        End If

        CSistema.SelectNextControl(Me, e.KeyCode)

    End Sub

    Private Sub frmNotaCreditoProveedor_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Inicializar()

    End Sub

    Private Sub txtNro_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtNro.KeyUp

        ' Down maps to the previous note and Up to the next, by Numero through Navegar. Home and
        ' End go to the first and last note, and the keypad plus key starts a new note.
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

    Private Sub btnNuevo_Click(sender As Object, e As EventArgs) Handles btnNuevo.Click
        Nuevo()
        cbxProveedor.Focus()

    End Sub

    Private Sub btnCancelar_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelar.Click
        Cancelar()

    End Sub

    Private Sub btnImprimir_Click(sender As System.Object, e As System.EventArgs)
        Imprimir()

    End Sub

    Private Sub btnAnular_Click(sender As Object, e As EventArgs) Handles btnAnular.Click

        ' Voiding goes through Guardar with the DEL operation rather than a separate routine.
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

    Private Sub btnNotaCreditoProveedorStock_Click(sender As Object, e As EventArgs)
        Consultar()

    End Sub

    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click

        ' vNuevo picks between inserting a new note and updating the loaded one.
        If vNuevo = True Then
            Guardar(CSistema.NUMOperacionesRegistro.INS)
        Else
            Guardar(CSistema.NUMOperacionesRegistro.UPD)
        End If

    End Sub

    Private Sub btnSalir_Click(sender As System.Object, e As System.EventArgs) Handles btnSalir.Click
        Me.Close()

    End Sub

    Private Sub dgvProducto_FocusedRowChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgvProducto.FocusedRowChanged

        Descripcion = dgvProducto.GetRowCellValue(e.FocusedRowHandle, "Descripcion")
        CodigoBarras = dgvProducto.GetRowCellValue(e.FocusedRowHandle, "CodigoBarra")
        Precio = 0
        ' The quantity goes through CDec and then CInt, so fractions are rounded half to even. For
        ' example, 2.5 becomes 2 and 3.5 becomes 4.
        Cantidad = CInt(CDec(dgvProducto.GetRowCellValue(e.FocusedRowHandle, "Cantidad")))
    End Sub

    Private Sub dgvProducto_RowClick(sender As Object, e As RowClickEventArgs) Handles dgvProducto.RowClick

        Descripcion = dgvProducto.GetRowCellValue(e.RowHandle, "Descripcion")
        CodigoBarras = dgvProducto.GetRowCellValue(e.RowHandle, "CodigoBarra")
        Precio = 0
        ' The cell value is assigned as it is, without the CDec step used on focus change.
        Cantidad = dgvProducto.GetRowCellValue(e.RowHandle, "Cantidad")

    End Sub

    Private Sub OcxCodigoBarra1_Foco() Handles OcxCodigoBarra1.Foco

        ' A missing depot stops the checks at once. A missing comprobante type warns without
        ' stopping, and number, date and branch are nested so only the first empty one gets a
        ' warning. This means two warnings can appear in a row.
        If cbxDeposito.EditValue Is Nothing Then
            cbxDeposito.Focus()
            MessageBox.Show("Seleccione un deposito de entrada", "Atencion:", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If cbxComprobante.EditValue Is Nothing Then
            cbxComprobante.Focus()
            MessageBox.Show("Ingrese un Tipo de Comprobante", "Atencion:", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
        If txtComprobante.EditValue Is Nothing Then
            txtComprobante.Focus()
            MessageBox.Show("Ingrese un Numero de Comprobante", "Atencion:", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            If txtFecha.EditValue Is Nothing Then
                txtFecha.Focus()
                MessageBox.Show("Ingrese una Fecha Valida", "Atencion:", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                If cbxSucursal.EditValue Is Nothing Then
                    cbxSucursal.Focus()
                    MessageBox.Show("Ingrese una Sucursal Valida", "Atencion:", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    If cbxDeposito.EditValue Is Nothing Then
                        cbxDeposito.Focus()
                        MessageBox.Show("Ingrese un Deposito Valida", "Atencion:", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    End If
                End If

            End If

        End If

    End Sub

    Private Sub cbxDeposito_EditValueChanged(sender As Object, e As EventArgs) Handles cbxDeposito.EditValueChanged

        If cbxDeposito.EditValue Is Nothing Then
            Exit Sub
        End If

    End Sub

    Private Sub txtObservacion_KeyDown(sender As Object, e As KeyEventArgs) Handles txtObservacion.KeyDown

    End Sub

    Private Sub cbxSucursal_EditValueChanged(sender As Object, e As EventArgs) Handles cbxSucursal.EditValueChanged


        ' Depots are reloaded for the current entity and the selected branch. When no branch is
        ' selected, the depot list keeps its previous contents.
        If Not cbxSucursal.EditValue Is Nothing Then

            CSistema.SqlToComboBox(cbxDeposito, "Select ID, Deposito From VDeposito Where IDEntidad=" & vgIDEntidad & " And IDSucursal = " & cbxSucursal.EditValue, "", True)

        End If


    End Sub

    Private Sub lkComprobante_OpenLink(sender As Object, e As OpenLinkEventArgs) Handles lkComprobante.OpenLink

        Dim frm As New frmTipoComprobante

        ' The maintenance form is opened for this form's IDOperacion. Afterwards the type list is
        ' reloaded, and the type chosen there is selected.
        frm.vIDOperacion = IDOperacion
        FGMostrarFormulario(Me, frm, "TipoComprobante ", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)


        CSistema.SqlToComboBox(cbxTipoComprobante, "Select ID, Codigo From VTipoComprobante Where IDOperacion=" & IDOperacion, "", True)

        CSistema.CargarValorEnControl(frm.IDTipoComprobante, cbxTipoComprobante)

    End Sub

    Private Sub lklProveedor_OpenLink(sender As Object, e As OpenLinkEventArgs) Handles lklProveedor.OpenLink

        Dim frm As New frmProveedor
        FGMostrarFormulario(Me, frm, "Proveedor ", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)


        ' All suppliers are reloaded, sorted by the second column, the business name. The supplier
        ' chosen in the form is then selected.
        CSistema.SqlToComboBox(cbxProveedor, "Select ID, RazonSocial From VProveedor Order By 2", "", True)

        CSistema.CargarValorEnControl(frm.IDProveedor, cbxProveedor)

    End Sub

    Private Sub cbxProveedor_EditValueChanged(sender As Object, e As EventArgs) Handles cbxProveedor.EditValueChanged
        ' Each change of supplier reloads the comprobante data through CargarComprobante.
        CargarComprobante()
    End Sub
End Class
