' Prepares the report control by formatting the grid and filling the branch and client combos for
' the current entity, then loads this year's data and resizes buttons for low resolution.
' AplicarFiltro builds SQL filter conditions from the combos.
Imports Newtonsoft.Json

Partial Public Class ocxReporteTicketDetallado
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public Sub Inicializar()

        ' Listando is raised only while the combos are filled and cleared before btnEsteAño_Click
        ' runs.
        Me.Listando = True

        'Funciones
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.REPORTE)

        'Sucursales
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Descripcion From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)

        ' Each client shows as RazonSocial followed by RUC in parentheses.
        CSistema.SqlToComboBox(cbxCliente, "Select ID, 'Cliente'=RazonSocial + '(' + RUC + ')' From VCliente Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)

        Me.Listando = False

        'Desplegar
        btnEsteAño_Click(New Object, New EventArgs)

        'Formato por resolucion
        CambiarFormato()

    End Sub

    Public Sub CambiarFormato()

        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then
            btnHoy.Size = New Size(60, 22)
            btnMes.Size = New Size(60, 22)
        End If


    End Sub

    ''' <summary>
    ''' Adds "And campo=value" on a new line of Where, with the value inserted unquoted; without a
    ''' selection Where stays unchanged.
    ''' </summary>
    Public Sub AplicarFiltro(ByVal cbx As DevExpress.XtraEditors.LookUpEdit, ByVal campo As String, ByRef Where As String)

        'Si no hay valor seleccionado
        If cbx.EditValue Is Nothing = True Then
            Exit Sub
        End If

        'Aplicamos el filtro
        Where = Where & vbCrLf & "And " & campo & "=" & cbx.EditValue

    End Sub

End Class
