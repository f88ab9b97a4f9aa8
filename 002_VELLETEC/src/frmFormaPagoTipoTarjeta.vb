''' <summary>
''' A card payment of frmFormaPago (TARJETA DEB / CRED) for at most the balance still owed (Total).
''' When Procesado, dtTipoTarjeta holds one row (Tipo "Credito" or "Debito", Boleta, Importe,
''' Observacion) that frmFormaPago adds to its dtTarjeta and later posts through SpPagoTarjeta.
''' The OcxTarjeta1 tile shows the card kind, the amount and its share of the balance.
''' </summary>
Public Class frmFormaPagoTipoTarjeta

    Dim CSistema As New CSistema

    Public Property Credito As Boolean
    Public Property dtTipoTarjeta As DataTable
    Public Property IDOperacion As Integer
    Public Property IDTransaccion As Integer
    Public Property IDTransaccionCaja As Integer
    Public Property Total As Decimal
    Public Property Procesado As Boolean

    Sub Inicializar()

        If vgLicenciaMonedaSistema > 0 Then
            CSistema.ConfigurarSpinEditDecimal(txtImporte)
        End If

        OcxTarjeta1.Titulo = If(Credito, "TARJETA DE CREDITO", "TARJETA DE DEBITO")
        lblTotal.Text = "SALDO: " & CSistema.FormatoMoneda(Total, vgLicenciaMonedaSistema > 0)
        txtImporte.EditValue = Total
        txtBoleta.EditValue = ""
        txtObservacion.EditValue = ""
        MostrarTarjeta()

        txtImporte.Focus()

    End Sub

    Sub MostrarTarjeta()

        OcxTarjeta1.Valor = txtImporte.Value
        If Total > 0 Then
            OcxTarjeta1.Porcentaje = Math.Round(txtImporte.Value / Total * 100, 0) & "%"
        End If

    End Sub

    Sub Aceptar()

        If txtImporte.Value <= 0 Or txtImporte.Value > Total Then
            MessageBox.Show("El importe debe ser mayor a cero y no superar el saldo!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtImporte.Focus()
            Exit Sub
        End If

        ' The voucher number is numeric where the payment grid shows it; none is taken as 0.
        Dim Boleta As String = txtBoleta.Text.Trim
        If Boleta = "" Then
            Boleta = "0"
        End If
        If IsNumeric(Boleta) = False Then
            MessageBox.Show("El numero de boleta debe ser numerico!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtBoleta.Focus()
            Exit Sub
        End If

        dtTipoTarjeta = New DataTable
        dtTipoTarjeta.Columns.Add("Tipo", GetType(String))
        dtTipoTarjeta.Columns.Add("Boleta", GetType(Decimal))
        dtTipoTarjeta.Columns.Add("Importe", GetType(Decimal))
        dtTipoTarjeta.Columns.Add("Observacion", GetType(String))
        ' frmFormaPago.Cobrar turns "Credito" into @IDTipoTarjeta 2 and "Debito" into 1.
        dtTipoTarjeta.Rows.Add(If(Credito, "Credito", "Debito"), CDec(Boleta), txtImporte.Value, txtObservacion.Text.Trim)

        Procesado = True
        Me.Close()

    End Sub

    Sub Cancelar()

        Procesado = False
        Me.Close()

    End Sub

    Private Sub frmFormaPagoTipoTarjeta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub txtImporte_EditValueChanged(sender As Object, e As EventArgs) Handles txtImporte.EditValueChanged
        MostrarTarjeta()
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Aceptar()
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Cancelar()
    End Sub

    Private Sub frmFormaPagoTipoTarjeta_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                CSistema.SelectNextControl(Me, e.KeyCode)
            Case Keys.F8
                Aceptar()
            Case Keys.Escape
                Cancelar()
        End Select
    End Sub

End Class
