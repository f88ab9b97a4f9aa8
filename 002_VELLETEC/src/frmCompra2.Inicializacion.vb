' Sets up the purchase entry form. Inicializar marks the form as new, gets the operation ID, fills
' the lookups and detail table through CargarInformacion, applies grid and editor settings,
' optionally resizes the layout with CambiarFormato, and finally moves to the last saved record.
' CargarInformacion needs IDOperacion and vNuevo to be set first: the voucher type query filters
' by the operation, and vNuevo decides between restoring INI choices and navigating. All lookups
' are filtered by the current entity in vgIDEntidad.
Imports ERP.Reporte
Imports ERP
Imports System.Drawing.Printing
Partial Public Class frmCompra2
    Inherits DevExpress.XtraEditors.XtraForm

#Region "DECLARACIONES"

    'Eventos

    'Controles

    'Property
#End Region

#Region "EVENTOS"

    Sub Inicializar()

        'Variables
        Me.KeyPreview = True
        ' The new Button is never placed on the form, so pressing Enter does not trigger any
        ' visible button on this form.
        Me.AcceptButton = New Button
        ' This is set before CargarInformacion, which reads it to choose between restoring saved
        ' choices and going to the last record.
        vNuevo = True

        'IDOperacion
        IDOperacion = CSistema.ObtenerIDOperacion(frmCompra.Name, "COMPRAS", "COMP")

        'Inicializar Controles
        CargarInformacion()

        'Foco
        Me.ActiveControl = cbxProveedor
        cbxProveedor.Focus()

        'Formato
        CSistema.DataGridFormat(dgvProducto, CSistema.NUMFormatoGrilla.ABM)

        'Texto
        txtVencimientoTimbrado.EnterMoveNextControl = False
        ' Pressing Enter inside these editors keeps the focus where it is instead of moving to the
        ' next control.
        txtCosto.EnterMoveNextControl = False
        txtSubTotal.EnterMoveNextControl = False
        txtPrecioVenta.EnterMoveNextControl = False

        'Codigo de Barra
        OcxCodigoBarra1.Compra = True

        'Bloqueamos los precios comparativos para que no se manipule
        txtUltimoCosto.Properties.ReadOnly = True
        txtPrecioActual.Properties.ReadOnly = True
        txtPrecioPromedio.Properties.ReadOnly = True

        ' With an increment of zero, arrow keys or the mouse wheel cannot step these comparison
        ' prices either.
        txtUltimoCosto.Properties.Increment = 0
        txtPrecioActual.Properties.Increment = 0
        txtPrecioPromedio.Properties.Increment = 0

        CambiarFormato()

        'Obtener ultimo registro creado en esta tabla para dar
        'ejecutar el boton Vistas en el modo Lista.
        Navegar(ENUMNavegar.Ultimo)

    End Sub

    Sub CambiarFormato()

        ' This applies only when the low-resolution setting is on; fonts, column widths and
        ' control sizes below are changed so the form fits a smaller screen.
        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then

            'Tabla
            For Each control As Control In TableLayoutPanel3.Controls
                CSistema.CambiarFuenteControl(control, 10, FontStyle.Bold)
            Next

            For Each control As Control In TableLayoutPanel6.Controls
                CSistema.CambiarFuenteControl(control, 10, FontStyle.Bold)
            Next

            CSistema.CambiarFuenteControl(cbxSucursal, 17, FontStyle.Regular)
            TableLayoutPanel6.ColumnStyles(2).Width = 65
            TableLayoutPanel1.ColumnStyles(0).Width = 50
            TableLayoutPanel1.ColumnStyles(1).Width = 40

            LabelControl14.Text = "Fec. Doc."
            txtComprobante.Size = New System.Drawing.Size(130, 24)
            btnAnterior.Size = New System.Drawing.Size(20, 46)
            btnSiguiente.Size = New System.Drawing.Size(20, 46)
            btnUltimo.Size = New System.Drawing.Size(26, 46)
            btnNuevo.Size = New System.Drawing.Size(40, 46)
            cbxTipoComprobante.Size = New System.Drawing.Size(55, 24)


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

        'Variables
        vControles = New Control() {}
        ' vControles is rebuilt as an empty array and then receives only the voucher number and
        ' total editors.
        CSistema.CargaControl(vControles, txtComprobante)
        CSistema.CargaControl(vControles, txtTotal)

        'Tipo Comprobante
        CSistema.SqlToComboBox(cbxTipoComprobante, "Select ID, Codigo From VTipoComprobante Where IDEntidad=" & vgIDEntidad & " And IDOperacion=" & IDOperacion, "", True)
        ' When the loaded list leaves nothing selected, the first voucher type becomes the
        ' default.
        If cbxTipoComprobante.ItemIndex = -1 Then
            cbxTipoComprobante.ItemIndex = 0
        End If

        'Proveedor
        CSistema.SqlToComboBox(cbxProveedor, "Select ID, 'Proveedor'=RazonSocial + ' (' + RUC + ')' From VProveedor Where IDEntidad=" & vgIDEntidad & " ", "", True)

        'Tabla
        dtDetalle = CSistema.ExecuteToDataTable("Select Top(0) *, 'PrecioVenta'=0.00 From VDetalleCompra Where IDEntidad=" & vgIDEntidad & " ", "", 30, True, True, True).Clone

        'Condicion
        cbxCondicion.Properties.Items.Add("CONTADO")
        cbxCondicion.Properties.Items.Add("CREDITO")
        cbxCondicion.SelectedIndex = 0

        txtPlazo.Properties.ReadOnly = True
        txtVencimiento.Properties.ReadOnly = True

        'Sucursal
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Codigo From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)
        ' The first branch in code order is preselected, and the closing number query filters by
        ' this selection through IDSucursal.
        cbxSucursal.ItemIndex = 0

        'Deposito
        CSistema.SqlToComboBox(cbxDeposito, "Select ID, [Suc-Dep] From VDeposito Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)

        'Si no es Nuevo
        If vNuevo = False Then
            ' Restores the branch, voucher type and deposit last stored in the INI file under this
            ' form's name, with an empty default when a key is missing.
            cbxSucursal.EditValue = CArchivoInicio.IniGet(VGArchivoINI, Me.Name, "SUCURSAL", "")
            cbxTipoComprobante.EditValue = CArchivoInicio.IniGet(VGArchivoINI, Me.Name, "TIPO COMPROBANTE", "")
            cbxDeposito.EditValue = CArchivoInicio.IniGet(VGArchivoINI, Me.Name, "DEPOSITO", "")
        Else
            ' For a new form, the last stored record is loaded here, and Inicializar calls Navegar
            ' the same way again after setup.
            Navegar(ENUMNavegar.Ultimo)
        End If


        ' When no configuration is loaded, the date editor keeps its designer state.
        If vgConfiguracionesTPV IsNot Nothing Then
            If vgConfiguracionesTPV("MovimientoBloquearFecha").ToString = True Then
                txtFecha.Enabled = False
                txtFecha.EditValue = VGFechaHoraSistema
            Else
                txtFecha.Enabled = True
            End If
        End If

        'Procesar
        txtNro.EditValue = CInt(CSistema.ExecuteScalar("Select IsNull((Select MAX(Numero) From VCompra Where IDEntidad=" & vgIDEntidad & " And IDSucursal= " & cbxSucursal.EditValue & "),1)", "", 10, True, True))

    End Sub

#End Region

End Class
