''' <summary>
''' Works a sale price out of the cost (Costo, VAT included) and a markup percentage, e.g. a cost of
''' 10000 and 30 % give 13000. Procesado and Precio tell frmProducto the result.
''' </summary>
Public Class frmProductoPrecioPorcentaje

    Dim CSistema As New CSistema

    Public Property Costo As Decimal
    Public Property Precio As Decimal
    ''' <summary>
    ''' Stays False when the form is closed with Cancel or Escape, so the caller should check it
    ''' before reading Precio.
    ''' </summary>
    Public Property Procesado As Boolean

    Sub Inicializar()

        Me.KeyPreview = True

        ' With this licence value above zero, the spin edits take decimals and Calcular rounds to
        ' 2 places; otherwise prices are whole numbers.
        If vgLicenciaMonedaSistema > 0 Then
            CSistema.ConfigurarSpinEditDecimal(txtCosto)
            CSistema.ConfigurarSpinEditDecimal(txtPrecio)
        End If

        txtCosto.EditValue = Costo
        txtPorcentaje.EditValue = 0
        ' The price starts equal to the cost, which is the 0 % result.
        txtPrecio.EditValue = Costo

        Me.ActiveControl = txtPorcentaje
        txtPorcentaje.Focus()

    End Sub

    Sub Calcular()

        Dim Decimales As Integer = 0
        If vgLicenciaMonedaSistema > 0 Then
            Decimales = 2
        End If

        ' Uses the Costo property, not txtCosto, so edits to the cost box do not change the
        ' result. Math.Round rounds halves to even with 0 decimals: 1001 at 50 % gives 1502, and
        ' 1003 at 50 % gives 1504.
        txtPrecio.EditValue = Math.Round(Costo * (1 + CDec(txtPorcentaje.EditValue) / 100), Decimales)

    End Sub

    Sub Aceptar()

        ' A markup of -100 % or lower gives a price of 0 or less, which is rejected here.
        If CDec(txtPrecio.EditValue) <= 0 Then
            MessageBox.Show("Ingrese un porcentaje valido!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txtPorcentaje.Focus()
            Exit Sub
        End If

        Precio = CDec(txtPrecio.EditValue)
        Procesado = True
        Me.Close()

    End Sub

    Private Sub frmProductoPrecioPorcentaje_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub txtPorcentaje_EditValueChanged(sender As Object, e As EventArgs) Handles txtPorcentaje.EditValueChanged
        ' The focus check keeps the value set in Inicializar from recalculating, so only the
        ' user's typing triggers Calcular.
        If txtPorcentaje.Focused Then
            Calcular()
        End If
    End Sub

    Private Sub frmProductoPrecioPorcentaje_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter in the price box accepts it as typed. F8 also accepts the typed price
                ' without recalculating.
                If txtPrecio.Focused Then
                    Aceptar()
                Else
                    Calcular()
                    CSistema.SelectNextControl(Me, e.KeyCode)
                End If
            Case Keys.F8
                Aceptar()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Aceptar()
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

End Class
