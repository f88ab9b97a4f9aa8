' Loads, shows and annuls a stored order (pedido) on this form, and routes the form's buttons,
' keys and picker events to the matching actions. CargarOperacion fills the header controls from
' the VPedido view, then loads the lines from VDetallePedido into dtDetalle. Anular calls the
' SpPedido procedure and then calls CargarOperacion to refresh the screen. Choosing a client sets
' the payment condition and the price list, and the barcode control then uses that price list for
' the prices it returns.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns

Partial Public Class frmPedido
    Inherits DevExpress.XtraEditors.XtraForm

    'CLASES

    'EVENTOS
    Public Delegate Sub ProductoSeleccionadoEventHandler(ByVal Referencia As Integer, ByVal Descripcion As String, ByVal Cantidad As Decimal, ByVal Precio As Decimal)
    ''' <summary>
    ''' Navigation directions, numbered from 1 rather than 0.
    ''' </summary>
    Public Enum ENUMNavegar
        Primero = 1
        Anterior = 2
        Siguiente = 3
        Ultimo = 4
    End Enum


    ''' <summary>
    ''' A positive IDTransaccion looks up that transaction; otherwise the number typed in txtNro is
    ''' used, and text that does not parse leaves Numero at 0.
    ''' </summary>
    Public Sub CargarOperacion(Optional ByVal IDTransaccion As Integer = 0)

        Dim consulta As String = ""
        If IDTransaccion > 0 Then
            consulta = "Select * From VPedido Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion
        Else
            Dim Numero As Long = 0
            Long.TryParse(Convert.ToString(txtNro.EditValue), Numero)
            consulta = "Select * From VPedido Where IDEntidad=" & vgIDEntidad & " And Numero=" & Numero
        End If

        Dim oRow As DataRow

        Dim SQL As String = ""
        Dim dtDetalleTemp As DataTable = CSistema.ExecuteToDataTable(consulta)
        ' A failed query exits without a message, unlike an empty result.
        If dtDetalleTemp Is Nothing Then
            Exit Sub
        End If

        If dtDetalleTemp.Rows.Count = 0 Then
            MessageBox.Show("No se encontraron registros", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Only the first matching row is loaded.
        oRow = dtDetalleTemp.Rows(0)

        'Guardamos en variables globales
        IDTransaccion = oRow("IDTransaccion")
        ' The ID is taken from the found row, so a search by number also sets the form's current
        ' transaction, which Anular and the detail query below rely on.
        Me.IDTransaccion = IDTransaccion

        'Cargamos los datos
        CSistema.CargarRowEnControl(oRow, "IDSucursal", cbxSucursal)
        CSistema.CargarRowEnControl(oRow, "Numero", txtNro)
        CSistema.CargarRowEnControl(oRow, "Fecha", txtFecha)
        CSistema.CargarRowEnControl(oRow, "IDDeposito", cbxDeposito)
        CSistema.CargarRowEnControl(oRow, "IDTipoComprobante", cbxTipoComprobante)
        CSistema.CargarRowEnControl(oRow, "Comprobante", txtComprobante)
        CSistema.CargarRowEnControl(oRow, "Observacion", txtObservacion)
        CSistema.CargarRowEnControl(oRow, "Total", txtTotal)
        CSistema.CargarRowEnControl(oRow, "TotalDiscriminado", txtTotalDiscriminado)
        CSistema.CargarRowEnControl(oRow, "TotalImpuesto", txtTotalIVA)
        OcxVendedor2.Seleccionar(oRow("IDVendedor"))

        'Aplicar formato
        txtTotal.Text = CSistema.FormatoMoneda(txtTotal.Text)
        txtTotalDiscriminado.Text = CSistema.FormatoMoneda(txtTotalDiscriminado.Text)
        txtTotalIVA.Text = CSistema.FormatoMoneda(txtTotalIVA.Text)

        'Carga Crear
        lblRegistro.Text = oRow("Usuario") & " - " & CDate(oRow("FechaTransaccion")).ToShortDateString & " " & CDate(oRow("FechaTransaccion")).ToShortTimeString
        lblRegistro.Visible = True
        ' The deletion user and date are shown only when the Eliminado flag is true, and the
        ' labels are hidden otherwise so values from a previous record do not remain.
        If oRow("Eliminado") Then
            lblRegistroAnulacion.Text = oRow("UsuarioEliminacion") & " - " & CDate(oRow("FechaEliminacion")).ToShortDateString & " " & CDate(oRow("FechaEliminacion")).ToShortTimeString
            lblRegistroAnulacion.Visible = True
            lblAnulado.Visible = True
        Else
            lblRegistroAnulacion.Visible = False
            lblAnulado.Visible = False
        End If

        'Detalle
        SQL = ""
        ' The detail lines are queried with the transaction ID found in the header row.
        If IDTransaccion > 0 Then
            SQL = "Select * From VDetallePedido Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion
        End If

        dtDetalle = Nothing
        dtDetalle = CSistema.ExecuteToDataTable(SQL)

        ' Marks the form as showing a saved record rather than a new one.
        vNuevo = False

    End Sub

    Public Sub ObtenerInformacionClientes(ByVal IDCliente As Integer)

        Dim dtClientes As DataTable

        ' The client is looked up by its id, and only the first returned row is read.
        dtClientes = CSistema.ExecuteToDataTable("Select * from VCliente where id =" & IDCliente)
        Dim oRow As DataRow = dtClientes.Rows(0)
        cbxCondicion.Text = oRow("Condicion").ToString
        ' The client's price list is shown here and also passed to the barcode control below.
        cbxListaPrecio.EditValue = oRow("IDListaPrecio")

        'Ajustamos el codigo de barras:
        OcxCodigoBarra1.IDListaPrecio = oRow("IDListaPrecio")

        ' The condition box can be edited only when the client's condition text is exactly
        ' "Credito".
        If cbxCondicion.Text = "Credito" Then
            cbxCondicion.Enabled = True
        Else
            cbxCondicion.Enabled = False
        End If

    End Sub

    Sub Imprimir()

        'Recolectar informacion
        If CBool(vgConfiguracionesTPV("VentaImprimirDocumento").ToString) = False Then
            Exit Sub
        End If


    End Sub

    Sub Anular()

        ' IsNull turns a missing order into 'False', so an ID with no matching order counts as not
        ' annulled.
        Dim Anulado As Boolean = CBool(CSistema.ExecuteScalar("Select IsNull((Select Anulado From Pedido Where IDTransaccion=" & IDTransaccion & "), 'False')"))

        'Verificamos si esta anulado
        If Anulado = True Then
            MessageBox.Show("El documento ya esta anulado!", "Anular", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' The second button, No, is the default, so pressing Enter does not confirm the annulment.
        If MessageBox.Show("Atencion! Esto Anulara permanentemente el registro. Desea continuar?", "Anular", MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Dim param(-1) As SqlClient.SqlParameter

        CSistema.SetSQLParameter(param, "@IDTransaccion", IDTransaccion, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@Operacion", CSistema.NUMOperacionesRegistro.ANULAR.ToString, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@IDUsuario", vgIDUsuario, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@IDSucursal", vgIDSucursal, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@IDDeposito", vgIDDeposito, ParameterDirection.Input)
        CSistema.SetSQLParameter(param, "@IDTerminal", vgIDTerminal, ParameterDirection.Input)
        ' Mensaje is an output of up to 200 characters that carries the procedure's reply.
        CSistema.SetSQLParameter(param, "@Mensaje", "", ParameterDirection.Output, 200)
        CSistema.SetSQLParameter(param, "@Procesado", False, ParameterDirection.Output)

        Dim Mensaje As String = ""

        If CSistema.ExecuteStoreProcedure(param, "SpPedido", False, False, Mensaje) = False Then

            ' The warning appears only when the call returns False, and the reply text is shown as
            ' it came back.
            MessageBox.Show(Mensaje, "Atencion!", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        End If

        ' Called with no ID, so it reloads by the number still in txtNro and refreshes the header
        ' for the same document.
        CargarOperacion()

    End Sub
    Private Sub frmPedido_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub


    Private Sub btnNuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuevo.Click
        Nuevo()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Cancelar()
    End Sub

    Private Sub btnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Pressing Delete in the grid removes a line, in the same way as the Eliminar button.
    ''' </summary>
    Private Sub dgvDetalle_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgvDetalle.KeyUp

        If e.KeyCode = Keys.Delete Then
            EliminarProducto()
        End If

    End Sub

    Private Sub btnAnular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnular.Click
        Anular()
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Imprimir()
    End Sub

    ' Labels for the focused line, as the other documents print them.
    Private Sub ImprimirCodigoBarrasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImprimirCodigoBarrasToolStripMenuItem.Click

        ' With no grid row selected there is nothing to print.
        If dgvDetalle.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        Dim frm As New frmCodigoBarrasImprimir
        ' Every value is read from the focused grid row by its column name.
        frm.Descripcion = CSistema.DataGridGetCellValue(dgvDetalle, "Producto")
        frm.CodigoBarras = CSistema.DataGridGetCellValue(dgvDetalle, "CodigoBarra")
        frm.Precio = CSistema.DataGridGetCellValue(dgvDetalle, "PrecioUnitario")
        frm.Cantidad = CSistema.DataGridGetCellValue(dgvDetalle, "Cantidad")
        frm.ShowDialog()

    End Sub

    Private Sub btnOpcionesDetalle_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnOpcionesDetalle.ButtonClick

        ' Buttons are matched by their exact caption, so renaming a caption without changing it
        ' here leaves that button doing nothing. Captions that are not listed are ignored.
        Select Case e.Button.Properties.Caption
            Case "Eliminar"
                EliminarProducto()
            Case "Mas"
                MasMenos("MAS")
            Case "Menos"
                MasMenos("MENOS")
            Case "Obs."
                Observacion()
            Case "Cantidad"
                CantidadProducto("CANTIDAD", True)
        End Select

    End Sub

    Private Sub txtCantidad_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCantidad.KeyUp

        ' Enter adds a line using the form's current IDProducto, Cantidad and Precio values.
        If e.KeyCode = Keys.Enter Then
            Insertar(IDProducto, Cantidad, Precio)
        End If

    End Sub

    Private Sub OcxCodigoBarra1_ProductoSeleccionado(ByVal IDProducto As Integer) Handles OcxCodigoBarra1.ProductoSeleccionado

        ' The product ID and the price are read from the control's own properties, not from the
        ' event's parameter. The price comes from the price list set in
        ' ObtenerInformacionClientes.
        Me.IDProducto = OcxCodigoBarra1.IDProducto
        txtPrecio.EditValue = OcxCodigoBarra1.Precio

    End Sub

    Private Sub txtCliente_ClienteSeleccionado(ByVal vIDCliente As Integer) Handles txtCliente.ClienteSeleccionado
        ' The client ID is read from the picker's property rather than from vIDCliente.
        ObtenerInformacionClientes(txtCliente.IDCliente)
    End Sub

    Private Sub cbxTipoComprobante_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbxTipoComprobante.EditValueChanged

    End Sub
End Class
