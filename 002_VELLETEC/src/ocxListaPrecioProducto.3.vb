Partial Public Class ocxListaPrecioProducto
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub chkGeneral_CheckedChanged(sender As System.Object, e As System.EventArgs)
        If chkGeneral.Checked Then
            ' Clear the chosen list before hiding it, so a general price never keeps a hidden
            ' selection.
            Me.cbxListaPrecio.EditValue = Nothing
            cbxListaPrecio.Visible = False
            lblListaPrecio.Visible = False
            btnListaPrecioNull.Visible = False
        Else
            ' Unchecking only shows the controls again; the list stays empty until one is picked.
            cbxListaPrecio.Visible = True
            lblListaPrecio.Visible = True
            btnListaPrecioNull.Visible = True
        End If
    End Sub

    Public Enum ENUMTipoReporte As Integer
        Producto = 1
    End Enum
End Class
