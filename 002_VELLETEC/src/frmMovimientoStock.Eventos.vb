' Relays the form's control events to its shared routines. Leaving each header field passes that
' field's name to ControlDatos, and Enter or Tab in the observation box moves focus to the barcode
' entry. The comprobante link opens frmTipoComprobante, then reloads the type combo and selects
' the type that form holds. Changing the branch starts a new operation or jumps to the last
' record, unless Cargando is set.
Partial Public Class frmMovimientoStock
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declaraciones"

    ''' <summary>
    ''' Positions passed to Navegar; the branch handler uses Ultimo to show the last record after
    ''' the branch changes.
    ''' </summary>
    Public Enum ENUMNavegar
        Primero = 1
        Anterior = 2
        Siguiente = 3
        Ultimo = 4
    End Enum

    Public Delegate Sub ProductoSeleccionadoEventHandler(Referencia As Integer, Descripcion As String, Cantidad As Decimal, Costo As Decimal)

#End Region

    Private Sub lkComprobante_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles lkComprobante.OpenLink

        Dim frm As New frmTipoComprobante
        frm.vIDOperacion = IDOperacion
        FGMostrarFormulario(Me, frm, "TipoComprobante ", FormBorderStyle.None, FormStartPosition.CenterScreen, True, True, False, True)

        ' Runs after FGMostrarFormulario returns, so the combo is refilled with the current
        ' VTipoComprobante rows for vgIDEntidad and IDOperacion before frm.IDTipoComprobante is
        ' selected in it.
        CSistema.SqlToComboBox(cbxTipoComprobante, "Select ID, Codigo From VTipoComprobante Where IDEntidad=" & vgIDEntidad & " And IDOperacion=" & IDOperacion, "", True)
        CSistema.CargarValorEnControl(frm.IDTipoComprobante, cbxTipoComprobante)

    End Sub

    Private Sub txtFecha_Leave(sender As Object, e As System.EventArgs) Handles txtFecha.Leave
        ControlDatos("Fecha")
    End Sub

    Private Sub cbxTipoOperacion_Leave(sender As Object, e As System.EventArgs) Handles cbxTipoOperacion.Leave
        ControlDatos("TipoOperacion")
    End Sub

    Private Sub cbxTipoComprobante_Leave(sender As Object, e As System.EventArgs) Handles cbxTipoComprobante.Leave
        ControlDatos("TipoComprobante")
    End Sub

    Private Sub txtComprobante_Leave(sender As Object, e As System.EventArgs) Handles txtComprobante.Leave
        ControlDatos("Comprobante")
    End Sub

    Private Sub cbxDepositoSalida_Leave(sender As Object, e As System.EventArgs) Handles cbxDepositoSalida.Leave
        ControlDatos("DepositoSalida")
    End Sub

    Private Sub cbxDepositoEntrada_Leave(sender As Object, e As System.EventArgs) Handles cbxDepositoEntrada.Leave
        ControlDatos("DepositoEntrada")
    End Sub

    Private Sub txtObservacion_Leave(sender As Object, e As System.EventArgs) Handles txtObservacion.Leave
        ControlDatos("Observacion")
    End Sub

    Private Sub txtObservacion_PreviewKeyDown(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles txtObservacion.PreviewKeyDown

        ' Tab and Enter both send focus to the barcode code box; other keys keep their normal
        ' behaviour.
        Select Case e.KeyCode

            Case Keys.Tab
                OcxCodigoBarra2.txtCodigo.Focus()

            Case Keys.Enter
                OcxCodigoBarra2.txtCodigo.Focus()

        End Select

    End Sub


    Private Sub cbxSucursal_EditValueChanged(sender As Object, e As System.EventArgs) Handles cbxSucursal.EditValueChanged

        ' While Cargando is True, value changes are ignored, so filling the combo during loading
        ' never starts an operation or navigates.
        If Cargando = True Then
            Exit Sub
        End If

        ' A form in new-entry mode restarts the new operation for the chosen branch; otherwise the
        ' last record is shown.
        If vNuevo = True Then

            NuevaOperacion()

        Else

            Navegar(ENUMNavegar.Ultimo)

        End If

    End Sub

    Private Sub btnAgregar_Click(sender As Object, e As System.EventArgs) Handles btnAgregar.Click

        CargarProducto()

    End Sub


End Class
