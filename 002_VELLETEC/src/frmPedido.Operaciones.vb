' Runs the order screen: it sets up the header controls and lists, shows the current transaction's
' detail lines in a grid, and edits those lines through the SpDetallePedido stored procedure. Each
' line operation reads the focused grid row, builds an Exec SpDetallePedido command with the
' transaction, product, user, branch, deposit and terminal, checks the Procesado flag of the
' returned row (showing Mensaje when it is false), and then calls ListarDetalle to reload the
' grid, dtDetalle and the totals. IDTransaccion is the shared key that every query and procedure
' call filters by. Inicializar must run first, because it fills vControles for EstablecerBotones
' and creates dtDetalle, which Nuevo clears.
Imports DevExpress.XtraGrid.Views.Base
Partial Public Class frmPedido
    Inherits DevExpress.XtraEditors.XtraForm

    'CONTROLES

    'CLASES

    'PROPIEDADES

    'EVENTOS
    Public Event ProductoSeleccionado As ProductoSeleccionadoEventHandler

    'VARIABLES

    'FUNCIONES PROPIAS DEL FORMULARIO
    Sub Inicializar()

        ' Assigning a fresh Button with no click handlers as AcceptButton means pressing Enter
        ' triggers nothing on the form, so the key is left to the focused editors.
        Me.AcceptButton = New Button

        'Ocultamos los controles para anulacion de documento
        lblRegistro.Visible = False
        lblAnulado.Visible = False
        lblRegistroAnulacion.Visible = False

        'Valores por defecto
        IDTransaccion = 0
        ' Zero and False mean no transaction is loaded and the form is not in insert mode, until
        ' Nuevo is called.
        vNuevo = False

        'Obtenemos los datos por defecto desde los parametros de carga
        IDOperacion = CSistema.ObtenerIDOperacion(Name, "PEDIDO", "PED")

        'Funciones
        CargarInformacion()
        ' This must come after CargarInformacion, because the button states are applied to the
        ' vControles list that CargarInformacion builds.
        EstablecerBotones(CSistema.NUMOperacionesABM.LISTAR)

        ' Focus goes to the RUC box inside the client selector, so the operator can key in the
        ' client straight away.
        txtCliente.txtRUC.Focus()

    End Sub

    ''' <summary>
    ''' Rebuilds the control list, creates the empty detail table and fills the branch, deposit and
    ''' receipt-type lists. ReDim to -1 empties vControles first, so calling it again does not
    ''' register the controls twice.
    ''' </summary>
    Sub CargarInformacion()

        'Limpiamos la bandea de controles
        ReDim vControles(-1)

        'Controles 
        CSistema.CargaControl(vControles, cbxSucursal)
        CSistema.CargaControl(vControles, txtCliente)
        CSistema.CargaControl(vControles, txtFecha)
        CSistema.CargaControl(vControles, cbxDeposito)
        CSistema.CargaControl(vControles, cbxTipoComprobante)
        CSistema.CargaControl(vControles, txtComprobante)
        CSistema.CargaControl(vControles, cbxListaPrecio)
        CSistema.CargaControl(vControles, txtObservacion)
        CSistema.CargaControl(vControles, txtCantidad)

        ' Top(0) returns the view's columns with no rows. This gives dtDetalle its schema before
        ' any line exists, so Clear and the column sums in CalcularTotales have a table to work
        ' on.
        dtDetalle = CSistema.ExecuteToDataTable("Select Top(0) * From VDetallePedido", "", 30, True, True, True)

        'Cargamos las funciones de las listas
        CSistema.SqlToComboBox(cbxSucursal, CData.GetTable("VSucursal", " ID = " & vgIDSucursal), "ID", "Descripcion")
        ' The list is filtered to the session branch, so it offers only that one branch, and it is
        ' preselected.
        cbxSucursal.EditValue = vgIDSucursal

        ' The deposit query reads cbxSucursal.EditValue, so the branch must be set on the line
        ' above first; otherwise the filter would be built from an empty value.
        CSistema.SqlToComboBox(cbxDeposito, "Select ID, Deposito From VDeposito Where IDSucursal=" & cbxSucursal.EditValue, "", True)
        cbxDeposito.EditValue = vgIDDeposito

        ' The receipt types are filtered by ID = IDOperacion, so the operation id from
        ' ObtenerIDOperacion is also used as the receipt-type id and is preselected on the next
        ' line.
        CSistema.SqlToComboBox(cbxTipoComprobante, CData.GetTable("VTipoComprobante", " ID = " & IDOperacion), "ID", "Descripcion")
        cbxTipoComprobante.EditValue = IDOperacion

    End Sub

    Sub EstablecerBotones(Operacion As CSistema.NUMOperacionesABM)

        ' Passes the mode, the detail options button and the registered controls to
        ' ControlBotonesABM, which decides their enabled state.
        CSistema.ControlBotonesABM(Operacion, btnOpcionesDetalle, vControles)

    End Sub

    ''' <summary>
    ''' Starts a new order. It switches the buttons to insert mode, proposes the next number,
    ''' empties the cart and resets the transaction id.
    ''' </summary>
    Sub Nuevo()

        'Botones
        EstablecerBotones(CSistema.NUMOperacionesABM.INS)

        'Nuevo Nro
        txtNro.EditValue = CSistema.ExecuteScalar("Select IsNull((Select Max(Numero) + 1),1) From vPedido", "", 10, True, True)

        'Limpiamos el carrito
        dtDetalle.Clear()

        ' Reloads the grid, dtDetalle and the totals from the database for the current
        ' IDTransaccion.
        ListarDetalle()

        'Nuevo ID
        IDTransaccion = 0
        ' vNuevo marks insert mode; Cancelar and Inicializar set it back to False.
        vNuevo = True

        'Foco
        Me.ActiveControl = txtCliente
        txtCliente.Focus()

    End Sub

    ''' <summary>
    ''' Only changes the button state and leaves insert mode. The grid, dtDetalle and IDTransaccion
    ''' are not touched.
    ''' </summary>
    Sub Cancelar()
        'Botones
        EstablecerBotones(CSistema.NUMOperacionesABM.DEL)

        vNuevo = False

    End Sub

    ''' <summary>
    ''' Checks the client, deposit, receipt type, receipt number, date and the line count in that
    ''' order. It stops at the first failure with a warning and returns True only when every check
    ''' passes.
    ''' </summary>
    Function ValidarDocumento(Operacion As CSistema.NUMOperacionesRegistro) As Boolean

        ' The result starts as False, so each Exit Function below returns False.
        ValidarDocumento = False

        'Cliente
        If txtCliente.Seleccionado = False Then
            MessageBox.Show("Seleccione correctamente el cliente!", "Atención!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Function
        End If

        'Deposito de Entrada
        If cbxDeposito.EditValue Is Nothing Then
            cbxDeposito.Focus()
            MessageBox.Show("Seleccione un Deposito de Entrada", "Atencion!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Function
        End If

        'Tipo de Comprobante
        If cbxTipoComprobante.EditValue Is Nothing Then
            cbxTipoComprobante.Focus()
            MessageBox.Show("Seleccione un Tipo de Comprobante", "Atencion!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Function
        End If

        'Nro de Comprobante
        If txtComprobante.EditValue Is Nothing Then
            txtComprobante.Focus()
            MessageBox.Show("Ingrese un Numero de Comprobante", "Atencion!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Function
        End If

        'Fecha
        If txtFecha.EditValue Is Nothing Then
            txtFecha.Focus()
            MessageBox.Show("Ingrese una Fecha", "Atencion!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Function
        End If

        'Debe haber por lo menos 1 detalle
        If dtDetalle.Rows.Count = 0 Then
            ' Counts the rows of dtDetalle as last reloaded by ListarDetalle, not the rows
            ' currently drawn in the grid.
            MessageBox.Show("El documento debe tener por lo menos 1 detalle!", "Atencion!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Function
        End If

        Return True

    End Function

    ''' <summary>
    ''' Binds the grid to the lines of the current transaction and then configures its look. It then
    ''' reloads dtDetalle separately and recomputes the totals, so this is the single refresh point
    ''' that every line operation calls.
    ''' </summary>
    Sub ListarDetalle()

        'Actualizamos el Detalle
        Dim SQL As String

        ' IDProducto and ID are queried even though they are hidden, because EliminarProducto,
        ' MasMenos, CantidadProducto and Observacion read them from the focused row.
        SQL = "Select IDTransaccion, ID, IDProducto, CodigoBarra, Producto, Cantidad, " & _
        " Observacion, PrecioUnitario, Total, TotalImpuesto, TotalDescuento " & _
        "From VDetallePedido Where IDTransaccion=" & IDTransaccion & " Order By ID"

        CSistema.SqlToDataGrid(dgvDetalle, SQL, "", 30, True)

        ' Captions and widths can only be set after SqlToDataGrid, because the columns are created
        ' when the data is bound.
        dgvDetalle.Columns("Cantidad").Caption = "Cant."
        dgvDetalle.Columns("PrecioUnitario").Caption = "P. Uni."
        dgvDetalle.Columns("CodigoBarra").Caption = "Cod. Barras"

        dgvDetalle.Columns("CodigoBarra").OptionsColumn.FixedWidth = True
        dgvDetalle.Columns("CodigoBarra").Width = 90
        dgvDetalle.Columns("Cantidad").OptionsColumn.FixedWidth = True
        dgvDetalle.Columns("Cantidad").Width = 55
        dgvDetalle.Columns("PrecioUnitario").OptionsColumn.FixedWidth = True
        dgvDetalle.Columns("PrecioUnitario").Width = 90
        dgvDetalle.Columns("Total").OptionsColumn.FixedWidth = True
        dgvDetalle.Columns("Total").Width = 90

        'Formato
        dgvDetalle.RowHeight = 50

        ' Single selection keeps the row operations working on exactly one focused line; only the
        ' row is highlighted, not the single cell.
        dgvDetalle.OptionsSelection.MultiSelect = False
        dgvDetalle.OptionsSelection.EnableAppearanceFocusedCell = False
        dgvDetalle.OptionsSelection.EnableAppearanceFocusedRow = True
        dgvDetalle.OptionsSelection.EnableAppearanceHideSelection = False

        'Mostramos las columnas necesarias
        dgvDetalle.OptionsView.ShowIndicator = False
        ' Only these five columns are shown; the IDs, observation and tax and discount totals stay
        ' in the data source and can still be read by the row operations.
        CSistema.DataGridColumnasVisibles(dgvDetalle, {"CodigoBarra", "Producto", "Cantidad", "PrecioUnitario", "Total"})

        ''Numericos
        CSistema.DataGridColumnasNumericas(dgvDetalle, {"PrecioUnitario", "Total"}, False, 2)
        ' Quantities get two-decimal formatting only when the TPV setting CantidadesconDecimales
        ' is true; otherwise the column keeps its default format.
        If CBool(vgConfiguracionesTPV("CantidadesconDecimales")) Then
            CSistema.DataGridColumnasNumericas(dgvDetalle, {"Cantidad"}, True, 2)
        End If

        ' This parameterised Select * loads every column of the view, including TotalDiscriminado
        ' and TotalIVA, which the grid query does not fetch and CalcularTotales needs.
        dtDetalle = CSistema.ExecuteToDataTable("Select * From VDetallePedido Where IDTransaccion=@IDTransaccion Order By ID", {New SqlClient.SqlParameter("@IDTransaccion", IDTransaccion)})

        'Subtotales
        CalcularTotales()

        'Total
        Total = CSistema.gridSumColumn(dgvDetalle, "Total")

        'Seleccionar ultima fila
        dgvDetalle.MakeRowVisible(dgvDetalle.RowCount - 1)
        ' The query orders by ID, so the last handle is the newest line; with 3 rows, RowCount - 1
        ' = 2, which focuses the third row.
        dgvDetalle.FocusedRowHandle = dgvDetalle.RowCount - 1

    End Sub

    ''' <summary>
    ''' Deletes the focused line by sending DEL to the procedure with the transaction and product
    ''' id. The line's own ID is not sent.
    ''' </summary>
    Sub EliminarProducto()

        Dim IDProducto As Integer
        Dim ID As Integer
        Dim Cantidad As Decimal
        Dim SQL As String
        Dim dtResultado As DataRow

        'Selecciona item
        If dgvDetalle.SelectedRowsCount = 0 Then
            ' With no row selected there is nothing to delete, so the method does nothing.
            Exit Sub
        End If

        'Recibe parametros
        IDProducto = CSistema.DataGridGetCellValue(dgvDetalle, "IDProducto")
        ID = CSistema.DataGridGetCellValue(dgvDetalle, "ID")
        Cantidad = CSistema.DataGridGetCellValue(dgvDetalle, "Cantidad")

        'Preparamos la consulta
        SQL = "Exec SpDetallePedido "
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion, False)
        CSistema.ConcatenarParametro(SQL, "@IDProducto", IDProducto, False)
        CSistema.ConcatenarParametro(SQL, "@Operacion", "DEL", False)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal, False)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito, False)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal, False)

        'Ejecutamos el SQL
        If CSistema.ExecuteToDataTable(dtResultado, SQL, "", 30) = False Then
            ' ExecuteToDataTable fills dtResultado with the procedure's result row. When it
            ' returns False the method stops and the grid is left as it was.
            Exit Sub
        End If

        'Verificamos que no haya errores
        If CBool(dtResultado("Procesado")) = False Then
            ' The procedure reports rule failures through Procesado and Mensaje instead of raising
            ' an error, so the message is shown and the refresh is skipped.
            MessageBox.Show(dtResultado("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        'Actualizamos el Detalle
        ListarDetalle()

    End Sub

    Sub MasMenos(vOperacion As String)

        Dim IDProducto As Integer
        Dim ID As Integer
        Dim Kilo As Boolean
        Dim SQL As String
        Dim dtResultado As DataRow

        'Selecciona item
        If dgvDetalle.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        'Recibe parametros
        IDProducto = CSistema.DataGridGetCellValue(dgvDetalle, "IDProducto")
        ID = CSistema.DataGridGetCellValue(dgvDetalle, "ID")

        'Verifica si el producto es por kilo
        Kilo = CSistema.ExecuteScalar("Select kilo from producto where id = " & IDProducto, "", 10, True, True)
        ' Products sold by weight are skipped without a message, so plus and minus never change
        ' them; their quantity goes through CantidadProducto instead.
        If Kilo = True Then
            Exit Sub
        End If

        'Preparamos la consulta
        SQL = "Exec SpDetallePedido "
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion, False)
        CSistema.ConcatenarParametro(SQL, "@IDProducto", IDProducto, False)
        CSistema.ConcatenarParametro(SQL, "@Operacion", vOperacion, False)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal, False)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito, False)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal, False)

        'Ejecutamos el SQL
        If CSistema.ExecuteToDataTable(dtResultado, SQL, "", 30) = False Then
            Exit Sub
        End If

        'Verificamos que no haya errores
        If CBool(dtResultado("Procesado")) = False Then
            MessageBox.Show(dtResultado("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        'Actualizamos el Detalle
        ListarDetalle()

    End Sub

    ''' <summary>
    ''' Sends vOperacion with an explicit quantity. The quantity defaults to 1, or comes from the
    ''' quantity dialog when vDefinirCantidad is True; cancelling the dialog aborts without calling
    ''' the procedure.
    ''' </summary>
    Sub CantidadProducto(vOperacion As String, Optional vDefinirCantidad As Boolean = False)

        Dim IDProducto As Integer
        Dim ID As Integer
        Dim Cantidad As Decimal
        Dim SQL As String
        Dim dtResultado As DataRow
        Dim frm As frmTicketProductoCantidad

        'Selecciona item
        If dgvDetalle.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        'Recibe parametros
        IDProducto = CSistema.DataGridGetCellValue(dgvDetalle, "IDProducto")
        ID = CSistema.DataGridGetCellValue(dgvDetalle, "ID")
        Cantidad = 1

        'Definir la cantidad del producto
        If vDefinirCantidad = True Then

            frm = New frmTicketProductoCantidad
            ' The dialog is told whether the product is sold by weight. The lookup is filtered by
            ' the session entity as well as the product id.
            frm.Kilo = CSistema.ExecuteScalar("Select Kilo from Producto where IDEntidad=" & vgIDEntidad & " And ID = " & IDProducto, "", 10, True, True)

            ' Procesado and Cantidad are read right after this call, so the dialog must have
            ' closed by then for its values to be final.
            FGMostrarFormulario(Me.ParentForm, frm, "Cantidad", FormBorderStyle.FixedToolWindow, FormStartPosition.CenterScreen, True, False, False, False)

            If frm.Procesado = False Then
                Exit Sub
            End If

            Cantidad = frm.Cantidad

        End If

        'Preparamos la consulta
        SQL = "Exec SpDetallePedido "
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion, False)
        CSistema.ConcatenarParametro(SQL, "@IDProducto", IDProducto, False)
        ' The quantity is formatted with 2 decimals here, while Insertar formats it with 3.
        CSistema.ConcatenarParametro(SQL, "@Cantidad", CSistema.FormatoNumeroBaseDatos(Cantidad, True, 2), False)
        CSistema.ConcatenarParametro(SQL, "@Operacion", vOperacion, False)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal, False)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito, False)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal, False)

        'Ejecutamos el SQL
        If CSistema.ExecuteToDataTable(dtResultado, SQL, "", 30) = False Then
            Exit Sub
        End If

        'Verificamos que no haya errores
        If CBool(dtResultado("Procesado")) = False Then
            MessageBox.Show(dtResultado("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        'Actualizamos el Detalle
        ListarDetalle()

    End Sub

    ''' <summary>
    ''' Opens the observation dialog with the line's transaction, product and line ids. When it is
    ''' confirmed, the text it returns is sent with operation OBS.
    ''' </summary>
    Sub Observacion()

        Dim IDProducto As Integer
        Dim ID As Integer
        Dim SQL As String
        Dim dtResultado As DataRow
        Dim frm As frmTicketDetalleObservacion

        'Selecciona item
        If dgvDetalle.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        'Recibe parametros
        IDProducto = CSistema.DataGridGetCellValue(dgvDetalle, "IDProducto")
        ID = CSistema.DataGridGetCellValue(dgvDetalle, "ID")

        'Observar el Detalle
        frm = New frmTicketDetalleObservacion
        frm.IDTransaccion = IDTransaccion
        frm.IDProducto = IDProducto
        frm.ID = ID

        ' If the dialog is closed without confirming, Procesado stays False and the method exits
        ' below without changing anything.
        FGMostrarFormulario(Me.ParentForm, frm, "Observacion", FormBorderStyle.FixedToolWindow, FormStartPosition.CenterScreen, True, False, False, True)

        If frm.Procesado = False Then
            Exit Sub
        End If

        'Preparamos la consulta
        SQL = "Exec SpDetallePedido "
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion, False)
        CSistema.ConcatenarParametro(SQL, "@IDProducto", IDProducto, False)
        CSistema.ConcatenarParametro(SQL, "@Observacion", frm.Observacion, False)
        CSistema.ConcatenarParametro(SQL, "@Operacion", "OBS", False)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal, False)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito, False)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal, False)

        'Ejecutamos el SQL
        If CSistema.ExecuteToDataTable(dtResultado, SQL, "", 30) = False Then
            Exit Sub
        End If

        'Verificamos que no haya errores
        If CBool(dtResultado("Procesado")) = False Then
            MessageBox.Show(dtResultado("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        'Actualizamos el Detalle
        ListarDetalle()

    End Sub

    ''' <summary>
    ''' Public entry point that adds a product line with operation INS. Only IDProducto, Cantidad
    ''' and PrecioUnitario are passed on to the procedure. Before that, the database function
    ''' FCantidadDetalleTicket is checked for this transaction, and a False result blocks the insert
    ''' with a warning.
    ''' </summary>
    Public Sub Insertar(ByVal IDProducto As Integer, ByVal Cantidad As Decimal, Optional ByVal PrecioUnitario As Decimal = 0, Optional ByVal Observacion As String = "", Optional ByVal IDImpuesto As Integer = 0, Optional ByVal PorcentajeDescuento As Decimal = 0, Optional ByVal DescuentoUnitario As Decimal = 0)

        Dim SQL As String

        'Limite de Items por Ticket
        If CSistema.ExecuteScalar("select dbo.FCantidadDetalleTicket(" & IDTransaccion & ")", "", 10, True, True) = False Then
            MessageBox.Show("Se ha exedido la cantidad de Items por Ticket", "Atencion!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim dtResultado As DataRow

        'Preparamos la consulta
        SQL = "Exec SpDetallePedido "
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion, False)
        CSistema.ConcatenarParametro(SQL, "@IDProducto", IDProducto, False)
        ' The quantity keeps 3 decimals, so a weighed amount such as 1.255 is not cut to two
        ' places.
        CSistema.ConcatenarParametro(SQL, "@Cantidad", CSistema.FormatoNumeroBaseDatos(Cantidad, True, 3), False)
        ' The price goes through the currency formatter rather than the number formatter used for
        ' quantities.
        CSistema.ConcatenarParametro(SQL, "@PrecioUnitario", CSistema.FormatoMonedaBaseDatos(PrecioUnitario, True), False)
        CSistema.ConcatenarParametro(SQL, "@Operacion", "INS", False)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal, False)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito, False)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal, False)

        'Ejecutamos el SQL
        If CSistema.ExecuteToDataTable(dtResultado, SQL, "", 30) = False Then
            Exit Sub
        End If

        'Verificamos que no haya errores
        If CBool(dtResultado("Procesado")) = False Then
            MessageBox.Show(dtResultado("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        'Actualizamos el Detalle
        ListarDetalle()

    End Sub

    ''' <summary>
    ''' Pressing Delete while the grid has focus removes the focused line through EliminarProducto.
    ''' </summary>
    Private Sub GridControl1_KeyUp(sender As Object, e As KeyEventArgs) Handles GridControl1.KeyUp

        Select Case e.KeyCode
            Case Keys.Delete
                EliminarProducto()
        End Select

    End Sub

    ''' <summary>
    ''' There is no Handles clause, so this only runs if it is attached with AddHandler; it calls
    ''' Anular.
    ''' </summary>
    Private Sub EliminarToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs)

        Anular()

    End Sub

    ''' <summary>
    ''' Like Nuevo, it switches to insert mode and proposes the next number. Unlike Nuevo, it keeps
    ''' dtDetalle, the grid lines and IDTransaccion, and does not change vNuevo.
    ''' </summary>
    Sub Clonar()
        'Botones
        EstablecerBotones(CSistema.NUMOperacionesABM.INS)

        'Nuevo Nro
        txtNro.EditValue = CSistema.ExecuteScalar("Select IsNull((Select Max(Numero) + 1),1) From vPedido", "", 10, True, True)

        'Foco
        Me.ActiveControl = txtCliente
        txtCliente.Focus()

    End Sub

    ''' <summary>
    ''' Adds up columns of dtDetalle, not of the grid. For example, two lines with Total 1500 and
    ''' 2500.5 sum to 4000.5, shown with two decimals. dtDetalle must hold the Total,
    ''' TotalDiscriminado and TotalIVA columns, which the Select * in ListarDetalle provides.
    ''' </summary>
    Sub CalcularTotales()

        'Subtotales
        txtTotal.Text = CSistema.FormatoNumero(CSistema.dtSumColumn(dtDetalle, "Total"), False, 2)
        txtTotalDiscriminado.Text = CSistema.FormatoNumero(CSistema.dtSumColumn(dtDetalle, "TotalDiscriminado"), False, 2)
        txtTotalIVA.Text = CSistema.FormatoNumero(CSistema.dtSumColumn(dtDetalle, "TotalIVA"), False, 2)

    End Sub

    ''' <summary>
    ''' The body is empty, so calling Buscar has no effect.
    ''' </summary>
    Sub Buscar()

    End Sub

End Class
