' Drives the stock-movement entry form: it loads the lookup lists, starts a new movement and adds
' products to the movement's in-memory detail table. Inicializar runs once. It calls
' CargarInformacion to fill the combos and build an empty detail schema, then adapts the layout
' for low-resolution screens. Nuevo clears the header and detail, gets the next number through
' NuevaOperacion and sets which deposit combos are editable from the operation type.
' CargarProducto checks stock against the exit deposit only when that combo is editable, then adds
' or merges a row in dtDetalle and relists it. These methods share dtDetalle, vNuevo and the
' deposits' ReadOnly flags.
Partial Public Class frmMovimientoStock
    Inherits DevExpress.XtraEditors.XtraForm

    ' Declaramos el evento 


    'Variables

    'Tablas

    'Variables

    'FUNCIONES Y PROCEDIMIENTOS
    Sub Inicializar()
        Me.KeyPreview = True
        ' A new Button that is never placed on the form, so pressing Enter does not trigger any
        ' visible button.
        Me.AcceptButton = New Button

        vNuevo = True

        ' IDOperacion must be set before CargarInformacion, because every operation and voucher
        ' query filters on it.
        IDOperacion = CSistema.ObtenerIDOperacion(Me.Name, "MOVIMIENTOS", "MOV")

        CargarInformacion()

        ' Enter does not jump out of these two fields.
        txtObservacion.EnterMoveNextControl = False
        txtCosto.EnterMoveNextControl = False

        'CAMBIAR EL ENFOQUE DE ALGUN CONTROL AL INICIAR EL FORMULARIO
        ActiveControl = txtFecha
        txtFecha.Focus()

        CSistema.DataGridFormat(dgvProducto, CSistema.NUMFormatoGrilla.ABM)

        ' Runs last so the font and size changes act on controls that are already loaded.
        CambiarFormato()
    End Sub

    Sub CambiarFormato()
        ' Only when the low-resolution setting is on are a few header controls resized and given a
        ' 17-point font; otherwise the designer layout stays.
        If vgConfiguracionesTPV("HabilitarResolucionBaja") = True Then

            CSistema.CambiarFuenteControl(btnMovimientoStock, 17, FontStyle.Regular)
            CSistema.CambiarFuenteControl(cbxSucursal, 17, FontStyle.Regular)
            CSistema.CambiarFuenteControl(txtNro, 17, FontStyle.Regular)

            btnMovimientoStock.Size = New Size(190, 46)
            cbxSucursal.Size = New Size(80, 48)
            txtNro.Size = New Size(93, 48)
            txtComprobante.Size = New Size(150, 24)

            txtNro.Margin = New Padding(3, 5, 3, 3)

        End If
    End Sub

    Sub CargarInformacion()

        'TIPO DE OPERACION
        vControles = {}
        ' Registers the header controls in vControles, presumably so the shared helpers can enable
        ' or lock them as a group.
        CSistema.CargaControl(vControles, cbxTipoOperacion)
        CSistema.CargaControl(vControles, txtComprobante)
        CSistema.CargaControl(vControles, txtObservacion)
        CSistema.CargaControl(vControles, txtTotal)

        'TIPO COMPROBANTE
        CSistema.SqlToComboBox(cbxTipoComprobante, "Select ID, Codigo From VTipoComprobante Where IDEntidad=" & vgIDEntidad & " And IDOperacion=" & IDOperacion, "", True)
        ' If the load leaves nothing selected, the first voucher type is selected.
        If cbxTipoComprobante.ItemIndex = -1 Then
            cbxTipoComprobante.ItemIndex = 0
        End If

        'DETALLES
        dtDetalle = CSistema.ExecuteToDataTable("Select Top(0) * From VDetalleMovimiento", "", 30, False, True, True).Clone

        'OPERACIONES
        dtOperaciones = CSistema.ExecuteToDataTable("Select ID, Descripcion, Activo, Entrada, Salida From VTipoOperacion Where IDEntidad=" & vgIDEntidad & " And IDOperacion=" & IDOperacion, "", 30, True, True, True)
        ' dtOperaciones keeps the Entrada and Salida columns, while the combo shows only ID and
        ' description.
        CSistema.SqlToComboBox(cbxTipoOperacion, "Select ID, Descripcion From VTipoOperacion Where IDEntidad=" & vgIDEntidad & " And IDOperacion=" & IDOperacion, "", True)

        'TIPO COMPROBANTE
        CSistema.SqlToComboBox(cbxTipoComprobante, "Select ID, Codigo From VTipoComprobante Where IDEntidad=" & vgIDEntidad & " And IDOperacion=" & IDOperacion, "", True)

        'SUCURSALES
        CSistema.SqlToComboBox(cbxSucursal, "Select ID, Codigo From VSucursal Where IDEntidad=" & vgIDEntidad & " Order By 2", "", True)

        ' Each deposit combo gets its own copy of the table, so the two data sources are never the
        ' same object.
        dtDepositos = CSistema.ExecuteToDataTable(" Select ID, [Suc-Dep] From VDeposito Where IDEntidad=" & vgIDEntidad & " And Activo='True' Order By 2", "", 30, True, True, True).Copy
        'Depositos
        cbxDepositoEntrada.Properties.ValueMember = dtDepositos.Columns("ID").ToString
        cbxDepositoEntrada.Properties.DisplayMember = dtDepositos.Columns("Suc-Dep").ToString
        cbxDepositoEntrada.Properties.DataSource = dtDepositos.Copy

        cbxDepositoSalida.Properties.ValueMember = dtDepositos.Columns("ID").ToString
        cbxDepositoSalida.Properties.DisplayMember = dtDepositos.Columns("Suc-Dep").ToString
        cbxDepositoSalida.Properties.DataSource = dtDepositos.Copy


        ' When the lock setting is on, the date cannot be edited and takes the system date and
        ' time; otherwise the user picks it.
        If CBool(vgConfiguracionesTPV("MovimientoBloquearFecha").ToString) = True Then
            txtFecha.Enabled = False
            txtFecha.EditValue = vgFechaHoraSistema
        Else
            txtFecha.Enabled = True
        End If


        ' Shows the last saved movement once the lists are ready.
        Navegar(ENUMNavegar.Ultimo)

    End Sub

    ''' <summary>
    ''' Finds the next movement number for the selected branch.
    ''' </summary>
    Sub NuevaOperacion()

        'Sucursal
        If cbxSucursal.EditValue Is Nothing Then
            ' With no branch yet, only the default branch is set, and txtNro is not assigned in
            ' this call.
            cbxSucursal.EditValue = vgIDSucursal
        Else
            'Numero
            Dim Consulta As String = "Select IsNull((Select MAX(Numero) From vMovimiento Where IDEntidad=" & vgIDEntidad & " And IDSucursal= " & cbxSucursal.EditValue & "),0)"
            ' IsNull turns "no movements yet" into 0, so the first number is 1; if the highest
            ' number is 41, the next is 42.
            Dim Numero As Integer = CSistema.ExecuteScalar(Consulta, "", 10, True, True)
            txtNro.EditValue = Numero + 1
        End If

    End Sub

    Public Sub Nuevo()

        vNuevo = True

        ' Clone keeps the columns but no rows, so each new movement starts with an empty detail.
        dtDetalle = CSistema.ExecuteToDataTable("Select Top(0) * From VDetalleMovimiento Where IDEntidad=" & vgIDEntidad & " ", "", 30, True, True, True).Clone

        NuevaOperacion()

        lblRegistro.Visible = False
        lblRegistroAnulacion.Visible = False

        lblAnulado.Visible = False

        GridControl1.DataSource = Nothing

        'Bloquear Cabecera
        BloquearCabecera(False)

        'Limpiamos los controles del formulario
        txtComprobante.Text = Nothing
        txtCantidadTotal.Text = Nothing
        txtTotal.Text = Nothing

        'Opciones
        btnOpcionesDetalles.Enabled = True

        OcxCodigoBarra2.Enabled = True

        cbxDepositoEntrada.EditValue = Nothing
        cbxDepositoSalida.EditValue = Nothing

        'Otros
        txtObservacion.EditValue = Nothing

        'Habilitar Detalles
        txtCantidad.Enabled = True
        txtCosto.Enabled = True

        ' Operation type 1 allows only the entry deposit, 2 only the exit deposit, and 3 both. Any
        ' other value leaves the previous ReadOnly flags unchanged.
        If cbxTipoOperacion.EditValue = "1" Then
            cbxDepositoSalida.Properties.ReadOnly = True
            cbxDepositoEntrada.Properties.ReadOnly = False
        ElseIf cbxTipoOperacion.EditValue = "2" Then
            cbxDepositoEntrada.Properties.ReadOnly = True
            cbxDepositoSalida.Properties.ReadOnly = False
        ElseIf cbxTipoOperacion.EditValue = "3" Then
            cbxDepositoEntrada.Properties.ReadOnly = False
            cbxDepositoSalida.Properties.ReadOnly = False
        End If

        ' Sets the date to Now even when CargarInformacion locked it to the system date.
        txtFecha.EditValue = Now

        cbxSucursal.Focus()

    End Sub

    Sub NuevoDetalle()
        txtCantidad.EditValue = 1
        OcxCodigoBarra2.Nuevo()
    End Sub

    Sub CargarProducto()

        ' The event is raised before the selection check, so listeners are notified even when no
        ' product is selected.
        RaiseEvent ProductoSeleccionado(OcxCodigoBarra2.txtReferencia.EditValue, OcxCodigoBarra2.txtDescripcion.EditValue, txtCantidad.EditValue, txtCosto.EditValue)

        If OcxCodigoBarra2.Seleccionado = False Then
            Exit Sub
        End If

        'Validaciones
        Dim StockActual As Decimal = 0
        Dim CantidadTotalDetallada As Decimal = 0

        Dim Existente As Boolean = False

        'Guardamos las cantidades a incorporar
        CantidadTotalDetallada = CDec(txtCantidad.EditValue)

        ' The stock check runs only when the exit deposit is editable, that is, for operation
        ' types 2 and 3 as set in Nuevo.
        If cbxDepositoSalida.Properties.ReadOnly = False Then

            StockActual = CSistema.ExecuteScalar("Select dbo.FExistenciaProducto(" & vgIDEntidad & ", " & OcxCodigoBarra2.IDProducto.ToString & ", " & cbxDepositoSalida.EditValue & ")", "", 10, True, True)

            ' The requested amount adds the new quantity to whatever this product already has in
            ' the grid. Example: stock 10, 4 already listed and 7 entered gives 11 > 10, so the
            ' product is rejected.
            Dim CantidadSolicitada As Decimal = CantidadTotalDetallada

            For Each row As DataRow In dtDetalle.Rows

                'SI el producto ya existe en la grilla
                If row("IDProducto").ToString = OcxCodigoBarra2.IDProducto.ToString Then

                    'Sumamos el stock ya cargado
                    CantidadSolicitada = CantidadSolicitada + CDec(row("Cantidad").ToString)

                End If

            Next


            If CantidadSolicitada > StockActual Then
                MessageBox.Show("Stock insuficiente! El sistema tiene " & StockActual & " producto(s) registrado(s)", "Atención", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

        End If


        ' CantidadTotalDetallada becomes the new quantity plus all existing rows for the same
        ' product.
        For Each row0 As DataRow In dtDetalle.Rows

            'Verificamos si el producto ya esta en la tabla
            If row0("IDProducto").ToString <> OcxCodigoBarra2.IDProducto.ToString Then
                GoTo siguiente0
            End If
            'Si el producto ya existe, modificamos los valores
            CantidadTotalDetallada = CantidadTotalDetallada + CDec(row0("Cantidad").ToString)

            Existente = True

siguiente0:

        Next


        If Existente = False Then
            'Si no existe agregamos el producto
            Dim NewRow As DataRow = dtDetalle.NewRow

            NewRow("IDProducto") = OcxCodigoBarra2.IDProducto.ToString
            NewRow("Ref") = OcxCodigoBarra2.txtReferencia.EditValue
            ' ID is the row's position: the current row count before adding, starting at 0.
            NewRow("ID") = dtDetalle.Rows.Count
            NewRow("Descripcion") = OcxCodigoBarra2.txtDescripcion.EditValue
            NewRow("Cantidad") = CantidadTotalDetallada
            ' If the product has no tax row, IDImpuesto falls back to 1.
            NewRow("IDImpuesto") = CSistema.ExecuteScalar("Select IsNull((Select IDImpuesto From Producto Where IDEntidad=" & vgIDEntidad & " And ID=" & OcxCodigoBarra2.IDProducto.ToString & "), 1)", "", 10, True, True)
            NewRow("PrecioUnitario") = txtCosto.EditValue
            NewRow("Total") = CantidadTotalDetallada * CDec(txtCosto.EditValue)
            NewRow("TotalImpuesto") = 0
            NewRow("TotalDiscriminado") = 0
            NewRow("CodigoBarra") = OcxCodigoBarra2.txtCodigo.EditValue

            dtDetalle.Rows.Add(NewRow)

        Else

            ' Only the first matching row is updated. Its Total is recomputed with the current
            ' cost for the whole quantity, and PrecioUnitario keeps its old value. Example: 4 at
            ' cost 5 plus 3 at cost 6 gives Cantidad 7 and Total 42.
            For Each row1 As DataRow In dtDetalle.Rows
                If row1("IDProducto").ToString <> OcxCodigoBarra2.IDProducto.ToString Then
                    GoTo siguiente1
                End If

                row1("Cantidad") = CantidadTotalDetallada
                row1("Total") = CantidadTotalDetallada * CDec(txtCosto.EditValue)

                Exit For

siguiente1:
            Next

        End If

        ' Refreshes the grid from dtDetalle.
        ListarDetalle()

        txtCantidad.Text = "0"
        txtCosto.Text = "0"
        OcxCodigoBarra2.Focus()
        ' NuevoDetalle runs after the reset to "0", so the quantity ends at 1 for the next scan.
        NuevoDetalle()

    End Sub


End Class
