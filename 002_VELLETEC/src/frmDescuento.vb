''' <summary>
''' Discount on the whole ticket (ocxTicketFunciones "DESCUENTO"). The caller passes the ticket's
''' Total and, when Procesado, adds a line of the chosen product IDProducto with the negative
''' ImporteDescuento.
''' </summary>
Public Class frmDescuento

    Dim CSistema As New CSistema

    Public Property Total As Decimal
    Public Property IDProducto As Integer
    Public Property ImporteDescuento As Decimal
    Public Property Procesado As Boolean

    ' Set while one amount box is written from the other, so they do not recalculate each other.
    Dim Calculando As Boolean = False

    Sub Inicializar()

        ' The same vgLicenciaMonedaSistema > 0 test also picks the decimals (2 or 0) used when a
        ' percentage is turned into an amount in txtPorcentaje_EditValueChanged.
        lblTotal.Text = "TOTAL: " & CSistema.FormatoMoneda(Total, vgLicenciaMonedaSistema > 0)

        Dim param(-1) As SqlClient.SqlParameter
        CSistema.SetSQLParameter(param, "@IDEntidad", vgIDEntidad)
        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select ID, Descripcion From VProducto Where IDEntidad=@IDEntidad Order By 2", param)

        ' The product named like DESCUENTO, if there is one, is offered first.
        If dt IsNot Nothing Then
            CSistema.SqlToComboBox(cbxProducto, dt, "ID", "Descripcion")
            ' Rows come sorted by Descripcion, so the first product whose upper-cased description
            ' contains DESCUENTO wins; "Descuento general" matches, and with no match the combo
            ' keeps no selection.
            For Each oRow As DataRow In dt.Rows
                If oRow("Descripcion").ToString.ToUpper.Contains("DESCUENTO") Then
                    cbxProducto.EditValue = oRow("ID")
                    Exit For
                End If
            Next
        End If

        ' Setting the percentage first fires its change handler, which also writes 0 into
        ' txtImporte.
        txtPorcentaje.Value = 0
        txtImporte.Value = 0

    End Sub

    Sub Aceptar()

        If IsNumeric(cbxProducto.EditValue) = False Then
            MessageBox.Show("Seleccione el producto del descuento!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' The accepted range is greater than 0 up to Total. With a Total of 50000, a discount of
        ' 60000 is rejected, and so is any percentage above 100, because it gives an amount above
        ' Total.
        If txtImporte.Value <= 0 Or txtImporte.Value > Total Then
            MessageBox.Show("El descuento debe ser mayor a cero y no superar el total del ticket!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' EditValue was checked as numeric above, so the implicit conversion to Integer holds.
        IDProducto = cbxProducto.EditValue
        ImporteDescuento = txtImporte.Value
        ' Procesado turns True only here, and the caller reads it together with IDProducto and
        ' ImporteDescuento after the form closes.
        Procesado = True
        Me.Close()

    End Sub

    Sub Cancelar()

        Procesado = False
        Me.Close()

    End Sub

    Private Sub frmDescuento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub txtPorcentaje_EditValueChanged(sender As Object, e As EventArgs) Handles txtPorcentaje.EditValueChanged

        If Calculando = True Then
            Exit Sub
        End If

        Calculando = True
        ' For example, a Total of 1234 at 10% gives 123.4, which rounds to 123 with 0 decimals or
        ' stays 123.40 with 2.
        txtImporte.Value = Math.Round(Total * txtPorcentaje.Value / 100, If(vgLicenciaMonedaSistema > 0, 2, 0))
        Calculando = False

    End Sub

    Private Sub txtImporte_EditValueChanged(sender As Object, e As EventArgs) Handles txtImporte.EditValueChanged

        ' A Total of 0 would divide by zero, so the percentage is left as it is.
        If Calculando = True Or Total = 0 Then
            Exit Sub
        End If

        Calculando = True
        ' For example, 15000 of a Total of 150000 gives 10. The percentage always keeps 2
        ' decimals, whatever the currency.
        txtPorcentaje.Value = Math.Round(txtImporte.Value / Total * 100, 2)
        Calculando = False

    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Aceptar()
    End Sub

    Private Sub btnSalir_Click(sender As Object, e As EventArgs) Handles btnSalir.Click
        Cancelar()
    End Sub

    Private Sub frmDescuento_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter only moves focus. F8 accepts and Escape cancels, just like the buttons.
                CSistema.SelectNextControl(Me, e.KeyCode)
            Case Keys.F8
                Aceptar()
            Case Keys.Escape
                Cancelar()
        End Select
    End Sub

End Class
