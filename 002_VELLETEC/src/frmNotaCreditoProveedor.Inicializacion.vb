' Builds a supplier credit note on a form. It fills the combo boxes and an empty detail table from
' views filtered by the current entity, then adds product lines with their tax amounts and shows
' them in a grid with running totals. Inicializar sets the new-record flag and the operation ID
' before calling CargarInformacion, whose voucher-type query filters by that ID. CargarProducto
' appends one row to the shared dtDetalle table and then calls ListarDetalle, which rebinds the
' grid and recomputes every total. Nuevo replaces dtDetalle with an empty clone and resets the
' header fields.
Imports Newtonsoft.Json

Partial Public Class frmNotaCreditoProveedor
    Inherits DevExpress.XtraEditors.XtraForm

#Region "DESKTOP"

    'CLASES

    'EVENTOS
    Public Event ProductoSeleccionado As ProductoSeleccionadoEventHandler

    'PROPIEDADES

    'VARIABLES

    Sub Inicializar()

        'PARAMETROS DE VENTANA
        Me.KeyPreview = True
        ' The form's AcceptButton is a new button that is never added to the form, so pressing
        ' Enter does not click any button placed on it.
        Me.AcceptButton = New System.Windows.Forms.Button

        vNuevo = True
        ' This must run before CargarInformacion, because the voucher-type query concatenates
        ' IDOperacion into its filter.
        IDOperacion = CSistema.ObtenerIDOperacion(Name, "NOTACREDITOPROVEEDOR", "NCRP")

        ' vNuevo is True at this point, so CargarInformacion takes its Navegar(ENUMNavegar.Ultimo)
        ' branch rather than reading the INI values.
        CargarInformacion()

        'FOCO
        Me.ActiveControl = txtFecha
        cbxProveedor.Focus()

        CSistema.DataGridFormat(dgvProducto, VELLETEC.CSistema.NUMFormatoGrilla.ABM)
    End Sub

    Sub CargarInformacion()

        'CARGAR CONTROLES

        ReDim vControles(-1)

        CSistema.CargaControl(vControles, txtComprobante)
        CSistema.CargaControl(vControles, txtTotal)

        'Tipo de Comprobante
        CSistema.SqlToComboBox(cbxTipoComprobante, "Select ID, Codigo From VTipoComprobante Where IDEntidad=" & vgIDEntidad & " And IDOperacion=" & IDOperacion, "", True)
        ' If the loaded list leaves nothing selected, the first voucher type is selected.
        If cbxTipoComprobante.ItemIndex = -1 Then
            cbxTipoComprobante.ItemIndex = 0
        End If

        'Proveedores
        CSistema.SqlToComboBox(cbxProveedor, "Select ID, RazonSocial From VProveedor Where IDEntidad=" & vgIDEntidad & " ", "", True)

        'Detalle
        dtDetalle = CSistema.ExecuteToDataTable("Select Top(0) * From VDetalleNotaCreditoProveedor Where IDEntidad=" & vgIDEntidad & " ", "", 30, True, True, True).Clone

        'Sucursales
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Descripcion from VSucursal Where IDEntidad=" & vgIDEntidad & " ", "", True)
        ' Selecting the first branch gives cbxSucursal.EditValue a value before the deposit query
        ' below concatenates it into its filter.
        cbxSucursal.ItemIndex = 0

        'Depositos
        CSistema.SqlToComboBox(cbxDeposito, "Select ID, Deposito from VDeposito where IDEntidad=" & vgIDEntidad & " And IDSucursal = " & cbxSucursal.EditValue, "", True)
        cbxDeposito.ItemIndex = 0

        ' When this is called from Inicializar, vNuevo is True, so the last branch, voucher type
        ' and deposit are restored from the INI file only for other callers.
        If vNuevo = False Then
            cbxSucursal.EditValue = CArchivoInicio.IniGet(VGArchivoINI, Me.Name, "SUCURSAL", "")
            cbxTipoComprobante.EditValue = CArchivoInicio.IniGet(VGArchivoINI, Me.Name, "TIPO COMPROBANTE", "")
            cbxDeposito.EditValue = CArchivoInicio.IniGet(VGArchivoINI, Me.Name, "DEPOSITO", "")
        Else
            Navegar(ENUMNavegar.Ultimo)
        End If

        If vgConfiguracionesTPV IsNot Nothing Then

            ' The setting is compared as a string with True through VB conversion. When it holds
            ' True, the date is locked to the system date and time.
            If vgConfiguracionesTPV("MovimientoBloquearFecha").ToString = True Then
                txtFecha.Enabled = False
                txtFecha.EditValue = VGFechaHoraSistema
            Else
                txtFecha.Enabled = True
            End If

        End If

        'Numero
        If cbxSucursal.EditValue Is Nothing = False Then
            ' There is no +1 here, unlike in Nuevo, so the highest existing number for the branch
            ' is shown, or 1 when none exists. For example, with a maximum of 57 this shows 57,
            ' while Nuevo shows 58.
            txtNro.EditValue = CInt(CSistema.ExecuteScalar("Select IsNull((Select MAX(Numero) From vNotaCreditoProveedor where IDEntidad=" & vgIDEntidad & " And IDSucursal= " & cbxSucursal.EditValue & "),1)", "", 10, True, True))
        End If


    End Sub

    Sub Nuevo()

        vNuevo = True

        'Detalle
        dtDetalle = CSistema.ExecuteToDataTable("Select Top(0) * From VDetalleNotaCreditoProveedor Where IDEntidad=" & vgIDEntidad & " ", "", 30, True, True, True).Clone
        'Numero
        If cbxSucursal.EditValue Is Nothing = True Then
            ' With no branch selected, numbering is scoped to the session branch and terminal. A
            ' maximum of 12 gives 13, and no rows gives 1.
            txtNro.EditValue = CSistema.ExecuteScalar("Select IsNull((Select Max(Numero) + 1 From VNotaCreditoProveedor Where IDEntidad=" & vgIDEntidad & " And IDSucursal=" & vgIDSucursal & " And IDTerminal=" & vgIDTerminal & "), 1) ", "", 10, True, True)
        Else
            ' With a branch selected, the next number is taken across all terminals of that
            ' branch.
            txtNro.EditValue = CSistema.ExecuteScalar("Select IsNull((Select Max(Numero) + 1 From VNotaCreditoProveedor Where IDEntidad=" & vgIDEntidad & " And IDSucursal=" & cbxSucursal.EditValue & "), 1) ", "", 10, True, True)
        End If
        'Limpiando los objetos
        lblRegistro.Visible = False
        lblRegistroAnulacion.Visible = False
        lblAnulado.Visible = False

        GridControl1.DataSource = Nothing
        ' The grid is emptied first, so the header is unlocked to match a note that has no lines.
        BloquearCabecera(False)

        txtObservacion.Text = Nothing
        txtComprobante.Text = Nothing
        txtFecha.EditValue = Today
        txtCantidadTotal.Text = Nothing
        txtTotal.Text = Nothing
        txtTotalIVA.Text = Nothing
        txtTotalDiscriminado.Text = Nothing

        btnOpcionesDetalles.Enabled = True
        OcxCodigoBarra1.Enabled = True

        ' Only the selected indexes are reset. The deposit list is not reloaded, so it still holds
        ' the deposits loaded for the branch chosen earlier.
        cbxSucursal.ItemIndex = 0
        cbxDeposito.ItemIndex = 0

        txtCantidad.Enabled = True
        txtCosto.Enabled = True
        txtFecha.EditValue = Now

    End Sub

    ''' <summary>
    ''' Prepares the next line entry with a quantity of 1 and a reset barcode control.
    ''' </summary>
    Sub NuevoDetalle()
        txtCantidad.EditValue = 1
        OcxCodigoBarra1.Nuevo()
    End Sub

    Sub CargarProducto()

        'EVENTO PRODUCTO SELECCIONADO
        RaiseEvent ProductoSeleccionado(OcxCodigoBarra1.txtReferencia.EditValue, OcxCodigoBarra1.txtDescripcion.EditValue, txtCantidad.EditValue, txtCosto.EditValue)

        ' The event has already been raised at this point. Nothing is added to the detail unless
        ' the barcode control reports a selected product.
        If OcxCodigoBarra1.Seleccionado = False Then
            Exit Sub
        End If

        Dim totalDiscriminado As Decimal = 0
        Dim cantidadMaxima As Decimal = 0

        ' With chkTipo unchecked, the quantity already in dtDetalle for the same product (matched
        ' by comparing IDProducto as strings) plus the new quantity may not exceed Cantidad. For
        ' example, 4 already loaded plus 3 more against a Cantidad of 6 gives 7, so the line is
        ' rejected.
        If chkTipo.EditValue = False Then
            'Cantidad vendida anteriormente de ese producto
            For Each oRow As DataRow In dtDetalle.Rows

                If oRow("IDProducto").ToString = OcxCodigoBarra1.IDProducto.ToString Then
                    ' The cell's string is converted implicitly to Decimal when it is added.
                    cantidadMaxima += oRow("Cantidad").ToString

                End If

            Next
            cantidadMaxima = cantidadMaxima + txtCantidad.EditValue
            If cantidadMaxima > Cantidad Then
                MessageBox.Show("La cantidad de este produto no puede ser mayor que la factura", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                txtCantidad.Focus()
                Exit Sub
            End If
        End If

        Dim NewRow As DataRow = Nothing
        Dim factorImpuesto As Decimal
        Dim factorDiscriminado As Decimal

        NewRow = dtDetalle.NewRow

        'CENTRO
        NewRow("NroComprobante") = cbxComprobante.Text
        NewRow("IDProducto") = OcxCodigoBarra1.IDProducto.ToString
        ' The row count is taken before the row is added, so IDs run 0, 1, 2 in insertion order.
        NewRow("ID") = dtDetalle.Rows.Count

        NewRow("CodigoBarra") = OcxCodigoBarra1.txtCodigo.EditValue
        NewRow("Referencia") = OcxCodigoBarra1.txtReferencia.EditValue
        NewRow("Descripcion") = OcxCodigoBarra1.txtDescripcion.EditValue
        NewRow("Cantidad") = txtCantidad.Value


        ' If the product is not found, tax ID 1 is used.
        NewRow("IDImpuesto") = CSistema.ExecuteScalar("Select IsNull((Select IDImpuesto From Producto Where IDEntidad=" & vgIDEntidad & " And ID=" & OcxCodigoBarra1.IDProducto.ToString & "), 1)", "", 10, True, True)

        factorImpuesto = CSistema.ExecuteScalar("Select FactorImpuesto From Impuesto Where IDEntidad=" & vgIDEntidad & " And ID=" & NewRow("IDImpuesto"), "", 10, True, True)

        factorDiscriminado = CSistema.ExecuteScalar("Select FactorDiscriminado From Impuesto Where IDEntidad=" & vgIDEntidad & " And ID= " & NewRow("IDImpuesto"), "", 10, True, True)

        NewRow("PrecioUnitario") = txtCosto.EditValue
        ' The line total is quantity times cost. For example, 3 units at 110 give 330.
        NewRow("Total") = txtCantidad.Value * CDec(txtCosto.EditValue)

        ' A factor of 1 means the line carries no tax, so the whole line total counts as the
        ' discriminated amount.
        If factorImpuesto = 1 Then
            NewRow("TotalImpuesto") = 0
            NewRow("TotalDiscriminado") = NewRow("Total")
        Else
            ' Both amounts are for the whole line, taken from the line total, as the saved detail
            ' and the tax detail read them. For example, 3 units at a cost of 110 with
            ' factorImpuesto 11 give 30.
            NewRow("TotalImpuesto") = NewRow("Total") / factorImpuesto
            NewRow("TotalDiscriminado") = NewRow("Total") / factorDiscriminado
        End If

        ' The row must be in dtDetalle before ListarDetalle, because that method sums dtDetalle
        ' and the rebound grid.
        dtDetalle.Rows.Add(NewRow)

        ListarDetalle()

        ' NuevoDetalle then sets the quantity back to 1, so the next entry starts with a quantity
        ' of 1 and a cost of 0.
        txtCantidad.Text = "0"
        txtCosto.Text = "0"

        OcxCodigoBarra1.Focus()
        NuevoDetalle()

    End Sub

    Sub ListarDetalle()

        Dim Total As Integer = 0

        'Controles
        CSistema.dtToGrid(dgvProducto, dtDetalle)

        'Formato
        For i = 0 To dgvProducto.Columns.Count - 1
            ' Every column is hidden first, so only the columns made visible below show, whatever
            ' the view returns.
            dgvProducto.Columns(i).Visible = False
        Next

        dgvProducto.Columns("Total").Visible = True
        dgvProducto.Columns("TotalDiscriminado").Visible = True
        dgvProducto.Columns("TotalImpuesto").Visible = True
        dgvProducto.Columns("PrecioUnitario").Visible = True
        dgvProducto.Columns("Cantidad").Visible = True
        dgvProducto.Columns("Descripcion").Visible = True
        dgvProducto.Columns("Referencia").Visible = True
        dgvProducto.Columns("CodigoBarra").Visible = True

        'Tamaños
        dgvProducto.Columns("CodigoBarra").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("CodigoBarra").Width = 130

        dgvProducto.Columns("Referencia").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("Referencia").Width = 90

        dgvProducto.Columns("Cantidad").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("Cantidad").Width = 90

        dgvProducto.Columns("PrecioUnitario").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("PrecioUnitario").Width = 90

        dgvProducto.Columns("TotalImpuesto").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("TotalImpuesto").Width = 90

        dgvProducto.Columns("TotalDiscriminado").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("TotalDiscriminado").Width = 90

        dgvProducto.Columns("Total").OptionsColumn.FixedWidth = True
        dgvProducto.Columns("Total").Width = 90

        'Posiciones
        dgvProducto.Columns("NroComprobante").VisibleIndex = 1
        dgvProducto.Columns("CodigoBarra").VisibleIndex = 2
        dgvProducto.Columns("Referencia").VisibleIndex = 3
        dgvProducto.Columns("Descripcion").VisibleIndex = 4
        dgvProducto.Columns("Cantidad").VisibleIndex = 5
        dgvProducto.Columns("PrecioUnitario").VisibleIndex = 6
        dgvProducto.Columns("TotalImpuesto").VisibleIndex = 7
        dgvProducto.Columns("TotalDiscriminado").VisibleIndex = 8
        dgvProducto.Columns("Total").VisibleIndex = 9

        'Encabezado
        dgvProducto.Columns("PrecioUnitario").Caption = "Costo"
        dgvProducto.Columns("CodigoBarra").Caption = "Codigo de Barras"
        dgvProducto.Columns("TotalImpuesto").Caption = "Impuesto"
        dgvProducto.Columns("TotalDiscriminado").Caption = "Discriminado"
        'Sumar
        Total = Convert.ToInt32(CSistema.dtSumColumn(dtDetalle, "Total"))

        'Formato
        CSistema.DataGridColumnasVisibles(dgvProducto, {"Total", "TotalDiscriminado", "TotalImpuesto", "PrecioUnitario", "Cantidad", "Descripcion", "CodigoBarra", "Referencia", "NroComprobante"})
        ' The later call applies again to Cantidad alone with different arguments, after the
        ' shared numeric format above.
        CSistema.DataGridColumnasNumericas(dgvProducto, {"CodigoBarra", "Cantidad", "PrecioUnitario", "TotalDiscriminado", "TotalImpuesto", "Total"}, False, 2)
        CSistema.DataGridColumnasNumericas(dgvProducto, {"Cantidad"}, True, 3)

        Dim pPosicion As Integer = 0
        ' The row count, not the units, becomes txtCantidadTotal. For example, two lines of 3 and
        ' 5 units show 2.
        pPosicion = dgvProducto.RowCount
        ' With an empty grid, this passes -1 as the row handle.
        dgvProducto.MakeRowVisible(dgvProducto.RowCount - 1)
        dgvProducto.FocusedRowHandle = (dgvProducto.RowCount - 1)

        Dim pTotalIVA As Decimal = 0
        Dim pTotalDesc As Decimal = 0

        ' Tax and discriminated totals are summed from the grid cells, while txtTotal below is
        ' summed directly from dtDetalle.
        For i As Integer = 0 To dgvProducto.RowCount - 1
            pTotalIVA = pTotalIVA + dgvProducto.GetRowCellValue(i, "TotalImpuesto")
            pTotalDesc = pTotalDesc + dgvProducto.GetRowCellValue(i, "TotalDiscriminado")
        Next

        txtCantidadTotal.Text = pPosicion

        txtTotal.Text = CSistema.FormatoMoneda(CSistema.dtSumColumn(dtDetalle, "Total"), False)
        txtTotalDiscriminado.Text = CSistema.FormatoMoneda(pTotalDesc, False)
        txtTotalIVA.Text = CSistema.FormatoMoneda(pTotalIVA, False)

        '//Quitar
        For i As Integer = 0 To dgvProducto.Columns.Count - 1
            ' Sorting compares the formatted text, not the underlying values.
            dgvProducto.Columns(i).SortMode = DevExpress.XtraGrid.ColumnSortMode.DisplayText
        Next

        ' The header is locked while the note has at least one line and unlocked when the grid is
        ' empty.
        If dgvProducto.RowCount > 0 Then
            BloquearCabecera(True)
        Else
            BloquearCabecera(False)
        End If

    End Sub

#End Region


End Class
