' Builds the header and product lines of a purchase on this form: it resets the inputs, asks the
' SpCompra2 procedure to open a new purchase, loads a saved one from VCompra and VDetalleCompra,
' merges scanned products into lines and redraws the grid and totals. The form fields dtDetalle,
' vNuevo and IDTransaccion carry the state between these steps. Nuevo calls InicializarControles
' before it fills the new number. CargarProducto changes dtDetalle in memory and then calls
' ListarDetalle. CargarOperacion replaces dtDetalle with the saved lines. The vNuevo flag decides
' whether ListarDetalle shows the sale price column and unlocks the header.
Imports DevExpress
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils

Partial Public Class frmCompra3
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Returns the form to an empty purchase: it clears the lines, unlocks the header, empties the
    ''' supplier and document fields and picks the first deposit and first condition. The due-term
    ''' and due-date fields stay read-only.
    ''' </summary>
    Sub InicializarControles()

        lblRegistro.Visible = False
        lblRegistroAnulacion.Visible = False
        lblAnulado.Visible = False
        GridControl1.DataSource = Nothing
        ' The grid is unbound first, so clearing the rows of dtDetalle does not repaint a grid
        ' that is still bound to it.
        dtDetalle.Rows.Clear()
        BloquearCabecera(False)
        cbxProveedor.EditValue = Nothing
        txtObservacion.Text = vbNullString
        txtComprobante.Text = vbNullString
        txtFechaDocumento.Text = vbNullString
        txtFecha.EditValue = Today
        txtTimbrado.Text = vbNullString
        txtVencimientoTimbrado.EditValue = Nothing
        txtCantidadTotal.Text = vbNullString
        txtTotal.Text = vbNullString
        txtTotalIVA.Text = vbNullString
        btnOpcionesDetalles.Enabled = True
        OcxCodigoBarra1.Enabled = True
        cbxDeposito.ItemIndex = 0

        txtCantidad.Enabled = True
        txtCosto.Enabled = True
        ' Replaces the Today value set above with the current date and time, or the system date
        ' when dates are locked.
        txtFecha.EditValue = If(vgConfiguracionesTPV IsNot Nothing AndAlso vgConfiguracionesTPV("MovimientoBloquearFecha").ToString = True, vgFechaHoraSistema, Now)
        txtFechaDocumento.EditValue = Now


        cbxCondicion.SelectedIndex = 0

        txtPlazo.Properties.ReadOnly = True
        txtVencimiento.Properties.ReadOnly = True

    End Sub

    ''' <summary>
    ''' Reserves a new purchase on the server and readies the form for it. The branch is fixed by
    ''' the sucursal field and by the Procesado column of the first row that SpCompra2 returns.
    ''' </summary>
    Sub Nuevo()


        vNuevo = True

        ' With no sucursal chosen, the call only fills in the user's sucursal and returns without
        ' asking the server for a number.
        If cbxSucursal.EditValue Is Nothing Then
            cbxSucursal.EditValue = vgIDSucursal
            Exit Sub
        End If

        Dim SQL As String = "Exec SpCompra2"

        'Parametros
        CSistema.ConcatenarParametro(SQL, "@Operacion", "NUEVO")
        CSistema.ConcatenarParametro(SQL, "@IDOperacion", IDOperacion)
        CSistema.ConcatenarParametro(SQL, "@IDUsuario", vgIDUsuario)
        CSistema.ConcatenarParametro(SQL, "@IDSucursal", cbxSucursal.EditValue)
        CSistema.ConcatenarParametro(SQL, "@IDDeposito", vgIDDeposito)
        CSistema.ConcatenarParametro(SQL, "@IDTerminal", vgIDTerminal)

        ' A null or empty result leaves the form as it was, and vNuevo stays True.
        Dim dt As DataTable = CSistema.ExecuteToDataTable(SQL)

        If dt Is Nothing Then
            Exit Sub
        End If

        If dt.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim oRow As DataRow = dt.Rows(0)

        ' When the server refuses, its message is shown and the purchase in IDTransaccion is
        ' reloaded. CargarOperacion then sets vNuevo back to False.
        If oRow("Procesado") = False Then
            MessageBox.Show(oRow("Mensaje").ToString, "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            CargarOperacion(IDTransaccion)
            Exit Sub
        End If

        ' Controls are reset before the number and transaction id are written, so the reset cannot
        ' wipe them.
        InicializarControles()

        txtNro.EditValue = oRow("Numero")
        IDTransaccion = oRow("IDTransaccion")

        cbxProveedor.Focus()
        lblEstado.Text = "NUEVO"
        lblEstado.ForeColor = Color.WhiteSmoke

        ComportamientoBotones()

    End Sub

    Sub NuevoDetalle()

        txtCantidad.EditValue = 1
        OcxCodigoBarra1.Nuevo()

    End Sub

    ''' <summary>
    ''' Adds the selected product to dtDetalle. If a line with the same IDProducto already exists,
    ''' the quantity is added to that line instead of creating a new one. After that, the grid is
    ''' redrawn and the entry fields are cleared for the next scan.
    ''' </summary>
    Sub CargarProducto()

        'Cargamos los demas
        RaiseEvent ProductoSeleccionado(OcxCodigoBarra1.txtReferencia.EditValue, OcxCodigoBarra1.txtDescripcion.EditValue, txtCantidad.EditValue, txtCosto.EditValue)

        ' The event is raised even when nothing is selected, but no line changes in that case.
        If OcxCodigoBarra1.Seleccionado = False Then
            Exit Sub
        End If

        Dim FilaExistente As Boolean = False
        Dim TotalDiscriminado As Decimal = 0
        Dim Cantidad As Decimal = 0
        ' This runs before the quantity is read, so the cost-derived fields hold values for the
        ' current input.
        CalcularImporte(True)

        Cantidad = txtCantidad.EditValue

        For Each oRow As DataRow In dtDetalle.Rows

            ' IDs are compared as strings, so a product appears at most once in dtDetalle
            ' whichever numeric type each side holds.
            If oRow("IDProducto").ToString = OcxCodigoBarra1.IDProducto.ToString Then
                'Control anti-fraudes
                If oRow("PrecioUnitario") <> txtCosto.EditValue Then
                    ' Answering No keeps the line's earlier cost and recalculates the entry at
                    ' that cost. Answering Yes, the new cost is applied to the whole merged
                    ' quantity.
                    If MessageBox.Show("Ha introducido costos distintos para el mismo producto! Desea utilizar el ultimo costo introducido?", "Antencion", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.No Then
                        txtCosto.EditValue = oRow("PrecioUnitario")
                        CalcularImporte(False)
                    End If
                End If

                oRow("FactorDiscriminado") = OcxCodigoBarra1.FactorDiscriminado
                ' Example: a line holding 2 units, with 3 more scanned, ends up with 5.
                oRow("Cantidad") = Cantidad + CDec(oRow("Cantidad").ToString)
                oRow("PrecioUnitario") = txtCosto.EditValue
                oRow("Total") = oRow("Cantidad") * CDec(txtCosto.EditValue)
                ' Recomputed over the whole merged quantity at the current cost, as Total is.
                ' Example: cost 110, factor 1.1, quantity 3 gives 300, and a Total of 330 leaves
                ' 30 of tax.
                oRow("TotalDiscriminado") = (txtCosto.EditValue / oRow("factordiscriminado")) * oRow("Cantidad")
                oRow("TotalImpuesto") = (oRow("Total") - oRow("TotalDiscriminado"))
                oRow("PrecioVenta") = txtPrecioVenta.EditValue

                FilaExistente = True
                Exit For
            End If

        Next

        If FilaExistente = False Then
            ' A new line's ID is the row count before the add, so IDs run 0, 1, 2 while no rows
            ' are removed.
            Dim NewRow As DataRow = dtDetalle.NewRow()
            NewRow("CodigoBarra") = OcxCodigoBarra1.txtCodigo.EditValue
            NewRow("Referencia") = OcxCodigoBarra1.txtReferencia.EditValue
            NewRow("IDProducto") = OcxCodigoBarra1.IDProducto
            NewRow("ID") = dtDetalle.Rows.Count
            NewRow("Descripcion") = OcxCodigoBarra1.txtDescripcion.EditValue
            NewRow("Cantidad") = Cantidad
            NewRow("FactorDiscriminado") = OcxCodigoBarra1.FactorDiscriminado
            NewRow("PrecioUnitario") = txtCosto.EditValue
            ' Unlike the merge branch, a new line takes its Total from the subtotal field rather
            ' than from quantity times cost.
            NewRow("Total") = txtSubTotal.EditValue
            NewRow("TotalDiscriminado") = (txtCosto.EditValue / NewRow("FactorDiscriminado")) * NewRow("Cantidad")
            NewRow("TotalImpuesto") = (NewRow("Total") - NewRow("TotalDiscriminado"))
            NewRow("PrecioVenta") = txtPrecioVenta.EditValue
            dtDetalle.Rows.Add(NewRow)
        End If

        ListarDetalle()

        ' The entry fields are zeroed for the next product, and NuevoDetalle then sets the
        ' quantity to 1.
        txtCantidad.Text = "0"
        txtCosto.Text = "0"

        OcxCodigoBarra1.Focus()
        txtSubTotal.EditValue = 0
        txtUltimoCosto.EditValue = 0
        txtPrecioVenta.EditValue = 0
        txtPrecioPromedio.EditValue = 0
        txtPrecioActual.EditValue = 0
        lblUtilidad.Text = "0 - 0%"

        NuevoDetalle()

    End Sub

    ''' <summary>
    ''' Loads a saved purchase, either by transaction id when one is given or by number and sucursal
    ''' from the form fields. It then shows the audit labels and state, replaces dtDetalle with the
    ''' saved lines and locks the header.
    ''' </summary>
    Sub CargarOperacion(Optional ByVal IDTransaccion As Integer = 0)

        Dim odtCabecera As DataRow
        Dim dtCabecera As DataTable
        Dim SQL As String = ""

        If IDTransaccion > 0 Then
            SQL = "Select * From VCompra Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion
        Else
            SQL = "Select * From VCompra Where IDEntidad=" & vgIDEntidad & " And Numero=" & Val(txtNro.EditValue) & " And IDSucursalOperacion=" & Val(cbxSucursal.EditValue)
        End If

        dtCabecera = CSistema.ExecuteToDataTable(SQL)

        If dtCabecera Is Nothing Then
            Exit Sub
        End If

        ' No match leaves the current form contents untouched apart from the warning.
        If dtCabecera.Rows.Count = 0 Then
            MessageBox.Show("No se encontraron registros", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        odtCabecera = dtCabecera.Rows(0)

        ' The parameter hides the form field of the same name, so both are set from the loaded
        ' invoice.
        IDTransaccion = odtCabecera("IDTransaccion")
        Me.IDTransaccion = IDTransaccion

        'Cabecera
        CSistema.CargarRowEnControl(odtCabecera, "IDSucursalOperacion", cbxSucursal)
        CSistema.CargarRowEnControl(odtCabecera, "Numero", txtNro)
        CSistema.CargarRowEnControl(odtCabecera, "Fecha", txtFechaDocumento)
        CSistema.CargarRowEnControl(odtCabecera, "FechaEntrada", txtFecha)

        CSistema.CargarRowEnControl(odtCabecera, "IDDeposito", cbxDeposito)
        CSistema.CargarRowEnControl(odtCabecera, "IDTipoComprobante", cbxTipoComprobante)
        CSistema.CargarRowEnControl(odtCabecera, "Comprobante", txtComprobante)
        CSistema.CargarRowEnControl(odtCabecera, "Observacion", txtObservacion)
        CSistema.CargarRowEnControl(odtCabecera, "Total", txtTotal)
        CSistema.CargarRowEnControl(odtCabecera, "TotalImpuesto", txtTotalIVA)

        CSistema.CargarRowEnControl(odtCabecera, "IDProveedor", cbxProveedor)
        CSistema.CargarRowEnControl(odtCabecera, "Timbrado", txtTimbrado)
        CSistema.CargarRowEnControl(odtCabecera, "FechaVencimientoTimbrado", txtVencimientoTimbrado)

        'Formato
        txtTotal.Text = CSistema.FormatoMoneda(txtTotal.Text)
        txtTotalIVA.Text = CSistema.FormatoMoneda(txtTotalIVA.Text)

        'Cargamos informaciones de los controles
        Dim Registro As String = odtCabecera("Usuario") & " - " & CDate(odtCabecera("FechaTransaccion")).ToShortDateString() & " " & CDate(odtCabecera("FechaTransaccion")).ToShortTimeString

        lblRegistro.Text = Registro
        lblRegistro.Visible = True

        'SI ESTA ELIMINADO
        If odtCabecera("Eliminado") Then
            Dim RegistroAnulacion As String = odtCabecera("UsuarioEliminado") & " - " & CDate(odtCabecera("FechaEliminado")).ToShortDateString() & " " & CDate(odtCabecera("FechaEliminado")).ToShortTimeString
            lblRegistroAnulacion.Text = RegistroAnulacion
            lblRegistroAnulacion.Visible = True
            lblAnulado.Visible = True
        Else
            lblRegistroAnulacion.Visible = False
            lblAnulado.Visible = False
        End If

        'Estado Compra
        lblEstado.Text = odtCabecera("EstadoCompra").ToString
        EstadoCompra = odtCabecera("EstadoCompra").ToString

        'Cargar Detalles
        Dim SQLDetalle As String = ""

        If IDTransaccion > 0 Then
            ' The constant PrecioVenta column gives the saved lines the same columns that
            ' ListarDetalle formats for new lines.
            SQLDetalle = "Select *, 'PrecioVenta'=0.00 From VDetalleCompra Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccion
        End If

        ' Detail SQL is empty whenever IDTransaccion is not above zero.
        BloquearCabecera(True)

        'Cargar Detalle
        dtDetalle = Nothing
        dtDetalle = CSistema.ExecuteToDataTable(SQLDetalle)

        ListarDetalle()

        vNuevo = False
        ' ListarDetalle runs while vNuevo may still be True from Nuevo, and in that case it
        ' unlocks the header. Locking again after vNuevo is cleared leaves a loaded purchase
        ' read-only.
        BloquearCabecera(True)
        ComportamientoBotones()

    End Sub

    ''' <summary>
    ''' Binds dtDetalle to the grid, shows and orders the line columns and writes the totals.
    ''' txtTotal is summed from dtDetalle and txtTotalIVA from the grid rows.
    ''' </summary>
    Sub ListarDetalle()

        Dim Cantidad As Integer = 0

        Dim TotalImpuesto As Integer = 0

        CSistema.dtToGrid(dgvProducto, dtDetalle)

        'Columnas invisibles
        For i = 0 To dgvProducto.Columns.Count - 1

            dgvProducto.Columns(i).Visible = False

        Next

        'Columnas visibles
        dgvProducto.Columns("Total").Visible = True
        dgvProducto.Columns("TotalDiscriminado").Visible = True
        dgvProducto.Columns("TotalImpuesto").Visible = True
        dgvProducto.Columns("PrecioUnitario").Visible = True
        dgvProducto.Columns("PrecioVenta").VisibleIndex = 6
        dgvProducto.Columns("Cantidad").Visible = True
        dgvProducto.Columns("Descripcion").Visible = True
        dgvProducto.Columns("Referencia").Visible = True
        dgvProducto.Columns("CodigoBarra").Visible = True

        'Formato de columnas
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

        ' Sale price takes position 6 between unit cost and tax, but only while vNuevo is True.
        dgvProducto.Columns("CodigoBarra").VisibleIndex = 1
        dgvProducto.Columns("Referencia").VisibleIndex = 2
        dgvProducto.Columns("Descripcion").VisibleIndex = 3
        dgvProducto.Columns("Cantidad").VisibleIndex = 4
        dgvProducto.Columns("PrecioUnitario").VisibleIndex = 5
        dgvProducto.Columns("TotalImpuesto").VisibleIndex = 7
        dgvProducto.Columns("TotalDiscriminado").VisibleIndex = 8
        dgvProducto.Columns("Total").VisibleIndex = 9

        If vNuevo = True Then
            dgvProducto.Columns("PrecioVenta").Visible = True
            dgvProducto.Columns("PrecioVenta").Width = 120
            dgvProducto.Columns("PrecioVenta").OptionsColumn.FixedWidth = True

            dgvProducto.Columns("PrecioVenta").VisibleIndex = 6
            dgvProducto.Columns("PrecioVenta").Caption = "Precio Venta"

        End If

        'Titulos de columnas
        dgvProducto.Columns("PrecioUnitario").Caption = "Costo Unitario"
        dgvProducto.Columns("CodigoBarra").Caption = "Codigo de Barras"
        dgvProducto.Columns("TotalImpuesto").Caption = "Impuesto"
        dgvProducto.Columns("TotalDiscriminado").Caption = "Discriminado"

        TotalImpuesto = CSistema.dtSumColumn(dtDetalle, "Total")

        CSistema.DataGridColumnasVisibles(dgvProducto, {"Total", "TotalDiscriminado", "TotalImpuesto", "PrecioUnitario", "Cantidad", "Descripcion", "CodigoBarra", "Referencia", "PrecioVenta"})

        ' Amounts show two decimals. The config flag switches quantity to three decimals.
        CSistema.DataGridColumnasNumericas(dgvProducto, {"Cantidad", "CodigoBarra", "PrecioUnitario", "TotalDiscriminado", "TotalImpuesto", "Total", "PrecioVenta"},, 2)
        If CBool(vgConfiguracionesTPV.Item("CantidadesconDecimales")) = True Then
            CSistema.DataGridColumnasNumericas(dgvProducto, {"Cantidad"}, True, 3)
        End If

        ' This is the number of lines, not the sum of their quantities. Example: lines of 5 and 2
        ' units give 2.
        Cantidad = dgvProducto.RowCount
        ' Focus moves to the last line, so the most recently added product stays in view.
        dgvProducto.MakeRowVisible(dgvProducto.RowCount - 1)
        dgvProducto.FocusedRowHandle = ((dgvProducto.RowCount - 1))

        '''''''''''''''''''sumar los impuestos '''''''''''''''--------------------------

        Dim Impuesto As Decimal = 0
        Dim Discrimnado As Decimal = 0

        ' Tax is summed from the grid's rows, so it covers the rows the grid shows.
        For i = 0 To dgvProducto.RowCount - 1
            Impuesto = CDec(Impuesto + dgvProducto.GetRowCellValue(i, "TotalImpuesto"))
            Discrimnado = CDec(Discrimnado + dgvProducto.GetRowCellValue(i, "TotalDiscriminado"))
        Next

        txtCantidadTotal.Text = Cantidad
        txtTotal.Text = CSistema.FormatoMoneda(CSistema.dtSumColumn(dtDetalle, "Total"))
        txtTotalIVA.Text = CSistema.FormatoMoneda(Impuesto)
        '''''''''''''''''''''''''''''''-----------------------------------------------'''''''''''''''''''''''

        For i = 0 To dgvProducto.Columns.Count - 1

            ' Sorting compares the underlying values rather than the formatted text.
            dgvProducto.Columns(i).SortMode = DevExpress.XtraGrid.ColumnSortMode.Value

        Next
        ' Only a new purchase gets its header unlocked here. Loaded purchases keep the lock set by
        ' CargarOperacion.
        If vNuevo = True Then
            BloquearCabecera(False)
        End If


    End Sub
End Class
