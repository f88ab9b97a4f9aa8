''' <summary>
''' Collection point (ocxTicketFunciones "BOCA DE COBRANZA"): bills of the collection platforms the
''' entity works with (OcxPlataformaCobranzaSeleccion1) paid at the register together with the
''' ticket IDTransaccionTicket of the register IDTransaccionCaja. Each collection is saved with
''' SpBocaCobranza (INS, DEL) and listed from VBocaCobranza; the ticket then shows them in its
''' BocaCobranza / BocaCobranzaTotal (VTicket).
''' </summary>
Public Class frmBocaCobranza

    Dim CSistema As New CSistema

    ''' <summary>
    ''' Both IDs must be set before the form loads. Listar filters by the ticket, and Procesar sends
    ''' both IDs with every operation.
    ''' </summary>
    Public Property IDTransaccionCaja As Integer
    Public Property IDTransaccionTicket As Integer

    Sub Inicializar()

        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.FORMAPAGO)
        OcxPlataformaCobranzaSeleccion1.Inicializar()
        ' Nuevo clears the entry fields, and Listar loads the collections already saved for this
        ' ticket.
        Nuevo()
        Listar()

    End Sub

    Sub Nuevo()

        txtReferencia.EditValue = ""
        txtImporte.EditValue = 0

    End Sub

    Sub Listar()

        Dim param() As SqlClient.SqlParameter = {New SqlClient.SqlParameter("@IDEntidad", SqlDbType.Int) With {.Value = vgIDEntidad},
                                                New SqlClient.SqlParameter("@IDTransaccionTicket", SqlDbType.Int) With {.Value = IDTransaccionTicket}}
        ' The rows come back ordered by ID, so the collections appear in the order they were
        ' saved.
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select ID, Plataforma, Referencia, Importe From VBocaCobranza Where IDEntidad=@IDEntidad And IDTransaccionTicket=@IDTransaccionTicket Order By ID", param)
        ' When the query returns Nothing, the grid and the total label keep their previous values.
        If dt Is Nothing Then
            Exit Sub
        End If

        CSistema.dtToGrid(dgv, dt)
        CSistema.DataGridColumnasOculas(dgv, {"ID"})
        ' Decimals are shown only when vgLicenciaMonedaSistema is above 0. The same test controls
        ' how the total is formatted.
        CSistema.DataGridColumnasNumericas(dgv, {"Importe"}, vgLicenciaMonedaSistema > 0)

        ' The total is summed from the DataTable rather than from the grid. For example, rows of
        ' 150 and 250.50 give 400.50. A DBNull Importe would make CDec throw.
        Dim Total As Decimal = 0
        For Each oRow As DataRow In dt.Rows
            Total = Total + CDec(oRow("Importe"))
        Next
        lblTotal.Text = "TOTAL COBRANZAS: " & CSistema.FormatoMoneda(Total, vgLicenciaMonedaSistema > 0)

    End Sub

    ''' <summary>
    ''' Runs SpBocaCobranza with the given operation and values; True when it reports Procesado.
    ''' </summary>
    Function Procesar(ByVal Operacion As String, ByVal ID As Integer) As Boolean

        ' ID is 0 for INS and the row's ID for DEL. The platform, reference and amount are read
        ' from the entry fields for both operations.
        Dim param() As SqlClient.SqlParameter = {New SqlClient.SqlParameter("@IDEntidad", SqlDbType.Int) With {.Value = vgIDEntidad},
                                                New SqlClient.SqlParameter("@Operacion", SqlDbType.VarChar) With {.Value = Operacion},
                                                New SqlClient.SqlParameter("@ID", SqlDbType.Int) With {.Value = ID},
                                                New SqlClient.SqlParameter("@IDTransaccionTicket", SqlDbType.Int) With {.Value = IDTransaccionTicket},
                                                New SqlClient.SqlParameter("@IDTransaccionCaja", SqlDbType.Int) With {.Value = IDTransaccionCaja},
                                                New SqlClient.SqlParameter("@IDPlataformaCobranza", SqlDbType.Int) With {.Value = OcxPlataformaCobranzaSeleccion1.IDPlataformaCobranza},
                                                New SqlClient.SqlParameter("@Referencia", SqlDbType.VarChar) With {.Value = txtReferencia.Text.Trim},
                                                New SqlClient.SqlParameter("@Importe", SqlDbType.Decimal) With {.Value = txtImporte.Value},
                                                New SqlClient.SqlParameter("@IDUsuario", SqlDbType.Int) With {.Value = vgIDUsuario},
                                                New SqlClient.SqlParameter("@IDTerminal", SqlDbType.Int) With {.Value = vgIDTerminal}}

        Dim dt As DataTable = CSistema.ExecuteToDataTable("SpBocaCobranza", param, "", True)
        ' When no result comes back, the method returns False without showing a message.
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            Return False
        End If

        ' The procedure's first row carries Procesado and Mensaje. Mensaje is shown only when the
        ' operation is refused.
        If CBool(dt.Rows(0)("Procesado")) = False Then
            MessageBox.Show(dt.Rows(0)("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End If

        Return True

    End Function

    Sub Agregar()

        ' A value of 0 means no platform has been picked.
        If OcxPlataformaCobranzaSeleccion1.IDPlataformaCobranza = 0 Then
            MessageBox.Show("Seleccione la plataforma de cobranza!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Zero and negative amounts are refused.
        If txtImporte.Value <= 0 Then
            MessageBox.Show("Ingrese el importe cobrado!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtImporte.Focus()
            Exit Sub
        End If

        ' On failure the fields keep what was typed, so the user can correct the entry and retry.
        If Procesar("INS", 0) = False Then
            Exit Sub
        End If

        ' After a successful insert the fields are cleared, and both the grid and the total are
        ' reloaded.
        Nuevo()
        Listar()

    End Sub

    Sub Eliminar()

        If dgv.SelectedRowsCount = 0 Then
            MessageBox.Show("Seleccione la cobranza a eliminar!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' The default button is No, so pressing Enter on the prompt does not delete.
        If MessageBox.Show("Desea eliminar la cobranza seleccionada?", "Atencion", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        ' The focused row's ID is sent, and the list is reloaded only when the procedure confirms
        ' the delete.
        If Procesar("DEL", dgv.GetRowCellValue(dgv.FocusedRowHandle, "ID")) = True Then
            Listar()
        End If

    End Sub

    Private Sub frmBocaCobranza_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        Agregar()
    End Sub

    Private Sub btnEliminar_Click(sender As Object, e As EventArgs) Handles btnEliminar.Click
        Eliminar()
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' F8 adds the entry like the Agregar button, Enter moves to the next control, and Escape
    ''' closes the form.
    ''' </summary>
    Private Sub frmBocaCobranza_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                CSistema.SelectNextControl(Me, e.KeyCode)
            Case Keys.F8
                Agregar()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

End Class
