Imports DevExpress.XtraEditors

Partial Public Class frmConfiguracion
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Prepares the screen for display: sets the tab visibility for the licence, loads the saved
    ''' settings, applies fixed overrides, then locks the controls.
    ''' </summary>
    Public Sub Inicializar()
        CambiarFormato()
        ' Only RESTAURANT licences show the kitchen display tab. Every other licence type,
        ' including any added to the enum later, hides it.
        Select Case vgLicenciaTipo
            Case ENUMLicenciaTipo.RESTAURANT
                tpKDS.PageVisible = True
            Case Else
                tpKDS.PageVisible = False
        End Select
        ' The new button is never added to the form and has no Click handler, so pressing Enter on
        ' this screen triggers none of its visible buttons.
        Me.AcceptButton = New Button()
        CargarInformacion()
        ' The button is only ever disabled here. When the flag is not True, it keeps whatever
        ' enabled state it already had.
        If vgConfiguracionesTPV("UtilizarMismaImpresora") = True Then
            Me.btnSeleccionarImpFactura.Enabled = False
        End If
        ' This runs after CargarInformacion, so the alert threshold always shows 3, replacing any
        ' value loaded into this field.
        txtNotificarCalificacionesMenoresA.EditValue = 3
        ' Locking comes last, after the saved values and the overrides above have been applied.
        Bloquear()
    End Sub

    Sub CambiarFormato()
        ' On low resolution screens the title and the buttons shrink, leaving the height to the tabs.
        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then
            CSistema.CambiarFuenteControl(Label2, 14, FontStyle.Regular)
            TableLayoutPanel1.RowStyles(2).Height = 45
            btnGuardar.Appearance.Font = New Font(btnGuardar.Appearance.Font.Name, 10, FontStyle.Bold)
            btnSalir.Appearance.Font = New Font(btnSalir.Appearance.Font.Name, 10, FontStyle.Bold)
        End If
    End Sub

    ''' <summary>
    ''' Enables only what each switch governs: the printer pickers that a "same printer" switch
    ''' replaces, the default list, the half-price option, the rating threshold, the collection
    ''' platforms link, the ticket message, and the grouping that an active KDS suppresses.
    ''' </summary>
    Sub Bloquear()
        btnSeleccionarImpFactura.Enabled = Not chkUtilizarMismaImpresora.IsOn
        btnSeleccionarImpresoraComanda.Enabled = Not chkUsarMismaImpresoraComanda.IsOn
        btnSeleccionarImpresoraBar.Enabled = Not chkMismaImpresoraBar.IsOn
        cbxListaPredeterminada.Enabled = chkListaPredeterminada.IsOn
        chkVentaPorMitadPrecioMaximo.Enabled = chkHabilitarVentaPorMitad.IsOn
        LabelControl44.Visible = chkHabilitarNotificacionCliente.IsOn
        txtNotificarCalificacionesMenoresA.Visible = chkHabilitarNotificacionCliente.IsOn
        lklPLataformaCobranza.Visible = chkBocaCobranza.IsOn
        txtMensajePieTicket.Properties.ReadOnly = Not chkHabilitarMensajeTicket.IsOn
        If chkKDSActivado.IsOn = True Then chkAgruparProductoIgual.IsOn = False
        chkAgruparProductoIgual.Enabled = Not chkKDSActivado.IsOn
    End Sub

End Class
