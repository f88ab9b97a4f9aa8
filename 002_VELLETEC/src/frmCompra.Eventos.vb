' Handles events on the purchase form. Choosing a branch reloads the deposit combo, filtered by
' the current entity and that branch. The voucher-type and supplier links open their forms, then
' reload the matching combo and pass the ID exposed by the opened form to CargarValorEnControl.
' Term and due-date edits call CalcularVencimiento, and Enter or Tab in the stamp expiry field
' moves focus to the barcode input.
Partial Public Class frmCompra
    Inherits DevExpress.XtraEditors.XtraForm

    'Clases

    'Eventos
    Public Delegate Sub ProductoSeleccionadoEventHandler(ByVal Referencia As Integer, ByVal Descripcion As String, ByVal Cantidad As Decimal, ByVal Costo As Decimal)

    ''' <summary>
    ''' Values start at 1, so no member equals 0, the default of an unset variable.
    ''' </summary>
    Enum ENUMNavegar
        Primero = 1
        Anterior = 2
        Siguiente = 3
        Ultimo = 4
    End Enum

#Region "FUNCIONES"

#End Region

#Region "EVENTOS"

    Private Sub cbxSucursal_EditValueChanged(sender As Object, e As EventArgs) Handles cbxSucursal.EditValueChanged

        ' With no branch selected, the deposit list is left as it was rather than queried without
        ' a branch.
        If cbxSucursal.EditValue Is Nothing Then
            Exit Sub
        End If

        'Filtrar Deposito
        CSistema.SqlToComboBox(cbxDeposito, "Select ID, Deposito From VDeposito Where IDEntidad=" & vgIDEntidad & " And IDSucursal = " & cbxSucursal.EditValue, "", True)

    End Sub

    Private Sub lkComprobante_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles lkComprobante.OpenLink
        Dim frm As New frmTipoComprobante
        frm.vIDOperacion = IDOperacion
        FGMostrarFormulario(Me, frm, "TipoComprobante ", Windows.Forms.FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)
        ' The list is reloaded after the form call returns and limited to this form's IDOperacion.
        CSistema.SqlToComboBox(cbxTipoComprobante, "Select ID, Codigo From VTipoComprobante Where IDEntidad=" & vgIDEntidad & " And IDOperacion=" & IDOperacion, "", True)
        CSistema.CargarValorEnControl(frm.IDTipoComprobante, cbxTipoComprobante)
    End Sub

    ''' <summary>
    ''' Evento que se dispara al hacer clic en el link para abrir la ventana de Proveedores
    ''' </summary>
    Private Sub lklProveedor_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles lklProveedor.OpenLink
        Dim frm As New frmProveedor
        frm.Nuevo = True
        FGMostrarFormulario(Me, frm, "Proveedor", Windows.Forms.FormBorderStyle.None, System.Windows.Forms.FormStartPosition.CenterScreen, True, False, False, True)
        ' The shown text joins business name and RUC, and Order By 2 sorts on that combined text.
        CSistema.SqlToComboBox(cbxProveedor, "Select ID, 'Proveedor'= RazonSocial + ' (' + RUC + ')' From VProveedor Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)
        CSistema.CargarValorEnControl(frm.IDProveedor, cbxProveedor)
    End Sub

    Private Sub txtPlazo_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPlazo.EditValueChanged
        ' Changes to an unfocused control, such as values set from code, are ignored, so only user
        ' typing in this field triggers CalcularVencimiento.
        If txtPlazo.Focused = False Then
            Exit Sub
        End If
        CalcularVencimiento()
    End Sub

    Private Sub txtVencimiento_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVencimiento.EditValueChanged
        ' The same focus rule as for txtPlazo applies here.
        If txtVencimiento.Focused = False Then
            Exit Sub
        End If
        CalcularVencimiento()
    End Sub

    Private Sub txtVencimientoTimbrado_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtVencimientoTimbrado.PreviewKeyDown
        ' Enter and Tab both move focus to the barcode text box.
        Select Case e.KeyCode
            Case Keys.Enter
                OcxCodigoBarra1.txtCodigo.Focus()
            Case Keys.Tab
                OcxCodigoBarra1.txtCodigo.Focus()
        End Select
    End Sub
#End Region

End Class
