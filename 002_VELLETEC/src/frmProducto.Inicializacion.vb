' Prepares the product form for display. Inicializar sets form defaults, fills the control list
' and lookup combos through CargarInformacion, then runs InicializarControles. After that it
' adjusts which controls are enabled or visible based on whether the product is new, the license
' type and the TPV configuration.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository

Partial Public Class frmProducto
    Inherits DevExpress.XtraEditors.XtraForm


    Public Sub Inicializar()

        'Valores Predeterminados
        Me.AcceptButton = New Button
        Me.KeyPreview = True

        CargarInformacion()
        InicializarControles()

        ' Cleared after loading and initializing, so the form opens in an unedited state.
        Editado = False

        dgvInsumo.Appearance.Empty.BackColor = Color.Transparent

        ' A new product has no saved record yet, so wholesale prices, special prices and
        ' consumption editing stay disabled.
        If Nuevo = True Then
            btnMayorista.Enabled = False
            btnPreciosEspeciales.Enabled = False
            lklEditarConsumo.Enabled = False
        End If

        'Foco
        Me.ActiveControl = txtReferencia
        txtReferencia.Focus()

        Select Case vgLicenciaTipo
            Case ENUMLicenciaTipo.clkRestauranteSaint
                chkExigirMascota.Visible = True
                chkMandarCocina.Visible = False
            Case ENUMLicenciaTipo.clkRestauranteMonkey
                ' A DBNull setting is written back as False into the shared configuration, so the
                ' Boolean comparison below always has a value to test.
                If IsDBNull(vgConfiguracionesTPV("HabilitarVentaPorMitad")) = True Then
                    vgConfiguracionesTPV("HabilitarVentaPorMitad") = False
                End If

                If vgConfiguracionesTPV("HabilitarVentaPorMitad") = True Then
                    chkVentaPorMitad.Visible = True
                End If
        End Select

        ' A barcode handed to the form, for example one scanned before opening it, is copied into
        ' the barcode field.
        If CodigoBarra <> "" Then
            txtCodigoBarra.EditValue = CodigoBarra
        End If

        ' The price and cost editors are switched to decimal input only when the licensed system
        ' currency is greater than zero.
        If vgLicenciaMonedaSistema > 0 Then
            CSistema.ConfigurarSpinEditDecimal(txtPrecio)
            CSistema.ConfigurarSpinEditDecimal(txtPrecioMinimo)
            CSistema.ConfigurarSpinEditDecimal(txtCosto)
            CSistema.ConfigurarSpinEditDecimal(txtCostoIVAIncluido)
        End If

    End Sub

    Sub CargarInformacion()

        ' Emptying the array first means that calling this method again does not register the same
        ' controls twice.
        ReDim vControles(-1)

        CSistema.CargaControl(vControles, txtReferencia)
        CSistema.CargaControl(vControles, txtCodigoBarra)
        CSistema.CargaControl(vControles, txtDescripcion)
        CSistema.CargaControl(vControles, txtDescripcionTPV)
        CSistema.CargaControl(vControles, cbxClasificacion1)
        CSistema.CargaControl(vControles, cbxClasificacion2)
        CSistema.CargaControl(vControles, cbxClasificacion3)
        CSistema.CargaControl(vControles, cbxImpuesto)
        CSistema.CargaControl(vControles, chkControlarExistencia)
        CSistema.CargaControl(vControles, chkIncluirFavoritos)
        CSistema.CargaControl(vControles, chkEstado)
        CSistema.CargaControl(vControles, txtColor)
        CSistema.CargaControl(vControles, txtPrecio)
        CSistema.CargaControl(vControles, txtPrecioMinimo)
        CSistema.CargaControl(vControles, txtCosto)
        CSistema.CargaControl(vControles, btnCargarImagen)
        CSistema.CargaControl(vControles, btnEliminarImagen)
        CSistema.CargaControl(vControles, chkInsumo)
        CSistema.CargaControl(vControles, chkExigirObservacion)
        CSistema.CargaControl(vControles, chkExigirPersonal)
        CSistema.CargaControl(vControles, chkMandarCocina)
        CSistema.CargaControl(vControles, chkEnviarBar)
        CSistema.CargaControl(vControles, chkVentaPorMitad)
        CSistema.CargaControl(vControles, cbxComplemento)
        CSistema.CargaControl(vControles, chkGuarnicion)

        'Tipo de Producto
        CSistema.SqlToComboBox(cbxClasificacion1, "Select ID, Descripcion From VTipoProducto Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)
        ' Each classification combo starts with no selection. The tax combo instead selects its
        ' first row, which is the lowest ID because that query orders by column 1.
        cbxClasificacion1.EditValue = Nothing
        'Lineas
        CSistema.SqlToComboBox(cbxClasificacion2, "Select ID, Descripcion From VLinea Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)
        cbxClasificacion2.EditValue = Nothing
        'SubLineas
        CSistema.SqlToComboBox(cbxClasificacion3, "Select ID, Descripcion From VSubLinea Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)
        cbxClasificacion3.EditValue = Nothing
        'Impuestos
        CSistema.SqlToComboBox(cbxImpuesto, "Select ID, Descripcion From VImpuesto Where IDEntidad=" & vgIDEntidad & " Order By 1", "", True)
        cbxImpuesto.ItemIndex = 0

        ' IDComplemento is aliased to ID so this combo gets the same ID and Descripcion columns as
        ' the other lookups.
        CSistema.SqlToComboBox(cbxComplemento, "Select 'ID'=IDComplemento, Descripcion From VComplemento Where IDEntidad=" & vgIDEntidad & " Order By 2", "")
        cbxComplemento.EditValue = Nothing

    End Sub

End Class
