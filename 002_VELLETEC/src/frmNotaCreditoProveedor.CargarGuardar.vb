' Loads, shows and saves supplier credit notes, working from the header row in
' VNotaCreditoProveedor and its detail lines. CargarOperacion finds a note by transaction ID or by
' the number typed in txtNro, always within the branch in cbxSucursal. It fills the header
' controls and the registration labels, then stores the detail query result in
' dtDetalleNotaCreditoProveedor. DetalleNotaCreditoProveedor binds that table to the grid and
' clears the field again. Guardar sends the header to SpNotaCreditoProveedor; on an insert it then
' saves the detail lines, processes the note and stores its tax detail, and most of its paths end
' by reloading a note through CargarOperacion.
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmNotaCreditoProveedor
    Inherits DevExpress.XtraEditors.XtraForm

    'CLASES

    'DATATABLE

    Public Sub CargarOperacion(Optional ByVal IDTransaccion As Integer = 0)

        Dim consulta As String = ""

        If IDTransaccion > 0 Then
            ' The branch filter applies even to a lookup by ID, so a note that belongs to another
            ' branch finds no row and ends in the warning and Nuevo below.
            consulta = "Select * From VNotaCreditoProveedor Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " And IDSucursal = " & cbxSucursal.EditValue
        Else
            ' Without an ID the note number comes from txtNro; text that is not numeric ends the
            ' lookup silently and leaves the screen unchanged.
            If Not IsNumeric(txtNro.EditValue) Then
                Exit Sub
            End If
            consulta = "Select * From VNotaCreditoProveedor Where IDEntidad=" & vgIDEntidad & " And Numero=" & txtNro.EditValue & " And IDSucursal = " & cbxSucursal.EditValue
        End If

        Dim dt As DataTable = CSistema.ExecuteToDataTable(consulta, "", 30, True, True, True)

        ' Nothing signals a failed query; the method returns and leaves the current screen as it
        ' is.
        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            MessageBox.Show("No se encontraron registros", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ' When no row is found, Nuevo resets the form to a blank new note after the warning.
            Nuevo()
            Exit Sub
        End If

        Dim row As DataRow = dt.Rows(0)

        ' This assigns the parameter, so the detail query below also gets a real ID when the note
        ' was found by its number.
        IDTransaccion = row("IDTransaccion")
        CSistema.CargarRowEnControl(dt.Rows(0), "IDSucursal", cbxSucursal, False)
        CSistema.CargarRowEnControl(dt.Rows(0), "Numero", txtNro, False)
        CSistema.CargarRowEnControl(dt.Rows(0), "Fecha", txtFecha, False)
        CSistema.CargarRowEnControl(dt.Rows(0), "IDDeposito", cbxDeposito, False)
        CSistema.CargarRowEnControl(dt.Rows(0), "IDTipoComprobante", cbxTipoComprobante, False)
        CSistema.CargarRowEnControl(dt.Rows(0), "Comprobante", txtComprobante, False)
        CSistema.CargarRowEnControl(dt.Rows(0), "Observacion", txtObservacion, False)
        CSistema.CargarRowEnControl(dt.Rows(0), "Total", txtTotal, False)
        CSistema.CargarRowEnControl(dt.Rows(0), "TotalDiscriminado", txtTotalDiscriminado, False)
        CSistema.CargarRowEnControl(dt.Rows(0), "TotalImpuesto", txtTotalIVA, False)
        CSistema.CargarRowEnControl(dt.Rows(0), "IDProveedor", cbxProveedor, False)
        CSistema.CargarRowEnControl(dt.Rows(0), "NroComprobanteCompra", cbxComprobante, False)
        CSistema.CargarRowEnControl(dt.Rows(0), "Descuento", chkTipo, False)

        ' The loaded totals are passed through FormatoMoneda so they show in the currency display
        ' format that Guardar later converts back.
        txtTotal.Text = CSistema.FormatoMoneda(txtTotal.Text, False)
        txtTotalDiscriminado.Text = CSistema.FormatoMoneda(txtTotalDiscriminado.Text, False)
        txtTotalIVA.Text = CSistema.FormatoMoneda(txtTotalIVA.Text, False)

        Dim Registro As String = ""
        Dim RegistroAnulacion As String = ""

        ' The label reads as user, a dash, then the short date and short time of FechaTransaccion.
        Registro = row("Usuario") & " - " & CDate(row("FechaTransaccion")).ToShortDateString & " " & CDate(row("FechaTransaccion")).ToShortTimeString
        lblRegistro.Text = Registro
        lblRegistro.Visible = True

        ' Anulado is used directly as a Boolean; the cancellation user, time and the cancelled
        ' mark appear only for cancelled notes, and are hidden otherwise so labels from a previous
        ' note do not remain.
        If row("Anulado") Then
            RegistroAnulacion = row("UsuarioEliminacion") & " - " & CDate(row("FechaEliminacion")).ToShortDateString & " " & CDate(row("FechaEliminacion")).ToShortTimeString
            lblRegistroAnulacion.Text = RegistroAnulacion
            lblRegistroAnulacion.Visible = True
            lblAnulado.Visible = True
        Else
            lblRegistroAnulacion.Visible = False
            lblAnulado.Visible = False
        End If

        Dim Where As String = ""

        ' Where stays empty only when the ID is 0, which cannot happen here once a row has been
        ' read.
        If IDTransaccion > 0 Then
            Where = "Select * From VDetalleNotaCreditoProveedor Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion
        End If

        ' A loaded note is shown with its header locked, and vNuevo is cleared so the form no
        ' longer treats it as a new note.
        BloquearCabecera(True)

        ' This field only carries the detail result to DetalleNotaCreditoProveedor, which clears
        ' it after binding.
        dtDetalleNotaCreditoProveedor = Nothing
        dtDetalleNotaCreditoProveedor = CSistema.ExecuteToDataTable(Where, "", 30, True, True, True)

        DetalleNotaCreditoProveedor()

        vNuevo = False

        BloquearCabecera(True)

    End Sub

    ''' <summary>
    ''' Binds the detail table to dgvProducto and lays it out: nine columns shown in a fixed order
    ''' with fixed widths and captions, and the row count written to txtCantidadTotal. The bound
    ''' table must contain each of those nine columns, since they are looked up by name.
    ''' </summary>
    Public Sub DetalleNotaCreditoProveedor()

        Dim Filas As Integer = 0
        Dim total As Integer = 0

        CSistema.dtToGrid(dgvProducto, dtDetalleNotaCreditoProveedor)

        ' Everything is hidden first, so any extra column in the view stays out of sight and only
        ' the nine listed ones appear.
        For i = 0 To dgvProducto.Columns.Count - 1
            dgvProducto.Columns(i).Visible = False
        Next
        dgvProducto.Columns("NroComprobante").Visible = True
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
        dgvProducto.Columns("Referencia").Width = 90

        dgvProducto.Columns("Cantidad").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("Cantidad").Width = 90

        dgvProducto.Columns("PrecioUnitario").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("PrecioUnitario").Width = 90

        dgvProducto.Columns("TotalImpuesto").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("TotalImpuesto").Width = 90

        dgvProducto.Columns("TotalDiscriminado").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("TotalDiscriminado").Width = 90

        dgvProducto.Columns("Total").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("Total").Width = 90

        dgvProducto.Columns("NroComprobante").VisibleIndex = 1
        dgvProducto.Columns("CodigoBarra").VisibleIndex = 2
        dgvProducto.Columns("Referencia").VisibleIndex = 3
        dgvProducto.Columns("Descripcion").VisibleIndex = 4
        dgvProducto.Columns("Cantidad").VisibleIndex = 5
        dgvProducto.Columns("PrecioUnitario").VisibleIndex = 6
        dgvProducto.Columns("TotalImpuesto").VisibleIndex = 7
        dgvProducto.Columns("TotalDiscriminado").VisibleIndex = 8
        dgvProducto.Columns("Total").VisibleIndex = 9

        dgvProducto.Columns("NroComprobante").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("NroComprobante").Width = 120

        dgvProducto.Columns("PrecioUnitario").Caption = "Costo"
        dgvProducto.Columns("CodigoBarra").Caption = "Codigo de Barras"
        dgvProducto.Columns("TotalImpuesto").Caption = "Impuesto"
        dgvProducto.Columns("TotalDiscriminado").Caption = "Discriminado"

        CSistema.DataGridColumnasVisibles(dgvProducto, {"Total", "TotalDiscriminado", "TotalImpuesto", "PrecioUnitario", "Cantidad", "Descripcion", "CodigoBarra", "Referencia", "NroComprobante"})
        CSistema.DataGridColumnasNumericas(dgvProducto, {"CodigoBarra", "Cantidad", "PrecioUnitario", "TotalDiscriminado", "TotalImpuesto", "Total"}, False, 2)
        ' Cantidad appears in both calls; this second call, with other arguments, runs last.
        CSistema.DataGridColumnasNumericas(dgvProducto, {"Cantidad"}, True, 3)

        total = CSistema.dtSumColumn(dtDetalle, "Total")

        Filas = dgvProducto.RowCount

        ' Focus moves to the last line so the newest row is in view.
        dgvProducto.MakeRowVisible(dgvProducto.RowCount - 1)
        dgvProducto.FocusedRowHandle = dgvProducto.RowCount - 1

        Dim PorcentajeDescuento, MontoDescuento As Decimal

        PorcentajeDescuento = 0
        MontoDescuento = 0

        txtCantidadTotal.Text = Filas

        ' Clearing the field means every later display needs a fresh CargarOperacion to query the
        ' detail again.
        dtDetalleNotaCreditoProveedor = Nothing

    End Sub

    ''' <summary>
    ''' Lists in cbxComprobante the purchase receipts of the chosen supplier that are not marked
    ''' deleted. It stops with a message when no supplier is chosen (value 0).
    ''' </summary>
    Public Sub CargarComprobante()

        If cbxProveedor.EditValue = 0 Then
            MessageBox.Show("Seleccione un proveedor!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        CSistema.SqlToComboBox(cbxComprobante, "Select NroComprobante, Fecha from Compra Where IDEntidad=" & vgIDEntidad & " And IDProveedor = " & cbxProveedor.EditValue & " And Eliminado='False' ", "", True)

    End Sub

    ''' <summary>
    ''' INS and DEL take different paths after the common header call. On DEL the user must first
    ''' confirm; answering No stops before anything is sent.
    ''' </summary>
    Public Sub Guardar(ByVal Operacion As CSistema.NUMOperacionesRegistro)

        If Operacion = CSistema.NUMOperacionesRegistro.DEL Then
            If MessageBox.Show("Desea anular el registro?", "Anular", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        Dim param As String = "Exec SpNotaCreditoProveedor "

        CSistema.ConcatenarParametro(param, "@IDEntidad", vgIDEntidad, False)
        CSistema.ConcatenarParametro(param, "@IDTransaccion", IDTransaccion, False)
        CSistema.ConcatenarParametro(param, "@Numero", txtNro.EditValue, False)
        CSistema.ConcatenarParametro(param, "@Fecha", CSistema.FormatoFechaBaseDatos(txtFecha.EditValue, True, False), False)
        ' Exactly one of the two flags is sent as True: checked chkTipo means a discount note,
        ' unchecked means a return.
        If chkTipo.EditValue = True Then
            CSistema.ConcatenarParametro(param, "@Devolucion", False, False)
            CSistema.ConcatenarParametro(param, "@Descuento", True, False)
        Else
            CSistema.ConcatenarParametro(param, "@Devolucion", True, False)
            CSistema.ConcatenarParametro(param, "@Descuento", False, False)
        End If
        CSistema.ConcatenarParametro(param, "@IDTipoComprobante", cbxTipoComprobante.EditValue, False)
        CSistema.ConcatenarParametro(param, "@NroComprobante", txtComprobante.EditValue, False)
        CSistema.ConcatenarParametro(param, "@Observacion", txtObservacion.Text, False)
        ' The totals on screen are in display format and are converted by FormatoMonedaBaseDatos
        ' before being sent.
        CSistema.ConcatenarParametro(param, "@Total", CSistema.FormatoMonedaBaseDatos(txtTotal.Text, True), False)
        CSistema.ConcatenarParametro(param, "@TotalImpuesto", CSistema.FormatoMonedaBaseDatos(txtTotalIVA.Text, True), False)
        CSistema.ConcatenarParametro(param, "@TotalDiscriminado", CSistema.FormatoMonedaBaseDatos(txtTotalDiscriminado.Text, True), False)
        CSistema.ConcatenarParametro(param, "@IDProveedor", cbxProveedor.EditValue, False)
        CSistema.ConcatenarParametro(param, "@IDSucursalOperacion", cbxSucursal.EditValue, False)
        CSistema.ConcatenarParametro(param, "@IDDepositoOperacion", cbxDeposito.EditValue, False)
        CSistema.ConcatenarParametro(param, "@Operacion", Operacion.ToString, False)
        CSistema.ConcatenarParametro(param, "@IDOperacion", IDOperacion, False)
        CSistema.ConcatenarParametro(param, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(param, "@IDSucursal", vgIDSucursal, False)
        CSistema.ConcatenarParametro(param, "@IDDeposito", vgIDDeposito, False)
        CSistema.ConcatenarParametro(param, "@IDTerminal", vgIDTerminal, False)
        CSistema.ConcatenarParametro(param, "@Mensaje", "", False)
        CSistema.ConcatenarParametro(param, "@Procesado", "False", False)
        CSistema.ConcatenarParametro(param, "@IDTransaccionSalida", 0, False)

        Dim dt As DataRow = Nothing

        ' When the header call reports False, the note with the current IDTransaccion is reloaded
        ' and nothing further runs.
        If CSistema.ExecuteToDataTable(dt, param, "", 30) = False Then
            CargarOperacion(IDTransaccion)
            Exit Sub
        End If

        If Operacion = CSistema.NUMOperacionesRegistro.INS Then
            ' On an insert the new ID comes back in the returned row. The detail, processing and
            ' tax steps below run only when that ID is above 0.
            IDTransaccion = dt("IDTransaccion")

            If IDTransaccion > 0 Then

                ' If the detail lines cannot be saved, the method stops with the header already
                ' stored, without processing or reloading.
                If InsertarDetalle(IDTransaccion, CSistema.NUMOperacionesRegistro.INS) = False Then
                    Exit Sub
                End If

                Try

                    param = "Exec SpNotaCreditoProveedorProcesar "

                    CSistema.ConcatenarParametro(param, "@IDTransaccion", IDTransaccion, False)
                    CSistema.ConcatenarParametro(param, "@Operacion", "INS", False)
                    CSistema.ConcatenarParametro(param, "@Mensaje", "", False)
                    CSistema.ConcatenarParametro(param, "@Procesado", "False", False)

                    ' The row is reset so that Procesado and Mensaje below are read from the
                    ' processing procedure's own result.
                    dt = Nothing

                    If CSistema.ExecuteToDataTable(dt, param, "", 30) = False Then
                        CargarOperacion(IDTransaccion)
                        Exit Sub
                    End If

                    ' SpNotaCreditoProveedorProcesar reports a failure through Procesado and explains
                    ' it in Mensaje. The note then stays unprocessed, without its tax detail.
                    If CBool(dt("Procesado")) = False Then
                        ' For example, a result with Procesado False shows its Mensaje text,
                        ' reloads the note and skips the tax detail.
                        MessageBox.Show(dt("Mensaje").ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        CargarOperacion(IDTransaccion)
                        Exit Sub
                    End If

                Catch ex As Exception
                    ' Any exception during processing is shown to the user, and the note is
                    ' reloaded instead of being saved further.
                    MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    CargarOperacion(IDTransaccion)
                    Exit Sub
                End Try

                'Detalle de Impuestos
                CDetalleImpuesto.EstablecerImpuestosDetalle(dtDetalle, False)
                ' The tax detail is built from dtDetalle and saved under the new ID only after
                ' processing succeeded, and the note is then reloaded for display.
                CDetalleImpuesto.Guardar(IDTransaccion)

                CargarOperacion(IDTransaccion)

            End If

        End If

        If Operacion = CSistema.NUMOperacionesRegistro.DEL Then
            ' After a cancellation the form shows the note with the highest IDTransaccion in the
            ' selected branch.
            IDTransaccion = CSistema.ExecuteScalar("Select Max(IDTransaccion) from vNotaCreditoProveedor Where IDEntidad=" & vgIDEntidad & " And IDSucursal = " & cbxSucursal.EditValue, "", 10, True, True)
            CargarOperacion(IDTransaccion)
        End If

    End Sub

End Class
