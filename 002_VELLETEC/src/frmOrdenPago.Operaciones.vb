' Handles the payment-order form's work: building a new order from purchases, showing a saved
' order, and saving or voiding one. CargarComprobante adds purchases picked in a dialog to
' dtCompras, and ListarDetalle redraws the grid, totals and header lock from that table. Guardar
' sends the header to SpOrdenPago and, on insert, writes one DetalleOrdenPago line per purchase
' through InsertarDetalle, runs SpOrdenPagoProcesar, saves the tax detail and reloads through
' CargarOperacion. The grid is bound to dtCompras while an order is being built and to dtDetalle
' once a saved order is loaded. vNuevo must be set before BloquearCabecera runs, because it
' decides whether the detail button stays enabled.
Imports AForge
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors

Partial Public Class frmOrdenPago
    Inherits DevExpress.XtraEditors.XtraForm

    'EVENTOS

    'ENTERO

    'TABLAS

    Public Sub Inicializar()

        Me.KeyPreview = True
        ' The new Button is never added to the form and has no click handler, so Enter triggers no
        ' action from a button on the form.
        Me.AcceptButton = New Button

        'NUEVO REGISTRO
        vNuevo = True

        ' Guardar later sends this value as @IDOperacion.
        IDOperacion = CSistema.ObtenerIDOperacion(Me.Name, "ORDENPAGO", "OP")
        'CARGAR INFORMACION
        CargarInformacion()

        ActiveControl = txtFecha
        cbxProveedor.Focus()

        CSistema.DataGridFormat(dgvComprobantes, CSistema.NUMFormatoGrilla.ABM)
        ' Binds the empty dtCompras that CargarInformacion just built.
        ListarComprobante()

        ' Guardar saves the (empty) tax detail of the order through it.
        CDetalleImpuesto.Inicializar()

    End Sub

    ''' <summary>
    ''' Fills the supplier combo with this entity's suppliers only, then builds the empty purchase
    ''' table the new order is assembled in.
    ''' </summary>
    Public Sub CargarInformacion()

        vControles = {}
        CSistema.SqlToComboBox(cbxProveedor, "Select ID, RazonSocial From VProveedor Where IDEntidad=" & vgIDEntidad & " ", "", True)

        ' Inicializar sets vNuevo to True first, so the Else branch runs on start-up.
        If vNuevo = False Then

        Else
            Navegar(ENUMNavegar.Ultimo)
        End If

        'CREAMOS LA TABLA DE COMPRAS
        dtCompras = CSistema.ExecuteToDataTable("Select Top(0) IDTransaccion, 'Ope.'= Numero, 'Comprobante'=TipoComprobante + ' ' + Comprobante, Fecha, Condicion, [Fec. Venc.], Total, Saldo, Importe = 0 From VCompra Where IDEntidad=" & vgIDEntidad).Clone
        ' The Top(0) query above returns only the column layout, and Clone keeps that schema
        ' without rows. The aliases ('Ope.', 'Comprobante', 'Fec. Venc.', Importe) are the column
        ' names CargarComprobante fills and ListarDetalle formats.
        CSistema.dtToGrid(dgvComprobantes, dtCompras)

    End Sub

    ''' <summary>
    ''' The next number is the highest Numero for this entity, branch and terminal plus one, and
    ''' IsNull turns the no-orders case into 1: a highest of 41 gives 42, and none gives 1.
    ''' </summary>
    Public Sub Nuevo()

        'Icono de  nuevo registro
        vNuevo = True

        'Limpiamos todo
        txtNro.EditValue = CSistema.ExecuteScalar("Select IsNull((Select Max(Numero) + 1 From VOrdenPago Where IDEntidad=" & vgIDEntidad & " And IDSucursal=" & vgIDSucursal & " And IDTerminal=" & vgIDTerminal & "), 1) ", , 10)
        ' Hides the audit and void labels left over from the last loaded order.
        lblRegistro.Visible = False
        lblRegistroAnulacion.Visible = False
        lblAnulado.Visible = False
        GridControl1.DataSource = Nothing
        ' The purchases of the previous order are not carried into the new one.
        dtCompras?.Rows.Clear()
        ' vNuevo is already True here, so the header unlocks and the detail button stays enabled.
        BloquearCabecera(False)
        txtObservacion.Text = Nothing
        txtFecha.EditValue = Today
        txtCantidadTotal.Text = Nothing
        btnOpcionesDetalles.Enabled = True
        ' txtFecha ends holding the current date and time, and Guardar formats that value for
        ' @Fecha.
        txtFecha.EditValue = Now

    End Sub

    ''' <summary>
    ''' Rebinds the grid to dtCompras, focuses the last row and recomputes both totals from the
    ''' grid.
    ''' </summary>
    Public Sub ListarDetalle()

        CSistema.dtToGrid(dgvComprobantes, dtCompras)

        'Formato
        CSistema.DataGridColumnasOculas(dgvComprobantes, {"IDTransaccion"})
        CSistema.DataGridColumnasCentradas(dgvComprobantes, {"Fecha", "Condicion", "Fec. Venc"})
        CSistema.DataGridColumnasNumericas(dgvComprobantes, {"Total", "Saldo", "Importe"}, True, 3)
        dgvComprobantes.MakeRowVisible(dgvComprobantes.RowCount - 1)
        dgvComprobantes.FocusedRowHandle = dgvComprobantes.RowCount - 1

        ' The header locks once any purchase is listed, so date and supplier cannot change under
        ' lines already added. Deleting the last purchase unlocks it again.
        If dgvComprobantes.RowCount > 0 Then
            BloquearCabecera(True)
        Else
            BloquearCabecera(False)
        End If

        'Detalle
        lblTotal.Text = CSistema.FormatoNumero(CSistema.gridSumColumn(dgvComprobantes, "Total").ToString, False, 2)
        ' lblTotal above sums the purchases' Total, and lblApagar sums the Importe chosen to pay.
        ' Both are shown with 2 decimals.
        lblApagar.Text = CSistema.FormatoNumero(CSistema.gridSumColumn(dgvComprobantes, "Importe").ToString, False, 2)

    End Sub

    ''' <summary>
    ''' Looks the order up by IDTransaccion when one is passed, otherwise by the number in txtNro. A
    ''' query failure exits silently, and no match warns and falls back to Nuevo.
    ''' </summary>
    Public Sub CargarOperacion(Optional ByVal IDTransaccion As Integer = 0)

        Dim SQL As String = ""
        Dim Fecha As String
        Dim Fecha2 As String

        If IDTransaccion > 0 Then
            SQL = "Select * From VOrdenPago Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion & " "
        Else
            Dim Numero As Integer = 0
            ' An empty or non-numeric number leaves Numero at 0.
            Integer.TryParse(Convert.ToString(txtNro.EditValue), Numero)
            SQL = "Select * From VOrdenPago Where IDEntidad=" & vgIDEntidad & " And Numero=" & Numero & " "
        End If

        Dim Dttemp As DataTable = CSistema.ExecuteToDataTable(SQL)

        If Dttemp Is Nothing Then
            Exit Sub
        End If

        If Dttemp.Rows.Count = 0 Then
            MessageBox.Show("No se encontraron registros", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Nuevo()
            Exit Sub
        End If

        Dim oRow As DataRow = Dttemp.Rows(0)

        ' The parameter IDTransaccion takes the row's value, so the detail query below works even
        ' when the lookup was by number.
        IDTransaccion = oRow("IDTransaccion")

        CSistema.CargarRowEnControl(oRow, "Numero", txtNro)
        CSistema.CargarRowEnControl(oRow, "Fecha", txtFecha)

        ' Audit line: user, then the short date and time of FechaTransaccion.
        Fecha = oRow("Usuario") & " - " & CDate(oRow("FechaTransaccion")).ToShortDateString & " " & CDate(oRow("FechaTransaccion")).ToShortTimeString
        lblRegistro.Text = Fecha
        lblRegistro.Visible = True

        ' A voided order also shows who voided it and when, taken from UsuarioEliminacion and
        ' FechaEliminacion.
        If CBool(oRow("Anulado")) Then
            Fecha2 = oRow("UsuarioEliminacion") & " - " & CDate(oRow("FechaEliminacion")).ToShortDateString & " " & CDate(oRow("FechaEliminacion")).ToShortTimeString
            lblRegistroAnulacion.Text = Fecha2
            lblRegistroAnulacion.Visible = True
            lblAnulado.Visible = True
        Else
            lblRegistroAnulacion.Visible = False
            lblAnulado.Visible = False
        End If

        'DETALLES

        'Consultamos los detalles
        Dim SQLDetalle As String = ""

        If IDTransaccion > 0 Then
            SQLDetalle = "Select * From VDetalleOrdenPago Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion
        End If

        BloquearCabecera(True)
        dtDetalle = Nothing

        'Detalle
        dtDetalle = CSistema.ExecuteToDataTable(SQLDetalle)
        ' From here the grid shows dtDetalle, the saved lines, not dtCompras.
        DetalleOrdenPago()

        vNuevo = False

        ' Runs again after vNuevo is False, because the earlier call may have run while vNuevo was
        ' still True and left the detail button enabled.
        BloquearCabecera(True)

    End Sub

    ''' <summary>
    ''' Hides every column, then shows only the named ones among those the detail view returns.
    ''' </summary>
    Public Sub DetalleOrdenPago()

        'CARGAMOS LOS DETALLES
        CSistema.dtToGrid(dgvComprobantes, dtDetalle)

        'Ocultamos todas
        For i = 0 To dgvComprobantes.Columns.Count - 1
            dgvComprobantes.Columns(i).Visible = False
        Next

        'Formato
        CSistema.DataGridColumnasVisibles(dgvComprobantes, {"Ope.", "Comprobante", "Fecha", "Condicion", "Fec. Venc.", "Total", "Saldo", "Importe"})
        CSistema.DataGridColumnasNumericas(dgvComprobantes, {}, False, 2)
        CSistema.DataGridColumnasNumericas(dgvComprobantes, {"Total", "Saldo", "Importe"}, True, 3)
        dgvComprobantes.MakeRowVisible(dgvComprobantes.RowCount - 1)
        dgvComprobantes.FocusedRowHandle = dgvComprobantes.RowCount - 1

    End Sub

    ''' <summary>
    ''' Needs a supplier first. It reads Procesado, IDTransaccion and Importe from the dialog after
    ''' it is shown, and skips a purchase already in dtCompras.
    ''' </summary>
    Public Sub CargarComprobante()

        'Validar Proveedor
        If cbxProveedor.EditValue = 0 Then
            MessageBox.Show("Seleccione un proveedor!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim frm As New frmOrdenPagoAgregarComprobante
        frm.IDProveedor = cbxProveedor.EditValue
        FGMostrarFormulario(Me, frm, "OrdenPago", FormBorderStyle.FixedToolWindow, Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

        If frm.Procesado = False Then
            Exit Sub
        End If

        ' Duplicates are detected by purchase IDTransaccion.
        For Each oRow As DataRow In dtCompras.Rows

            If frm.IDTransaccion = oRow("IDTransaccion") Then
                MessageBox.Show("El comprobante ya ha sido agregado!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

        Next

        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select * From VCompra Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & frm.IDTransaccion)
        Dim newRow As DataRow

        For Each oRow As DataRow In dt.Rows

            newRow = dtCompras.NewRow

            newRow("IDTransaccion") = oRow("IDTransaccion")
            newRow("Ope.") = oRow("Numero")
            newRow("Comprobante") = oRow("Comprobante")
            newRow("Fecha") = oRow("Fecha")
            newRow("Condicion") = oRow("Condicion")
            newRow("Fec. Venc.") = oRow("FechaVencimiento")
            newRow("Total") = oRow("Total")
            newRow("Saldo") = oRow("Saldo")
            ' Total and Saldo come from the purchase, while Importe is the amount entered in the
            ' dialog.
            newRow("Importe") = frm.Importe

            dtCompras.Rows.Add(newRow)

        Next


        ListarDetalle()

    End Sub

    ''' <summary>
    ''' Uses the focused row handle as the index into dtCompras. Rows added by CargarComprobante are
    ''' in the Added state, so Delete removes them from the table outright.
    ''' </summary>
    Public Sub EliminarComprobante()


        'Si no selecciona ningun detalle
        If dgvComprobantes.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione correctamente el registro a eliminar!", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        dtCompras.Rows(dgvComprobantes.FocusedRowHandle).Delete()
        ListarDetalle()
    End Sub

    ''' <summary>
    ''' Binds dtCompras without the formatting and totals ListarDetalle applies.
    ''' </summary>
    Public Sub ListarComprobante()
        CSistema.dtToGrid(dgvComprobantes, dtCompras)
    End Sub

    ''' <summary>
    ''' Voiding (DEL) asks for confirmation first. If SpOrdenPago fails, the current order is
    ''' reloaded. Only INS and DEL do further work afterwards; other operations end after the header
    ''' call.
    ''' </summary>
    Public Sub Guardar(ByVal Operacion As CSistema.NUMOperacionesRegistro)

        If Operacion = CSistema.NUMOperacionesRegistro.DEL Then
            If MessageBox.Show("Desea anular el registro?", "Anular", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        Dim SQL As String = "Exec SpOrdenPago "

        CSistema.ConcatenarParametro(SQL, "@IDEntidad", vgIDEntidad)
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion)
        CSistema.ConcatenarParametro(SQL, "@Numero", txtNro.EditValue)
        CSistema.ConcatenarParametro(SQL, "@Fecha", CSistema.FormatoFechaBaseDatos(txtFecha.EditValue, True, False))
        CSistema.ConcatenarParametro(SQL, "@Operacion", Operacion.ToString)
        CSistema.ConcatenarParametro(SQL, "@IDOperacion", IDOperacion)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal)
        CSistema.ConcatenarParametro(SQL, "@Mensaje", "")
        CSistema.ConcatenarParametro(SQL, "@Procesado", "False")
        CSistema.ConcatenarParametro(SQL, "@IDTransaccionSalida", 0)

        Dim oRow As DataRow = Nothing
        If CSistema.ExecuteToDataTable(oRow, SQL) = False Then
            CargarOperacion(IDTransaccion)
            Exit Sub
        End If

        If Operacion = CSistema.NUMOperacionesRegistro.INS Then

            ' Guardar has no IDTransaccion parameter, so this sets the form's IDTransaccion from
            ' the row SpOrdenPago returns.
            IDTransaccion = oRow("IDTransaccion")

            If IDTransaccion > 0 Then

                ' False means an insert failed or dtCompras had no purchases. The header is then
                ' already saved but is left unprocessed and not reloaded.
                If InsertarDetalle(IDTransaccion, CSistema.NUMOperacionesRegistro.INS) = False Then
                    Exit Sub
                End If

                Try
                    SQL = "Exec SpOrdenPagoProcesar "

                    CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion)
                    CSistema.ConcatenarParametro(SQL, "@Operacion", "INS")
                    CSistema.ConcatenarParametro(SQL, "@Mensaje", "")
                    CSistema.ConcatenarParametro(SQL, "@Procesado", "False")

                    oRow = Nothing
                    If CSistema.ExecuteToDataTable(oRow, SQL) = False Then
                        CargarOperacion(IDTransaccion)
                        Exit Sub
                    End If

                    ' SpOrdenPagoProcesar reports a failure through Procesado and explains it in
                    ' Mensaje. The order then stays unprocessed, without its tax detail.
                    If CBool(oRow("Procesado")) = False Then
                        MessageBox.Show(oRow("Mensaje").ToString, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        CargarOperacion(IDTransaccion)
                        Exit Sub
                    End If

                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    CargarOperacion(IDTransaccion)
                    Exit Sub
                End Try

                'GUARDAMOS EL DETALLE DE LOS IMPUESTOS
                CDetalleImpuesto.Guardar(IDTransaccion)

                'Cargamos el Registro
                CargarOperacion(IDTransaccion)

            End If

        End If

        'SI FUE ELIMINACION
        If Operacion = CSistema.NUMOperacionesRegistro.DEL Then
            ' Reloads the order with the highest IDTransaccion in vOrdenPago, a query with no
            ' IDEntidad filter.
            IDTransaccion = CSistema.ExecuteScalar("Select Max(IDTransaccion) from vOrdenPago")
            CargarOperacion(IDTransaccion)
        End If


    End Sub

    Public Function InsertarDetalle(IDTransaccion As Integer, Operacion As CSistema.NUMOperacionesRegistro) As Boolean

        Dim Orden As Integer = 0

        'Insertar el detalle: one line per purchase added to the order (dtCompras)
        For Each oRow As DataRow In dtCompras.Rows

            Dim param() As SqlParameter = {New SqlParameter("@IDEntidad", SqlDbType.Int) With {.Value = vgIDEntidad},
                                           New SqlParameter("@IDTransaccion", SqlDbType.Int) With {.Value = IDTransaccion},
                                           New SqlParameter("@ID", SqlDbType.Int) With {.Value = Orden + 1},
                                           New SqlParameter("@IDTransaccionCompra", SqlDbType.Int) With {.Value = oRow("IDTransaccion")},
                                           New SqlParameter("@Importe", SqlDbType.Decimal) With {.Value = oRow("Importe")}}

            ' A Nothing result counts as a failed insert. The method stops at the first failure,
            ' and lines inserted before it remain.
            If CSistema.ExecuteToDataTable("Insert Into DetalleOrdenPago (IDEntidad, IDTransaccion, ID, IDTransaccionCompra, Importe) Values (@IDEntidad, @IDTransaccion, @ID, @IDTransaccionCompra, @Importe)", param) Is Nothing Then
                Return False
            End If

            Orden = Orden + 1

        Next

        If Orden > 0 Then
            Return True
        End If

        Return False

    End Function


    ''' <summary>
    ''' Date and supplier follow Bloquear, but the detail button follows vNuevo: a new order keeps
    ''' it enabled even with the header locked, and a loaded order disables it.
    ''' </summary>
    Public Sub BloquearCabecera(ByVal Bloquear As Boolean)

        txtFecha.Properties.ReadOnly = Bloquear
        cbxProveedor.Properties.ReadOnly = Bloquear

        If vNuevo = True Then
            btnOpcionesDetalles.Enabled = True
        Else
            btnOpcionesDetalles.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Returns to the last order through Navegar, the same step CargarInformacion takes when the
    ''' form starts.
    ''' </summary>
    Public Sub Cancelar()
        Navegar(ENUMNavegar.Ultimo)
    End Sub

End Class
