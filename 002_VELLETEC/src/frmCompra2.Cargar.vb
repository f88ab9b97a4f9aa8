' Handles the purchase form's data: clearing it for a new purchase, adding product lines and
' loading a saved purchase. Lines live in the shared table dtDetalle, and the flag vNuevo tells a
' purchase being entered from one loaded for viewing. Nuevo resets the header, gives the next
' number and starts an empty dtDetalle. CargarProducto merges or appends a line and redraws
' through ListarDetalle. CargarOperacion reads a saved purchase and its lines, then locks the
' header. ListarDetalle is the one place that rebinds the grid, lays out its columns and
' recomputes the header totals from the lines.
Partial Public Class frmCompra2
    Inherits DevExpress.XtraEditors.XtraForm

    'CLASES
    'EVENTOS

    'VARIABLES


    Sub Nuevo()

        ' Set first so that a later ListarDetalle shows the sale-price column and leaves the
        ' header editable.
        vNuevo = True

        ' Top(0) returns no rows, so this only gives an empty table with the detail view's columns
        ' plus a PrecioVenta column for the lines about to be entered.
        dtDetalle = CSistema.ExecuteToDataTable("Select Top(0) *, 'PrecioVenta'=0.00 From VDetalleCompra Where IDEntidad=" & vgIDEntidad & " ").Clone

        ' With no branch chosen, only the branch is set and the rest of the reset is skipped,
        ' because the number below depends on the branch.
        If cbxSucursal.EditValue Is Nothing Then

            cbxSucursal.EditValue = vgIDSucursal

            Exit Sub

        End If

        ' The next number is the highest for this entity and branch plus one, or 1 when the branch
        ' has none; e.g. highest 41 gives 42.
        txtNro.EditValue = CSistema.ExecuteScalar("Select IsNull((Select Max(Numero) + 1 From VCompra Where IDEntidad=" & vgIDEntidad & " And IDSucursal=" & cbxSucursal.EditValue & "), 1) ")

        lblRegistro.Visible = False
        lblRegistroAnulacion.Visible = False

        lblAnulado.Visible = False

        GridControl1.DataSource = Nothing

        BloquearCabecera(False)

        cbxProveedor.EditValue = Nothing
        txtObservacion.Text = Nothing
        txtComprobante.Text = Nothing
        txtFechaDocumento.Text = Nothing
        txtFecha.EditValue = Today
        txtTimbrado.Text = Nothing
        txtVencimientoTimbrado.EditValue = Nothing
        txtCantidadTotal.Text = Nothing
        txtTotal.Text = Nothing
        txtTotalIVA.Text = Nothing
        txtTotalDiscriminado.Text = Nothing
        btnOpcionesDetalles.Enabled = True
        OcxCodigoBarra1.Enabled = True

        cbxDeposito.EditValue = vgIDDeposito

        txtCantidad.Enabled = True
        txtCosto.Enabled = True

        ' Overrides the Today set above: the system date is used when the MovimientoBloquearFecha
        ' setting is true, otherwise the current date and time.
        txtFecha.EditValue = If(vgConfiguracionesTPV IsNot Nothing AndAlso vgConfiguracionesTPV("MovimientoBloquearFecha").ToString = True, vgFechaHoraSistema, Now)
        txtFechaDocumento.EditValue = Now
        cbxCondicion.SelectedIndex = 0

        txtPlazo.Properties.ReadOnly = True
        txtVencimiento.Properties.ReadOnly = True

        cbxProveedor.Focus()

    End Sub

    Sub NuevoDetalle()

        'Foco
        txtCantidad.EditValue = 1
        ' Resets the barcode control for the next product after each line is added.
        OcxCodigoBarra1.Nuevo()

    End Sub

    Sub CargarProducto()

        ' The event is raised before the selection check, so listeners are told even when no
        ' product is selected.
        RaiseEvent ProductoSeleccionado(OcxCodigoBarra1.txtReferencia.EditValue, OcxCodigoBarra1.txtDescripcion.EditValue, txtCantidad.EditValue, txtCosto.EditValue)

        If OcxCodigoBarra1.Seleccionado = False Then
            Exit Sub
        End If

        Dim vTotalDiscriminado As Decimal = 0

        Dim Cantidad As Decimal
        Cantidad = 0

        ' Called before the quantity is read and before txtSubTotal is used as a new line's total.
        CalcularImporte(True)

        Cantidad = txtCantidad.EditValue

        ' Lines are merged by product, so each product appears at most once; a repeat scan adds
        ' its quantity to the existing line.
        For Each oRow As DataRow In dtDetalle.Rows

            If oRow("IDProducto").ToString = OcxCodigoBarra1.IDProducto.ToString Then

                If oRow("PrecioUnitario") <> txtCosto.EditValue Then

                    ' Answering No sets Respuesta to True and keeps the line's stored cost;
                    ' answering Yes uses the cost just typed.
                    Dim Respuesta As Boolean = MessageBox.Show("Ha introducido costos distintos para el mismo producto! Desea utilizar el ultimo costo introducido?", "Antencion", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.No

                    If Respuesta = True Then
                        txtCosto.EditValue = oRow("PrecioUnitario")
                        CalcularImporte(False)
                    End If
                End If
                oRow("FactorDiscriminado") = OcxCodigoBarra1.FactorDiscriminado
                ' Example: 2 on the line plus 3 scanned at cost 10 with factor 1.1 gives quantity
                ' 5, total 50, discriminated (10 / 1.1) * 5 ≈ 45.45 and tax ≈ 4.55.
                oRow("Cantidad") = Cantidad + CDec(oRow("Cantidad").ToString)
                oRow("PrecioUnitario") = txtCosto.EditValue
                oRow("Total") = oRow("Cantidad") * CDec(txtCosto.EditValue)

                oRow("TotalDiscriminado") = (txtCosto.EditValue / oRow("factordiscriminado")) * oRow("Cantidad")

                oRow("TotalImpuesto") = oRow("Total") - oRow("TotalDiscriminado")

                oRow("PrecioVenta") = txtPrecioVenta.EditValue

                ' Jumps past the new-row code, so a merged product never also gets a row of its
                ' own.
                GoTo ProductoActualizado

            End If

        Next

        Dim NewRow As DataRow

        NewRow = dtDetalle.NewRow

        NewRow("CodigoBarra") = OcxCodigoBarra1.txtCodigo.EditValue
        NewRow("Referencia") = OcxCodigoBarra1.txtReferencia.EditValue
        NewRow("IDProducto") = OcxCodigoBarra1.IDProducto
        ' The row count before the add, so IDs run 0, 1, 2 in order of entry.
        NewRow("ID") = dtDetalle.Rows.Count
        NewRow("Descripcion") = OcxCodigoBarra1.txtDescripcion.EditValue
        NewRow("Cantidad") = Cantidad
        NewRow("FactorDiscriminado") = OcxCodigoBarra1.FactorDiscriminado
        NewRow("PrecioUnitario") = txtCosto.EditValue
        ' Unlike the merge path, the total is taken from txtSubTotal and not worked out as cost
        ' times quantity.
        NewRow("Total") = txtSubTotal.EditValue
        NewRow("TotalDiscriminado") = (txtCosto.EditValue / NewRow("FactorDiscriminado")) * NewRow("Cantidad")
        NewRow("TotalImpuesto") = NewRow("Total") - NewRow("TotalDiscriminado")
        NewRow("PrecioVenta") = txtPrecioVenta.EditValue

        dtDetalle.Rows.Add(NewRow)

ProductoActualizado:

        ' Redraws the grid and the header totals from dtDetalle.
        ListarDetalle()

        txtCantidad.Text = 0
        txtCosto.Text = 0

        OcxCodigoBarra1.Focus()

        ' Clears the price fields so values from this product don't carry over to the next one.
        txtSubTotal.EditValue = 0
        txtUltimoCosto.EditValue = 0
        txtPrecioVenta.EditValue = 0
        txtPrecioPromedio.EditValue = 0
        txtPrecioActual.EditValue = 0
        lblUtilidad.Text = "0 - 0%"


        NuevoDetalle()

    End Sub

    Sub CargarOperacion(Optional ByVal IDTransaccion As Integer = 0)

        Dim Where As String = ""

        ' A positive ID looks up that exact transaction; otherwise the number in txtNro is looked
        ' up within the selected branch.
        If IDTransaccion > 0 Then
            Where = "Select * From VCompra Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion
        Else
            Where = "Select * From VCompra Where IDEntidad=" & vgIDEntidad & " And Numero=" & Val(txtNro.Text) & " And IDSucursalOperacion=" & cbxSucursal.EditValue
        End If

        Dim Registro As DataTable = CSistema.ExecuteToDataTable(Where)

        ' A failed query returns silently; an empty result warns the user, and in both cases the
        ' form is left as it was.
        If Registro Is Nothing Then
            Exit Sub
        End If

        If Registro.Rows.Count = 0 Then
            MessageBox.Show("No se encontraron registros", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim row As DataRow
        Dim Anulado As Boolean

        Dim vStrRegistro As String
        Dim vStrRegistroAnulacion As String

        row = Registro.Rows(0)

        ' The parameter hides the property of the same name, so both are set from the found
        ' purchase, and the detail query below also runs when it was found by number.
        IDTransaccion = row("IDTransaccion")
        Me.IDTransaccion = IDTransaccion

        'SUCURSAL
        Call CSistema.CargarRowEnControl(row, "IDSucursalOperacion", cbxSucursal)

        'Nro
        Call CSistema.CargarRowEnControl(row, "Numero", txtNro)

        'FECHA
        Call CSistema.CargarRowEnControl(row, "Fecha", txtFechaDocumento)

        'FECHA
        Call CSistema.CargarRowEnControl(row, "FechaEntrada", txtFecha)

        'Deposito
        Call CSistema.CargarRowEnControl(row, "IDDeposito", cbxDeposito)

        'TipoComprobante
        Call CSistema.CargarRowEnControl(row, "IDTipoComprobante", cbxTipoComprobante)

        'Comprobante
        Call CSistema.CargarRowEnControl(row, "Comprobante", txtComprobante)

        'Observacion
        Call CSistema.CargarRowEnControl(row, "Observacion", txtObservacion)

        'Total
        Call CSistema.CargarRowEnControl(row, "Total", txtTotal)
        'TotalDiscriminado
        Call CSistema.CargarRowEnControl(row, "TotalDiscriminado", txtTotalDiscriminado)
        'TotalImpuesto
        Call CSistema.CargarRowEnControl(row, "TotalImpuesto", txtTotalIVA)

        'Proveedor
        Call CSistema.CargarRowEnControl(row, "IDProveedor", cbxProveedor)

        'Timbrado
        Call CSistema.CargarRowEnControl(row, "Timbrado", txtTimbrado)

        Call CSistema.CargarRowEnControl(row, "FechaVencimientoTimbrado", txtVencimientoTimbrado)

        ' Values loaded from the row are reformatted as currency for display.
        txtTotal.Text = CSistema.FormatoMoneda(txtTotal.Text)
        txtTotalDiscriminado.Text = CSistema.FormatoMoneda(txtTotalDiscriminado.Text)
        txtTotalIVA.Text = CSistema.FormatoMoneda(txtTotalIVA.Text)

        ' Shows who saved the purchase and when, as user - date time.
        vStrRegistro = row("Usuario") & " - " & CDate(row("FechaTransaccion")).ToShortDateString & " " & CDate(row("FechaTransaccion")).ToShortTimeString
        lblRegistro.Text = vStrRegistro
        lblRegistro.Visible = True

        ' A voided purchase also shows who voided it and when, plus the voided label.
        Anulado = row("Eliminado")
        If Anulado = True Then
            vStrRegistroAnulacion = row("UsuarioEliminado") & " - " & CDate(row("FechaEliminado")).ToShortDateString & " " & CDate(row("FechaEliminado")).ToShortTimeString
            lblRegistroAnulacion.Text = vStrRegistroAnulacion
            lblRegistroAnulacion.Visible = True
            lblAnulado.Visible = True
        Else
            lblRegistroAnulacion.Visible = False
            lblAnulado.Visible = False
        End If

        Dim Consulta As String = ""

        If IDTransaccion > 0 Then

            Consulta = "Select *, 'PrecioVenta'=0.00 From VDetalleCompra Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion

        End If

        BloquearCabecera(True)


        ' The detail table is replaced by the purchase's saved lines, with PrecioVenta filled as
        ' 0.
        dtDetalle = Nothing
        dtDetalle = CSistema.ExecuteToDataTable(Consulta)

        ' vNuevo is only cleared after this call, so when coming from a new entry ListarDetalle
        ' may unlock the header; the lock that follows undoes that.
        ListarDetalle()

        vNuevo = False

        BloquearCabecera(True)

    End Sub


    ''' <summary>
    ''' Called after every change to dtDetalle; it rebinds the grid and rebuilds the header totals,
    ''' so totals always match the lines shown.
    ''' </summary>
    Sub ListarDetalle()

        Dim Cantidad As Integer = 0
        Dim Total As Integer = 0

        CSistema.dtToGrid(dgvProducto, dtDetalle)

        ' Every column is hidden first, and only the chosen ones are shown again below.
        For i = 0 To dgvProducto.Columns.Count - 1
            dgvProducto.Columns(i).Visible = False
        Next

        dgvProducto.Columns("Total").Visible = True
        dgvProducto.Columns("TotalDiscriminado").Visible = True
        dgvProducto.Columns("TotalImpuesto").Visible = True
        dgvProducto.Columns("PrecioUnitario").Visible = True
        ' Index 6 places sale price between unit cost (5) and tax (7).
        dgvProducto.Columns("PrecioVenta").VisibleIndex = 6
        dgvProducto.Columns("Cantidad").Visible = True
        dgvProducto.Columns("Descripcion").Visible = True
        dgvProducto.Columns("Referencia").Visible = True
        dgvProducto.Columns("CodigoBarra").Visible = True

        dgvProducto.Columns("CodigoBarra").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("CodigoBarra").Width = 130
        dgvProducto.Columns("Referencia").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("Referencia").Width = 130
        dgvProducto.Columns("Cantidad").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("Cantidad").Width = 90
        dgvProducto.Columns("PrecioUnitario").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("PrecioUnitario").Width = 120
        dgvProducto.Columns("TotalImpuesto").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("TotalImpuesto").Width = 120
        dgvProducto.Columns("TotalDiscriminado").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("TotalDiscriminado").Width = 120
        dgvProducto.Columns("Total").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("Total").Width = 120


        dgvProducto.Columns("CodigoBarra").VisibleIndex = 1
        dgvProducto.Columns("Referencia").VisibleIndex = 2
        dgvProducto.Columns("Descripcion").VisibleIndex = 3
        dgvProducto.Columns("Cantidad").VisibleIndex = 4
        dgvProducto.Columns("PrecioUnitario").VisibleIndex = 5
        dgvProducto.Columns("TotalImpuesto").VisibleIndex = 7
        dgvProducto.Columns("TotalDiscriminado").VisibleIndex = 8
        dgvProducto.Columns("Total").VisibleIndex = 9

        ' The sale-price column is only set up and labelled while a new purchase is being entered.
        If vNuevo = True Then
            dgvProducto.Columns("PrecioVenta").Visible = True
            dgvProducto.Columns("PrecioVenta").Width = 120
            dgvProducto.Columns("PrecioVenta").OptionsColumn.FixedWidth = True
            dgvProducto.Columns("PrecioVenta").VisibleIndex = 6
            dgvProducto.Columns("PrecioVenta").Caption = "Precio Venta"
        End If


        dgvProducto.Columns("PrecioUnitario").Caption = "Costo Unitario"
        dgvProducto.Columns("CodigoBarra").Caption = "Codigo de Barras"
        dgvProducto.Columns("TotalImpuesto").Caption = "Impuesto"
        dgvProducto.Columns("TotalDiscriminado").Caption = "Discriminado"

        Total = CSistema.dtSumColumn(dtDetalle, "Total")

        CSistema.DataGridColumnasVisibles(dgvProducto, {"Total", "TotalDiscriminado", "TotalImpuesto", "PrecioUnitario", "Cantidad", "Descripcion", "CodigoBarra", "Referencia", "PrecioVenta"})
        CSistema.DataGridColumnasNumericas(dgvProducto, {"Cantidad", "CodigoBarra", "PrecioUnitario", "TotalDiscriminado", "TotalImpuesto", "Total", "PrecioVenta"}, False, 2)

        ' When the setting allows decimal quantities, Cantidad is formatted again with three
        ' decimals in place of the two set just above.
        If CBool(vgConfiguracionesTPV("CantidadesconDecimales")) Then
            CSistema.DataGridColumnasNumericas(dgvProducto, {"Cantidad"}, True, 3)
        End If

        ' Counts grid rows, meaning the number of lines and not the sum of their quantities.
        Cantidad = dgvProducto.RowCount

        ' Scrolls to and focuses the last row, which is the line most recently added.
        dgvProducto.MakeRowVisible(dgvProducto.RowCount - 1)
        dgvProducto.FocusedRowHandle = dgvProducto.RowCount - 1

        Dim vTotalImpuesto, SumTotalDiscriminado As Decimal

        vTotalImpuesto = 0
        SumTotalDiscriminado = 0

        ' Tax and discriminated totals are summed from the grid's rows, while the grand total is
        ' summed from dtDetalle.
        For I As Integer = 0 To dgvProducto.RowCount - 1

            vTotalImpuesto = vTotalImpuesto + dgvProducto.GetRowCellValue(I, "TotalImpuesto")
            SumTotalDiscriminado = SumTotalDiscriminado + dgvProducto.GetRowCellValue(I, "TotalDiscriminado")

        Next

        txtCantidadTotal.Text = Cantidad
        txtTotal.Text = CSistema.FormatoMoneda(CSistema.dtSumColumn(dtDetalle, "Total"))
        txtTotalDiscriminado.Text = CSistema.FormatoMoneda(SumTotalDiscriminado)
        txtTotalIVA.Text = CSistema.FormatoMoneda(vTotalImpuesto)

        'SORT
        For i = 0 To dgvProducto.Columns.Count - 1
            ' Columns sort by their underlying values, so numbers sort as numbers and not as
            ' formatted text.
            dgvProducto.Columns(i).SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Next

        ' Only a purchase being entered gets its header unlocked; a loaded one stays as
        ' CargarOperacion left it.
        If vNuevo = True Then
            BloquearCabecera(False)
        End If


    End Sub


End Class
