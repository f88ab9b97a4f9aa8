''' <summary>
''' A dialog that records how one ticket will be delivered. On load it fills the delivery combo and
''' shows the ticket number and the customer's name, address and mobile. It then overwrites address,
''' phone, comment and delivery with any row already saved for the ticket, and lists products whose
''' name contains "Delivery". Accepting, releasing and pickup each build an Exec SpTicketDelivery
''' command; when the returned row reports Procesado, they set the Procesado and Delivery properties
''' and close, so the caller reads those after the dialog ends. IDTransaccionTicket, and
''' IDTransaccionCaja for batch assignment, must be set before the form is shown.
''' </summary>
Public Class frmDeliveryTicket

    'CLASES
    Dim CSistema As New CSistema
    ''' <summary>
    ''' Filled with the form's editable controls through CargaControl; it is emptied first on each
    ''' CargarInformacion call.
    ''' </summary>
    Dim vControles() As Control

    Public Property IDTransaccionTicket As Integer
    Public Property IDTransaccionCaja As Integer
    ''' <summary>
    ''' Tells the caller whether an operation succeeded; set True only after the stored procedure
    ''' confirms, and reset by Cerrar.
    ''' </summary>
    Public Property Procesado As Boolean = False
    ''' <summary>
    ''' Shows the outcome to the caller: the chosen delivery's display text after INS, "---" after
    ''' LIBERAR or when nothing was done, "PICKUP" after a pickup.
    ''' </summary>
    Public Property Delivery As String = "---"
    ''' <summary>
    ''' Set when the ticket has no matching customer, so the caller can tell why the form closed.
    ''' </summary>
    Public Property FaltaCliente As Boolean = False

    Sub Inicializar()

        'Botones
        Me.AcceptButton = New Button
        Me.KeyPreview = True

        'Cargar Informaciones
        CargarInformacion()
        ' Must run after CargarInformacion so saved delivery data replaces the customer's default
        ' address and phone.
        ObtenerInformacion()
        'Listar
        ListarDelivery(0)

        'Formato
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.ABM)

        'Foco
        cbxDelivery.Focus()

    End Sub

    Sub CargarInformacion()

        'Controles
        ReDim vControles(-1)
        CSistema.CargaControl(vControles, txtCliente)
        CSistema.CargaControl(vControles, txtComentario)
        CSistema.CargaControl(vControles, txtDireccion)
        CSistema.CargaControl(vControles, txtDireccion)
        CSistema.CargaControl(vControles, txtTelefono)
        CSistema.CargaControl(vControles, dgvProducto)

        'Formularios
        CSistema.CargaControl(vControles, cbxDelivery)
        ' Order By 2 sorts by the second column, so the combo is ordered by delivery name.
        CSistema.SqlToComboBox(cbxDelivery, "Select ID, Nombres From VDelivery Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)

        'Datos del Cliente
        Dim dtCliente As New DataTable
        ' The join needs the ticket's IDCliente to match a customer in the same entity; a ticket
        ' without a customer returns zero rows.
        dtCliente = CSistema.ExecuteToDataTable("Select T.Numero, C.RazonSocial, C.Direccion, C.Celular From VTicket T Join VCliente C On T.IDEntidad=C.IDEntidad And T.IDCliente=C.ID Where T.IDEntidad=" & vgIDEntidad & " And  T.IDTransaccion=" & IDTransaccionTicket, "", 30, True, True, True)
        ' A Nothing result leaves the fields empty without warning; only an empty result is
        ' treated as a missing customer.
        If dtCliente Is Nothing Then
            Exit Sub
        End If
        If dtCliente.Rows.Count = 0 Then
            FaltaCliente = True
            MessageBox.Show("Seleccione un cliente primeramente antes de continuar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.Close()
            Exit Sub
        End If

        Dim rowCliente As DataRow = dtCliente.Rows(0)
        Dim titulo As String = "DELIVERY - TICKET " & rowCliente("Numero").ToString
        lblTitulo.Text = titulo
        txtCliente.EditValue = rowCliente("RazonSocial").ToString
        txtDireccion.EditValue = rowCliente("Direccion").ToString
        txtTelefono.EditValue = rowCliente("Celular").ToString

    End Sub

    Sub ObtenerInformacion()

        Dim dt As New DataTable
        ' Zero rows means nothing was saved yet, and the customer defaults stay in place.
        dt = CSistema.ExecuteToDataTable("Select * From VTicketDelivery Where IDEntidad=" & vgIDEntidad & " And  IDTransaccion=" & IDTransaccionTicket, "", 30, True, True, True)

        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim row As DataRow = dt.Rows(0)

        'Cargar
        CSistema.CargarRowEnControl(row, "IDDelivery", cbxDelivery, False)
        CSistema.CargarRowEnControl(row, "Direccion", txtDireccion, False)
        CSistema.CargarRowEnControl(row, "Telefono", txtTelefono, False)
        CSistema.CargarRowEnControl(row, "Comentario", txtComentario, False)

    End Sub

    ''' <summary>
    ''' The ID argument does not enter the query; the grid gets every price-list row for products
    ''' named like "Delivery", with Cantidad as a literal 1.
    ''' </summary>
    Sub ListarDelivery(Optional ByVal ID As Integer = 0)

        'Listar
        CSistema.SqlToDataGrid(dgv, "Select 'ID'=IDProducto, Producto, ListaPrecio, 'Cantidad'=1, Precio From VProductoListaPrecio Where IDEntidad=" & vgIDEntidad & " And Producto Like '%Delivery%' Order By Producto", "", 30, True)

        'Formato
        CSistema.DataGridColumnasBestFill(dgv, {"Producto"})
        CSistema.DataGridColumnasNumericas(dgv, {"Cantidad", "Precio"}, False, 2)

    End Sub

    Sub Procesar(ByVal Operacion As String)

        ' Only INS requires a numeric delivery ID, and only LIBERAR asks for confirmation; any
        ' other operation goes straight to the command.
        If Operacion = "INS" Then
            If IsNumeric(cbxDelivery.EditValue) = False Then
                MessageBox.Show("Seleccione un delivery para continuar", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
        End If

        If Operacion = "LIBERAR" Then
            If MessageBox.Show("Desea liberar el delivery?", "Liberar", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If

        Dim SQL As String = "Exec SpTicketDelivery"

        'Valores
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccionTicket, False)
        CSistema.ConcatenarParametro(SQL, "@IDDelivery", cbxDelivery.EditValue, False)
        CSistema.ConcatenarParametro(SQL, "@Direccion", txtDireccion.Text.ToString, False)
        CSistema.ConcatenarParametro(SQL, "@Telefono", txtTelefono.Text.ToString, False)
        CSistema.ConcatenarParametro(SQL, "@Comentario", txtComentario.Text.ToString, False)

        'Tickete

        Dim IDProducto As String = CSistema.DataGridGetCellValue(dgv, "ID")
        If IsNumeric(IDProducto) = True Then
            Dim PrecioUnitario As Decimal = CSistema.DataGridGetCellValue(dgv, "Precio")

            CSistema.ConcatenarParametro(SQL, "@IDProducto", IDProducto, False)
            CSistema.ConcatenarParametro(SQL, "@Cantidad", 1, False)
            ' For example, product 15 priced 12000 sends @IDProducto 15, @Cantidad 1 and the price
            ' formatted for the database with 2 decimals.
            CSistema.ConcatenarParametro(SQL, "@PrecioUnitario", CSistema.FormatoNumeroBaseDatos(PrecioUnitario, True, 2), False)
        End If

        CSistema.ConcatenarParametro(SQL, "@Operacion", Operacion, False)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal, False)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito, False)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal, False)

        Dim oRow As DataRow = Nothing
        ' This overload fills oRow with the result row; the code reads its Procesado and Mensaje
        ' columns.
        CSistema.ExecuteToDataTable(oRow, SQL, "", 30)

        ' On failure the procedure's message is shown and the form stays open with Procesado
        ' unchanged, so the user can correct and retry.
        If CBool(oRow("Procesado")) = False Then
            MessageBox.Show(oRow("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If Operacion = "INS" Then
            ' The combo's displayed name is stored, not its ID.
            Delivery = cbxDelivery.Text
        Else
            Delivery = "---"
        End If

        Procesado = True

        Me.Close()

    End Sub

    Sub Cerrar()
        ' Clearing Procesado makes the caller treat a cancel the same as no change.
        Procesado = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens batch assignment for the cash-box transaction, then closes this form without setting
    ''' Procesado or Delivery.
    ''' </summary>
    Sub Asignacion()

        'Inicializar Cajon de Delivery
        Dim frmNuevo As New frmDeliveryAsignacion
        frmNuevo.IDTransaccionCaja = IDTransaccionCaja

        'Propiedades
        frmNuevo.Size = New Size(My.Computer.Screen.WorkingArea.Width - 50, My.Computer.Screen.WorkingArea.Height)
        frmNuevo.Location = New Point(25, 25)

        'Mostrar el formulario
        FGMostrarFormulario(Me, frmNuevo, "Asignacion de Deliveries", Windows.Forms.FormBorderStyle.None,
                       FormStartPosition.CenterScreen, True, False, False, True)

        Me.Close()

    End Sub

    Sub Rendicion()

    End Sub

    Sub Pickup()

        ' Any answer other than Yes cancels; Yes is the default button.
        If MessageBox.Show("Desea establecer como Pickup este Ticket?", "Pickup", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        ' Pickup sends only the ticket, the operation and the session IDs; the delivery, address,
        ' comment and product fields are ignored.
        Dim SQL As String = "Exec SpTicketDelivery"

        'Valores
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccionTicket, False)

        'Operacion
        CSistema.ConcatenarParametro(SQL, "@Operacion", "PICKUP", False)

        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal, False)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito, False)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal, False)

        Dim oRow As DataRow = Nothing
        CSistema.ExecuteToDataTable(oRow, SQL, "", 30)

        If CBool(oRow("Procesado")) = False Then
            MessageBox.Show(oRow("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Delivery = "PICKUP"
        Procesado = True

        Me.Close()

    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Cerrar()
    End Sub

    Private Sub frmDeliveryTicket_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Procesar("INS")
    End Sub


    Private Sub btnLiberar_Click(sender As Object, e As EventArgs) Handles btnLiberar.Click
        Procesar("LIBERAR")
    End Sub

    ' Takes the ticket customer's registered address again, in place of the one typed.
    Private Sub btnSeleccionarDireccion1_Click(sender As Object, e As EventArgs) Handles btnSeleccionarDireccion1.Click
        ' This query binds IDEntidad and IDTransaccion as typed parameters instead of
        ' concatenating them into the text.
        Dim param() As SqlClient.SqlParameter = {New SqlClient.SqlParameter("@IDEntidad", SqlDbType.Int) With {.Value = vgIDEntidad},
                                                New SqlClient.SqlParameter("@IDTransaccion", SqlDbType.Int) With {.Value = IDTransaccionTicket}}
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select C.Direccion From VTicket T Join VCliente C On T.IDEntidad=C.IDEntidad And T.IDCliente=C.ID Where T.IDEntidad=@IDEntidad And T.IDTransaccion=@IDTransaccion", param)
        ' When the customer is not found, the typed address is kept.
        If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
            txtDireccion.EditValue = dt.Rows(0)("Direccion").ToString
        End If
    End Sub

    Private Sub btnBotones_ButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles btnBotones.ButtonClick

        ' Dispatch depends on the exact caption text, so renaming a button in the designer
        ' silently disconnects its action.
        Dim Titulo As String = e.Button.Properties.Caption

        If Titulo = "Asignacion por Lote" Then
            Asignacion()
        ElseIf Titulo = "Rendicion" Then
            Rendicion()
        ElseIf Titulo = "Pickup" Then
            Pickup()
        End If

    End Sub

End Class
