' Prepares the valued stock report control: Inicializar formats the grid, loads the filter lookups
' for the current entity, collapses the chart rows, sets default ordering and lists once.
' AplicarFiltro lets the listing code add one equality condition to a Where clause for each
' selected lookup.
Partial Public Class ocxReporteExistenciaValorizada
    Inherits DevExpress.XtraEditors.XtraUserControl

    Public Sub Inicializar()

        ' Listando stays True through the default selections and the first Listar call, and is
        ' cleared only afterwards.
        Listando = True

        rdbTipoProducto.Visible = False

        'Controles
        Me.CSistema.DataGridFormat(dgv, VELLETEC.CSistema.NUMFormatoGrilla.ABM)
        dgv.Appearance.GroupRow.Font = New Font(dgv.Appearance.Row.Font.Name, 12, FontStyle.Regular)
        dgv.Appearance.GroupRow.BackColor = Color.WhiteSmoke
        dgv.Appearance.GroupRow.ForeColor = Color.Black
        ' Group rows show only the grouped value text, without the column caption.
        dgv.GroupFormat = "{1}"
        dgv.GroupRowHeight = 30

        'COMBOBOX
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Descripcion From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)
        CSistema.SqlToComboBox(cbxDeposito, "Select ID, [Suc-Dep] From VDeposito Where IDEntidad=" & vgIDEntidad & " Order By ID", "", True)
        CSistema.SqlToComboBox(cbxClasificacion1, "Select ID, Descripcion From VTipoProducto Where IDEntidad=" & vgIDEntidad & " Order By Descripcion", "", True)
        CSistema.SqlToComboBox(cbxClasificacion2, "Select ID, Descripcion From VLinea Where IDEntidad=" & vgIDEntidad & " Order By Descripcion", "", True)

        TableLayoutPanel1.RowStyles(RowChart).Height = 0
        TableLayoutPanel1.RowStyles(RowChartOption).Height = 0

        cbxOrdenado.SelectedIndex = 1
        cbxOrdenadoTipo.SelectedIndex = 1

        rdbProducto.Checked = True

        Listar()

        Listando = False

    End Sub

    Sub AplicarFiltro(ByRef SQL As String, cbx As DevExpress.XtraEditors.LookUpEdit, campo As String, ByRef ColumnasFiltro As String(), ByRef Where As String)

        ' With no selection, neither the array nor Where changes.
        If cbx.EditValue Is Nothing Then
            Exit Sub
        End If

        ' Count is the old length, so a two-element array grows to three and the field lands at
        ' index 2.
        Dim I As Integer = ColumnasFiltro.Count
        ReDim Preserve ColumnasFiltro(I)
        ColumnasFiltro(I) = campo
        ' The value is concatenated without quotes, so campo "ID" with value 4 adds "And ID=4" on
        ' a new line.
        Where = Where & vbCrLf & "And " & ColumnasFiltro(I) & "=" & cbx.EditValue

    End Sub

End Class
