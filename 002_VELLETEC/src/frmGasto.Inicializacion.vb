' Prepares the expense form when it opens. Inicializar marks the form as new and gets the
' operation ID for "GASTO". It then calls CargarInformacion, which fills the lookup combos from
' database views filtered by the current entity. IDOperacion must be set first because the
' voucher-type query filters on it. vNuevo decides whether loading jumps to the last record or
' restores the saved voucher type from the INI file.
Partial Public Class frmGasto
    Inherits DevExpress.XtraEditors.XtraForm

    'PROPIEDADES

    Sub Inicializar()

        'Funciones
        Me.KeyPreview = True
        Me.AcceptButton = New Button

        vNuevo = True

        IDOperacion = CSistema.ObtenerIDOperacion(Me.Name, "GASTO", "GAS")

        'Cargar el formulario
        CargarInformacion()

        CSistema.DataGridFormatoLista(dgvTotales, True)

        Me.ActiveControl = cbxProveedor
        cbxProveedor.Focus()

    End Sub

    Sub CargarInformacion()

        ' Emptied before registering, so only these two controls trigger reloading of the detail.
        vControles = {}

        'Cargamos los controles que reinician la carga del detalle
        CSistema.CargaControl(vControles, txtComprobante)
        CSistema.CargaControl(vControles, txtTotal)

        'Combos
        'Tipo Comprobante
        CSistema.SqlToComboBox(cbxTipoComprobante, "Select ID, Codigo From VTipoComprobante Where IDEntidad=" & vgIDEntidad & " And IDOperacion=" & IDOperacion, "", True)
        ' An index of -1 means nothing is selected, so the first row from the query becomes the
        ' default.
        If cbxTipoComprobante.ItemIndex = -1 Then
            cbxTipoComprobante.ItemIndex = 0
        End If

        'Proveedor
        CSistema.SqlToComboBox(cbxProveedor, "Select ID, 'Proveedor'= RazonSocial + ' (' + RUC + ')' From VProveedor Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)

        'Condicion
        cbxCondicion.Properties.Items.Add("CONTADO")
        cbxCondicion.Properties.Items.Add("CREDITO")
        ' CONTADO sits at index 0, so cash is the default condition.
        cbxCondicion.SelectedIndex = 0

        txtVencimiento.Properties.ReadOnly = True

        'Concepto
        CSistema.SqlToComboBox(cbxConcepto, "Select ID, Descripcion From VConcepto Where IDEntidad=" & vgIDEntidad, "", True)
        If cbxConcepto.ItemIndex = -1 Then
            cbxConcepto.ItemIndex = 0
        End If

        'Sucursal
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Descripcion From VSucursal Where IDEntidad=" & vgIDEntidad, "", True)
        If cbxSucursal.ItemIndex = -1 Then
            cbxSucursal.ItemIndex = 0
        End If

        ' Called from Inicializar, vNuevo is always True, so that path shows the last record.
        If vNuevo = False Then
            cbxTipoComprobante.EditValue = CArchivoInicio.IniGet(VGArchivoINI, Me.Name, "TIPO COMPROBANTE", "")
        Else
            Navegar(ENUMNavegar.Ultimo)
        End If

        If vgConfiguracionesTPV Is Nothing = False Then
            ' When this setting is true, the date is locked to the system date and time.
            If CBool(vgConfiguracionesTPV("MovimientoBloquearFecha").ToString()) Then
                txtFecha.Enabled = False
                txtFecha.EditValue = vgFechaHoraSistema
            Else
                txtFecha.Enabled = True
            End If
        End If
    End Sub

End Class
