''' <summary>
''' Asks for the one line of detail that the single invoice of several tickets carries
''' (frmTicketRecuperar "Facturar": SpTicket FACTURARVARIOSDETALLE @DetalleVenta). The caller reads
''' DetalleFactura when Procesado.
''' </summary>
Public Class frmAsignarDetalleVenta

    Dim CSistema As New CSistema

    ''' <summary>
    ''' The caller may preset this value, and Inicializar shows it. After Aceptar it holds the
    ''' trimmed text.
    ''' </summary>
    Public Property DetalleFactura As String
    Public Property Procesado As Boolean

    Sub Inicializar()

        txtDetalle.EditValue = DetalleFactura
        txtDetalle.Focus()

    End Sub

    Sub Aceptar()

        ' A blank or whitespace-only detail is rejected, and the form stays open.
        If txtDetalle.Text.Trim = "" Then
            MessageBox.Show("Ingrese el detalle de la factura!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtDetalle.Focus()
            Exit Sub
        End If

        ' DetalleFactura and Procesado are both set before Close, so the caller can read them once
        ' the form has closed.
        DetalleFactura = txtDetalle.Text.Trim
        Procesado = True
        Me.Close()

    End Sub

    Sub Cancelar()

        ' Cancelar leaves DetalleFactura as it was and only marks the form as not processed.
        Procesado = False
        Me.Close()

    End Sub

    Private Sub frmAsignarDetalleVenta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Aceptar()
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Cancelar()
    End Sub

    ''' <summary>
    ''' F8 accepts like the button, and Escape cancels.
    ''' </summary>
    Private Sub frmAsignarDetalleVenta_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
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
