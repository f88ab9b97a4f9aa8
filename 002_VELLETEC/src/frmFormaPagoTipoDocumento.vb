''' <summary>
''' A payment of frmFormaPago with a document (a customer voucher type of VTipoComprobante) or, with
''' Transferencia, by bank transfer, for at most the balance still owed (Total). When Procesado,
''' dtTipoDocumento holds one row (Tipo, IDTipoComprobante, Boleta, Importe, Observacion) that
''' frmFormaPago adds to its dtDocumento and later posts through SpPagoDocumento.
''' </summary>
Public Class frmFormaPagoTipoDocumento

    Dim CSistema As New CSistema

    ''' <summary>
    ''' A new one-row table replaces it on each accept. Cancel leaves it unchanged.
    ''' </summary>
    Public Property dtTipoDocumento As DataTable
    Public Property IDOperacion As Integer
    Public Property IDTransaccion As Integer
    Public Property IDTransaccionCaja As Integer
    ''' <summary>
    ''' Total is the balance still owed. It is both the default amount and the upper limit in
    ''' Aceptar.
    ''' </summary>
    Public Property Total As Decimal
    Public Property Transferencia As Boolean
    Public Property Procesado As Boolean

    Dim dtTipoComprobante As DataTable

    Sub Inicializar()

        ' The spin edit is set up for decimals only under the same licence test that formats the
        ' balance.
        If vgLicenciaMonedaSistema > 0 Then
            CSistema.ConfigurarSpinEditDecimal(txtImporte)
        End If

        lblTotal.Text = "SALDO: " & CSistema.FormatoMoneda(Total, vgLicenciaMonedaSistema > 0)

        ' A transfer hides the voucher type, so Aceptar keeps Tipo "Transferencia" and
        ' IDTipoComprobante 0.
        If Transferencia = True Then
            lblTitulo.Text = "TRANSFERENCIA"
            lblBoleta.Text = "TRANSFERENCIA N°:"
            lblTipoComprobante.Visible = False
            cbxTipoComprobante.Visible = False
        Else
            Dim param() As SqlClient.SqlParameter = {New SqlClient.SqlParameter("@IDEntidad", SqlDbType.Int) With {.Value = vgIDEntidad}}
            ' Only active customer voucher types are listed. The table is kept in a field so
            ' Aceptar can look up the chosen description.
            dtTipoComprobante = CSistema.ExecuteToDataTable("Select ID, Descripcion From VTipoComprobante Where IDEntidad=@IDEntidad And Cliente=1 And Estado=1 Order By Descripcion", param)
            If dtTipoComprobante IsNot Nothing Then
                CSistema.SqlToComboBox(cbxTipoComprobante, dtTipoComprobante, "ID", "Descripcion")
            End If
        End If

        ' The amount defaults to the whole balance, so accepting at once pays everything.
        txtImporte.EditValue = Total
        txtBoleta.EditValue = ""
        txtObservacion.EditValue = ""

    End Sub

    Sub Aceptar()

        Dim Tipo As String = "Transferencia"
        Dim IDTipoComprobante As Integer = 0

        If Transferencia = False Then
            If IsNumeric(cbxTipoComprobante.EditValue) = False Then
                MessageBox.Show("Seleccione el tipo de documento!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                cbxTipoComprobante.Focus()
                Exit Sub
            End If
            IDTipoComprobante = cbxTipoComprobante.EditValue
            ' The combo is filled from this same table, so the selected ID finds its row, and Tipo
            ' becomes that row's description.
            Tipo = dtTipoComprobante.Select("ID=" & IDTipoComprobante)(0)("Descripcion").ToString
        End If

        ' With a balance of 100000, an amount of 120000 is rejected. An amount of 40000 is
        ' accepted, leaving 60000 for other payments.
        If txtImporte.Value <= 0 Or txtImporte.Value > Total Then
            MessageBox.Show("El importe debe ser mayor a cero y no superar el saldo!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtImporte.Focus()
            Exit Sub
        End If

        ' The document number is numeric where the payment grid shows it; none is taken as 0.
        Dim Boleta As String = txtBoleta.Text.Trim
        If Boleta = "" Then
            Boleta = "0"
        End If
        ' "00123" passes and is stored as 123, because the Boleta column is Decimal. "12-3" is
        ' rejected.
        If IsNumeric(Boleta) = False Then
            MessageBox.Show("El numero del documento debe ser numerico!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtBoleta.Focus()
            Exit Sub
        End If

        ' The columns are added in the same order as the values in Rows.Add below, so the two must
        ' change together.
        dtTipoDocumento = New DataTable
        dtTipoDocumento.Columns.Add("Tipo", GetType(String))
        dtTipoDocumento.Columns.Add("IDTipoComprobante", GetType(Integer))
        dtTipoDocumento.Columns.Add("Boleta", GetType(Decimal))
        dtTipoDocumento.Columns.Add("Importe", GetType(Decimal))
        dtTipoDocumento.Columns.Add("Observacion", GetType(String))
        dtTipoDocumento.Rows.Add(Tipo, IDTipoComprobante, CDec(Boleta), txtImporte.Value, txtObservacion.Text.Trim)

        ' Procesado is True only once all checks pass and dtTipoDocumento is filled.
        Procesado = True
        Me.Close()

    End Sub

    Sub Cancelar()

        Procesado = False
        Me.Close()

    End Sub

    Private Sub frmFormaPagoTipoDocumento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Aceptar()
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Cancelar()
    End Sub

    Private Sub frmFormaPagoTipoDocumento_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter moves focus, while F8 and Escape do the same as the Aceptar and Cancelar
                ' buttons.
                CSistema.SelectNextControl(Me, e.KeyCode)
            Case Keys.F8
                Aceptar()
            Case Keys.Escape
                Cancelar()
        End Select
    End Sub

End Class
