''' <summary>
''' The customer's tickets sold on credit that still have a balance (VTicket), to add to a receipt
''' (frmTicketRecibo.AgregarRecibo). Ticking a ticket (Sel) proposes its whole balance as Importe,
''' which may be lowered. When accepted, dtTicketCredito holds the chosen VTicket rows with the
''' amount paid in Importe; cancelled, it stays Nothing.
''' </summary>
Public Class frmTicketCredito

    Dim CSistema As New CSistema

    Public Property IDCliente As Integer
    Public Property IDOperacion As Integer
    Public Property IDTransaccion As Integer
    Public Property dtTicketCredito As DataTable

    ''' <summary>
    ''' Filled by Listar and read by CalcularTotal, Aceptar and the cell handler; it stays Nothing
    ''' when the query returns Nothing.
    ''' </summary>
    Dim dt As DataTable

    Sub Inicializar()

        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.FORMAPAGO)
        Listar()

    End Sub

    Sub Listar()

        Dim param() As SqlClient.SqlParameter = {New SqlClient.SqlParameter("@IDEntidad", SqlDbType.Int) With {.Value = vgIDEntidad},
                                                New SqlClient.SqlParameter("@IDCliente", SqlDbType.Int) With {.Value = IDCliente}}
        ' Only this customer's credit tickets with a positive balance that are not annulled, in
        ' ticket number order. A Nothing result leaves dt unset, and Aceptar then does nothing.
        dt = CSistema.ExecuteToDataTable("Select * From VTicket Where IDEntidad=@IDEntidad And IDCliente=@IDCliente And Credito=1 And Saldo>0 And Estado<>'Anulado' Order By Numero", param)
        If dt Is Nothing Then
            Exit Sub
        End If

        ' DefaultValue is assigned after each column is already added, so the existing rows hold
        ' DBNull. The loop gives them False and 0 so that the CBool and CDec calls below never
        ' meet a null.
        dt.Columns.Add("Sel", GetType(Boolean)).DefaultValue = False
        dt.Columns.Add("Importe", GetType(Decimal)).DefaultValue = 0D
        For Each oRow As DataRow In dt.Rows
            oRow("Sel") = False
            oRow("Importe") = 0D
        Next

        CSistema.dtToGrid(dgv, dt)
        CSistema.DataGridColumnasVisibles(dgv, {"Sel", "Numero", "Fecha", "ComprobanteVenta", "Total", "Saldo", "Importe"})
        CSistema.DataGridColumnasEditables(dgv, {"Sel", "Importe"})
        CSistema.DataGridColumnasNumericas(dgv, {"Numero", "Total", "Saldo", "Importe"}, vgLicenciaMonedaSistema > 0)
        ' Sel comes first and Importe at position 6, the last of the seven visible columns, right
        ' after Saldo.
        dgv.Columns("Sel").VisibleIndex = 0
        dgv.Columns("Importe").VisibleIndex = 6
        dgv.Columns("ComprobanteVenta").Caption = "Factura"
        dgv.Columns("Numero").Caption = "Ticket"

        CalcularTotal()

    End Sub

    Sub CalcularTotal()

        ' Only ticked rows count. For example, balances of 100 and 250, both ticked, with the
        ' second lowered to 200, give 300.
        Dim Total As Decimal = 0
        For Each oRow As DataRow In dt.Rows
            If CBool(oRow("Sel")) = True Then
                Total = Total + CDec(oRow("Importe"))
            End If
        Next

        lblTotal.Text = "TOTAL A COBRAR: " & CSistema.FormatoMoneda(Total, vgLicenciaMonedaSistema > 0)

    End Sub

    Sub Aceptar()

        If dt Is Nothing Then
            Exit Sub
        End If

        ' This commits a value still in the cell editor to its DataRow, so the checks below see
        ' the last amount typed.
        dgv.CloseEditor()
        dgv.UpdateCurrentRow()

        ' Clone copies the columns only; ImportRow then copies each valid chosen row with its
        ' values, leaving dt as it is.
        Dim dtSeleccion As DataTable = dt.Clone
        For Each oRow As DataRow In dt.Rows
            If CBool(oRow("Sel")) = True Then
                ' The first invalid ticked row stops the loop and dtTicketCredito is not set. With
                ' a Saldo of 250, an Importe of 300 or 0 is refused.
                If CDec(oRow("Importe")) <= 0 Or CDec(oRow("Importe")) > CDec(oRow("Saldo")) Then
                    MessageBox.Show("El importe del ticket " & oRow("Numero").ToString & " debe ser mayor a cero y no superar su saldo!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
                dtSeleccion.ImportRow(oRow)
            End If
        Next

        If dtSeleccion.Rows.Count = 0 Then
            MessageBox.Show("Seleccione al menos un ticket!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Assigned only after every ticked row has passed, so the caller gets either the whole
        ' selection or Nothing.
        dtTicketCredito = dtSeleccion
        Me.Close()

    End Sub

    Sub Cancelar()

        dtTicketCredito = Nothing
        Me.Close()

    End Sub

    Private Sub frmTicketCredito_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    ''' <summary>
    ''' Ticking a ticket proposes its whole balance, unticking clears the amount, and typing an
    ''' amount ticks it.
    ''' </summary>
    Private Sub dgv_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgv.CellValueChanged

        Dim oRow As DataRow = dgv.GetDataRow(e.RowHandle)
        ' No DataRow is behind this handle, so there is nothing to update.
        If oRow Is Nothing Then
            Exit Sub
        End If

        Select Case e.Column.FieldName
            Case "Sel"
                If CBool(oRow("Sel")) = True Then
                    ' An amount already typed is kept when the ticket is ticked; only an amount of
                    ' 0 takes the whole balance.
                    If CDec(oRow("Importe")) = 0 Then oRow("Importe") = oRow("Saldo")
                Else
                    oRow("Importe") = 0D
                End If
            Case "Importe"
                ' Clearing the cell stores 0, which unticks the ticket; any positive amount ticks
                ' it.
                If IsDBNull(oRow("Importe")) = True Then oRow("Importe") = 0D
                oRow("Sel") = CDec(oRow("Importe")) > 0
        End Select

        ' The total is recomputed after every edit of either column.
        CalcularTotal()

    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Aceptar()
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Cancelar()
    End Sub

    Private Sub frmTicketCredito_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.F8
                Aceptar()
            Case Keys.Escape
                Cancelar()
        End Select
    End Sub

End Class
