' Sales date presets and row colouring for the purchase-and-sales report. The Ventas buttons only
' set txtDesdeVentas and txtHastaVentas and never call Listar, so a new range takes effect at the
' next listing. dgv_RowStyle tints Detallado rows green when Entrada is positive and red when
' Salida is, reading both values from the cells' display text.
Partial Public Class ocxReporteCompraVenta
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub btnSemanaVentas_Click(sender As System.Object, e As System.EventArgs) Handles btnSemanaVentas.Click
        Me.txtDesdeVentas.EditValue = CSistema.PrimerDiaSemana
        Me.txtHastaVentas.EditValue = Now
    End Sub

    Private Sub btnEsteMesVentas_Click(sender As System.Object, e As System.EventArgs) Handles btnEsteMesVentas.Click
        Me.txtDesdeVentas.EditValue = CSistema.PrimerDiaMes
        Me.txtHastaVentas.EditValue = Now
    End Sub

    Private Sub btnEsteAñoVentas_Click(sender As System.Object, e As System.EventArgs) Handles btnEsteAñoVentas.Click
        Me.txtDesdeVentas.EditValue = CDate("01/01/" & Now.Year)
        Me.txtHastaVentas.EditValue = Now
    End Sub

    Private Sub dgv_RowStyle(sender As System.Object, e As DevExpress.XtraGrid.Views.Grid.RowStyleEventArgs) Handles dgv.RowStyle
        ' In the Agrupado report, rows keep the default appearance.
        If Me.rdbDetallado.Checked = True Then
            Dim View As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
            ' Negative handles are not data rows, so they keep default colours.
            If e.RowHandle >= 0 Then
                Dim entrada As Decimal = View.GetRowCellDisplayText(e.RowHandle, View.Columns("Entrada"))
                Dim salida As Decimal = View.GetRowCellDisplayText(e.RowHandle, View.Columns("Salida"))
                If entrada > 0 Then
                    ' A row with Entrada 10 and Salida 0 turns green.
                    e.Appearance.BackColor = Color.FromArgb(228, 255, 223)
                End If

                ' Checked after Entrada, so a row with both keeps the red tint.
                If salida > 0 Then
                    e.Appearance.BackColor = Color.FromArgb(255, 226, 223)
                End If
            End If
        End If
    End Sub

    Public Enum ENUMTipoReporte
        Detallado = 1
        ''' <summary>
        ''' AgrupadoClasificacion1 takes the value 2, following Detallado = 1.
        ''' </summary>
        AgrupadoClasificacion1
    End Enum
End Class
