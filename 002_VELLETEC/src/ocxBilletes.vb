''' <summary>
''' Builds a grid of banknote buttons from the VBillete view. Each row becomes an ocxBillete with
''' the row's ARGB color and value, divided by 1000 when vgLicenciaMonedaSistema is positive, placed
''' in a new 50-percent row. Each button's Precionado is routed back here, which raises
''' BilletePresionado with the Valor of the sender's parent, the ocxBillete holding the clicked
''' button.
''' </summary>
Public Class ocxBilletes

    Dim CSistema As New CSistema

    Public Event BilletePresionado(ByVal valor As Decimal)

    Sub Inicializar()

        Dim dt As DataTable = CSistema.ExecuteToDataTable("Select * From VBillete", "", 30, False, True, True)

        For Each oRow As DataRow In dt.Rows

            Dim btn As New ocxBillete
            Dim Color As System.Drawing.Color
            Color = System.Drawing.Color.FromArgb(oRow("Color"))
            btn.Valor = oRow("Valor")

            If vgLicenciaMonedaSistema > 0 Then
                btn.Valor = oRow("Valor") / 1000
            End If

            btn.btn.Appearance.BackColor = Color
            btn.Dock = DockStyle.Fill
            AddHandler btn.Precionado, AddressOf Precionado
            TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50))
            TableLayoutPanel1.Controls.Add(btn)

        Next

    End Sub

    Public Sub Precionado(ByVal sender As System.Object, ByVal e As System.EventArgs)

        RaiseEvent BilletePresionado(sender.parent.valor)

    End Sub

End Class
