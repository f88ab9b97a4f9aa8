''' <summary>
''' Lists the latest invoices or credit notes for the entity in vgIDEntidad and the expedition point
''' in IDPuntoExpedicion. It shows the stamp, expiry, series and numbering of one returned row in
''' read-only boxes and can suggest the next voucher number. IDPuntoExpedicion and Factura or
''' NotaCredito must be set before the form loads, because Load calls Inicializar, which picks the
''' listing from those flags. "Sugerir Numero" stores the next number in Numero, sets Procesado to
''' True and closes the form, while "Cerrar" closes it with Procesado False, so Numero holds a
''' suggestion only when Procesado is True.
''' </summary>
Public Class frmTicketVentaVerUltimasFacturas

    Dim CSistema As New CSistema
    Public Property IDTransaccion As Integer
    Public Property Numero As Integer
    Public Property IDPuntoExpedicion As Integer
    Public Property Procesado As Boolean = False
    Public Property NotaCredito As Boolean = False
    Public Property Factura As Boolean = False

    ''' <summary>
    ''' If both flags are set, the credit-note listing runs second and replaces the invoice data in
    ''' the grid and the boxes. If neither flag is set, nothing is loaded.
    ''' </summary>
    Sub Inicializar()

        txtTimbrado.Properties.ReadOnly = True
        txtVencimiento.Properties.ReadOnly = True
        txtSerie.Properties.ReadOnly = True
        txtNumeracion.Properties.ReadOnly = True

        txtTimbrado.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtVencimiento.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtSerie.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        txtNumeracion.Properties.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center

        If Factura = True Then
            Listar()
        End If

        If NotaCredito = True Then
            ListarNotaCredito()
        End If


    End Sub
    Sub Listar()

        ' IDPuntoExpedicion is sent as the procedure's @IDTimbrado parameter.
        Dim Sql As String = "Exec SpViewUltimasFacturas @IDEntidad=" & vgIDEntidad & ", @IDTimbrado=" & IDPuntoExpedicion

        CSistema.SqlToDataGrid(dgv, Sql, "", 30, True)

        'Formato
        CSistema.DataGridColumnasNumericas(dgv, {"Total"}, False, 2)
        ' These header columns are hidden in the grid because their values appear in the text
        ' boxes instead.
        CSistema.DataGridColumnasOculas(dgv, {"Timbrado", "Serie", "Vencimiento", "Numeracion"})

        'Viene desordenado del servidor
        For i = 0 To dgv.RowCount - 1
            ' Only row 0 is read, since Exit For leaves after the first pass. An empty result
            ' skips the loop and leaves the boxes unchanged.
            txtTimbrado.EditValue = dgv.GetDataRow(i).Item("Timbrado").ToString
            txtVencimiento.EditValue = dgv.GetDataRow(i).Item("Vencimiento").ToString
            txtSerie.EditValue = dgv.GetDataRow(i).Item("Serie").ToString
            txtNumeracion.EditValue = dgv.GetDataRow(i).Item("Numeracion").ToString
            Exit For
        Next


        dgv.BestFitColumns()

    End Sub
    ''' <summary>
    ''' Does the same as Listar, but uses the credit-note procedure.
    ''' </summary>
    Sub ListarNotaCredito()

        Dim Sql As String = "Exec SpViewUltimasNotasCredito @IDEntidad=" & vgIDEntidad & ", @IDTimbrado=" & IDPuntoExpedicion

        CSistema.SqlToDataGrid(dgv, Sql, "", 30, True)

        'Formato
        CSistema.DataGridColumnasNumericas(dgv, {"Total"}, False, 2)
        CSistema.DataGridColumnasOculas(dgv, {"Timbrado", "Serie", "Vencimiento", "Numeracion"})

        'Viene desordenado del servidor
        For i = 0 To dgv.RowCount - 1
            txtTimbrado.EditValue = dgv.GetDataRow(i).Item("Timbrado").ToString
            txtVencimiento.EditValue = dgv.GetDataRow(i).Item("Vencimiento").ToString
            txtSerie.EditValue = dgv.GetDataRow(i).Item("Serie").ToString
            txtNumeracion.EditValue = dgv.GetDataRow(i).Item("Numeracion").ToString
            Exit For
        Next


        dgv.BestFitColumns()

    End Sub
    Sub SugerirNumero()

        'Facturas
        Dim ConsultaSQL As String = ""

        If Factura = True Then
            ' For example, a highest NroComprobante of 150 gives 151. With no matching rows, Max
            ' is NULL, so IsNull makes the first number 1.
            ConsultaSQL = "Select IsNull((Select Max(NroComprobante) + 1 From VVenta Where IDEntidad=" & vgIDEntidad & " And IDPuntoExpedicion=" & IDPuntoExpedicion & "), 1)"
        End If

        'Nota de Credito
        If NotaCredito = True Then
            ' When both flags are set, this query overwrites the invoice query, so the credit-note
            ' numbering is used.
            ConsultaSQL = "Select IsNull((Select Max(NroComprobante) + 1 From VNotaCredito Where IDEntidad=" & vgIDEntidad & " And IDPuntoExpedicion=" & IDPuntoExpedicion & "), 1)"
        End If

        Numero = CInt(CSistema.ExecuteScalar(ConsultaSQL, "", 10, True, True))

        Procesado = True

        Me.Close()

    End Sub
    Sub Cancelar()

        ' Numero keeps whatever value it had before.
        Procesado = False

        Me.Close()

    End Sub
    Private Sub WindowsUIButtonPanel1_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.ButtonEventArgs) Handles WindowsUIButtonPanel1.ButtonClick

        ' The match is on the exact caption text, so a renamed button would no longer trigger its
        ' action.
        Select Case e.Button.Properties.Caption
            Case "Sugerir Numero"
                SugerirNumero()

            Case "Cerrar"
                Cancelar()

        End Select

    End Sub

    Private Sub WindowsUIButtonPanel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WindowsUIButtonPanel1.Click

    End Sub

    Private Sub frmTicketVentaVerUltimasFacturas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Inicializar()

    End Sub
End Class
