' Drives a purchase entry form. Inicializar prepares the screen once: it loads the lookup combos,
' an empty detail table and a document number, optionally compacts the layout for low resolution,
' and moves to the last record. Nuevo resets the header to a blank purchase and computes the next
' number. CargarProducto takes the product chosen in the barcode control, with the quantity and
' cost boxes, and either merges it into an existing row of the shared dtDetalle table or appends a
' new row. The vNuevo flag decides whether CargarInformacion restores INI preferences or navigates
' to the last record.
Partial Public Class frmCompra
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFechaDocumento As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblFecha As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFecha As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lklProveedor As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents lkComprobante As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents txtPlazo As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblTimbrado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblVencimientoTimbrado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTimbrado As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtVencimientoTimbrado As DevExpress.XtraEditors.DateEdit

    ''' <summary>
    ''' Raised by CargarProducto with the barcode control's reference and description and the
    ''' quantity and cost values, before it checks whether a product was actually selected.
    ''' </summary>
    Public Event ProductoSeleccionado As ProductoSeleccionadoEventHandler

    Public Property IDTransaccionStock As Integer
    Public Property IDTransaccion As Integer
    Public Property Total As Decimal

    Sub Inicializar()

        Me.KeyPreview = True
        ' The new button is never placed on the form and has no click handler, so pressing Enter
        ' triggers no visible button.
        Me.AcceptButton = New Button

        ' Set before CargarInformacion so that it takes the branch that navigates to the last
        ' record instead of reading the INI preferences.
        vNuevo = True

        ' Must be obtained before CargarInformacion, whose voucher-type query filters by
        ' IDOperacion.
        IDOperacion = CSistema.ObtenerIDOperacion(Me.Name, "COMPRAS", "COMP")

        'Funciones
        CargarInformacion()

        Me.ActiveControl = cbxProveedor
        cbxProveedor.Focus()

        CSistema.DataGridFormat(dgvProducto, CSistema.NUMFormatoGrilla.ABM)

        ' With these two set to False, pressing Enter in the timbrado expiry or cost box does not
        ' move focus to the next control.
        txtVencimientoTimbrado.EnterMoveNextControl = False
        txtCosto.EnterMoveNextControl = False

        'PARA QUE NO ADICIONE DOS TILDS
        OcxCodigoBarra1.Compra = True
        CambiarFormato()

        Navegar(ENUMNavegar.Ultimo)

    End Sub

    Sub CambiarFormato()
        ' Only when the terminal configuration enables low resolution are fonts, widths and button
        ' sizes reduced and the date label shortened; otherwise the designer layout stands.
        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then

            'Fecha del documento
            For Each ctr As Control In TableLayoutPanel3.Controls
                CSistema.CambiarFuenteControl(ctr, 10, FontStyle.Bold)
            Next

            For Each ctr As Control In TableLayoutPanel6.Controls
                CSistema.CambiarFuenteControl(ctr, 10, FontStyle.Bold)
            Next

            TableLayoutPanel6.ColumnStyles(2).Width = 65
            TableLayoutPanel1.ColumnStyles(0).Width = 40
            TableLayoutPanel1.ColumnStyles(1).Width = 50
            LabelControl14.Text = "Fec. Doc."

            txtComprobante.Size = New Size(130, 24)
            btnAnterior.Size = New Size(20, 46)
            btnSiguiente.Size = New Size(20, 46)
            btnUltimo.Size = New Size(26, 46)
            btnNuevo.Size = New Size(40, 46)

            cbxTipoComprobante.Size = New Size(55, 24)

            CSistema.CambiarFuenteControl(txtComprobante, 9, FontStyle.Bold)
            CSistema.CambiarFuenteControl(cbxTipoComprobante, 9, FontStyle.Regular)

            CSistema.CambiarFuenteControl(btnMovimientoStock, 18, FontStyle.Bold)
            CSistema.CambiarFuenteControl(txtNro, 18, FontStyle.Bold)
            CSistema.CambiarFuenteControl(LabelControl1, 13, FontStyle.Bold)
            CSistema.CambiarFuenteControl(txtCantidadTotal, 13, FontStyle.Bold)

            btnAnterior.Margin = New Padding(0, 8, 0, 3)
            txtNro.Margin = New Padding(0, 14, 3, 3)
        End If

    End Sub

    Sub CargarInformacion()

        ' Empties vControles so it holds only the controls registered below.
        ReDim vControles(-1)
        CSistema.CargaControl(vControles, txtComprobante)
        CSistema.CargaControl(vControles, txtTotal)

        'Tipo Comprobante
        CSistema.SqlToComboBox(cbxTipoComprobante, "Select ID, Codigo From VTipoComprobante Where IDEntidad=" & vgIDEntidad & " And IDOperacion=" & IDOperacion, "", True)
        ' When no item ends up selected after loading, the first voucher type is used.
        If cbxTipoComprobante.ItemIndex = -1 Then
            cbxTipoComprobante.ItemIndex = 0
        End If

        'Proveedor
        CSistema.SqlToComboBox(cbxProveedor, "Select ID, 'Proveedor'=RazonSocial + ' (' + RUC + ')' From VProveedor Where IDEntidad=" & vgIDEntidad & " ", "", True)

        'Detalle
        dtDetalle = CSistema.ExecuteToDataTable("Select Top(0) * From VDetalleCompra Where IDEntidad=" & vgIDEntidad & " ", "", 30, True, True, True).Clone

        'Condicion
        cbxCondicion.Properties.Items.Add("CONTADO")
        cbxCondicion.Properties.Items.Add("CREDITO")
        cbxCondicion.SelectedIndex = 0

        'Plazo
        txtPlazo.Properties.ReadOnly = True
        txtVencimiento.Properties.ReadOnly = True

        'Sucursal
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Descripcion From VSucursal Where IDEntidad=" & vgIDEntidad & " ", "", True)
        ' The sucursal must be chosen before the deposit query, which filters by
        ' cbxSucursal.EditValue.
        cbxSucursal.ItemIndex = 0

        'Deposito
        CSistema.SqlToComboBox(cbxDeposito, "Select ID, Deposito From VDeposito Where IDEntidad=" & vgIDEntidad & " And IDSucursal=" & cbxSucursal.EditValue, "", True)
        cbxDeposito.ItemIndex = 0


        'Preferencias
        If vNuevo = False Then
            cbxSucursal.EditValue = CArchivoInicio.IniGet(VGArchivoINI, Me.Name, "SUCURSAL", "")
            cbxTipoComprobante.EditValue = CArchivoInicio.IniGet(VGArchivoINI, Me.Name, "TIPO COMPROBANTE", "")
            cbxDeposito.EditValue = CArchivoInicio.IniGet(VGArchivoINI, Me.Name, "DEPOSITO", "")
        Else
            Navegar(ENUMNavegar.Ultimo)
        End If

        'Fecha
        If vgConfiguracionesTPV IsNot Nothing Then
            ' When MovimientoBloquearFecha is set, the date cannot be edited and is pinned to the
            ' system date.
            If vgConfiguracionesTPV("MovimientoBloquearFecha").ToString = True Then
                txtFecha.Enabled = False
                txtFecha.EditValue = vgFechaHoraSistema
            Else
                txtFecha.Enabled = True
            End If
        End If

        'Nro Comprobante
        If cbxSucursal.EditValue IsNot Nothing Then
            ' Shows the highest existing number for this entity and sucursal, or 1 when there is
            ' none. Unlike Nuevo it does not add 1, so a maximum of 57 shows 57.
            txtNro.EditValue = CType(CSistema.ExecuteScalar("Select IsNull((Select MAX(Numero) From VCompra Where IDEntidad=" & vgIDEntidad & " And IDSucursal= " & cbxSucursal.EditValue & "),1)", "", 10, True, True), Integer)

        End If

    End Sub

    Sub Nuevo()


        'Establecemos el Modo de Carga
        vNuevo = True

        ' Top(0) returns only the view's columns, and Clone copies that schema into an empty table
        ' that CargarProducto fills.
        dtDetalle = CSistema.ExecuteToDataTable("Select Top(0) * From VDetalleCompra Where IDEntidad=" & vgIDEntidad & " ", "", 30, True, True, True).Clone

        ' Without a selected sucursal, the number comes from the global sucursal and terminal;
        ' otherwise it comes from the chosen sucursal across all terminals. A maximum of 57 gives
        ' 58, and no rows gives 1.
        If cbxSucursal.EditValue Is Nothing Then
            txtNro.EditValue = CSistema.ExecuteScalar("Select IsNull((Select Max(Numero) + 1 From VCompra Where IDEntidad=" & vgIDEntidad & " And IDSucursal=" & vgIDSucursal & " And IDTerminal=" & vgIDTerminal & "), 1) ", "", 10, True, True)
        Else
            txtNro.EditValue = CSistema.ExecuteScalar("Select IsNull((Select Max(Numero) + 1 From VCompra Where IDEntidad=" & vgIDEntidad & " And IDSucursal=" & cbxSucursal.EditValue & "), 1) ", "", 10, True, True)
        End If


        'Limpiar
        lblRegistro.Visible = False
        lblRegistroAnulacion.Visible = False
        lblAnulado.Visible = False

        GridControl1.DataSource = Nothing

        'Cabecera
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

        cbxSucursal.ItemIndex = 0
        cbxDeposito.ItemIndex = 0

        'Detalle
        txtCantidad.Enabled = True
        txtCosto.Enabled = True
        ' Replaces the Today value set above: it uses the system date when dates are locked and
        ' the current time otherwise.
        txtFecha.EditValue = If(vgConfiguracionesTPV IsNot Nothing AndAlso vgConfiguracionesTPV("MovimientoBloquearFecha").ToString = True, vgFechaHoraSistema, Now)
        txtFechaDocumento.EditValue = Now

        cbxCondicion.SelectedIndex = 0
        txtPlazo.Properties.ReadOnly = True
        txtVencimiento.Properties.ReadOnly = True
        cbxProveedor.Focus()


    End Sub

    ''' <summary>
    ''' Prepares the line-entry controls for the next product with a quantity of 1 and a cleared
    ''' barcode control.
    ''' </summary>
    Sub NuevoDetalle()

        'Nuevo Detalle
        txtCantidad.EditValue = 1

        OcxCodigoBarra1.Nuevo()

    End Sub

    Sub CargarProducto()

        ' Because the event fires before the selection check, handlers are notified even when
        ' nothing is selected and no row is added.
        RaiseEvent ProductoSeleccionado(OcxCodigoBarra1.txtReferencia.EditValue, OcxCodigoBarra1.txtDescripcion.EditValue, txtCantidad.EditValue, txtCosto.EditValue)

        If OcxCodigoBarra1.Seleccionado = False Then Exit Sub

        Dim Costo As Decimal = 0
        Dim Cantidad As Decimal = 0
        Cantidad = txtCantidad.EditValue

        ' A product already in the table is merged rather than duplicated: its quantity
        ' accumulates and its totals are recomputed on the full quantity.
        For Each row As DataRow In dtDetalle.Rows
            If row("IDProducto").ToString() = OcxCodigoBarra1.IDProducto.ToString() Then

                If row("PrecioUnitario") <> txtCosto.EditValue Then
                    ' Answering No keeps the earlier cost for the whole row, while Yes applies the
                    ' new cost to all accumulated units.
                    If MessageBox.Show("Ha introducido costos distintos para el mismo producto! Desea utilizar el ultimo costo introducido?", "Antencion", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.No Then
                        txtCosto.EditValue = row("PrecioUnitario")
                    End If
                End If

                row("FactorDiscriminado") = OcxCodigoBarra1.FactorDiscriminado
                row("Cantidad") = Cantidad + CDec(row("Cantidad").ToString())
                row("PrecioUnitario") = txtCosto.EditValue
                row("Total") = row("Cantidad") * CDec(txtCosto.EditValue)


                ' With an existing quantity of 2 plus 3 more at cost 110 and factor 1.1, the row
                ' gets Cantidad 5, Total 550, TotalDiscriminado 500 and TotalImpuesto 50.
                row("TotalDiscriminado") = (txtCosto.EditValue / row("factordiscriminado")) * row("Cantidad")
                row("TotalImpuesto") = row("Total") - row("TotalDiscriminado")
                ' Skips the new-row code so the product is not added a second time.
                GoTo Listar

            End If
        Next

        Dim nRow As DataRow

        nRow = dtDetalle.NewRow

        nRow("CodigoBarra") = OcxCodigoBarra1.txtCodigo.EditValue
        nRow("Referencia") = OcxCodigoBarra1.txtReferencia.EditValue
        nRow("IDProducto") = OcxCodigoBarra1.IDProducto
        ' ID is the row count before the add, so lines are numbered 0, 1, 2 in insertion order.
        nRow("ID") = dtDetalle.Rows.Count
        nRow("Descripcion") = OcxCodigoBarra1.txtDescripcion.EditValue
        nRow("Cantidad") = Cantidad
        nRow("FactorDiscriminado") = OcxCodigoBarra1.FactorDiscriminado
        nRow("PrecioUnitario") = txtCosto.EditValue
        nRow("Total") = Cantidad * CDec(txtCosto.EditValue)
        nRow("TotalDiscriminado") = (txtCosto.EditValue / nRow("FactorDiscriminado")) * nRow("Cantidad")
        nRow("TotalImpuesto") = nRow("Total") - nRow("TotalDiscriminado")

        dtDetalle.Rows.Add(nRow)

Listar:
        ListarDetalle()

        'Limpiamos para agregar otra
        txtCantidad.Text = "0"
        txtCosto.Text = "0"
        OcxCodigoBarra1.Focus()

        NuevoDetalle()

    End Sub

End Class
