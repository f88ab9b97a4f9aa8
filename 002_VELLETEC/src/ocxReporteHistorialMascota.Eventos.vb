' Event handlers that reset the date range to this month or this year and relist, and that let the
' user choose a pet in a selection dialog. The chosen pet's ID is stored in IDMascota, which
' Listar sends as @IDMascota.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Partial Public Class ocxReporteHistorialMascota
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub btnMes_Click(sender As Object, e As EventArgs) Handles btnMes.Click
        Me.txtDesde.EditValue = CSistema.PrimerDiaMes
        Me.txtHasta.EditValue = Now
        Listar()
    End Sub

    Private Sub btnEsteAño_Click(sender As Object, e As EventArgs) Handles btnEsteAño.Click
        ' Day and month are both 1, so the string reads as January 1 whatever the culture's date
        ' order.
        Me.txtDesde.EditValue = CDate("01/01/" & Now.Year)
        Me.txtHasta.EditValue = Now
        Listar()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim frm As New frmMascotaSeleccionar
        frm.Administrador = False
        FGMostrarFormulario(Me.ParentForm, frm, "Seleccion de Mascota", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)
        ' The previous pet is cleared before the result is checked, so a dialog closed with no pet
        ' (ID 0) leaves none selected.
        Me.IDMascota = 0
        Me.lblMascota.Text = "---"
        If frm.IDMascota = 0 Then
            Exit Sub
        End If
        Me.lblMascota.Text = frm.Mascota("Nombre") & " - " & frm.Mascota("Cliente")
        Me.lblMascota.ForeColor = Color.WhiteSmoke
        ' Choosing a pet does not relist by itself; the new ID is used on the next refresh.
        Me.IDMascota = frm.IDMascota


    End Sub


End Class
