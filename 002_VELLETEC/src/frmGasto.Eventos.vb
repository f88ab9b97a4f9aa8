' Event handlers for an expense entry form: buttons for navigation, saving, voiding, closing and a
' stock query; a payment-condition switch between cash and credit; and link labels that open
' maintenance forms and reload the matching combo box. Insert, update and void all go through
' Guardar with a different operation code, and vNuevo decides between insert and update. Due-date
' and term edits hand off to CalcularVencimiento, and clicking the total recomputes tax and net
' for the focused totals row.
Partial Public Class frmGasto
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub btnAnterior_Click(sender As System.Object, e As System.EventArgs) Handles btnAnterior.Click
        Navegar(ENUMNavegar.Anterior)
    End Sub

    Private Sub btnUltimo_Click(sender As System.Object, e As System.EventArgs) Handles btnUltimo.Click
        Navegar(ENUMNavegar.Ultimo)
    End Sub

    Private Sub btnAnular_Click(sender As System.Object, e As System.EventArgs) Handles btnAnular.Click
        ' Voiding uses the same Guardar path as saving, only with the delete operation code.
        Guardar(CSistema.NUMOperacionesRegistro.DEL)
    End Sub

    Private Sub txtComprobante_GotFocus(sender As System.Object, e As System.EventArgs) Handles txtComprobante.GotFocus
        ' The receipt number is copied from txtNro only when the field has no value, so a number
        ' already typed is kept.
        If txtComprobante.EditValue = Nothing Then
            txtComprobante.EditValue = txtNro.EditValue
        End If
    End Sub

    Private Sub cbxCondicion_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbxCondicion.SelectedIndexChanged
        ' Only the exact text "CONTADO" counts as cash. Any other value is treated as credit, and
        ' the Credito flag follows the choice. Term and due date are cleared before being locked
        ' so a cash entry carries no leftover credit values.
        If cbxCondicion.EditValue = "CONTADO" Then
            txtPlazo.EditValue = Nothing
            txtVencimiento.EditValue = Nothing
            txtPlazo.Properties.ReadOnly = True
            txtVencimiento.Properties.ReadOnly = True
            Credito = False
        Else
            txtPlazo.Properties.ReadOnly = False
            txtVencimiento.Properties.ReadOnly = False
            Credito = True
        End If

    End Sub

    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles btnSalir.Click
        Me.Close()
    End Sub

    Private Sub btnGuardar_Click(sender As System.Object, e As System.EventArgs) Handles btnGuardar.Click
        If vNuevo = True Then
            Guardar(CSistema.NUMOperacionesRegistro.INS)
        Else
            Guardar(CSistema.NUMOperacionesRegistro.UPD)
        End If
    End Sub

    Private Sub btnMovimientoStock_Click(sender As System.Object, e As System.EventArgs) Handles btnMovimientoStock.Click
        Consultar()
    End Sub
    Private Sub lkComprobante_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles lkComprobante.OpenLink
        AdministrarTipoComprobante()

    End Sub

    Private Sub lkConcepto_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles lkConcepto.OpenLink
        AdministrarConcepto()

    End Sub

    Private Sub lklProveedor_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles lklProveedor.OpenLink
        Dim frm As New frmProveedor
        frm.Nuevo = True

        FGMostrarFormulario(Me, frm, "Proveedor", System.Windows.Forms.FormBorderStyle.None, System.Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)

        ' The supplier list is reloaded after the supplier form is shown, filtered by vgIDEntidad
        ' and sorted by the "RazonSocial (RUC)" text. The list must be reloaded before
        ' frm.IDProveedor is selected so a newly added supplier is present.
        CSistema.SqlToComboBox(cbxProveedor, "Select ID, 'Proveedor'= RazonSocial + ' (' + RUC + ')' From VProveedor Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)
        CSistema.CargarValorEnControl(frm.IDProveedor, cbxProveedor)

    End Sub

    ' "Sucursal:" opens the branches; the list is read again afterwards.
    Private Sub HyperLinkEdit1_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HyperLinkEdit1.OpenLink
        Dim frm As New frmSucursal
        FGMostrarFormulario(Me, frm, "Sucursales", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, True)
        Dim param() As SqlClient.SqlParameter = {New SqlClient.SqlParameter("@IDEntidad", SqlDbType.Int) With {.Value = vgIDEntidad}}
        ' This query passes the entity as a SQL parameter rather than concatenating it into the
        ' text.
        CSistema.SqlToComboBox(cbxSucursal, CSistema.ExecuteToDataTable("Select ID, Descripcion From VSucursal Where IDEntidad=@IDEntidad", param), "ID", "Descripcion")
    End Sub

    Private Sub txtVencimiento_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtVencimiento.EditValueChanged
        ' Recalculation runs only while the user is in this field. When CalcularVencimiento writes
        ' the other field from code, that field has no focus, so its handler does not fire back.
        If txtVencimiento.Focused Then
            CalcularVencimiento(False)
        End If
    End Sub

    Private Sub txtPlazo_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtPlazo.EditValueChanged
        If txtPlazo.Focused Then
            ' True means the term changed and the due date follows. False, in the due-date
            ' handler, means the opposite.
            CalcularVencimiento(True)
        End If
    End Sub

    Private Sub txtTotal_Click(sender As System.Object, e As System.EventArgs) Handles txtTotal.Click

        Dim _Total As Decimal = CSistema.DataGridGetCellValue(dgvTotales, "Total")
        Dim _dFactorDiscriminado As Decimal = CSistema.DataGridGetCellValue(dgvTotales, "FactorDiscriminado")
        Dim _dFactorImpuesto As Decimal = CSistema.DataGridGetCellValue(dgvTotales, "FactorImpuesto")
        Dim _dIVA As Decimal = 0
        Dim _dNeto As Decimal = 0
        ' For example, with Total 110, FactorDiscriminado 1.1 and FactorImpuesto 11, Neto is 100
        ' and IVA is 10. A zero or negative factor leaves that value at 0 instead of dividing by
        ' zero.
        If _dFactorDiscriminado > 0 Then _dNeto = _Total / _dFactorDiscriminado
        If _dFactorImpuesto > 0 Then _dIVA = _Total / _dFactorImpuesto

        dgvTotales.SetRowCellValue(dgvTotales.FocusedRowHandle, "IVA", _dIVA)
        dgvTotales.SetRowCellValue(dgvTotales.FocusedRowHandle, "Neto", _dNeto)

        ' Both totals are summed over every row of the grid's data source, not only the focused
        ' row.
        txtTotal.Text = CSistema.dtSumColumn(dgvTotales.GridControl.DataSource, "Total")
        txtTotalIVA.Text = CSistema.dtSumColumn(dgvTotales.GridControl.DataSource, "IVA")
    End Sub

    ''' <summary>
    ''' Navigation targets passed to Navegar, numbered 1 to 4.
    ''' </summary>
    Public Enum ENUMNavegar
        Primero = 1
        Anterior = 2
        Siguiente = 3
        Ultimo = 4
    End Enum

End Class
