' Shows the licence details held in the vgLicencia globals in read-only fields and marks the
' licence as activated or pending activation. Load calls Inicializar, which copies the globals
' into the editors and picks a status panel. The hyperlink opens a fixed website, and the accept
' button closes the form.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Helpers

Public Class frmLicencia

    Public Sub Inicializar()
        txtEmpresa.EditValue = vgLicenciaOtorgadoRazonSocial
        txtRUC.EditValue = vgLicenciaOtorgadoRUC
        txtDireccion.EditValue = vgLicenciaOtorgadoDireccion
        txtTelefono.EditValue = vgLicenciaOtorgadoTelefono
        txtEmail.EditValue = vgLicenciaOtorgadoEmail
        txtWeb.EditValue = vgLicenciaOtorgadoWEB
        ' Dates are shown as short-date text in the current culture, not as date values.
        txtFechaDesde.EditValue = vgLicenciaOtorgadoFechaInicio.ToShortDateString
        txtFechaHasta.EditValue = vgLicenciaOtorgadoFechaFin.ToShortDateString
        ' Days left run from the current moment to the end date, so the count turns negative once
        ' that date has passed.
        txtDias.EditValue = DateDiff(DateInterval.Day, Now, vgLicenciaOtorgadoFechaFin)
        txtSucursales.EditValue = vgLicenciaOtorgadoSucursales
        txtTerminales.EditValue = vgLicenciaOtorgadoTerminales

        ' Both status items are hidden first, so only the one chosen by vgLicenciaActivado is
        ' visible.
        lcActivado.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        lcPendienteActivacion.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        If vgLicenciaActivado = True Then
            lcActivado.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        Else
            lcPendienteActivacion.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Always
        End If

    End Sub

    Private Sub frmLicencia_Load(sender As Object, e As EventArgs) Handles Me.Load

        Inicializar()

    End Sub

    Private Sub HyperLinkEdit1_OpenLink(sender As Object, e As OpenLinkEventArgs) Handles HyperLinkEdit1.OpenLink
        ' Process.Start hands the address to the system's default handler, normally the browser.
        Process.Start("http://www.sistemas.example")
    End Sub

    Private Sub btnAceptar_Click(sender As Object, e As EventArgs) Handles btnAceptar.Click
        Me.Close()
    End Sub
End Class
