''' <summary>
''' Lists the current entity's electronic documents and runs actions on the focused one through a
''' shared CDE instance. Listar fills dgvComprobante from SPViewDEAdministrar, either by date range
''' or by comprobante text. After sending, correcting, cancelling, voiding, resending mail or
''' querying, ListarRespuesta fills dgvRespuesta from the same procedure for the focused
''' IDTransaccion; it also runs on every focus change. Each action first needs a selected row and
''' checks that row's flags in the grid. Except for deletion, each action then loads IDTransaccion
''' into CDE before calling the matching CDE method. Deletion calls a procedure chosen by document
''' type and relists on success.
''' </summary>
Public Class frmFacturacionElectronica

    'CLASES
    Dim CSistema As New CSistema
    ''' <summary>
    ''' One CDE instance serves every action, and each action sets its IDTransaccion from the
    ''' focused row right before calling it, so an ID left from an earlier action is not reused.
    ''' </summary>
    Dim CDE As New CDE
    ''' <summary>
    ''' Guard flag for Listar: true while a listing runs, so a second trigger that arrives meanwhile
    ''' returns at once instead of starting another query.
    ''' </summary>
    Dim vListando As Boolean = False

    Public Sub Inicializar()

        ' Fits the form inside the primary screen's working area with a margin, e.g. a 1920x1040
        ' area gives a 1820x990 form.
        Me.Size = New System.Drawing.Size(Screen.PrimaryScreen.WorkingArea.Width - 100, Screen.PrimaryScreen.WorkingArea.Height - 50)

        ' Clears the guard so the first Listar call is not skipped.
        vListando = False
        ' DataGrid
        CSistema.DataGridFormatoLista(dgvComprobante, False)
        CSistema.DataGridFormatoLista(dgvRespuesta, True)
        ' txtDesde is set before txtHasta because only txtHasta's change handler lists, so any
        ' listing it triggers already sees both dates of the month.
        txtDesde.EditValue = CSistema.PrimerDiaMes
        txtHasta.EditValue = CSistema.UltimoDiaMes

    End Sub

    Sub Listar(Optional PorComprobante As Boolean = False)

        ' Returns at once while another listing is running.
        If vListando = True Then
            Exit Sub
        End If

        vListando = True

        Dim SQL As String = "Exec SPViewDEAdministrar"

        ' Parameters are appended to the Exec text one by one; which ones are added depends on the
        ' search mode.
        CSistema.ConcatenarParametro(SQL, "@IDEntidad", vgIDEntidad, False)


        If PorComprobante = True Then
            ' A comprobante search needs at least three characters, e.g. "12" is refused with a
            ' message and the guard cleared, while "123" is sent trimmed.
            If txtComprobante.EditValue Is Nothing OrElse txtComprobante.EditValue.ToString.Length < 3 Then
                MessageBox.Show("Favor de ingresar 3 digitos como minimo!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                vListando = False
                Exit Sub
            Else
                CSistema.ConcatenarParametro(SQL, "@Comprobante", txtComprobante.Text.Trim, False)
            End If
        End If

        ' The date range is added only for the date search, so a comprobante search is not limited
        ' to the month shown.
        If PorComprobante = False Then
            CSistema.ConcatenarParametro(SQL, "@Desde", CSistema.FormatoFechaDesdeHastaBaseDatos(txtDesde.EditValue), False)
            CSistema.ConcatenarParametro(SQL, "@Hasta", CSistema.FormatoFechaDesdeHastaBaseDatos(txtHasta.EditValue), False)
        End If

        CSistema.ConcatenarParametro(SQL, "@Filtro", "", False)
        ' The type COMPROBANTE asks the procedure for the document list; ListarRespuesta calls the
        ' same procedure with ESTADODE for status rows.
        CSistema.ConcatenarParametro(SQL, "@Tipo", "COMPROBANTE", False)

        CSistema.SqlToDataGrid(dgvComprobante, SQL, "", 30, True)

        'Formato
        CSistema.DataGridColumnasOcultas(dgvComprobante, {"IDTransaccion", "IDEntidad"})
        CSistema.DataGridColumnasCentradas(dgvComprobante, {"Fecha"})
        ' Total is formatted with two decimals, and when vgLicenciaMonedaSistema is positive it is
        ' formatted again with the flag set to True, which overrides the first call.
        CSistema.DataGridColumnasNumericas(dgvComprobante, {"Total"}, False, 2)
        If vgLicenciaMonedaSistema > 0 Then
            CSistema.DataGridColumnasNumericas(dgvComprobante, {"Total"}, True, 2)
        End If

        ' Column widths are capped only when the query produced columns, so the lookups by name
        ' find them.
        If dgvComprobante.Columns.Count > 0 Then
            dgvComprobante.Columns("RazonSocial").MaxWidth = 150
            dgvComprobante.Columns("DEEnviado").MaxWidth = 70
            dgvComprobante.Columns("DEAprobado").MaxWidth = 70
            dgvComprobante.Columns("DERechazado").MaxWidth = 75
            dgvComprobante.Columns("DEInutilizado").MaxWidth = 75
            dgvComprobante.Columns("Estado").MaxWidth = 130
        End If

        ' Shows how many rows the listing returned.
        txtCantidad.EditValue = dgvComprobante.RowCount

        dgvComprobante.BestFitColumns()

        ' Releases the guard once the grid is filled and formatted.
        vListando = False


    End Sub

    Sub Enviar()

        If dgvComprobante.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        ' A document already marked as sent is refused, so Enviar never sends the same row twice
        ' from this form.
        Dim Enviado As Boolean = CSistema.DataGridGetCellValue(dgvComprobante, "DEEnviado")

        If Enviado = True Then
            MessageBox.Show("El documento ya ha sido enviado!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Cargamos el ID
        CDE.IDTransaccion = CSistema.DataGridGetCellValue(dgvComprobante, "IDTransaccion")

        CDE.EnviarDE(False)
        ' Refreshes the status grid so the reply from the send is visible.
        ListarRespuesta()

    End Sub

    ''' <summary>
    ''' Builds the focused document again from the current data of the sale and the customer, so
    ''' that a rejected document goes out corrected; an approved one stays as it is.
    ''' </summary>
    Sub Corregir()

        If dgvComprobante.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        ' The cell value is converted with CBool before testing, and an approved document is
        ' refused with a message.
        If CBool(CSistema.DataGridGetCellValue(dgvComprobante, "DEAprobado")) = True Then
            MessageBox.Show("El documento ya fue aprobado!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        CDE.IDTransaccion = CSistema.DataGridGetCellValue(dgvComprobante, "IDTransaccion")
        ' Uses the IDTransaccion loaded just above.
        CDE.GenerarArchivo()
        ' Shows the status after regenerating.
        ListarRespuesta()

    End Sub

    Sub ListarRespuesta()

        If dgvComprobante.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        ' Skips the query when the cell holds no number, e.g. an empty or missing value, so the
        ' Integer conversion below cannot fail.
        If Not IsNumeric(CSistema.DataGridGetCellValue(dgvComprobante, "IDTransaccion")) Then
            Exit Sub
        End If

        Dim IDTransaccion As Integer = CSistema.DataGridGetCellValue(dgvComprobante, "IDTransaccion")

        Dim SQL As String = "Exec SPViewDEAdministrar"

        CSistema.ConcatenarParametro(SQL, "@IDEntidad", vgIDEntidad, False)
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion, False)
        ' Status rows for one transaction, requested from the same procedure as the list.
        CSistema.ConcatenarParametro(SQL, "@Tipo", "ESTADODE", False)

        CSistema.SqlToDataGrid(dgvRespuesta, SQL, "", 30, True)

        dgvRespuesta.BestFitColumns()

    End Sub

    Sub KuDE()

        If dgvComprobante.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        'Cargamos el ID
        CDE.IDTransaccion = CSistema.DataGridGetCellValue(dgvComprobante, "IDTransaccion")

        ' Opens the KuDE for viewing; unlike Imprimir, FormPadre is not set here.
        CDE.KuDE(CDE.ENUMKudeOperacion.Visualizar)

    End Sub

    Sub Anular()

        If dgvComprobante.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        'Datos
        Dim DEEnviado As Boolean = CSistema.DataGridGetCellValue(dgvComprobante, "DEEnviado")
        Dim DEAprobado As Boolean = CSistema.DataGridGetCellValue(dgvComprobante, "DEAprobado")
        Dim DECancelado As Boolean = CSistema.DataGridGetCellValue(dgvComprobante, "DECancelado")

        ' Cancellation needs a document that is both sent and approved; either flag false stops
        ' here.
        If DEEnviado = False Or DEAprobado = False Then
            MessageBox.Show("Solo se pueden Anular Documentos Aprobados", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' A document already cancelled cannot be cancelled again.
        If DECancelado = True Then
            MessageBox.Show("El documento ya esta Anulado", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Confirms before the reason dialog opens; any answer other than Yes stops.
        If MessageBox.Show("Este procedimiento ANULARA el documento. Desea continuar?", "Anulacion", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        ' The same reason dialog serves voiding, told apart only by its Titulo.
        Dim frm As New frmFacturacionElectronicaInutilizacion
        frm.Titulo = "ANULAR"

        FGMostrarFormulario(Me, frm, "Motivo", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        ' Closing the dialog without processing it cancels the whole operation.
        If frm.Procesado = False Then
            Exit Sub
        End If

        CDE.IDTransaccion = CSistema.DataGridGetCellValue(dgvComprobante, "IDTransaccion")

        CDE.Anular(frm.Motivo)
        ListarRespuesta()

    End Sub

    Sub Inutilizar()

        If dgvComprobante.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        Dim DEEnviado As Boolean = CSistema.DataGridGetCellValue(dgvComprobante, "DEEnviado")

        ' Only documents never sent may be voided; sent ones must be cancelled or credited
        ' instead, as the message says.
        If DEEnviado = True Then
            MessageBox.Show("Los documentos enviados no se pueden Inutilizar! Favor procesa a su cancelacion o aplique una Nota de Credito", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim frm As New frmFacturacionElectronicaInutilizacion
        frm.Titulo = "INUTILIZAR"

        FGMostrarFormulario(Me, frm, "Motivo", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        If frm.Procesado = False Then
            Exit Sub
        End If

        'Cargamos el ID
        CDE.IDTransaccion = CSistema.DataGridGetCellValue(dgvComprobante, "IDTransaccion")

        ' The reason typed in the dialog goes to CDE with the loaded transaction.
        CDE.Inutilizar(frm.Motivo)
        ListarRespuesta()

    End Sub

    Sub ReenviarMail()

        If dgvComprobante.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        ' The dialog collects the address; nothing is resent unless it reports Procesado.
        Dim frm As New frmFacturacionElectronicaReenviarMail

        FGMostrarFormulario(Me, frm, "Mail", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)

        If frm.Procesado = False Then
            Exit Sub
        End If

        'Cargamos el ID
        CDE.IDTransaccion = CSistema.DataGridGetCellValue(dgvComprobante, "IDTransaccion")

        CDE.ReenviarMail(frm.Mail)
        ListarRespuesta()

    End Sub

    Sub Eliminar()

        If dgvComprobante.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        'Cargamos el ID
        Dim IDTransaccion As Integer = CSistema.DataGridGetCellValue(dgvComprobante, "IDTransaccion")
        ' The Documento text decides which delete procedure runs.
        Dim Documento As String = CSistema.DataGridGetCellValue(dgvComprobante, "Documento")

        ' Asks before deleting; the IDs are read first but nothing changes without Yes.
        If MessageBox.Show("Desea eliminiar el registro seleccionado?", "Eliminar", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        'Verificamos segun el documento
        Dim SQL As String = ""

        ' Only two document types are handled, e.g. "FACTURA" runs SpVentaDEEliminar, and any
        ' other text shows an error and stops.
        Select Case Documento
            Case "NOTA DE CREDITO"
                SQL = "Exec SpNotaCreditoDEEliminar"
            Case "FACTURA"
                SQL = "Exec SpVentaDEEliminar"
            Case Else
                MessageBox.Show("No se encontro el procedimiento para este tipo de documento", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
        End Select

        ' Identifies entity, user, branch, deposit and terminal alongside the transaction for the
        ' procedure.
        CSistema.ConcatenarParametro(SQL, "@IDEntidad", vgIDEntidad, False)
        CSistema.ConcatenarParametro(SQL, "@IDTransaccion", IDTransaccion, False)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario, False)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", vgIDSucursal, False)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito, False)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal, False)


        Dim Tabla As DataTable = CSistema.ExecuteToDataTable(SQL, "", 30, True, True, True)
        ' A null table or no rows ends silently with no message.
        If Tabla Is Nothing Then
            Exit Sub
        End If

        If Tabla.Rows.Count = 0 Then
            Exit Sub
        End If

        'Obtener el Estado
        Dim Procesado As Boolean = Tabla.Rows(0)("Procesado")

        ' The procedure's own Mensaje is shown either way; only a processed result relists.
        If Procesado = False Then
            MessageBox.Show(Tabla.Rows(0)("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Else
            MessageBox.Show(Tabla.Rows(0)("Mensaje").ToString, "Informacion", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Relisting also refreshes the status grid through the focus change.
            Listar()
        End If




    End Sub

    Sub Consultar()

        If dgvComprobante.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        'Cargamos el ID
        CDE.IDTransaccion = CSistema.DataGridGetCellValue(dgvComprobante, "IDTransaccion")
        ' Asks CDE for the current state and then shows the stored status rows.
        CDE.ConsultarEstado()
        ListarRespuesta()

    End Sub

    Sub Imprimir()

        If dgvComprobante.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        'Cargamos el ID
        CDE.IDTransaccion = CSistema.DataGridGetCellValue(dgvComprobante, "IDTransaccion")
        ' Printing sets FormPadre to this form before calling KuDE.
        CDE.FormPadre = Me

        CDE.KuDE(CDE.ENUMKudeOperacion.Imprimir)

    End Sub

    Sub VerArchivoJSON()

        If dgvComprobante.SelectedRowsCount = 0 Then
            Exit Sub
        End If

        'Cargamos el ID
        CDE.IDTransaccion = CSistema.DataGridGetCellValue(dgvComprobante, "IDTransaccion")

        ' Passes this form to VerArchivo along with the loaded transaction.
        CDE.VerArchivo(Me)

    End Sub

    Private Sub frmFacturacionElectronica_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub btnActualizar_Click(sender As Object, e As EventArgs) Handles btnActualizar.Click
        Listar()
    End Sub

    Private Sub txtHasta_EditValueChanged(sender As Object, e As EventArgs) Handles txtHasta.EditValueChanged
        ' Only the end date triggers a listing; changing txtDesde alone waits for this or the
        ' refresh button.
        Listar()
    End Sub

    Private Sub btnBuscarComprobante_Click(sender As Object, e As EventArgs) Handles btnBuscarComprobante.Click
        Listar(True)
    End Sub

    Private Sub txtComprobante_KeyUp(sender As Object, e As KeyEventArgs) Handles txtComprobante.KeyUp

        ' Enter in the comprobante box runs the same search as its button.
        If e.KeyCode = Keys.Enter Then
            Listar(True)
        End If

    End Sub

    Private Sub btnEnviar_Click(sender As Object, e As EventArgs) Handles btnEnviar.Click
        Enviar()
    End Sub

    Private Sub dgvComprobante_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles dgvComprobante.FocusedRowChanged
        ' Keeps the status grid in step with whichever row is focused.
        ListarRespuesta()
    End Sub

    Private Sub btnArchivoJSON_Click(sender As Object, e As EventArgs) Handles btnArchivoJSON.Click
        VerArchivoJSON()
    End Sub

    Private Sub btnVerKude_Click(sender As Object, e As EventArgs) Handles btnVerKude.Click
        KuDE()
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Imprimir()
    End Sub

    Private Sub btnInutilizar_Click(sender As Object, e As EventArgs) Handles btnInutilizar.Click
        Inutilizar()
    End Sub

    Private Sub btnConsultar_Click(sender As Object, e As EventArgs) Handles btnConsultar.Click
        Consultar()
    End Sub

    Private Sub btnReenviarMail_Click(sender As Object, e As EventArgs) Handles btnReenviarMail.Click
        ReenviarMail()
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Eliminar()
    End Sub

    Private Sub btnAnular_Click(sender As Object, e As EventArgs) Handles btnAnular.Click
        Anular()
    End Sub

    Private Sub btnCorregir_Click(sender As Object, e As EventArgs) Handles btnCorregir.Click
        Corregir()
    End Sub

End Class
