' Sets up the credit note form, which is filled either blank or from an existing sale invoice, and
' moves between saved credit notes. Inicializar runs the setup in a fixed order: it shows the
' total, resolves IDOperacion, asks for a cash box (Caja), loads the timbrado and the empty detail
' table (CargarInformacion), formats the grid and resets the form (Nuevo). Nuevo and Limpiar clear
' dtDetalle, so CargarInformacion must have created it before they run. CargarParaAnulacion runs
' that setup, then fills the detail from the invoice in IDTransaccionFactura and disables
' navigation and editing buttons. Navegar looks up a transaction ID and passes it to
' CargarOperacion.
Partial Public Class frmNotaCredito
    Inherits DevExpress.XtraEditors.XtraForm

    Public Property IDTransaccion As Integer
    ''' <summary>
    ''' Must be set before CargarParaAnulacion, which uses it to filter both VVenta and
    ''' VDetalleVenta.
    ''' </summary>
    Public Property IDTransaccionFactura As Integer
    ''' <summary>
    ''' Set by Caja from the chosen box and also used there to look up IDSucursal.
    ''' </summary>
    Public Property IDTransaccionCaja As Integer
    Public Property IDSucursal As Integer
    Public Property IDTimbrado As Integer
    Public Property IDOperacion As Integer

    Public Property Procesado As Boolean
    Public Property Total As Decimal
    ''' <summary>
    ''' Holds the columns of VDetalleNotaCredito with no rows until Limpiar or CargarParaAnulacion
    ''' refill it.
    ''' </summary>
    Public Property dtDetalle As DataTable
    Public Property dtVenta As DataTable
    Public Property dtComprobanteNCR As DataTable
    Public Property ParaAnularFactura As Boolean

    Public Sub Inicializar()

        Me.KeyPreview = True
        'ASIGNAMOS EL BOTON ACEPTAR
        Dim BtnAceptar As New Button
        Me.AcceptButton = BtnAceptar

        'TOTAL
        txtTotal.Text = CSistema.FormatoMoneda(Total, False)

        'IDOperacion
        IDOperacion = CSistema.ObtenerIDOperacion(Me.Name, "NOTA DE CREDITO", "NCR")

        'Caja
        Caja()

        'CARGAMOS LA INFORMACION NECESARIA
        CargarInformacion()

        'LISTAMOS LOS PRODUCTOS
        CSistema.DataGridFormat(dgvProducto, CSistema.NUMFormatoGrilla.ABM)

        'NUEVO
        Nuevo()

        ' The form opens with the cursor on the timbrado field.
        ActiveControl = txtTimbrado
        txtTimbrado.Focus()

    End Sub

    Sub Caja()

        'Recuperamos el ultimo Arqueo Abierto, Pedimos la caja a la cual sera ingresado
        Dim frm As New frmCajasAbiertas

        FGMostrarFormulario(Me, frm, "Seleccione la caja a ingresar", FormBorderStyle.None, FormStartPosition.CenterScreen, True, False, False, False)

        ' With no box picked, IDTransaccionCaja and IDSucursal keep their earlier values, which
        ' are 0 on a first load.
        If frm.Seleccionado = False Then
            Exit Sub
        End If

        IDTransaccionCaja = frm.IDTransaccion
        'SUCURSAL POR CAJA
        Try
            ' Any failure in the query or in converting its result is caught, and IDSucursal stays
            ' unchanged.
            Dim Aux As Integer
            Dim Consulta As String
            Consulta = "Select IDSucursal From VCaja Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & IDTransaccionCaja
            Aux = CSistema.ExecuteScalar(Consulta, "", 10, True, True)
            IDSucursal = Aux

        Catch ex As Exception

        End Try

    End Sub

    Sub CargarInformacion()

        'Cargamos el combo de Timbrado
        txtTimbrado.EditValue = CArchivoInicio.IniGet(VGArchivoINI, Me.Name, "TIMBRADO", "")
        ' The INI default "0" becomes IDTimbrado 0 when no timbrado was saved, which triggers the
        ' prompt below.
        IDTimbrado = CArchivoInicio.IniGet(VGArchivoINI, Me.Name, "IDTIMBRADO", "0")

        'Si el timbrado es cero mostramos el formulario de seleccionar un Timbrado
        If IDTimbrado = 0 Or AbrirDesdeCaja = True Then
            ' Only a No answer skips SeleccionarTimbrado; CargarTimbrado still runs afterwards
            ' either way.
            If MessageBox.Show("Seleccione un timbrado de la lista para continuar!", "Timbrado", MessageBoxButtons.YesNo, MessageBoxIcon.Error) <> System.Windows.Forms.DialogResult.No Then
                ' Guards the case where IDOperacion was not resolved yet, since timbrado selection
                ' may depend on it.
                If IDOperacion = 0 Then
                    IDOperacion = CSistema.ObtenerIDOperacion(Me.Name, "NOTA DE CREDITO", "NCR")
                End If
                SeleccionarTimbrado()
            End If
        End If

        CargarTimbrado()

        'CARGAMOS LOS CONTROLES PARA PODER LIMPIARLOS EN UN SOLO PASO
        ReDim vControles(-1)
        CSistema.CargaControl(vControles, txtNroComprobante)
        CSistema.CargaControl(vControles, txtFecha)
        CSistema.CargaControl(vControles, OcxCliente1)
        CSistema.CargaControl(vControles, txtDireccion)
        CSistema.CargaControl(vControles, txtTelefono)
        CSistema.CargaControl(vControles, txtEmail)

        'TABLA DEL DETALLE
        dtDetalle = CSistema.ExecuteToDataTable("Select Top(0) * From VDetalleNotaCredito ", "", 30, False, True, True).Clone

        'LISTAMOS EL DETALLE
        ListarProductos()

        txtFecha.EditValue = Date.Now
        txtNro.Text = "0"
        OcxCliente1.VisualizarTitulo = True

    End Sub

    Sub CargarParaAnulacion()

        ' Inicializar already asks for the cash box and timbrado and resets the form before the
        ' invoice data is loaded.
        Inicializar()
        Nuevo()

        'DESHABILITAMOS LOS CONTROLES
        btnSeleccionarFactura.Enabled = False
        btnCancelar.Enabled = False
        btnImprimir.Enabled = False
        btnAnular.Enabled = False
        txtFecha.Enabled = False
        OcxCliente1.SoloLectura = True
        btnAnterior.Enabled = False
        btnSiguiente.Enabled = False
        btnUltimo.Enabled = False
        btnMovimientoStock.Enabled = False
        btnNuevo.Enabled = False

        Dim dFactura As DataRow
        Dim dt As DataTable

        'COMPROBANTE DE LA FACTURA
        Dim Consulta As String = "Select * From VVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & Me.IDTransaccionFactura
        Dim dtVentaFactura As DataTable = CSistema.ExecuteToDataTable(Consulta, "", 30, True, True, True)
        ' A Nothing result closes the form without a message, while an empty result warns first.
        If dtVentaFactura Is Nothing Then
            Me.Close()
            Exit Sub
        End If
        If dtVentaFactura.Rows.Count = 0 Then
            MessageBox.Show("No se encontro el registro de Venta! Favor intente nuevamente.", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.Close()
            Exit Sub
        End If

        dFactura = dtVentaFactura.Rows(0)
        OcxCliente1.Seleccionar(dFactura("IDCliente"))

        'DETALLE PARA FACTURA
        dt = CSistema.ExecuteToDataTable("Select * From VDetalleVenta Where IDEntidad=" & vgIDEntidad & " And IDTransaccion=" & Me.IDTransaccionFactura & " Order By ID", "", 30, True, True, True)
        If dt Is Nothing Then
            Me.Close()
            Exit Sub
        End If
        ' An invoice without detail rows closes the form without a message.
        If dt.Rows.Count = 0 Then
            Me.Close()
            Exit Sub
        End If

        dtDetalle.Rows.Clear()
        'CARGAMOS LA FACTURA A ANULAR
        Dim Row As DataRow
        Dim rowFactura As DataRow

        ' Header values come from the first detail row, but the invoice total sums Total over
        ' every row, e.g. rows of 100 and 50 show 150.
        Row = dt.Rows(0)
        txtComprobanteFactura.EditValue = Row("Comprobante")
        txtFechaFactura.EditValue = CDate(Row("FechaEmision")).ToShortDateString
        txtTotalFactura.EditValue = CSistema.FormatoMoneda(CSistema.dtSumColumn(dt, "Total"), False)
        chkParaAnulacion.Checked = True

        'CARGAMOS EL DETALLE PARA LA NOTA DE CREDITO EN BASE A LA FACTURA DE VENTA
        For Each Row In dt.Rows
            rowFactura = dtDetalle.NewRow
            rowFactura("ID") = Row("ID")
            rowFactura("Codigo") = Row("CodigoBarra")
            rowFactura("CodigoBarra") = Row("CodigoBarra")
            rowFactura("Producto") = Row("Producto")
            rowFactura("Impuesto") = Row("Impuesto")
            rowFactura("P. Uni.") = Row("PrecioUnitario")
            rowFactura("Cantidad") = Row("Cantidad")
            rowFactura("Total") = Row("Total")
            rowFactura("TotalDiscriminado") = Row("TotalDiscriminado")
            rowFactura("TotalImpuesto") = Row("TotalImpuesto")
            dtDetalle.Rows.Add(rowFactura)
        Next

        ' Refreshes the grid from the refilled dtDetalle.
        ListarProductos()

    End Sub

    ''' <summary>
    ''' Locks only the date, timbrado and client, leaving contact fields and buttons as they are.
    ''' </summary>
    Sub BloquearCabecera(Bloquear As Boolean)

        txtFecha.Properties.ReadOnly = Bloquear
        txtTimbrado.Properties.ReadOnly = Bloquear
        OcxCliente1.SoloLectura = Bloquear

    End Sub

    ''' <summary>
    ''' Editable fields take Bloquear directly, while the timbrado lookup and invoice selection
    ''' buttons take its inverse.
    ''' </summary>
    Sub BloquearDocumento(Bloquear As Boolean)

        txtFecha.Properties.ReadOnly = Bloquear
        txtTimbrado.Properties.ReadOnly = Bloquear

        btnConsultarTimbrado.Enabled = Not Bloquear

        txtFecha.Properties.ReadOnly = Bloquear
        OcxCliente1.SoloLectura = Bloquear
        txtDireccion.Properties.ReadOnly = Bloquear
        txtTelefono.Properties.ReadOnly = Bloquear
        txtEmail.Properties.ReadOnly = Bloquear


        btnSeleccionarFactura.Enabled = Not Bloquear


    End Sub

    Sub Nuevo()

        vNuevo = True

        txtSucursal.Text = vgSucursal
        txtDeposito.Text = vgDeposito
        ' Proposes the next number as the entity's highest Numero plus one, or 1 when none exist,
        ' e.g. a highest of 57 shows 58.
        txtNro.EditValue = CSistema.ExecuteScalar("Select IsNull((Select Max(Numero) + 1 From VNotaCredito Where IDEntidad=" & vgIDEntidad & " ), 1) ", "", 10, True, True)

        ' A non-numeric timbrado value means none is set, so the user is asked for one before
        ' CargarTimbrado.
        If IsNumeric(txtTimbrado.EditValue) = False Then
            SeleccionarTimbrado()
        End If
        CargarTimbrado()
        Limpiar()
        lblRegistro.Visible = False
        lblRegistroAnulacion.Visible = False
        lblAnulado.Visible = False

        ' A new document starts with every header field editable.
        BloquearDocumento(False)


    End Sub

    ''' <summary>
    ''' Needs dtDetalle to exist, because its rows are cleared here.
    ''' </summary>
    Sub Limpiar()

        txtFecha.EditValue = Now
        txtSucursal.EditValue = vgSucursal
        txtDeposito.EditValue = vgDeposito
        OcxCliente1.Limpiar()
        txtDireccion.EditValue = ""
        txtTelefono.EditValue = ""
        txtEmail.EditValue = ""

        txtComprobanteFactura.EditValue = ""
        txtFechaFactura.EditValue = ""
        txtTotalFactura.EditValue = "0"

        dtDetalle.Rows.Clear()
        ListarProductos()
        txtTotal.Text = "0"
        txtTotalDiscriminado.Text = "0"
        txtTotalIVA.Text = "0"

    End Sub

    ''' <summary>
    ''' Leaves new-document mode and shows the most recent credit note.
    ''' </summary>
    Sub Cancelar()
        vNuevo = False
        Navegar(frmNotaCredito.ENUMNavegar.Ultimo)
    End Sub

    Sub Navegar(ByVal IrA As ENUMNavegar)

        ' Starting at 0 lets the check below detect a lookup that found nothing.
        IDTransaccion = 0

        Select Case IrA
            Case ENUMNavegar.Inicio

                ' Inicio and Ultimo use the smallest and largest IDTransaccion, while Anterior and
                ' Siguiente compare Numero with the number on screen.
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull(Min(IDTransaccion), 0) From VNotaCredito Where IDEntidad=" & vgIDEntidad & " ", "", 10, True, True)

            Case ENUMNavegar.Anterior

                ' Val returns 0 for non-numeric text, so Anterior then finds nothing and Siguiente
                ' goes to the lowest positive number.
                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VNotaCredito Where IDEntidad=" & vgIDEntidad & "  And Numero<" & Val(txtNro.EditValue) & " Order By Numero Desc), 0)", "", 10, True, True)

            Case ENUMNavegar.Siguiente

                IDTransaccion = CSistema.ExecuteScalar("Select IsNull((Select Top(1) IDTransaccion From VNotaCredito Where IDEntidad=" & vgIDEntidad & " And Numero>" & Val(txtNro.EditValue) & " Order By Numero Asc), 0)", "", 10, True, True)

            Case ENUMNavegar.Ultimo

                IDTransaccion = CSistema.ExecuteScalar("Select IsNull(Max(IDTransaccion), 0) From VNotaCredito Where IDEntidad=" & vgIDEntidad & " ", "", 10, True, True)

        End Select

        ' When no record is found, the form keeps its current contents but IDTransaccion stays 0.
        If IDTransaccion = 0 Then
            Exit Sub
        End If

        CargarOperacion(IDTransaccion)

    End Sub

End Class
