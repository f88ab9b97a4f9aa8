' Lists stock from the VExistenciaDeposito view, valued either at cost or at sale price depending
' on chkValorizarAPrecio, in a DevExpress grid grouped by a chosen dimension. The report-type
' radio buttons set TipoReporte, and they, the filter combos, the ordering combos and the refresh
' button all funnel into Listar. Listar describes the query on a CReporte object, has it build the
' SQL, loads the grid, then applies widths, grouping, sums, sort order (via Ordenado) and numeric
' formats. The Listando flag is the state Listar shares across these entry points, so a change
' that arrives while a listing is running is ignored rather than starting a second one.
Partial Public Class ocxReporteExistenciaValorizada
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Values are not sequential, so code must compare by name rather than by range. The radio
    ''' handler below assigns six of them to TipoReporte; Listar and Ordenado branch on TipoReporte
    ''' to pick grouping, columns, layout and sort.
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
    ''' Rebuilds the whole grid on every call: the columns are cleared and the query is rebuilt from
    ''' the current radio, checkbox and combo state. Nothing from the previous listing is reused.
    ''' </summary>
    Public Sub Listar()

        ' Re-entrancy guard. Setting a filter or a radio raises events that call Listar again, and
        ' this check turns those nested calls into no-ops until the flag is cleared at the end.
        If Listando = True Then
            Exit Sub
        End If

        Listando = True

        dgv.Columns.Clear()
        ' Collapses the chart rows of the layout so only the grid shows while listing.
        TableLayoutPanel1.RowStyles.Item(RowChart).Height = 0
        TableLayoutPanel1.RowStyles.Item(RowChartOption).Height = 0

        Dim vReporte As New CReporte
        Dim vRecal As Boolean = False

        ' Picks the valuation mode. Columnas set here is overwritten by every handled case below,
        ' but ColumnasSuma is kept. Example: with the box unchecked, Existencia and
        ' TotalValorizadoCostoPromedio are the summed columns; with it checked, Existencia and
        ' TotalValorizadoVenta are.
        If chkValorizarAPrecio.Checked = False Then
            vReporte.Columnas = {"UltimoCosto", "CostoPromedio"}
            vReporte.ColumnasSuma = {"Existencia", "TotalValorizadoCostoPromedio"}
        Else
            vReporte.Columnas = {"PrecioVenta"}
            vReporte.ColumnasSuma = {"Existencia", "TotalValorizadoVenta"}
        End If

        vReporte.Tabla = "VExistenciaDeposito"
        ' Agrupado makes CReporte group the query by ColumnasAgrupado. The layout code below then
        ' finds the grouping column in the grid under the name Grupo1.
        vReporte.Agrupado = True

        ' Each branch chooses the grouping column and the detail columns. In price mode
        ' PrecioVenta is added to the detail columns, and OrderBy puts the group first, then the
        ' product.
        Select Case Me.TipoReporte

            Case ENUMTipoReporte.TipoProducto

                If chkValorizarAPrecio.Checked = False Then
                    vReporte.ColumnasAgrupado = {"TipoProducto"}
                    vReporte.Columnas = {"CodigoBarra", "Referencia", "Producto", "UltimoCosto", "CostoPromedio"}
                Else
                    vReporte.ColumnasAgrupado = {"TipoProducto"}
                    vReporte.Columnas = {"CodigoBarra", "Referencia", "Producto", "UltimoCosto", "CostoPromedio", "PrecioVenta"}
                End If

                vReporte.OrderBy = {"TipoProducto", "Producto"}

            Case ENUMTipoReporte.Clasificacion1

                If chkValorizarAPrecio.Checked = False Then
                    vReporte.ColumnasAgrupado = {"Clasificacion1"}
                    vReporte.Columnas = {"CodigoBarra", "Referencia", "Producto", "UltimoCosto", "CostoPromedio"}
                Else
                    vReporte.ColumnasAgrupado = {"Clasificacion1"}
                    vReporte.Columnas = {"CodigoBarra", "Referencia", "Producto", "UltimoCosto", "CostoPromedio", "PrecioVenta"}
                End If

                vReporte.OrderBy = {"Clasificacion1", "Producto"}

            Case ENUMTipoReporte.Clasificacion2

                If chkValorizarAPrecio.Checked = False Then
                    vReporte.ColumnasAgrupado = {"Clasificacion2"}
                    vReporte.Columnas = {"CodigoBarra", "Referencia", "Producto", "UltimoCosto", "CostoPromedio"}
                Else
                    vReporte.ColumnasAgrupado = {"Clasificacion2"}
                    vReporte.Columnas = {"CodigoBarra", "Referencia", "Producto", "UltimoCosto", "CostoPromedio", "PrecioVenta"}
                End If

                vReporte.OrderBy = {"Clasificacion2", "Producto"}

            Case ENUMTipoReporte.Clasificacion3

                If chkValorizarAPrecio.Checked = False Then
                    vReporte.ColumnasAgrupado = {"Clasificacion3"}
                    vReporte.Columnas = {"CodigoBarra", "Referencia", "Producto", "UltimoCosto", "CostoPromedio"}
                Else
                    vReporte.ColumnasAgrupado = {"Clasificacion3"}
                    vReporte.Columnas = {"CodigoBarra", "Referencia", "Producto", "UltimoCosto", "CostoPromedio", "PrecioVenta"}
                End If

                vReporte.OrderBy = {"Clasificacion3", "Producto"}

            ' The grouping here is by the three product identity columns, so each row is one
            ' product. No OrderBy is set in this branch; the row order comes from the grid sort
            ' applied after loading.
            Case ENUMTipoReporte.Producto

                If chkValorizarAPrecio.Checked = False Then
                    vReporte.Columnas = {"UltimoCosto", "CostoPromedio"}
                    vReporte.Columnas = {"UltimoCosto", "CostoPromedio"}
                Else
                    vReporte.Columnas = {"UltimoCosto", "CostoPromedio"}
                    vReporte.Columnas = {"UltimoCosto", "CostoPromedio", "PrecioVenta"}
                End If

                vReporte.ColumnasAgrupado = {"CodigoBarra", "Referencia", "Producto"}

            Case ENUMTipoReporte.Sucursal

                If chkValorizarAPrecio.Checked = False Then
                    vReporte.ColumnasAgrupado = {"Sucursal"}
                    vReporte.Columnas = {"CodigoBarra", "Referencia", "Producto", "UltimoCosto", "CostoPromedio"}
                Else
                    vReporte.ColumnasAgrupado = {"Sucursal"}
                    vReporte.Columnas = {"CodigoBarra", "Referencia", "Producto", "UltimoCosto", "CostoPromedio", "PrecioVenta"}
                End If

                vReporte.OrderBy = {"Sucursal", "Producto"}

            ' Any TipoReporte without a branch above, ProductoCliente included, ends here before
            ' any query is built.
            Case Else

                MessageBox.Show("Seleccione un tipo de reporte!", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                Exit Sub

        End Select

        ' Every listing is limited to the current entity. The filters appended next are added to
        ' this WHERE clause.
        vReporte.Where = " Where IDEntidad=" & vgIDEntidad & " "
        ' Each call pairs a combo with the ID column it filters. By the code, cbxClasificacion1
        ' filters IDTipoProducto and cbxClasificacion2 filters IDLinea, whatever their labels say.
        vReporte.AgregarFiltros(cbxSucursal, "IDSucursal")
        vReporte.AgregarFiltros(cbxDeposito, "IDDeposito")
        vReporte.AgregarFiltros(cbxClasificacion1, "IDTipoProducto")
        vReporte.AgregarFiltros(cbxClasificacion2, "IDLinea")
        ' Must run after every property above is set, because the SQL it produces is read right
        ' after.
        vReporte.ArmarSQL()

        CSistema.SqlToDataGrid(dgv, vReporte.SQL, "", 30, True)

        ' No columns means the load returned nothing usable. The flag is released and the layout
        ' steps are skipped, since they look columns up by name.
        If dgv.Columns.Count = 0 Then
            Listando = False
            Exit Sub
        End If

        ' Second pass on the loaded grid: widths, caption, and grouping on Grupo1 with all groups
        ' expanded. Cost mode sizes the cost columns as well; price mode sizes only product, stock
        ' and sale total.
        Select Case Me.TipoReporte
            Case ENUMTipoReporte.Clasificacion1
                If chkValorizarAPrecio.Checked = False Then
                    dgv.Columns.Item("Producto").Width = 400
                    dgv.Columns.Item("CostoPromedio").Width = 100
                    dgv.Columns.Item("UltimoCosto").Width = 100
                    dgv.Columns.Item("Existencia").Width = 100
                    dgv.Columns.Item("TotalValorizadoCostoPromedio").Width = 200
                    dgv.Columns.Item("Grupo1").Group()
                    dgv.Columns.Item("Grupo1").Caption = "Clasificacion1"
                    dgv.ExpandAllGroups()
                    dgv.Appearance.GroupButton.BackColor = System.Drawing.Color.White
                Else
                    dgv.Columns.Item("Producto").Width = 400
                    dgv.Columns.Item("Existencia").Width = 100
                    dgv.Columns.Item("TotalValorizadoVenta").Width = 200
                    dgv.Columns.Item("Grupo1").Group()
                    dgv.Columns.Item("Grupo1").Caption = "Clasificacion1"
                    dgv.ExpandAllGroups()
                    dgv.Appearance.GroupButton.BackColor = System.Drawing.Color.White
                End If
            Case ENUMTipoReporte.Clasificacion2
                If chkValorizarAPrecio.Checked = False Then
                    dgv.Columns.Item("Producto").Width = 400
                    dgv.Columns.Item("CostoPromedio").Width = 100
                    dgv.Columns.Item("UltimoCosto").Width = 100
                    dgv.Columns.Item("Existencia").Width = 100
                    dgv.Columns.Item("TotalValorizadoCostoPromedio").Width = 200
                    dgv.Columns.Item("Grupo1").Group()
                    dgv.Columns.Item("Grupo1").Caption = "Clasificacion2"
                    dgv.ExpandAllGroups()
                    dgv.Appearance.GroupButton.BackColor = System.Drawing.Color.White
                Else
                    dgv.Columns.Item("Producto").Width = 400
                    dgv.Columns.Item("Existencia").Width = 100
                    dgv.Columns.Item("TotalValorizadoVenta").Width = 200
                    dgv.Columns.Item("Grupo1").Group()
                    dgv.Columns.Item("Grupo1").Caption = "Clasificacion2"
                    dgv.ExpandAllGroups()
                    dgv.Appearance.GroupButton.BackColor = System.Drawing.Color.White
                End If
            Case ENUMTipoReporte.Clasificacion3
                If chkValorizarAPrecio.Checked = False Then
                    dgv.Columns.Item("Producto").Width = 400
                    dgv.Columns.Item("CostoPromedio").Width = 100
                    dgv.Columns.Item("UltimoCosto").Width = 100
                    dgv.Columns.Item("Existencia").Width = 100
                    dgv.Columns.Item("TotalValorizadoCostoPromedio").Width = 200
                    dgv.Columns.Item("Grupo1").Group()
                    dgv.Columns.Item("Grupo1").Caption = "Clasificacion3"
                    dgv.ExpandAllGroups()
                    dgv.Appearance.GroupButton.BackColor = System.Drawing.Color.White
                Else
                    dgv.Columns.Item("Producto").Width = 400
                    dgv.Columns.Item("Existencia").Width = 100
                    dgv.Columns.Item("TotalValorizadoVenta").Width = 200
                    dgv.Columns.Item("Grupo1").Group()
                    dgv.Columns.Item("Grupo1").Caption = "Clasificacion3"
                    dgv.ExpandAllGroups()
                    dgv.Appearance.GroupButton.BackColor = System.Drawing.Color.White
                End If
            ' Here Grupo1 holds the product itself, so it is only widened and captioned, not
            ' grouped. The grid stays a flat list.
            Case ENUMTipoReporte.Producto
                If chkValorizarAPrecio.Checked = False Then
                    dgv.Columns.Item("Grupo1").Width = 400
                    dgv.Columns.Item("CostoPromedio").Width = 100
                    dgv.Columns.Item("UltimoCosto").Width = 100
                    dgv.Columns.Item("Existencia").Width = 100
                    dgv.Columns.Item("TotalValorizadoCostoPromedio").Width = 200
                    dgv.Columns.Item("Grupo1").Caption = "Producto"
                Else
                    dgv.Columns.Item("Grupo1").Width = 400
                    dgv.Columns.Item("Existencia").Width = 100
                    dgv.Columns.Item("TotalValorizadoVenta").Width = 200
                    dgv.Columns.Item("Grupo1").Caption = "Producto"
                End If
            Case ENUMTipoReporte.Sucursal
                If chkValorizarAPrecio.Checked = False Then
                    dgv.Columns.Item("Producto").Width = 400
                    dgv.Columns.Item("CostoPromedio").Width = 100
                    dgv.Columns.Item("UltimoCosto").Width = 100
                    dgv.Columns.Item("Existencia").Width = 100
                    dgv.Columns.Item("TotalValorizadoCostoPromedio").Width = 200
                    dgv.Columns.Item("Grupo1").Group()
                    dgv.Columns.Item("Grupo1").Caption = "Sucursal"
                    dgv.ExpandAllGroups()
                    dgv.Appearance.GroupButton.BackColor = System.Drawing.Color.White
                Else
                    dgv.Columns.Item("Producto").Width = 400
                    dgv.Columns.Item("Existencia").Width = 100
                    dgv.Columns.Item("TotalValorizadoVenta").Width = 200
                    dgv.Columns.Item("Grupo1").Group()
                    dgv.Columns.Item("Grupo1").Caption = "Sucursal"
                    dgv.ExpandAllGroups()
                    dgv.Appearance.GroupButton.BackColor = System.Drawing.Color.White

                End If
            ' Sizes the cost columns without checking the valuation mode. This only runs if the
            ' first Select produced a query for this type.
            Case ENUMTipoReporte.ProductoCliente
                dgv.Columns.Item("Producto").Width = 400
                dgv.Columns.Item("CostoPromedio").Width = 100
                dgv.Columns.Item("UltimoCosto").Width = 100
                dgv.Columns.Item("Existencia").Width = 100
                dgv.Columns.Item("TotalValorizadoCostoPromedio").Width = 200
                dgv.Columns.Item("Grupo1").Group()
                dgv.ExpandAllGroups()
                dgv.Appearance.GroupButton.BackColor = System.Drawing.Color.White

        End Select

        ' Cleared first because the grid object survives between calls and would otherwise pile up
        ' duplicate group summaries. Each summed column gets a sum per group and a footer sum,
        ' both shown with no decimals ("{0:N0}").
        dgv.GroupSummary.Clear()
        For i As Int32 = 0 To vReporte.ColumnasSuma.Count - 1
            dgv.GroupSummary.Add(DevExpress.Data.SummaryItemType.Sum, vReporte.ColumnasSuma(i), dgv.Columns(vReporte.ColumnasSuma(i)), "{0:N0}")
            dgv.Columns(vReporte.ColumnasSuma(i)).SummaryItem().SummaryType = DevExpress.Data.SummaryItemType.Sum
            dgv.Columns(vReporte.ColumnasSuma(i)).SummaryItem().DisplayFormat = "{0:N0}"
            dgv.Columns(vReporte.ColumnasSuma(i)).Summary.View.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Next

        ' These two types always sort by product, descending. The other types take the column from
        ' Ordenado and the direction from cbxOrdenadoTipo, where index 1 means descending and any
        ' other index means ascending.
        Select Case Me.TipoReporte
            Case ENUMTipoReporte.TipoProducto, ENUMTipoReporte.ProductoCliente
                dgv.Columns.Item("Producto").SortOrder = DevExpress.Data.ColumnSortOrder.Descending
            Case Else
                Dim Sort As DevExpress.Data.ColumnSortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                If cbxOrdenadoTipo.SelectedIndex = 1 Then Sort = DevExpress.Data.ColumnSortOrder.Descending
                dgv.Columns.Item(Ordenado()).SortOrder = Sort
        End Select

        ' Formatting is applied in several passes over overlapping column lists. The call with
        ' vReporte.Columnas reaches whichever detail columns the chosen branch set.
        CSistema.DataGridColumnasNumericas(dgv, {"UltimoCosto", "CostoPromedio", "TotalValorizadoCostoPromedio", "TotalValorizadoVenta"}, False, 2)
        CSistema.DataGridColumnasNumericas(dgv, vReporte.Columnas, False, 2)
        CSistema.DataGridColumnasNumericas(dgv, {"TotalValorizadoCostoPromedio"}, False, 2)

        ' The stock column's format follows the TPV setting CantidadesconDecimales: three places
        ' with the true flag when it is set, two places with the false flag otherwise.
        If CBool(vgConfiguracionesTPV("CantidadesconDecimales")) = True Then
            CSistema.DataGridColumnasNumericas(dgv, {"Existencia"}, True, 3)
        Else
            CSistema.DataGridColumnasNumericas(dgv, {"Existencia"}, False, 2)
        End If

        ' Released only on the full path, so the next Listar call can run.
        Listando = False

    End Sub

    ''' <summary>
    ''' Maps the cbxOrdenado text to a grid column name used as the sort column. TipoProducto and
    ''' ProductoCliente ignore the combo and always return Producto.
    ''' </summary>
    Function Ordenado() As String

        ' Fallback when the combo text matches none of the cases. The sort then goes on the
        ' grouping column.
        Dim vret As String = "Grupo1"

        Select Case Me.TipoReporte

            Case ENUMTipoReporte.TipoProducto, ENUMTipoReporte.ProductoCliente

                vret = "Producto"

            Case Else

                ' Matches the exact display text, so renaming a combo item silently falls back to
                ' Grupo1. Example: "Costo Promedio" returns CostoPromedio.
                Select Case cbxOrdenado.Text

                    Case "Existencia"

                        vret = "Existencia"

                    Case "Costo Promedio"

                        vret = "CostoPromedio"

                    ' This maps to the total of the active valuation mode.
                    Case "Total Valorizado"

                        If chkValorizarAPrecio.Checked = False Then
                            vret = "TotalValorizadoCostoPromedio"
                        Else
                            vret = "TotalValorizadoVenta"
                        End If

                    Case Else

                End Select

        End Select

        Return vret

    End Function

    ''' <summary>
    ''' Setup of the combos and options is delegated to Inicializar when the control loads.
    ''' </summary>
    Private Sub ocxReporteExistenciaValorizada_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Call Inicializar()

    End Sub

    Private Sub btnActualizar_Click(sender As System.Object, e As System.EventArgs) Handles btnActualizar.Click

        Listar()

    End Sub

    ''' <summary>
    ''' Clearing the value raises the shared EditValueChanged handler below, which lists again
    ''' without this filter. The other Null buttons work the same way.
    ''' </summary>
    Private Sub btnSucursalNull_Click(sender As System.Object, e As System.EventArgs) Handles btnSucursalNull.Click
        cbxSucursal.EditValue = Nothing
    End Sub

    ''' <summary>
    ''' One handler for all four filter combos. Any filter change re-runs the listing at once.
    ''' </summary>
    Private Sub cbxSucursal_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles cbxSucursal.EditValueChanged, cbxDeposito.EditValueChanged, cbxClasificacion1.EditValueChanged, cbxClasificacion2.EditValueChanged

        Listar()

    End Sub


    Private Sub btnDepositoNull_Click(sender As System.Object, e As System.EventArgs) Handles btnDepositoNull.Click

        cbxDeposito.EditValue = Nothing

    End Sub

    Private Sub btnClasificacion1Null_Click(sender As System.Object, e As System.EventArgs) Handles btnClasificacion1Null.Click

        cbxClasificacion1.EditValue = Nothing

    End Sub

    Private Sub btnClasificacion2Null_Click(sender As System.Object, e As System.EventArgs) Handles btnClasificacion2Null.Click

        cbxClasificacion2.EditValue = Nothing

    End Sub

    ''' <summary>
    ''' Checks all six radios in turn and lists for whichever is checked. Because unchecking a radio
    ''' also fires this event, the Listando guard and the rebuild-from-scratch design keep repeated
    ''' calls harmless. Afterwards the ordering controls are always shown.
    ''' </summary>
    Private Sub rdbTipoReporte_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdbProducto.CheckedChanged, rdbClasificacion1.CheckedChanged, rdbClasificacion2.CheckedChanged, rdbClasificacion3.CheckedChanged, rdbTipoProducto.CheckedChanged, rdSucursal.CheckedChanged

        If rdbTipoProducto.Checked = True Then
            Me.TipoReporte = ENUMTipoReporte.TipoProducto
            Me.Listar()
        End If

        If rdbProducto.Checked = True Then
            Me.TipoReporte = ENUMTipoReporte.Producto
            Me.Listar()
        End If

        If rdbClasificacion1.Checked = True Then
            Me.TipoReporte = ENUMTipoReporte.Clasificacion1
            Me.Listar()
        End If

        If rdbClasificacion2.Checked = True Then
            Me.TipoReporte = ENUMTipoReporte.Clasificacion2
            Me.Listar()
        End If

        If rdbClasificacion3.Checked = True Then
            Me.TipoReporte = ENUMTipoReporte.Clasificacion3
            Me.Listar()
        End If

        If rdSucursal.Checked = True Then
            Me.TipoReporte = ENUMTipoReporte.Sucursal
            Me.Listar()
        End If

        cbxOrdenado.Visible = True
        cbxOrdenadoTipo.Visible = True
        lblOrdenado.Visible = True

    End Sub

    Private Sub dgv_EndSorting(sender As System.Object, e As System.EventArgs) Handles dgv.EndSorting

        Select Case Me.TipoReporte

            Case ENUMTipoReporte.TipoProducto, ENUMTipoReporte.ProductoCliente

            Case Else

        End Select

    End Sub

    Private Sub cbxOrdenado_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbxOrdenado.SelectedIndexChanged

        Listar()

    End Sub

    Private Sub cbxOrdenadoTipo_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cbxOrdenadoTipo.SelectedIndexChanged

        Listar()

    End Sub

    Private Sub chkGeneral_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkGeneral.CheckedChanged

        ' General mode clears all four filters, each clear triggering a relisting through the
        ' EditValueChanged handler, and hides their controls. Unchecking only shows the controls
        ' again; the cleared values are not restored.
        If chkGeneral.Checked = True Then

            cbxSucursal.EditValue = Nothing
            cbxSucursal.Visible = False
            lblSucursal.Visible = False
            btnSucursalNull.Visible = False

            cbxDeposito.EditValue = Nothing
            cbxDeposito.Visible = False
            lblDeposito.Visible = False
            btnDepositoNull.Visible = False

            cbxClasificacion1.EditValue = Nothing
            cbxClasificacion1.Visible = False
            lblClasificacion1.Visible = False
            btnClasificacion1Null.Visible = False

            cbxClasificacion2.EditValue = Nothing
            cbxClasificacion2.Visible = False
            lblClasificacion2.Visible = False
            btnClasificacion2Null.Visible = False

        Else
            cbxSucursal.Visible = True
            lblSucursal.Visible = True
            btnSucursalNull.Visible = True

            cbxDeposito.Visible = True
            lblDeposito.Visible = True
            btnDepositoNull.Visible = True

            cbxClasificacion1.Visible = True
            lblClasificacion1.Visible = True
            btnClasificacion1Null.Visible = True

            cbxClasificacion2.Visible = True
            lblClasificacion2.Visible = True
            btnClasificacion2Null.Visible = True
        End If


    End Sub

End Class
