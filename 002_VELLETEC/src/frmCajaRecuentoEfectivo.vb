''' <summary>
''' Cash count of a register's opening or closing (frmApertura / frmCierreCaja "Efectivo"). vdtPagos
''' holds the notes and coins (VValoresTipo: Valor, Descripcion, Cantidad, Total); the quantities are
''' typed in the grid or added one note at a time with the note buttons (OcxBilletes1). When
''' Procesado, vdtPagos holds the counted quantities and totals and TotalGeneral their sum, which
''' the caller takes as the register's amount.
''' </summary>
Public Class frmCajaRecuentoEfectivo

    Dim CSistema As New CSistema

    Public Property vdtPagos As DataTable
    Public Property TotalGeneral As Decimal
    Public Property Procesado As Boolean

    ' The count is made on a copy, so cancelling leaves the caller's table as it was.
    Dim dt As DataTable

    Sub Inicializar()

        If vdtPagos Is Nothing Then
            MessageBox.Show("No se encontraron los valores para el recuento!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        dt = vdtPagos.Copy

        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.FORMAPAGO)
        CSistema.dtToGrid(dgv, dt)
        CSistema.DataGridColumnasVisibles(dgv, {"Descripcion", "Cantidad", "Total"})
        CSistema.DataGridColumnasEditables(dgv, {"Cantidad"})
        CSistema.DataGridColumnasNumericas(dgv, {"Cantidad", "Total"})

        OcxBilletes1.Inicializar()

        Calcular()

    End Sub

    Sub Calcular()

        TotalGeneral = 0
        For Each oRow As DataRow In dt.Rows
            If IsDBNull(oRow("Cantidad")) = True Then
                oRow("Cantidad") = 0
            End If
            oRow("Total") = CDec(oRow("Valor")) * CDec(oRow("Cantidad"))
            TotalGeneral = TotalGeneral + CDec(oRow("Total"))
        Next

        lblTotal.Text = "TOTAL: " & CSistema.FormatoMoneda(TotalGeneral, False)

    End Sub

    Sub Sumar(ByVal Valor As Decimal)

        ' The note buttons show thousands when the system currency is not the local one.
        If vgLicenciaMonedaSistema > 0 Then
            Valor = Valor * 1000
        End If

        For Each oRow As DataRow In dt.Rows
            If CDec(oRow("Valor")) = Valor Then
                oRow("Cantidad") = CDec(oRow("Cantidad")) + 1
                Exit For
            End If
        Next

        Calcular()

    End Sub

    Sub Reestablecer()

        If dt Is Nothing Then
            Exit Sub
        End If

        For Each oRow As DataRow In dt.Rows
            oRow("Cantidad") = 0
        Next

        Calcular()

    End Sub

    Sub Aceptar()

        If dt Is Nothing Then
            Cancelar()
            Exit Sub
        End If

        dgv.CloseEditor()
        dgv.UpdateCurrentRow()
        Calcular()

        vdtPagos = dt
        Procesado = True
        Me.Close()

    End Sub

    Sub Cancelar()

        Procesado = False
        Me.Close()

    End Sub

    Private Sub frmCajaRecuentoEfectivo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub OcxBilletes1_BilletePresionado(valor As Decimal) Handles OcxBilletes1.BilletePresionado
        Sumar(valor)
    End Sub

    Private Sub dgv_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles dgv.CellValueChanged
        Calcular()
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Aceptar()
    End Sub

    Private Sub btnReestablecer_Click(sender As Object, e As EventArgs) Handles btnReestablecer.Click
        Reestablecer()
    End Sub

    Private Sub btnCancelar_Click(sender As Object, e As EventArgs) Handles btnCancelar.Click
        Cancelar()
    End Sub

    Private Sub frmCajaRecuentoEfectivo_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyCode
            Case Keys.F8
                Aceptar()
            Case Keys.Escape
                Cancelar()
        End Select
    End Sub

End Class
