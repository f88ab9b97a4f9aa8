' Builds the stock-by-warehouse report grid for the current entity, filtered by branch, warehouse
' and up to two classification lookups. Listar assembles a query through a CReporte object for
' three grouping modes and is rerun whenever a filter lookup changes. Listar2 runs a stored
' procedure, grouped by product or by a classification, and is run by the refresh button. The
' shared Listando flag blocks reentry, since either method may be triggered while the other, or
' itself, is still loading. The RowCellStyle handler colours the days-since-inventory column
' against the interval chosen in cbxInventarioCada.
Partial Public Class ocxReporteExistenciaDeposito
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Report modes. The values are explicit and not sequential, so Listar compares Me.TipoReporte
    ''' against these numbers rather than against positions.
    ''' </summary>
    Public Enum ENUMTipoReporte
        TipoProducto = 5
        Producto = 1
        ProductoCliente = 7
        Clasificacion1 = 10
        Clasificacion2 = 11
        Clasificacion3 = 12
        Sucursal = 20
        Caja = 21
    End Enum

    ''' <summary>
    ''' Appends one equality condition for a lookup that has a value; an empty lookup leaves
    ''' ColumnasFiltro and Where untouched.
    ''' </summary>
    Public Sub AplicarFiltro(ByRef SQL As String, ByVal cbx As DevExpress.XtraEditors.LookUpEdit, campo As String, ByRef ColumnasFiltro() As String, ByRef Where As String)
        If cbx.EditValue Is Nothing Then
            Exit Sub
        End If

        ' The array grows by one slot and the new field name goes in the last index: with two
        ' entries, Count is 2, ReDim Preserve (2) gives three slots, and index 2 receives campo.
        Dim c As Integer = ColumnasFiltro.Count
        ReDim Preserve ColumnasFiltro(c)
        ColumnasFiltro(c) = campo
        ' The selected value is concatenated directly after the field, e.g. Where becomes " Where
        ' IDEntidad=1 " followed by a new line and "And IDSucursal=3".
        Where = Where + vbCrLf + "And " + ColumnasFiltro(c) + "=" & cbx.EditValue
    End Sub

    Public Sub Listar()

        ' Returns at once if a load is already running, so a lookup change raised during loading
        ' does not start a second query.
        If Listando = True Then
            Exit Sub
        End If

        Listando = True
        ' Columns from the previous run are removed so the new result's columns replace them.
        dgv.Columns.Clear()

        Dim oReporte As New CReporte
        Dim Agrupado As Boolean = False

        With oReporte
            .ColumnasSuma = {"Existencia"}
            .Tabla = "VExistenciaDeposito"
            .Agrupado = True
        End With

        ' Only TipoProducto, Producto and Sucursal get a column layout here; any other value shows
        ' the warning, clears Listando and returns before querying.
        Select Case Me.TipoReporte
            Case ENUMTipoReporte.TipoProducto
                With oReporte
                    .ColumnasAgrupado = {"[Suc-Dep]"}
                    .Columnas = {"TipoProducto"}
                End With
            Case ENUMTipoReporte.Producto
                With oReporte
                    .ColumnasAgrupado = {"TipoProducto"}
                    .Columnas = {"CodigoBarra", "Referencia", "Producto", "Sucursal", "Deposito"}
                    .OrderBy = {"TipoProducto"}
                End With

            Case ENUMTipoReporte.Sucursal
                With oReporte
                    .ColumnasAgrupado = {"Sucursal"}
                    .Columnas = {"CodigoBarra", "Referencia", "Producto", "Deposito"}
                    .OrderBy = {"Sucursal", "Deposito", "Producto"}
                End With
            Case Else
                MessageBox.Show("Seleccione un tipo de reporte!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                Listando = False
                Exit Sub
        End Select


        ' The entity condition comes first, so each filter added below can start with "And".
        oReporte.Where = " Where IDEntidad=" + vgIDEntidad.ToString + " "
        oReporte.AgregarFiltros(cbxSucursal, "IDSucursal")
        oReporte.AgregarFiltros(cbxDeposito, "IDDeposito")
        oReporte.AgregarFiltros(cbxClasificacion1, "IDTipoProducto")
        oReporte.AgregarFiltros(cbxClasificacion2, "IDLinea")
        ' Must run after the filters are added and before oReporte.SQL is read.
        oReporte.ArmarSQL()

        'Consultar
        CSistema.SqlToDataGrid(dgv, oReporte.SQL, "", 30, True)

        ' No columns means nothing was loaded; returning here avoids looking up "Grupo1" by name
        ' on an empty grid.
        If dgv.Columns.Count = 0 Then
            Listando = False
            Exit Sub
        End If

        Select Case Me.TipoReporte
            Case ENUMTipoReporte.TipoProducto
                ' Assumes the result carries a column named Grupo1 for the grouped field.
                dgv.Columns("Grupo1").Group()

                dgv.ExpandAllGroups()
                dgv.Appearance.GroupButton.BackColor = Color.White

                dgv.Columns("Grupo1").Caption = "Tipo Producto"
            Case ENUMTipoReporte.Producto
                dgv.Columns("Grupo1").Group()

                dgv.ExpandAllGroups()
                dgv.Appearance.GroupButton.BackColor = Color.White

                CSistema.DataGridColumnasBestFill(dgv, {"Producto"})
                dgv.Columns("Grupo1").Caption = "Producto"
            Case ENUMTipoReporte.ProductoCliente
                dgv.Columns("Grupo1").Group()

                dgv.ExpandAllGroups()
                dgv.Appearance.GroupButton.BackColor = Color.White

                CSistema.DataGridColumnasBestFill(dgv, {"Producto"})
            Case ENUMTipoReporte.Clasificacion1
                CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})
                dgv.Columns("Grupo1").Caption = "Clasificacion 1"
            Case ENUMTipoReporte.Clasificacion2
                CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})
                dgv.Columns("Grupo1").Caption = "Clasificacion 2"
            Case ENUMTipoReporte.Clasificacion3
                CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})
                dgv.Columns("Grupo1").Caption = "Clasificacion 3"
            Case ENUMTipoReporte.Sucursal
                dgv.Columns("Grupo1").Group()

                dgv.ExpandAllGroups()
                dgv.Appearance.GroupButton.BackColor = Color.White

                CSistema.DataGridColumnasBestFill(dgv, {"Producto"})

                dgv.Columns("Grupo1").Caption = "Sucursal"
            Case ENUMTipoReporte.Caja
                CSistema.DataGridColumnasBestFill(dgv, {"Grupo1"})
                dgv.Columns("Grupo1").Caption = "Caja"
        End Select



        ' Descriptive columns use the non-decimal format; the sum columns below get decimals only
        ' when the TPV setting CantidadesconDecimales is true.
        CSistema.DataGridColumnasNumericas(Me.dgv, oReporte.Columnas, False, 2)
        If CBool(vgConfiguracionesTPV("CantidadesconDecimales")) Then
            CSistema.DataGridColumnasNumericas(Me.dgv, oReporte.ColumnasSuma, True, 2)
        Else
            CSistema.DataGridColumnasNumericas(Me.dgv, oReporte.ColumnasSuma, False, 2)
        End If


        ' Each sum column gets a group subtotal and a column footer total, both shown as whole
        ' numbers with thousands separators (N0).
        For i = 0 To oReporte.ColumnasSuma.Count - 1
            Me.dgv.GroupSummary.Add(DevExpress.Data.SummaryItemType.Sum, oReporte.ColumnasSuma(i), Me.dgv.Columns(oReporte.ColumnasSuma(i)), "{0:N0}")
            Me.dgv.Columns(oReporte.ColumnasSuma(i)).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Sum
            Me.dgv.Columns(oReporte.ColumnasSuma(i)).SummaryItem.DisplayFormat = "{0:N0}"
            Me.dgv.Columns(oReporte.ColumnasSuma(i)).Summary.View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
        Next

        Listando = False
    End Sub

    Public Sub Listar2()

        If Listando = True Then
            Exit Sub
        End If

        Listando = True

        Dim Agrupado As String = "Producto"
        ' Checked in order, so if several options were checked the last one checked here
        ' (Clasificacion3) would win; with none checked the grouping stays "Producto".
        If rdbClasificacion1.Checked = True Then Agrupado = "Clasificacion1"
        If rdbClasificacion2.Checked = True Then Agrupado = "Clasificacion2"
        If rdbClasificacion3.Checked = True Then Agrupado = "Clasificacion3"

        Dim SQL As String = "Exec SpViewExistenciaDeposito"

        CSistema.ConcatenarParametro(SQL, "@IDEntidad", vgIDEntidad.ToString, False)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", cbxSucursal.EditValue, True)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", cbxDeposito.EditValue, True)
        CSistema.ConcatenarParametro(SQL, "@Agrupado", Agrupado, True)

        'Consultar
        CSistema.SqlToDataGrid(dgv, SQL, "", 30, True)

        If dgv.Columns.Count = 0 Then
            Listando = False
            Exit Sub
        End If

        ' The procedure's result is grouped on "Grupo", not "Grupo1" as in Listar.
        dgv.Columns("Grupo").Group()

        dgv.ExpandAllGroups()

        CSistema.DataGridColumnasCentradas(dgv, {"CodigoBarra", "Ult. Mov.", "Fecha", "Ult. Inventario (Dias)"})

        CSistema.DataGridColumnasNumericas(dgv, {"Cant.", "Existencia"}, False, 2)

        dgv.Columns("Ult. Mov.").AppearanceCell.BackColor = Color.LightCyan
        dgv.Columns("Fecha").AppearanceCell.BackColor = Color.LightCyan
        dgv.Columns("Cant.").AppearanceCell.BackColor = Color.LightCyan

        dgv.Columns("Ult. Inventario (Dias)").AppearanceCell.BackColor = Color.LemonChiffon

        dgv.Columns("Existencia").AppearanceCell.BackColor = Color.PaleGreen

        Dim item As New DevExpress.XtraGrid.GridGroupSummaryItem
        item.FieldName = "Existencia"
        ' Counts rows rather than summing stock, shown per group as e.g. "Cant.: 1,234".
        item.SummaryType = DevExpress.Data.SummaryItemType.Count
        item.DisplayFormat = "Cant.: {0:#,0}"
        item.ShowInGroupColumnFooter = dgv.Columns("Existencia")
        dgv.Columns("Existencia").SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.Count
        dgv.Columns("Existencia").SummaryItem.DisplayFormat = "{0:N0}"
        dgv.Columns("Existencia").Summary.View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default

        ' Cleared first so repeated refreshes do not pile up duplicate group summaries.
        Me.dgv.GroupSummary.Clear()
        Me.dgv.GroupSummary.Add(item)

        dgv.BestFitColumns()

        ' Saves the chosen inventory interval index under this control's Name section, key
        ' INVENTARIO.
        CArchivoINI.IniWrite(VGArchivoINI, Me.Name, "INVENTARIO", cbxInventarioCada.SelectedIndex.ToString)

        Listando = False
    End Sub

    Private Sub ocxReporteExistenciaDeposito_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Inicializar()
    End Sub

    Private Sub btnActualizar_Click(sender As Object, e As EventArgs) Handles btnActualizar.Click
        Listar2()
    End Sub

    Private Sub btnSucursalNull_Click(sender As Object, e As EventArgs) Handles btnSucursalNull.Click
        ' Clearing the value raises EditValueChanged, which reruns Listar without this filter.
        cbxSucursal.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' One handler serves all four filter lookups.
    ''' </summary>
    Private Sub cbxSucursal_EditValueChanged(sender As Object, e As EventArgs) Handles cbxSucursal.EditValueChanged, cbxDeposito.EditValueChanged, cbxClasificacion1.EditValueChanged, cbxClasificacion2.EditValueChanged
        Listar()
    End Sub

    Private Sub btnDepositoNull_Click(sender As Object, e As EventArgs) Handles btnDepositoNull.Click
        cbxDeposito.EditValue = Nothing
    End Sub

    Private Sub btnClasificacion1Null_Click(sender As Object, e As EventArgs) Handles btnClasificacion1Null.Click
        cbxClasificacion1.EditValue = Nothing
    End Sub

    Private Sub btnClasificacion2Null_Click(sender As Object, e As EventArgs) Handles btnClasificacion2Null.Click
        cbxClasificacion2.EditValue = Nothing
    End Sub

    Private Sub dgv_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles dgv.RowCellStyle
        If e.Column.FieldName = "Existencia" Then
            e.Appearance.Font = New Font(e.Appearance.Font.Name, e.Appearance.Font.Size, System.Drawing.FontStyle.Bold)
        End If


        If e.Column.FieldName = "Ult. Inventario (Dias)" Then
            Try
                Dim Dias As Integer = 0
                Dim InventarioCada As Integer
                Dim c As Integer
                ' Maps the list position to an interval in days: 0→1, 1→7, 2→15, 3→30; any other
                ' index, including no selection, uses 7.
                Select Case cbxInventarioCada.SelectedIndex
                    Case 0
                        InventarioCada = 1
                    Case 1
                        InventarioCada = 7
                    Case 2
                        InventarioCada = 15
                    Case 3
                        InventarioCada = 30
                    Case Else
                        InventarioCada = 7
                End Select

                Dim CantidadNegativa As Color = Color.Red
                Dim CantidadPositiva As Color = Color.DarkOrange
                Dim SaldoCero As Color = Color.ForestGreen
                ' Empty or non-numeric cells are painted red and left in the default font.
                If Not e.CellValue Is Nothing AndAlso IsNumeric(e.CellValue) Then
                    Dias = e.CellValue
                Else
                    e.Appearance.ForeColor = CantidadNegativa
                    Exit Sub
                End If

                ' c is how many days past the interval the last inventory is.
                c = Dias - InventarioCada

                ' With an interval of 7: 5 days gives c=-2 (green); 10 gives c=3, within 3.5
                ' (orange); 12 gives c=5 (red). With an interval of 1 the threshold is 0.5, so any
                ' c above 0 goes straight to red.
                If c <= 0 Then
                    e.Appearance.ForeColor = SaldoCero
                ElseIf c <= InventarioCada * 0.5 Then
                    e.Appearance.ForeColor = CantidadPositiva
                Else
                    e.Appearance.ForeColor = CantidadNegativa
                End If

                ' Only numeric cells reach this font change.
                e.Appearance.Font = New Font("Tahoma", 10, System.Drawing.FontStyle.Bold)
            Catch ex As Exception

            End Try
        End If
    End Sub
End Class
