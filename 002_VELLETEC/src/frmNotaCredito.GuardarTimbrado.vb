' Saves a credit note and manages the point of issue it is numbered under. Guardar inserts the
' header with operation INS, sends each detail row, then calls PROCESAR; if any step after the
' header fails, EliminarNC sends DEL for the new transaction. Choosing a point of issue sets
' IDTimbrado and runs CargarTimbrado, which fills the numbering fields, sets lblTipoTimbrado and
' starts the expiry and numbering alerts. Guardar depends on that state, because lblTipoTimbrado
' decides whether the electronic document is sent. IDTimbrado and the displayed value are written
' to the INI file when the form closes.
Imports ERP.Reporte
Imports ERP.Informe

Imports System.Threading
Imports System.Net.Mail

Partial Public Class frmNotaCredito
    Inherits DevExpress.XtraEditors.XtraForm

    'CLASES
    Public Delegate Sub TimbradoSeleccionadoEventHandler(ByVal vIDTimbrado As Integer, ByVal Timbrado As String)

    ''' <summary>
    ''' Inicio shares the value 1 with Primero, so the two are interchangeable when passed to
    ''' Navegar.
    ''' </summary>
    Enum ENUMNavegar
        Primero = 1
        Anterior = 2
        Siguiente = 3
        Ultimo = 4
        Inicio = Primero
    End Enum

    ''' <summary>
    ''' Runs up to three kinds of stored procedure calls in order. Each call returns a row whose
    ''' Procesado flag and Mensaje text decide whether the next step runs.
    ''' </summary>
    Sub Guardar()

        Dim SQL As String = ""
        Dim dttemp As DataRow
        Dim RowDetalle As DataRow
        dttemp = Nothing

        ' The header insert carries IDTransaccion and IDTransaccionCaja as the form holds them.
        ' The procedure returns the transaction ID that every later call uses.
        SQL = "Exec SpNotaCredito "

        'Cabecera
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion)
        CSistema.ConcatenarParametro(SQL, "@IDTransaccionCaja", IDTransaccionCaja)
        CSistema.ConcatenarParametro(SQL, "@Numero", txtNro.EditValue)
        CSistema.ConcatenarParametro(SQL, "@IDPuntoExpedicion", IDTimbrado)
        CSistema.ConcatenarParametro(SQL, "@NroComprobante", txtNroComprobante.EditValue)
        CSistema.ConcatenarParametro(SQL, "@IDCliente", OcxCliente1.IDCliente)
        CSistema.ConcatenarParametro(SQL, "@Telefono", txtTelefono.EditValue.ToString)
        CSistema.ConcatenarParametro(SQL, "@Direccion", txtDireccion.EditValue.ToString)
        CSistema.ConcatenarParametro(SQL, "@Email", txtEmail.EditValue.ToString)
        CSistema.ConcatenarParametro(SQL, "@FechaEmision", CSistema.FormatoFechaBaseDatos(txtFecha.EditValue))
        CSistema.ConcatenarParametro(SQL, "@IDTransaccionVenta", IDTransaccionFactura)
        CSistema.ConcatenarParametro(SQL, "@ParaAnulacion", chkParaAnulacion.Checked)

        'Auditoria
        CSistema.ConcatenarParametro(SQL, "@Operacion", "INS")
        CSistema.ConcatenarParametro(SQL, "@IDOperacion", IDOperacion)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal)

        ' No ID has been read back at this point, so a failure here exits with nothing to undo.
        If CSistema.ExecuteToDataTable(dttemp, SQL) = False Then
            Exit Sub
        End If

        'Obtenemos el ID para la transaccion
        If CBool(dttemp("Procesado")) = False Then
            MessageBox.Show(dttemp("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' Overwrites the form field with the new ID. The detail inserts, PROCESAR, EliminarNC and
        ' the final CargarOperacion all read this value.
        IDTransaccion = CInt(dttemp("IDTransaccion"))

        'NO PARA ANULACION
        If chkParaAnulacion.Checked = False Then
            ' Rows are sent one at a time. On the first failed row, the procedure is asked to DEL
            ' the whole transaction and the remaining rows are never sent.
            For Each RowDetalle In dtDetalle.Rows

                SQL = "Exec SpNotaCreditoDetalle"
                CSistema.ConcatenarParametro(SQL, "@IDEntidad", vgIDEntidad)
                CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion)
                CSistema.ConcatenarParametro(SQL, "@IDProducto", RowDetalle("IDProducto"))
                CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito)
                CSistema.ConcatenarParametro(SQL, "@Observacion", RowDetalle("Observacion"))
                ' Cantidad and Total are turned into strings and then formatted by
                ' FormatoNumeroBaseDatos before they are added to the command text.
                CSistema.ConcatenarParametro(SQL, "@Cantidad", CSistema.FormatoNumeroBaseDatos(RowDetalle("Cantidad").ToString))
                CSistema.ConcatenarParametro(SQL, "@Total", CSistema.FormatoNumeroBaseDatos(RowDetalle("Total").ToString))

                If Not (CSistema.ExecuteToDataTable(dttemp, SQL, , 30)) Then
                    EliminarNC(IDTransaccion)
                    Exit Sub
                End If

                If CBool(dttemp("Procesado")) = False Then
                    MessageBox.Show(dttemp("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    EliminarNC(IDTransaccion)
                    Exit Sub
                End If

            Next

            'EJECUTAMOS EL PROCESAMIENTO DE LA FACTURA
            SQL = "Exec SpNotaCredito "
            CSistema.ConcatenarParametro(SQL, "@IDEntidad", vgIDEntidad)
            CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion)
            CSistema.ConcatenarParametro(SQL, "@Operacion", "PROCESAR")
            CSistema.ConcatenarParametro(SQL, "@IDOperacion", IDOperacion)
            CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario)
            CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal)
            CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito)
            CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal)

            If CSistema.ExecuteToDataTable(dttemp, SQL) = False Then
                EliminarNC(IDTransaccion)
                Exit Sub
            End If

            If CBool(dttemp("Procesado")) = False Then
                MessageBox.Show(dttemp("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                EliminarNC(IDTransaccion)
                Exit Sub
            End If

        End If

        '---------------------
        'SI ES ELECTRONICO LLAMAR AL COPRPORATIVO
        If lblTipoTimbrado.Text = "ELECTRONICO" Then

            asyncExecutor._sistema = CSistema
            asyncExecutor.IDTransaccionFactura = IDTransaccion
            asyncExecutor.FormPadre = Me
            asyncExecutor.ExecuteAsyncDE()

        End If
        '---------------------

        MessageBox.Show(dttemp("Mensaje").ToString, "Informacion", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' A form opened to cancel an invoice closes after saving. Otherwise the saved note is
        ' reloaded by its new ID.
        If ParaAnularFactura = True Then
            Me.Close()
        Else
            CargarOperacion(IDTransaccion)
        End If


    End Sub

    ''' <summary>
    ''' Sends DEL for the given transaction with the same audit parameters as the insert. The
    ''' returned row is not examined, so a rejected delete produces no message here.
    ''' </summary>
    Sub EliminarNC(IDTransaccion As Integer)

        Dim SQL As String = ""
        Dim dttemp As DataRow
        dttemp = Nothing

        SQL = "Exec SpNotaCredito "
        CSistema.ConcatenarParametro(SQL, "@IDEntidad", vgIDEntidad)
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion)
        CSistema.ConcatenarParametro(SQL, "@Operacion", "DEL")
        CSistema.ConcatenarParametro(SQL, "@IDOperacion", IDOperacion)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal)

        If CSistema.ExecuteToDataTable(dttemp, SQL) = False Then
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Writes to a section named after the form. Runs from FormClosing, so the last point of issue
    ''' used is stored for the next session.
    ''' </summary>
    Sub GuardarInformacion()

        CArchivoInicio.IniWrite(vgArchivoINI, Me.Name, "TIMBRADO", txtTimbrado.EditValue)
        CArchivoInicio.IniWrite(vgArchivoINI, Me.Name, "IDTIMBRADO", IDTimbrado)

    End Sub

    ''' <summary>
    ''' If the picker closes without Procesado set, IDTimbrado and the loaded fields stay unchanged
    ''' and no event is raised.
    ''' </summary>
    Sub SeleccionarTimbrado()

        Dim frm As New frmTimbradoSeleccionar

        frm.IDoperacion = IDOperacion
        frm.IDSucursal = IDSucursal

        FGMostrarFormulario(Me, frm, "Timbrados", Windows.Forms.FormBorderStyle.FixedToolWindow, FormStartPosition.CenterScreen, True, False, False, True)

        If frm.Procesado = False Then
            Exit Sub
        End If

        IDTimbrado = frm.IDPuntoExpedicion
        Call CargarTimbrado()

        RaiseEvent TimbradoSeleccionado(frm.IDPuntoExpedicion, frm.PuntoExpedicion)

    End Sub

    Sub CargarTimbrado()

        Dim Row As DataRow = Nothing
        Dim SQL As String

        ' IDTimbrado and vgIDEntidad are concatenated into the query text. A failed query leaves
        ' every field as it was.
        If CSistema.ExecuteToDataTable(Row, "Select * From VPuntoExpedicion Where IDEntidad=" & vgIDEntidad & " And ID=" & IDTimbrado) = False Then
            Exit Sub
        End If

        CSistema.CargarRowEnControl(Row, "Timbrado", txtTimbrado)
        CSistema.CargarRowEnControl(Row, "Sucursal", txtSucursal)
        CSistema.CargarRowEnControl(Row, "TipoComprobante", txtTipoComprobante)
        CSistema.CargarRowEnControl(Row, "ReferenciaSucursal", txtReferenciaSucursal)
        CSistema.CargarRowEnControl(Row, "ReferenciaPunto", txtReferenciaTerminal)
        ' ProximoNumero from the point of issue is shown first, then replaced below by the highest
        ' note number on record plus one.
        CSistema.CargarRowEnControl(Row, "ProximoNumero", txtNroComprobante)
        CSistema.CargarRowEnControl(Row, "TipoTimbrado", lblTipoTimbrado)

        'Número de Comprobante
        SQL = "Select IsNull((Select Max(NroComprobante) + 1 From VNotaCredito Where IDEntidad=" & vgIDEntidad & " And IDPuntoExpedicion=" & IDTimbrado & "), 1)"
        ' IsNull makes the first note on a point of issue number 1. With an existing maximum of
        ' 57, the next number is 58.
        txtNroComprobante.EditValue = CSistema.ExecuteScalar(SQL)

        'Vencimiento
        Call AlertaFechaVencimientoTimbrado(CDate(Row("Vencimiento")))
        ' The numbering alert uses the ProximoNumero column from the row, not the number just
        ' computed from VNotaCredito.
        Call AlertaNumeracion(CInt(Row("NumeracionDesde")), CInt(Row("NumeracionHasta")), CInt(Row("ProximoNumero")))

        'Numeracion
        txtDesde.EditValue = Row("NumeracionDesde")
        txtHasta.EditValue = Row("NumeracionHasta")

        ' Only a PREIMPRESO point of issue lets the user type the voucher number. For any other
        ' type, the computed number is fixed.
        If lblTipoTimbrado.Text = "PREIMPRESO" Then
            txtNroComprobante.Properties.ReadOnly = False
        Else
            txtNroComprobante.Properties.ReadOnly = True
        End If

    End Sub

    Sub AlertaFechaVencimientoTimbrado(FechaVencimiento As Date)

        lblVencimiento.Visible = False
        ' Whole days from now until expiry. Example: 15 gives the countdown warning, 0 or less
        ' gives the expired text, and 21 or more leaves the label hidden.
        Dim Dias As Integer = CInt(DateDiff(DateInterval.Day, Now, FechaVencimiento))

        If Dias <= 20 And Dias > 0 Then
            lblVencimiento.Visible = True
            ' Timer2 is started with a one-second interval in both alert cases.
            Timer2.Start()
            Timer2.Enabled = True
            Timer2.Interval = 1000
            lblVencimiento.Text = "ATENCION!!! Faltan (" & Dias & ") dias para el venc. del timbrado"
        End If

        If Dias <= 0 Then
            lblVencimiento.Visible = True
            Timer2.Start()
            Timer2.Enabled = True
            Timer2.Interval = 1000
            lblVencimiento.Text = "ATENCION!!! El timbrado ya esta vencido."
        End If

    End Sub

    ''' <summary>
    ''' Warns when 10 percent or less of the number range is left. The remaining count and the
    ''' percentage are shown in txtResta and txtPorcentaje.
    ''' </summary>
    Sub AlertaNumeracion(Desde As Integer, Hasta As Integer, ProximoNumero As Integer)

        Dim Porcentaje As Decimal
        Dim TotalNumeracion As Integer
        Dim ProximoNumeroTemp As Integer

        lblNumeracion.Visible = False

        ' Example: Desde 1, Hasta 1000, ProximoNumero 950 gives a total of 999 and 50 left, which
        ' is about 5.0 percent, so the label is shown. When Hasta equals Desde, the divisor is
        ' zero. The Double result is then infinite or NaN, and CDec throws.
        TotalNumeracion = Hasta - Desde

        ProximoNumeroTemp = Hasta - ProximoNumero
        txtResta.EditValue = ProximoNumeroTemp

        Porcentaje = CDec((ProximoNumeroTemp / TotalNumeracion) * 100)

        txtPorcentaje.Text = Porcentaje

        ' Timer1 is started with a one-second interval once the threshold is reached.
        If Porcentaje <= 10 Then
            lblNumeracion.Visible = True
            Timer1.Start()
            Timer1.Enabled = True
            Timer1.Interval = 1000
        End If

    End Sub

    Private Sub btnAceptar_Click(sender As System.Object, e As System.EventArgs) Handles btnAceptar.Click
        Guardar()
    End Sub

    Private Sub btnSalir_Click(sender As System.Object, e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every close, including the one after saving a cancellation note, stores the current point of
    ''' issue.
    ''' </summary>
    Private Sub frmNotaCredito_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        GuardarInformacion()
    End Sub

    Private Sub frmNotaCredito_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' A form opened to cancel an invoice skips Inicializar.
        If ParaAnularFactura = True Then

        Else
            Call Inicializar()
        End If


    End Sub

    Private Sub txtComprobanteFactura_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtComprobanteFactura.EditValueChanged

    End Sub

    Private Sub frmNotaCredito_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        Select Case e.KeyCode

            Case Keys.Enter
                ' Enter moves focus through CSistema.SelectNextControl. Escape is caught but does
                ' nothing.
                CSistema.SelectNextControl(Me, e.KeyCode)

            Case Keys.Escape


        End Select

    End Sub

    Private Sub btnSeleccionarFactura_Click(sender As System.Object, e As System.EventArgs) Handles btnSeleccionarFactura.Click

        '-------------------
        AgregarComprobante()

        '-------------------

    End Sub

    Private Sub txtTimbrado_ButtonClick(sender As System.Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtTimbrado.ButtonClick
        SeleccionarTimbrado()
    End Sub

    Private Sub dgvProducto_FocusedColumnChanged(sender As System.Object, e As System.EventArgs) Handles dgvProducto.FocusedColumnChanged

        ' The grid can be edited only while the focused column's string form is "Sel" or "Cant.
        ' Devolver". Any other column sets it back to read-only.
        If dgvProducto.FocusedColumn.ToString = "Sel" Or dgvProducto.FocusedColumn.ToString = "Cant. Devolver" Then
            dgvProducto.OptionsBehavior.Editable = True
        Else

            dgvProducto.OptionsBehavior.Editable = False

        End If

    End Sub

    Private Sub btnNuevo_Click(sender As System.Object, e As System.EventArgs) Handles btnNuevo.Click
        Nuevo()
    End Sub

    Private Sub OcxCliente1_ClienteMalSeleccionado() Handles OcxCliente1.ClienteMalSeleccionado
        OcxCliente1.Limpiar()
    End Sub

    Private Sub OcxCliente1_ClienteSeleccionado(vIDCliente As Integer) Handles OcxCliente1.ClienteSeleccionado
        ' Contact fields are copied from the selected client. The user can still edit them, and
        ' Guardar sends whatever is in the boxes.
        txtTelefono.EditValue = OcxCliente1.Cliente("Telefono")
        txtDireccion.EditValue = OcxCliente1.Cliente("Direccion")
        txtEmail.EditValue = OcxCliente1.Cliente("Email")
    End Sub

    Private Sub OcxCliente1_ClienteLimpiar() Handles OcxCliente1.ClienteLimpiar
        txtTelefono.ResetText()
        txtDireccion.ResetText()
        txtEmail.ResetText()
    End Sub

    Private Sub btnCancelar_Click(sender As System.Object, e As System.EventArgs) Handles btnCancelar.Click
        Cancelar()
    End Sub

    Private Sub btnSiguiente_Click(sender As System.Object, e As System.EventArgs) Handles btnSiguiente.Click
        Call Navegar(ENUMNavegar.Siguiente)
    End Sub

    Private Sub btnAnterior_Click(sender As System.Object, e As System.EventArgs) Handles btnAnterior.Click
        Call Navegar(ENUMNavegar.Anterior)
    End Sub

    Private Sub btnUltimo_Click(sender As System.Object, e As System.EventArgs) Handles btnUltimo.Click
        Call Navegar(ENUMNavegar.Ultimo)
    End Sub

    Private Sub btnConsultarTimbrado_Click(sender As System.Object, e As System.EventArgs) Handles btnConsultarTimbrado.Click
        VerInformacionTimbrado()
    End Sub

    ''' <summary>
    ''' A successful electronic submission needs no further action on the form.
    ''' </summary>
    Private Sub asyncExecutor_DECompletado() Handles asyncExecutor.DECompletado

    End Sub

    Private Sub asyncExecutor_DEError(_Mensaje As String) Handles asyncExecutor.DEError

        ' Shows the error text reported by the async executor. The note already saved by Guardar
        ' is not deleted here.
        MessageBox.Show(_Mensaje, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)

    End Sub

    Private Sub btnAgregarDetalle_Click(sender As System.Object, e As System.EventArgs) Handles btnAgregarDetalle.Click

        AgregarDetalle()

    End Sub

    ' Takes the focused line out of the note.
    Private Sub btnBorrarDetalle_Click(sender As System.Object, e As System.EventArgs) Handles btnBorrarDetalle.Click

        ' A negative handle means no data row is focused, so there is nothing to remove.
        If dgvProducto.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        ' The row is removed only from the in-memory table. Guardar later sends just the rows left
        ' in dtDetalle.
        dtDetalle.Rows.Remove(dgvProducto.GetFocusedDataRow())
        ListarProductos()

    End Sub


End Class
