' Prepares the purchase entry form before use. Inicializar sets form-wide behavior, then calls
' CargarInformacion to fill the lookups and the empty detail table, applies CambiarFormato and
' moves to the last record. vNuevo is set before CargarInformacion because that flag decides
' whether saved sucursal, comprobante type and depósito are read from the INI file or the last
' record is shown instead. Every lookup query is filtered by vgIDEntidad.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Management

Partial Public Class frmCompra3
    Inherits DevExpress.XtraEditors.XtraForm

    'Delegado


    Public Sub Inicializar()

        KeyPreview = True
        ' A new Button that is never added to the form becomes the accept button, so Enter does
        ' not press any visible button; KeyPreview lets the form see keystrokes before its
        ' controls do.
        AcceptButton = New Button
        ' Must be True before CargarInformacion runs, so that it navigates to the last record
        ' instead of reading the INI defaults.
        vNuevo = True

        'Operacion
        IDOperacion = CSistema.ObtenerIDOperacion(frmCompra.Name, "COMPRAS", "COMP")

        CargarInformacion()

        'Seleccionamos
        ActiveControl = cbxProveedor
        cbxProveedor.Focus()

        cSistema.DataGridFormat(dgvProducto, CSistema.NUMFormatoGrilla.ABM)

        ' With EnterMoveNextControl off, these fields keep focus when Enter is pressed instead of
        ' jumping to the next control.
        txtVencimientoTimbrado.EnterMoveNextControl = False
        txtCosto.EnterMoveNextControl = False
        txtSubTotal.EnterMoveNextControl = False
        txtPrecioVenta.EnterMoveNextControl = False

        OcxCodigoBarra1.Compra = True

        'Controles
        txtUltimoCosto.Properties.ReadOnly = True
        txtPrecioActual.Properties.ReadOnly = True
        txtPrecioPromedio.Properties.ReadOnly = True
        ' The reference prices are read-only, and a zero increment means stepping does not change
        ' the displayed values either.
        txtUltimoCosto.Properties.Increment = 0
        txtPrecioActual.Properties.Increment = 0
        txtPrecioPromedio.Properties.Increment = 0

        CambiarFormato()
        Navegar(ENUMNavegar.Ultimo)

    End Sub

    Public Sub CambiarFormato()

        ' Runs only when the terminal configuration enables low resolution: fonts, column widths
        ' and button sizes are reduced and the date label is shortened; otherwise the designer
        ' layout is kept.
        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then

            For Each c As Windows.Forms.Control In TableLayoutPanel3.Controls
                cSistema.CambiarFuenteControl(c, 10, FontStyle.Bold)
            Next

            For Each c As Windows.Forms.Control In TableLayoutPanel6.Controls
                cSistema.CambiarFuenteControl(c, 10, FontStyle.Bold)
            Next

            cSistema.CambiarFuenteControl(cbxSucursal, 17, FontStyle.Regular)
            TableLayoutPanel6.ColumnStyles.Item(2).Width = 65
            TableLayoutPanel1.ColumnStyles.Item(0).Width = 40
            TableLayoutPanel1.ColumnStyles.Item(1).Width = 50
            LabelControl14.Text = "Fec. Doc."

            txtComprobante.Size = New Size(130, 24)
            btnAnterior.Size = New Size(20, 46)
            btnSiguiente.Size = New Size(20, 46)
            btnUltimo.Size = New Size(26, 46)
            btnNuevo.Size = New Size(40, 46)
            cbxTipoComprobante.Size = New Size(55, 24)

            cSistema.CambiarFuenteControl(txtComprobante, 9, FontStyle.Bold)
            cSistema.CambiarFuenteControl(cbxTipoComprobante, 9, FontStyle.Regular)
            cSistema.CambiarFuenteControl(btnMovimientoStock, 18, FontStyle.Bold)
            cSistema.CambiarFuenteControl(txtNro, 18, FontStyle.Bold)
            cSistema.CambiarFuenteControl(LabelControl1, 13, FontStyle.Bold)
            cSistema.CambiarFuenteControl(txtCantidadTotal, 13, FontStyle.Bold)
            btnAnterior.Margin = New Padding(0, 8, 0, 3)
            txtNro.Margin = New Padding(0, 14, 3, 3)

        End If

    End Sub

    Public Sub CargarInformacion()

        'Comprobante
        ReDim vControles(-1)
        ' ReDim to -1 empties the control list first, so repeated loads do not register
        ' txtComprobante and txtTotal twice.
        cSistema.CargaControl(vControles, txtComprobante)
        cSistema.CargaControl(vControles, txtTotal)

        'Tipo de Comprobante
        cSistema.SqlToComboBox(cbxTipoComprobante, "Select ID, Codigo From VTipoComprobante Where IDEntidad=" & vgIDEntidad & " And IDOperacion=" & IDOperacion & "", "", True)

        ' If nothing ended up selected, the first type in the list is used.
        If cbxTipoComprobante.ItemIndex = -1 Then
            cbxTipoComprobante.ItemIndex = 0
        End If

        'Proveedor
        cSistema.SqlToComboBox(cbxProveedor, "Select ID, 'Proveedor'=RazonSocial + ' (' + RUC + ')' From VProveedor Where IDEntidad=" & vgIDEntidad & " ", "", True)

        'Detalle
        dtDetalle = cSistema.ExecuteToDataTable("Select Top(0) *, 'PrecioVenta'=0.00 From VDetalleCompra Where IDEntidad=" & vgIDEntidad & " ", "", 30, True, True, True).Clone

        'Condiciones
        cbxCondicion.Properties.Items.Add("CONTADO")
        cbxCondicion.Properties.Items.Add("CREDITO")
        ' CONTADO is the default condition, which is why plazo and vencimiento start read-only.
        cbxCondicion.SelectedIndex = 0

        txtPlazo.Properties.ReadOnly = True
        txtVencimiento.Properties.ReadOnly = True

        cSistema.SqlToComboBox(cbxSucursal, "Select ID, Codigo From Sucursal Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)
        cbxSucursal.ItemIndex = 0
        cSistema.SqlToComboBox(cbxDeposito, "Select ID, [Suc-Dep] From VDeposito Where IDEntidad=" & vgIDEntidad & "", "", True)
        ' The depósito defaults to the global vgIDDeposito, while the sucursal simply takes the
        ' first code in order.
        cbxDeposito.EditValue = vgIDDeposito

        If vNuevo = False Then
            'Sucursal
            cbxSucursal.EditValue = CArchivoInicio.IniGet(VGArchivoINI, Name, "SUCURSAL", "")
            cbxTipoComprobante.EditValue = CArchivoInicio.IniGet(VGArchivoINI, Name, "TIPO COMPROBANTE", "")
            cbxDeposito.EditValue = CArchivoInicio.IniGet(VGArchivoINI, Name, "DEPOSITO", "")
        Else
            Navegar(ENUMNavegar.Ultimo)
        End If

        If vgConfiguracionesTPV Is Nothing = False Then
            ' The config value is read as text and converted with CBool; when it is true, the date
            ' is forced to the system date and time and cannot be edited.
            If CBool(vgConfiguracionesTPV("MovimientoBloquearFecha").ToString) = True Then
                txtFecha.Enabled = False
                txtFecha.EditValue = VGFechaHoraSistema
            Else
                txtFecha.Enabled = True
            End If
        End If

        ' Shows the highest existing Numero for the chosen sucursal, or 1 when that sucursal has
        ' no purchases; for example, if the maximum is 57 the field shows 57. Skipped when no
        ' sucursal is selected.
        If Not cbxSucursal.EditValue Is Nothing Then txtNro.EditValue = CInt(CSistema.ExecuteScalar("Select IsNull((Select MAX(Numero) From VCompra Where IDEntidad=" & vgIDEntidad & " And IDSucursal= " & cbxSucursal.EditValue & "),1)", "", 10, True, True))

    End Sub

End Class
