' Sets up a sales-by-product report control and builds its filter clauses. Inicializar styles the
' grid, fills the branch, warehouse and three classification lookups from views limited to the
' current vgIDEntidad, collapses the chart rows, picks default ordering and report type, and
' applies the month date range via btnMes_Click. Listando is held True for the whole setup and
' cleared only at its end. AplicarFiltro lets each lookup that has a value add its column to a
' shared list and an And condition to a shared Where string.
Partial Public Class ocxReporteVentaProducto
    Inherits DevExpress.XtraEditors.XtraUserControl

    Sub Inicializar()

        'Formato
        CambiarFormato()

        Listando = True

        'Tool
        rdbProductoCliente.Visible = False

        'Grilla
        dgv.Appearance.Row.Font = New Font(dgv.Appearance.Row.Font.Name, 8.0F)
        dgv.RowHeight = 25
        dgv.Appearance.HeaderPanel.ForeColor = Color.DimGray
        dgv.Appearance.HeaderPanel.Font = New Font(dgv.Appearance.HeaderPanel.Font.Name, 10.0F, FontStyle.Bold)

        'Grilla Sub-Cabecera
        dgv.Appearance.GroupRow.Font = New Font(dgv.Appearance.Row.Font.Name, 12.0F, FontStyle.Regular)
        dgv.Appearance.GroupRow.BackColor = Color.WhiteSmoke
        dgv.Appearance.GroupRow.ForeColor = Color.Black
        ' In DevExpress group rows, {1} is the grouped value's display text, so group rows show
        ' only the value without the column caption.
        dgv.GroupFormat = "{1}"
        dgv.GroupRowHeight = 30

        'Grilla Opciones de Vista 
        dgv.OptionsView.ShowIndicator = False
        dgv.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.True
        dgv.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.True
        dgv.OptionsView.RowAutoHeight = False

        'Sucursales
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Descripcion From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)

        'Depositos
        CSistema.SqlToComboBox(cbxDeposito, "Select ID, [Suc-Dep] From VDeposito Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)

        'Clasificacion
        CSistema.SqlToComboBox(cbxClasificacion1, "Select ID, Descripcion From VTipoProducto Where IDEntidad=" & vgIDEntidad & " Order By Descripcion", "", True)
        CSistema.SqlToComboBox(cbxClasificacion2, "Select ID, Descripcion From VLinea Where IDEntidad=" & vgIDEntidad & " Order By Descripcion", "", True)
        CSistema.SqlToComboBox(cbxClasificacion3, "Select ID, Descripcion From VSubLinea Where IDEntidad=" & vgIDEntidad & " Order By Descripcion", "", True)

        'La fila que representa los charts se mantienen invisible
        TableLayoutPanel1.RowStyles(RowChart).Height = 0
        TableLayoutPanel1.RowStyles(RowChartOption).Height = 0

        'Ordenado Por
        cbxOrdenado.SelectedIndex = 1
        cbxOrdenadoTipo.SelectedIndex = 1

        'Tipos de Reportes
        rdbTipoProducto.Checked = True

        'Fechas
        btnMes_Click(New Object, New EventArgs)

        'Formato
        CambiarFormato()

        Listando = False

    End Sub

    ''' <summary>
    ''' Runs twice from Inicializar, at its start and again at its end.
    ''' </summary>
    Sub CambiarFormato()

        'Si es 1024 x 768
        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then
            btnHoy.Size = New Size(60, 22)
            btnMes.Size = New Size(60, 22)
        End If

    End Sub


    Sub AplicarFiltro(ByRef SQL As String, cbx As DevExpress.XtraEditors.LookUpEdit, campo As String, ByRef ColumnasFiltro() As String, ByRef Where As String)

        ' A lookup with no selection adds nothing, leaving both ColumnasFiltro and Where
        ' unchanged.
        If cbx.EditValue Is Nothing Then
            Exit Sub
        End If


        Dim i As Integer = ColumnasFiltro.Count
        ' Grows the array by exactly one slot: with 2 entries, i is 2 and the new upper bound 2
        ' gives indices 0 to 2.
        ReDim Preserve ColumnasFiltro(ColumnasFiltro.Count)

        'Agregamos el sql
        ColumnasFiltro(i) = campo
        ' The value is appended unquoted, so field "X" with value 3 adds the line "And X=3".
        Where = Where & vbNewLine & "And " & ColumnasFiltro(i) & "=" & cbx.EditValue

    End Sub

End Class
