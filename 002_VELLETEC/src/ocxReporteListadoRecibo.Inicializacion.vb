Partial Public Class ocxReporteListadoRecibo
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "INICIALIZAR"

    '''<summary>Inicializar
    '''Descripcion:Inicializar el formulario
    '''</summary>
    '''<returns></returns>
    '''<remarks></remarks>
    Public Sub Inicializar()

        'BANDERA DE CONTROL
        Listando = True

        'AGREGAR FORMATO AL DATAGRID
        CSistema.DataGridFormat(dgv, CSistema.NUMFormatoGrilla.REPORTE)
        '
        'CARGAR SUCURSALES
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Descripcion From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)

        ' The flag is cleared before the year button is triggered, so the default date range is
        ' applied with Listando already False. Moving this line below the call would run that
        ' click while the control still counts as loading.
        Listando = False

        'Que campos de la fecha van a ver
        btnEsteAño_Click(New Object, New System.EventArgs)

        'Cambiar Formato Segun configuraciones o parametros
        CambiarFormato()

    End Sub

    '''<summary>
    '''Permite el camibio del formato de los componentes segun dato asentados en las configuraciones o parametros
    '''</summary>
    '''<remarks></remarks>
    Public Sub CambiarFormato()

        'Botones
        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then
            ' Only the today and month buttons shrink to 60x22. The week and this-year buttons
            ' keep their designer size. Nothing changes unless the HabilitarResolucionBaja setting
            ' is True.
            btnHoy.Size = New Size(60, 22)
            btnMes.Size = New Size(60, 22)
        End If

    End Sub

#End Region

#Region "FUNCIONES"

    '''<summary>
    '''Aplica los filtros segun el control
    '''</summary>
    '''<remarks></remarks>
    Public Sub AplicarFiltro(ByRef SQL As String,
                             ByVal cbx As DevExpress.XtraEditors.LookUpEdit,
                             ByVal campo As String,
                             ByRef ColumnasFiltro() As String,
                             ByRef Where As String)

        ' An empty lookup means no filter for that field. Both ColumnasFiltro and Where are left
        ' untouched.
        If cbx.EditValue Is Nothing Then
            Exit Sub
        End If

        ' The array must already exist, even if empty, because Count is read from it. ReDim
        ' Preserve to the old count adds exactly one slot at the end. For example, 2 columns
        ' become 3, and the new field goes at index 2.
        Dim i As Integer = ColumnasFiltro.Count
        ReDim Preserve ColumnasFiltro(i)

        ' The field name is recorded in ColumnasFiltro at the same time its condition is added to
        ' Where, so the two stay in step.
        ColumnasFiltro(i) = campo
        ' Every filter starts on a new line with "And", so Where must already hold a leading
        ' condition for the query to stay valid. The EditValue is concatenated exactly as it is,
        ' so a value of 5 for campo gives "And campo=5".
        Where = Where & vbCrLf & "And " & ColumnasFiltro(i) & "=" & cbx.EditValue

    End Sub

#End Region

End Class
