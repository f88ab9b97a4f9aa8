' Sets up the report control by filling the terminal and user lookups for the current entity and
' choosing defaults, then running the month button's handler and adjusting button sizes;
' AplicarFiltro adds lookup-based conditions to a query filter.
Partial Public Class ocxReporteFormaPago
    Inherits DevExpress.XtraEditors.XtraUserControl

    Sub Inicializar()

        ' Listando stays True while the lookups and radio button are set, and is cleared before
        ' btnMes_Click runs.
        Listando = True

        'Funciones
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.REPORTE)

        CSistema.SqlToComboBox(cbxTerminal, "Select ID, Descripcion From VTerminal Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)
        CSistema.SqlToComboBox(cbxUsuario, "Select ID, Usuario From VUsuario Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)

        rdbGeneral.Checked = True

        Listando = False

        btnMes_Click(New Object, New System.EventArgs)

        'Formatos
        CambiarFormato()

    End Sub

    Sub AplicarFiltro(ByRef SQL As String, ByVal cbx As DevExpress.XtraEditors.LookUpEdit, campo As String, ByRef ColumnasFiltro() As String, ByRef Where As String)

        If cbx.EditValue Is Nothing = True Then
            Exit Sub
        End If

        ' Only a lookup with a value grows ColumnasFiltro by one and adds a line to Where, e.g.
        ' campo IDTerminal with value 3 adds "And IDTerminal=3".
        Dim NewIndice As Integer = ColumnasFiltro.Count
        ReDim Preserve ColumnasFiltro(NewIndice)
        ColumnasFiltro(NewIndice) = campo

        Where = Where & vbCrLf & "And " & ColumnasFiltro(NewIndice) & "=" & cbx.EditValue

    End Sub

    Sub CambiarFormato()

        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then
            ' btnHoy and btnMes are shrunk only when HabilitarResolucionBaja is set.
            btnHoy.Size = New Size(60, 22)
            btnMes.Size = New Size(60, 22)
        End If

    End Sub

End Class
